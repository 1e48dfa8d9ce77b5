''' <summary>
''' Lists the purchase-ledger transactions for one account so the user can pick the one matching a
''' credit amount. LineNo then returns the first column of the chosen row. The load handler fills a
''' temporary record and asks the report control to populate itself asynchronously. Clicking a row
''' enables Select, and a RowSelected event closes the form with OK. Before any row is clicked or
''' selected, LineNo reads row 0.
''' </summary>
Public Class frmPurchaseLedgerMatchToInvoice

    Dim _AccountNo As String
    Dim _CreditAmount As String
    Public Sub New(ByVal AccountNo As String, ByVal CreditAmount As String)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        _AccountNo = AccountNo
        _CreditAmount = CreditAmount
        ' Add any initialization after the InitializeComponent() call.

    End Sub


    Private Sub frmPurchaseLedgerMatchToInvoice_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim strReportId As String
        Try
            strReportId = "WIN.PL.TRANSACTION.LIST"

            dms.CreateRecordOnly("tmp")
            ' Field 1 holds the company number joined to the account number, and field 7 holds the
            ' credit amount negated ("50" becomes -50). A non-numeric amount throws and is logged,
            ' so the report is never populated.
            dms.Data("tmp", 1, 0, 0) = dmsuser.CompanyNo & _AccountNo
            dms.Data("tmp", 7, 0, 0) = CInt(_CreditAmount) * -1

            DmsReport1.PopulateCallAsync(strReportId, dms.Record("tmp"), False)

        Catch ex As Exception
            WriteDiagnostics("GalnoTra.frmPurchaseLedgerMatchToInvoice_Load() - Error: " & ex.Message, Nothing)
        End Try

    End Sub
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' Setting DialogResult closes a form shown with ShowDialog, so no explicit Close is
        ' needed.
        Me.DialogResult = DialogResult.Cancel
    End Sub
    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click
        Me.DialogResult = DialogResult.OK
        Me.Close()
    End Sub
    Private Sub DmsReport1_RowClicked(ByVal rowno As Integer) Handles DmsReport1.RowClicked
        Try
            ' Remembers the row for LineNo; Select is enabled only once a row has been clicked.
            _LineNo = rowno
            btnSelect.Enabled = True
        Catch ex As Exception
            WriteDiagnostics("GalnoTra.frmPurchaseLedgerMatchToInvoice.DmsReport1_RowClicked() - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub DmsReport1_RowSelected(ByVal RowNo As Integer) Handles DmsReport1.RowSelected
        Try
            _LineNo = RowNo
            Me.DialogResult = DialogResult.OK
        Catch ex As Exception
            WriteDiagnostics("GalnoTra.frmPurchaseLedgerMatchToInvoice.DmsREport1_RowSelected() - Error: " & ex.Message, Nothing)
        Finally
            ' Close runs even after a logged error, in which case DialogResult may not be OK.
            Me.Close()
        End Try
    End Sub
    Private _LineNo As Integer
    Public ReadOnly Property LineNo() As Integer
        Get
            ' Reads column 0 of the remembered row from the report.
            LineNo = DmsReport1.Item(_LineNo, 0)
        End Get
    End Property
End Class
