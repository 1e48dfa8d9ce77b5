' Runs a sales ledger debtors report. On load, a temporary "tmp" record is filled with branch,
' date and flags, and the report button passes that record to the "WIN.SL.DEBTORS" call. Picking a
' report row opens that account in its own tab, and a second pick of the same account adds no tab.
Imports DorleVo
Imports TalvoTia
Imports DmsObjects
Imports DevExpress

Public Class frmSalesLedgerDebtors

    Private Sub frmPurchaseLedgerCreditors_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The "tmp" record is the parameter set that BtnReport_Click sends, so it must exist
        ' before a report is run.
        dms.CreateRecordOnly("tmp")
        dms.data("tmp", 1, 0, 0) = dmsuser.BranchNo
        dms.data("tmp", 2, 0, 0) = clsDmsData.[Date]()

        ' Sets field 5 to "1" in each of its six value positions.
        For i = 1 To 6
            dms.data("tmp", 5, i, 0) = "1"
        Next
        ' Without privilege "60" the based-on controls stay hidden.
        If dmsuser.HasPrivilege("60") Then
            Me.lblBasedOn.Visible = True
            Me.txtBasedOn.Visible = True
        End If
    End Sub

    Private Sub DmsReport_RowSelected(RowNo As Integer) Handles DmsReport.RowSelected
        Dim AccNo As String
        AccNo = DmsReport.Item(RowNo, 0)

        Dim t As XtraTab.XtraTabPage = New XtraTab.XtraTabPage
        ' Tabs are named by account number, so a match means that account is already open.
        For Each t In TabControl1.TabPages
            If t.Name = AccNo Then Exit Sub
        Next

        t = New XtraTab.XtraTabPage
        TabControl1.TabPages.Add(t)
        TabControl1.SelectedTabPage = t

        Dim SalesLedger As New frmSalesLedgerAccount
        ' An embedded form must be non-top-level before it can be added to a tab page.
        SalesLedger.TopLevel = False
        SalesLedger.Dock = DockStyle.Fill
        SalesLedger.FormBorderStyle = FormBorderStyle.None
        SalesLedger.ControlBox = False
        SalesLedger.Text = ""

        t.Name = AccNo
        t.Text = AccNo

        t.Controls.Add(SalesLedger)

        ' AccountNo is set before Show and RefreshControls so the refresh loads this account.
        SalesLedger.AccountNo = AccNo
        SalesLedger.Show()
        SalesLedger.RefreshControls()
    End Sub

    Private Sub mnuPrint_Click(sender As Object, e As EventArgs)
        DmsReport.Print("")
    End Sub

    Private Sub mnuExportCsv_Click(sender As Object, e As EventArgs)
        DmsReport.ExportCsv()
    End Sub

    ''' <summary>
    ''' Handles export button click with error handling
    ''' </summary>
    Private Sub dmsBtnExport_Click(sender As Object, e As EventArgs) Handles dmsBtnExport.Click
        Try
            DmsReport.ExportCsv()
        Catch ex As Exception
            WriteDiagnostics("Error exporting report: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub DmsReport_Load(sender As Object, e As EventArgs) Handles DmsReport.Load

    End Sub

    Private Sub TabControl1_Click(sender As Object, e As EventArgs) Handles TabControl1.Click

    End Sub

    Private Async Sub BtnReport_Click(sender As Object, e As EventArgs) Handles btnReport.Click
        Try
            DmsReport.TotalCols = {6, 7, 8, 9, 10, 11, 12}
            ' Disabled while awaiting to stop overlapping runs; both paths re-enable it.
            btnReport.Enabled = False

            Await DmsReport.PopulateCallAsync("WIN.SL.DEBTORS", dms.record("tmp"), False)

            btnReport.Enabled = True
            DmsReport.Heading = "Sales Ledger Debtors List as at " & dms.dataDate("tmp", 2, 0, 0)
            ' Only "1" gives nominal date; any other value, empty included, gives transaction
            ' date.
            If dms.data("tmp", 3, 0, 0) = "1" Then
                DmsReport.Heading = DmsReport.Heading & " By Nominal Date "
            Else
                DmsReport.Heading = DmsReport.Heading & " By Transaction Date "
            End If

            ' Export becomes available only after a report has loaded.
            dmsBtnExport.Enabled = True
        Catch ex As Exception
            btnReport.Enabled = True
            WriteDiagnostics($"frmSalesLedgerDebtors.vb_btnReport_Click - Error: {ex.Message}", Nothing)
        End Try
    End Sub

End Class
