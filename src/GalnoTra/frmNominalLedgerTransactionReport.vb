''' <summary>
''' Nominal transaction report: WIN.NOMINAL.TRANSACTION.REPORT with the request fields the other
''' callers send (frmNominalLedgerTrialBalanceDetail: 1 full nominal code, 5 period, 6 year;
''' frmCopyBatch/frmViewNominal: 7 reference, "B" batch or "I" invoice) and a transaction report
''' style set up in frmNominalLedgerSetup (field 2, position inferred). Selecting a row opens
''' frmNominalTransactionView for its transaction (column 0). The form was not in the tree; it is
''' written like frmNominalLedgerTrialBalanceDetail.
''' </summary>
Public Class frmNominalLedgerTransactionReport
    Inherits TalvoTia.frmDmsBase

    ''' <summary>
    ''' Bound to attribute 1 of the Report record and sent exactly as typed; no company prefix is
    ''' added here, unlike in frmNominalScheduleReport.
    ''' </summary>
    Friend WithEvents lblCode As DorleVo.DmsLabel
    Friend WithEvents txtCode As DorleVo.DmsTextBox
    Friend WithEvents lblStyle As DorleVo.DmsLabel
    Friend WithEvents txtStyle As DorleVo.DmsLookup
    Friend WithEvents lblPeriod As DorleVo.DmsLabel
    Friend WithEvents txtPeriod As DorleVo.DmsLookup
    Friend WithEvents lblYear As DorleVo.DmsLabel
    Friend WithEvents txtYear As DorleVo.DmsLookup
    Friend WithEvents lblReference As DorleVo.DmsLabel
    Friend WithEvents txtReference As DorleVo.DmsTextBox
    Friend WithEvents btnReport As DorleVo.DmsButton
    Friend WithEvents btnExport As DorleVo.DmsButton
    Friend WithEvents btnPrint As DorleVo.DmsButton
    Friend WithEvents rptTransRpt As DorleVo.DmsReport

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Private Sub InitializeComponent()
        Me.lblCode = New DorleVo.DmsLabel
        Me.txtCode = New DorleVo.DmsTextBox
        Me.lblStyle = New DorleVo.DmsLabel
        Me.txtStyle = New DorleVo.DmsLookup
        Me.lblPeriod = New DorleVo.DmsLabel
        Me.txtPeriod = New DorleVo.DmsLookup
        Me.lblYear = New DorleVo.DmsLabel
        Me.txtYear = New DorleVo.DmsLookup
        Me.lblReference = New DorleVo.DmsLabel
        Me.txtReference = New DorleVo.DmsTextBox
        Me.btnReport = New DorleVo.DmsButton
        Me.btnExport = New DorleVo.DmsButton
        Me.btnPrint = New DorleVo.DmsButton
        Me.rptTransRpt = New DorleVo.DmsReport
        Me.SuspendLayout()
        Me.lblCode.Text = "Nominal Code"
        Me.lblCode.Location = New System.Drawing.Point(12, 15)
        Me.txtCode.RecordName = "Report"
        Me.txtCode.Amc = 1
        Me.txtCode.Location = New System.Drawing.Point(100, 12)
        Me.txtCode.Size = New System.Drawing.Size(140, 24)
        Me.lblStyle.Text = "Report Style"
        Me.lblStyle.Location = New System.Drawing.Point(252, 15)
        Me.txtStyle.DmsRecordName = "Report"
        Me.txtStyle.Amc = 2
        Me.txtStyle.LookupFileName = "PROFILE.TABLES"
        Me.txtStyle.LookupItemName = "NOMINAL.TRANSACTION.REPORT.STYLE"
        Me.txtStyle.LookupAmc = "1"
        Me.txtStyle.Location = New System.Drawing.Point(332, 12)
        Me.txtStyle.Size = New System.Drawing.Size(140, 24)
        Me.lblPeriod.Text = "Period"
        Me.lblPeriod.Location = New System.Drawing.Point(12, 45)
        Me.txtPeriod.DmsRecordName = "Report"
        Me.txtPeriod.Amc = 5
        Me.txtPeriod.Value = New String() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18"}
        Me.txtPeriod.Description = Me.txtPeriod.Value
        Me.txtPeriod.Location = New System.Drawing.Point(100, 42)
        Me.txtPeriod.Size = New System.Drawing.Size(60, 24)
        Me.lblYear.Text = "Year"
        Me.lblYear.Location = New System.Drawing.Point(172, 45)
        Me.txtYear.DmsRecordName = "Report"
        Me.txtYear.Amc = 6
        Me.txtYear.DefaultValue = "0"
        Me.txtYear.Value = New String() {"0", "1"}
        Me.txtYear.Description = New String() {"Current Year", "Last Year"}
        Me.txtYear.Location = New System.Drawing.Point(220, 42)
        Me.txtYear.Size = New System.Drawing.Size(120, 24)
        Me.lblReference.Text = "Reference"
        Me.lblReference.Location = New System.Drawing.Point(352, 45)
        Me.txtReference.RecordName = "Report"
        Me.txtReference.Amc = 7
        Me.txtReference.Location = New System.Drawing.Point(420, 42)
        Me.txtReference.Size = New System.Drawing.Size(100, 24)
        Me.btnReport.Text = "Report"
        Me.btnReport.Location = New System.Drawing.Point(540, 42)
        Me.btnReport.Size = New System.Drawing.Size(75, 23)
        Me.btnExport.Text = "Export"
        Me.btnExport.Location = New System.Drawing.Point(621, 42)
        Me.btnExport.Size = New System.Drawing.Size(75, 23)
        Me.btnExport.Enabled = False
        Me.btnPrint.Text = "Print"
        Me.btnPrint.Location = New System.Drawing.Point(702, 42)
        Me.btnPrint.Size = New System.Drawing.Size(75, 23)
        Me.btnPrint.Enabled = False
        Me.rptTransRpt.Name = "rptTransRpt"
        Me.rptTransRpt.Location = New System.Drawing.Point(12, 74)
        Me.rptTransRpt.Size = New System.Drawing.Size(960, 570)
        Me.rptTransRpt.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        Me.Controls.AddRange(New Control() {Me.lblCode, Me.txtCode, Me.lblStyle, Me.txtStyle, Me.lblPeriod, Me.txtPeriod, Me.lblYear, Me.txtYear, Me.lblReference, Me.txtReference, Me.btnReport, Me.btnExport, Me.btnPrint, Me.rptTransRpt})
        Me.ClientSize = New System.Drawing.Size(984, 656)
        Me.Name = "frmNominalLedgerTransactionReport"
        Me.Text = "Nominal Transaction Report"
        Me.ResumeLayout(False)
    End Sub

    Private Sub frmNominalLedgerTransactionReport_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        dms.CreateRecordOnly("Report")
        ' Only the year (attribute 6) is seeded, with "0", which the year lookup shows as Current
        ' Year; code, style, period and reference start empty and are sent to the server without
        ' any check.
        dms.data("Report", 6, 0, 0) = "0"
    End Sub

    Private Async Sub btnReport_Click(sender As Object, e As EventArgs) Handles btnReport.Click
        Try
            ' Disabling the button while the await is pending stops a second click from starting
            ' another load into the same report; both the success path and the catch turn it back
            ' on.
            btnReport.Enabled = False
            Await rptTransRpt.PopulateCallAsync("WIN.NOMINAL.TRANSACTION.REPORT", dms.record("Report"), False)
            rptTransRpt.Heading = "Nominal Transaction Report"
            btnReport.Enabled = True
            ' Export and Print start disabled and are enabled only after a load completes without
            ' an exception, so neither is available before a report has been loaded.
            btnExport.Enabled = True
            btnPrint.Enabled = True
        Catch ex As Exception
            btnReport.Enabled = True
            WriteDiagnostics("GalnoTra.frmNominalLedgerTransactionReport.btnReport_Click() - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub rptTransRpt_RowSelected(RowNo As Integer) Handles rptTransRpt.RowSelected
        Try
            ' Column 0 of the selected row is the transaction passed to the view, and Using
            ' disposes the modal form once it closes.
            Using view As New frmNominalTransactionView(rptTransRpt(RowNo, 0))
                view.ShowDialog()
            End Using
        Catch ex As Exception
            WriteDiagnostics("GalnoTra.frmNominalLedgerTransactionReport.rptTransRpt_RowSelected() - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnExport_Click(sender As Object, e As EventArgs) Handles btnExport.Click
        rptTransRpt.ExportCsv()
    End Sub

    Private Sub btnPrint_Click(sender As Object, e As EventArgs) Handles btnPrint.Click
        rptTransRpt.Print("")
    End Sub
End Class
