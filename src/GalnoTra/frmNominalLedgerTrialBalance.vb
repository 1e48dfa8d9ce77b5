''' <summary>
''' Trial balance: WIN.NOMINAL.TRIAL.BALANCE for the branch (Report field 1), a report style set up in
''' frmNominalLedgerSetup (field 2, as frmNominalLedgerManaccsExport sends "MANACCS"), a period
''' (field 3) and current/last year (field 4). Selecting a row opens frmNominalLedgerTrialBalanceDetail
''' for its code (column 0). The form was not in the tree; it is written like
''' frmNominalLedgerManaccsExport.
''' </summary>
Public Class frmNominalLedgerTrialBalance
    Inherits TalvoTia.frmDmsBase

    Friend WithEvents lblStyle As DorleVo.DmsLabel
    Friend WithEvents txtStyle As DorleVo.DmsLookup
    Friend WithEvents lblPeriod As DorleVo.DmsLabel
    Friend WithEvents txtPeriod As DorleVo.DmsLookup
    Friend WithEvents lblYear As DorleVo.DmsLabel
    Friend WithEvents txtYear As DorleVo.DmsLookup
    Friend WithEvents btnReport As DorleVo.DmsButton
    Friend WithEvents btnExport As DorleVo.DmsButton
    Friend WithEvents btnPrint As DorleVo.DmsButton
    Friend WithEvents DmsReport1 As DorleVo.DmsReport

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Private Sub InitializeComponent()
        Me.lblStyle = New DorleVo.DmsLabel
        Me.txtStyle = New DorleVo.DmsLookup
        Me.lblPeriod = New DorleVo.DmsLabel
        Me.txtPeriod = New DorleVo.DmsLookup
        Me.lblYear = New DorleVo.DmsLabel
        Me.txtYear = New DorleVo.DmsLookup
        Me.btnReport = New DorleVo.DmsButton
        Me.btnExport = New DorleVo.DmsButton
        Me.btnPrint = New DorleVo.DmsButton
        Me.DmsReport1 = New DorleVo.DmsReport
        Me.SuspendLayout()
        Me.lblStyle.Text = "Report Style"
        Me.lblStyle.Location = New System.Drawing.Point(12, 15)
        Me.txtStyle.DmsRecordName = "Report"
        Me.txtStyle.Amc = 2
        Me.txtStyle.LookupFileName = "PROFILE.TABLES"
        Me.txtStyle.LookupItemName = "NOMINAL.TRIAL.BALANCE.REPORT.STYLE"
        Me.txtStyle.LookupAmc = "1"
        Me.txtStyle.Location = New System.Drawing.Point(100, 12)
        Me.txtStyle.Size = New System.Drawing.Size(160, 24)
        Me.lblPeriod.Text = "Period"
        Me.lblPeriod.Location = New System.Drawing.Point(272, 15)
        Me.txtPeriod.DmsRecordName = "Report"
        Me.txtPeriod.Amc = 3
        Me.txtPeriod.Value = New String() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18"}
        Me.txtPeriod.Description = Me.txtPeriod.Value
        Me.txtPeriod.Location = New System.Drawing.Point(330, 12)
        Me.txtPeriod.Size = New System.Drawing.Size(60, 24)
        Me.lblYear.Text = "Year"
        Me.lblYear.Location = New System.Drawing.Point(402, 15)
        Me.txtYear.DmsRecordName = "Report"
        Me.txtYear.Amc = 4
        Me.txtYear.DefaultValue = "0"
        Me.txtYear.Value = New String() {"0", "1"}
        Me.txtYear.Description = New String() {"Current Year", "Last Year"}
        Me.txtYear.Location = New System.Drawing.Point(450, 12)
        Me.txtYear.Size = New System.Drawing.Size(120, 24)
        Me.btnReport.Text = "Report"
        Me.btnReport.Location = New System.Drawing.Point(582, 12)
        Me.btnReport.Size = New System.Drawing.Size(75, 23)
        Me.btnExport.Text = "Export"
        Me.btnExport.Location = New System.Drawing.Point(663, 12)
        Me.btnExport.Size = New System.Drawing.Size(75, 23)
        Me.btnExport.Enabled = False
        Me.btnPrint.Text = "Print"
        Me.btnPrint.Location = New System.Drawing.Point(744, 12)
        Me.btnPrint.Size = New System.Drawing.Size(75, 23)
        Me.btnPrint.Enabled = False
        Me.DmsReport1.Name = "DmsReport1"
        Me.DmsReport1.Location = New System.Drawing.Point(12, 44)
        Me.DmsReport1.Size = New System.Drawing.Size(960, 600)
        Me.DmsReport1.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        Me.Controls.AddRange(New Control() {Me.lblStyle, Me.txtStyle, Me.lblPeriod, Me.txtPeriod, Me.lblYear, Me.txtYear, Me.btnReport, Me.btnExport, Me.btnPrint, Me.DmsReport1})
        Me.ClientSize = New System.Drawing.Size(984, 656)
        Me.Name = "frmNominalLedgerTrialBalance"
        Me.Text = "Trial Balance"
        Me.ResumeLayout(False)
    End Sub

    Private Sub frmNominalLedgerTrialBalance_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            dms.CreateRecordOnly("Report")
            ' The branch comes from the logged-in user and is written once at load, so every
            ' report from this form runs for that branch; year (attribute 4) starts at "0", which
            ' the lookup shows as Current Year.
            dms.data("Report", 1, 0, 0) = CStr(dmsuser.BranchNo)
            dms.data("Report", 4, 0, 0) = "0"
        Catch ex As Exception
            WriteDiagnostics("GalnoTra.frmNominalLedgerTrialBalance_Load() - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Async Sub btnReport_Click(sender As Object, e As EventArgs) Handles btnReport.Click
        ' Period is the only field checked here; an empty report style is sent as it stands.
        If dms.data("Report", 3, 0, 0) = "" Then
            DorleVo.clsDmsData.DmsMsgbox("Please select a period.", MsgBoxStyle.Exclamation, "Trial Balance")
            Exit Sub
        End If
        Try
            btnReport.Enabled = False
            Await DmsReport1.PopulateCallAsync("WIN.NOMINAL.TRIAL.BALANCE", dms.record("Report"), False)
            ' The heading is built after the load from the period held in the record, so period 3
            ' gives "Trial Balance Period 3".
            DmsReport1.Heading = "Trial Balance Period " & dms.data("Report", 3, 0, 0)
            btnReport.Enabled = True
            btnExport.Enabled = True
            btnPrint.Enabled = True
        Catch ex As Exception
            btnReport.Enabled = True
            WriteDiagnostics("GalnoTra.frmNominalLedgerTrialBalance.btnReport_Click() - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub DmsReport1_RowSelected(RowNo As Integer) Handles DmsReport1.RowSelected
        Try
            ' Period and year are read from the record when the row is selected, so they follow
            ' the lookups as they are now, together with the code in column 0 of that row.
            Dim frm As New frmNominalLedgerTrialBalanceDetail(DmsReport1(RowNo, 0), dms.data("Report", 3, 0, 0), dms.data("Report", 4, 0, 0))
            ' Shown with Show rather than ShowDialog, as a child of the same MDI parent, so
            ' several detail windows can stay open beside the trial balance; WinForms disposes a
            ' form shown this way when it closes.
            frm.MdiParent = Me.MdiParent
            frm.Show()
        Catch ex As Exception
            WriteDiagnostics("GalnoTra.frmNominalLedgerTrialBalance.DmsReport1_RowSelected() - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnExport_Click(sender As Object, e As EventArgs) Handles btnExport.Click
        DmsReport1.ExportCsv()
    End Sub

    Private Sub btnPrint_Click(sender As Object, e As EventArgs) Handles btnPrint.Click
        DmsReport1.Print("")
    End Sub
End Class
