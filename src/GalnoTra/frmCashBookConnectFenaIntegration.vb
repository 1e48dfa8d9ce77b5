' Lets the user pick a Fena integration row for a company, returning the row's first column
' through BankAccountId and a URL through Url. The URL does not come from the row: the Load
' handler reads it from the FENA.KEYS text record, so Load must run before a row selection reads
' it.
Imports DorleVo
Imports TalvoTia
Imports DmsObjects
Imports JalriTo
Imports EvlaTo

Public Class frmCashBookConnectFenaIntegration
    Private _CompanyId As String
    Private _BankAccountId As String
    Private _Url As String


    Public Sub New(ByVal CompanyId As String)
        InitializeComponent()
        _CompanyId = CompanyId


        dms.CreateRecordOnly("Id")
        dms.set_data("Id", 1, 0, 0, CompanyId)

        DmsReport1.PopulateCallAsync("WIN.CASH.BOOK.OPEN.BANKING.SETTINGS.BANK.INTEGRATION.FENA", dms.get_record("Id"), False)
    End Sub

    Private Sub DmsButton1_Click(sender As Object, e As EventArgs) Handles DmsButton1.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub

    Private Sub DmsReport1_RowSelected2(rowNo As Integer) Handles DmsReport1.RowSelected2

        BankAccountId = DmsReport1.Item(rowNo, 0)
        ' Attribute 1 of "Url" is only set once Load has run; it is the same value whatever row is
        ' chosen.
        Url = dms.get_data("Url", 1, 0, 0)
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Public Property BankAccountId As String
        Get
            Return _BankAccountId
        End Get
        Set(value As String)
            _BankAccountId = value
        End Set
    End Property

    Public Property Url As String
        Get
            Return _Url
        End Get
        Set(value As String)
            _Url = value
        End Set
    End Property

    Private Sub frmCashBookConnectFenaIntegration_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Reads the FENA.KEYS item from DMS.TEXT with the Security read action, then keeps only
        ' its attribute 5 as attribute 1.
        dms.createrecord("Url", "DMS.TEXT", "FENA.KEYS", clsDmsData.ReadAction.Security)
        dms.set_data("Url", 1, 0, 0, dms.get_data("Url", 5, 0, 0))

    End Sub

End Class
