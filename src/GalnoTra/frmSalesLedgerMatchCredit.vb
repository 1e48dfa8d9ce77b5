''' <summary>
''' Lets the user pick a sales ledger transaction to match a credit against: the constructor flips
''' the credit's sign, loading requests a transaction list for the company-prefixed account with
''' that amount, and selecting a row, or clicking one then Select, closes with OK so the caller can
''' read LineNo from column 0 of that row.
''' </summary>
Public Class frmSalesLedgerMatchCredit
    Inherits TalvoTia.frmDmsBase
    Private _AccountNo As String
    Private _CreditAmount As String

    Private _CurrentLine As Integer
    Sub New(ByVal AccountNo As String, CreditAmount As String)
        MyBase.New
        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        _AccountNo = AccountNo
        ' Text that CInt cannot convert falls back to zero; for example "-150" becomes "150".
        Try
            _CreditAmount = CStr(CInt(CreditAmount) * -1)
        Catch
            _CreditAmount = CStr(0)
        End Try
    End Sub

    Private Sub frmSalesLedgerMatchCredit_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        dms.CreateRecordOnly("tmp")
        dms.data("tmp", 1) = TalvoTia.frmDmsBase.dmsuser.CompanyNo & _AccountNo
        dms.data("tmp", 6) = _CreditAmount
        DmsReport1.PopulateCallAsync("WIN.SL.TRANSACTION.LIST", dms.record("tmp"), False)
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub DmsReport1_RowSelected(RowNo As Integer) Handles DmsReport1.RowSelected
        _CurrentLine = RowNo
        Me.DialogResult = DialogResult.OK
        Me.Close()
    End Sub

    Private Sub DmsReport1_RowClicked(rowno As Integer) Handles DmsReport1.RowClicked
        ' A click only records the row and enables Select; it does not close the form.
        _CurrentLine = rowno
        btnSelect.Enabled = True
    End Sub

    Private Sub btnSelect_Click(sender As Object, e As EventArgs) Handles btnSelect.Click
        Me.DialogResult = DialogResult.OK
        Me.Close()
    End Sub

    Public ReadOnly Property LineNo As String
        Get
            Return DmsReport1(_CurrentLine, 0)
        End Get
    End Property
End Class
