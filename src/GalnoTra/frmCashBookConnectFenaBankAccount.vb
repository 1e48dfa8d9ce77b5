' Lets the user pick one of a company's Fena bank accounts from a report filled by a server call,
' returning the chosen id through BankAccountId with DialogResult OK; another button opens a URL
' fetched from the server in a web browser.
Imports DorleVo
Imports TalvoTia
Imports DmsObjects
Imports JalriTo
Imports EvlaTo

Public Class frmCashBookConnectFenaBankAccount
    Private _CompanyId As String
    Private _BankAccountId As String


    Public Sub New(ByVal CompanyId As String)
        InitializeComponent()
        _CompanyId = CompanyId


        ' The company id goes into attribute 1 of a fresh "Id" record, which is the argument
        ' passed to the report call.
        dms.CreateRecordOnly("Id")
        dms.set_data("Id", 1, 0, 0, CompanyId)

        DmsReport1.PopulateCallAsync("WIN.CASH.BOOK.OPEN.BANKING.SETTINGS.BANK.ACCOUNTS.FENA", dms.get_record("Id"), False)
    End Sub

    Private Sub DmsButton1_Click(sender As Object, e As EventArgs) Handles DmsButton1.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub

    Private Sub DmsReport1_RowSelected2(rowNo As Integer) Handles DmsReport1.RowSelected2

        ' Column 0 of the selected row is taken as the account id.
        BankAccountId = DmsReport1.Item(rowNo, 0)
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

    Private Sub DmsButton2_Click(sender As Object, e As EventArgs) Handles DmsButton2.Click
        dms.CreateRecordOnly("Id")
        dms.CreateRecordOnly("Url")
        dms.set_data("Id", 1, 0, 0, dmsuser.CompanyNo)
        ' This key uses the signed-in user's CompanyNo, not the constructor's CompanyId, and
        ' attribute 2 of the returned record is shown as the URL.
        dms.set_record("Url", dms.CallProg("WIN.FENA.RETRIEVE.BANK.ACCOUNT.URL", dms.get_record("Id")))
        dms.DisplayWebBrowser(dms.get_data("Url", 2, 0, 0))
    End Sub

End Class
