Public Class frmPurchaseLedgerPaymentAccount
    Private _AccountNo As String
    Private _PaymentRef As String

    ''' <summary>
    ''' Ref must contain a dot, else Split(1) throws; extra parts are ignored. E.g. "ABCD12.P7"
    ''' gives account "ABCD12" and reference "P7".
    ''' </summary>
    Public Sub New(ByVal Ref As String)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        _AccountNo = Ref.Split("."c)(0)
        _PaymentRef = Ref.Split("."c)(1)
        ' Shows the whole account part in the title.
        Me.Text = "Suggested payments for account " & _AccountNo

    End Sub

    Private Sub frmPurchaseLedgerPaymentAccount_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        PopulateTransactions()

    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub DmsReport1_RowSelected(ByVal RowNo As Integer) Handles DmsReport1.RowSelected
        Dim d As New frmPurchaseLedgerTransaction(_AccountNo, DmsReport1.Item(RowNo, 0))
        d.ShowDialog()
        d.Dispose()
        GC.Collect()
        GC.WaitForPendingFinalizers()
        GC.Collect()
        GC.WaitForPendingFinalizers()
        ' Reloads after the dialog closes so changes made there appear.
        PopulateTransactions()
    End Sub

    Private Sub PopulateTransactions()

        ' Ensure newly created/modified transactions show
        dms.CreateRecordOnly("tmp")
        dms.data("tmp", 1) = _AccountNo
        dms.data("tmp", 6) = _PaymentRef
        DmsReport1.PopulateCallAsync("WIN.PL.TRANSACTION.LIST", dms.record("tmp"), False)

    End Sub

End Class
