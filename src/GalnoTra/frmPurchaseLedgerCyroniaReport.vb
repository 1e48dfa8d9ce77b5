' Builds a report from a server call for the user's company and branch, then lets the user export,
' print or open a row. Load fills the "tmp" record, Report sends it to WIN.PL.CYRONIA.REPORT, and
' only a successful load enables Export and Print. Selecting a row passes its first column to
' frmPurchaseLedgerTurnoverReport.ShowAccount.
Imports DorleVo.clsDmsData
''' <summary>
''' Purchase ledger Cyronia (goods received, not invoiced) report over all suppliers, filled by the server program WIN.PL.CYRONIA.REPORT (name inferred; WIN.PL.CYRONIA.GET serves one account); selecting a row opens the supplier account.
''' The form was not in the tree; it is written like frmPurchaseLedgerCreditors / frmSalesLedgerCustomerList.
''' </summary>
Public Class frmPurchaseLedgerCyroniaReport
    Inherits TalvoTia.frmDmsBase

    Friend WithEvents btnReport As DorleVo.DmsButton
    Friend WithEvents dmsBtnExport As DorleVo.DmsButton
    Friend WithEvents btnPrint As DorleVo.DmsButton
    Friend WithEvents DmsReport As DorleVo.DmsReport

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Private Sub InitializeComponent()
        Me.btnReport = New DorleVo.DmsButton
        Me.dmsBtnExport = New DorleVo.DmsButton
        Me.btnPrint = New DorleVo.DmsButton
        Me.DmsReport = New DorleVo.DmsReport
        Me.SuspendLayout()
        Me.btnReport.Text = "Report"
        Me.btnReport.Location = New System.Drawing.Point(12, 12)
        Me.btnReport.Size = New System.Drawing.Size(75, 23)
        Me.dmsBtnExport.Text = "Export"
        Me.dmsBtnExport.Location = New System.Drawing.Point(93, 12)
        Me.dmsBtnExport.Size = New System.Drawing.Size(75, 23)
        Me.dmsBtnExport.Enabled = False
        Me.btnPrint.Text = "Print"
        Me.btnPrint.Location = New System.Drawing.Point(174, 12)
        Me.btnPrint.Size = New System.Drawing.Size(75, 23)
        Me.btnPrint.Enabled = False
        Me.DmsReport.Name = "DmsReport"
        Me.DmsReport.Location = New System.Drawing.Point(12, 44)
        Me.DmsReport.Size = New System.Drawing.Size(960, 600)
        Me.DmsReport.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        Me.Controls.AddRange(New Control() {Me.btnReport, Me.dmsBtnExport, Me.btnPrint, Me.DmsReport})
        Me.ClientSize = New System.Drawing.Size(984, 656)
        Me.Name = "frmPurchaseLedgerCyroniaReport"
        Me.Text = "Cyronia Report"
        Me.ResumeLayout(False)
    End Sub

    Private Sub frmPurchaseLedgerCyroniaReport_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Company and branch in field 1, as frmPurchaseLedgerCreditors sends them.
        dms.CreateRecordOnly("tmp")
        ' Company goes in value 1 and branch in value 2 of field 1. Load runs before any click, so
        ' the record exists when Report is pressed.
        dms.data("tmp", 1, 1, 0) = dmsuser.CompanyNo
        dms.data("tmp", 1, 2, 0) = dmsuser.BranchNo
    End Sub

    Private Async Sub btnReport_Click(sender As Object, e As EventArgs) Handles btnReport.Click
        Try
            ' The button stays disabled during the call to block repeat clicks. On failure the
            ' Catch block enables it again, and Export and Print keep their earlier state.
            btnReport.Enabled = False
            Await DmsReport.PopulateCallAsync("WIN.PL.CYRONIA.REPORT", dms.record("tmp"), False)
            btnReport.Enabled = True
            DmsReport.Heading = "Cyronia Report"
            ' Export and Print start disabled and are enabled only here, so they can't run before
            ' a report has loaded.
            dmsBtnExport.Enabled = True
            btnPrint.Enabled = True
        Catch ex As Exception
            btnReport.Enabled = True
            WriteDiagnostics($"frmPurchaseLedgerCyroniaReport.btnReport_Click - Error: {ex.Message}", Nothing)
        End Try
    End Sub

    Private Sub dmsBtnExport_Click(sender As Object, e As EventArgs) Handles dmsBtnExport.Click
        Try
            DmsReport.ExportCsv()
        Catch ex As Exception
            WriteDiagnostics("Error exporting report: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnPrint_Click(sender As Object, e As EventArgs) Handles btnPrint.Click
        DmsReport.Print("")
    End Sub

    Private Sub DmsReport_RowSelected(RowNo As Integer) Handles DmsReport.RowSelected
        ' Column 0 holds the supplier account.
        frmPurchaseLedgerTurnoverReport.ShowAccount(Me, DmsReport.Item(RowNo, 0))
    End Sub
End Class
