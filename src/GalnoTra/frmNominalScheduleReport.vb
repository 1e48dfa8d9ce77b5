''' <summary>
''' Schedule of a nominal account: WIN.RETRO.NOMINAL.LIST with the request
''' frmNominalLedgerTrialBalanceDetail.PopulateSchedule sends (1 full nominal code, company first;
''' 2 schedule type 1 revenue / 2 expense / 3 asset; 4 period; 5 year), here for a code and type
''' the user enters. The form was not in the tree; it is written like the schedule tab of
''' frmNominalLedgerTrialBalanceDetail.
''' </summary>
Public Class frmNominalScheduleReport
    Inherits TalvoTia.frmDmsBase

    Friend WithEvents lblCode As DorleVo.DmsLabel
    Friend WithEvents txtCode As DorleVo.DmsTextBox
    Friend WithEvents lblType As DorleVo.DmsLabel
    Friend WithEvents txtType As DorleVo.DmsLookup
    Friend WithEvents lblPeriod As DorleVo.DmsLabel
    Friend WithEvents txtPeriod As DorleVo.DmsLookup
    Friend WithEvents lblYear As DorleVo.DmsLabel
    Friend WithEvents txtYear As DorleVo.DmsLookup
    Friend WithEvents btnReport As DorleVo.DmsButton
    Friend WithEvents btnExport As DorleVo.DmsButton
    Friend WithEvents rptSchedule As DorleVo.DmsReport

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Private Sub InitializeComponent()
        Me.lblCode = New DorleVo.DmsLabel
        Me.txtCode = New DorleVo.DmsTextBox
        Me.lblType = New DorleVo.DmsLabel
        Me.txtType = New DorleVo.DmsLookup
        Me.lblPeriod = New DorleVo.DmsLabel
        Me.txtPeriod = New DorleVo.DmsLookup
        Me.lblYear = New DorleVo.DmsLabel
        Me.txtYear = New DorleVo.DmsLookup
        Me.btnReport = New DorleVo.DmsButton
        Me.btnExport = New DorleVo.DmsButton
        Me.rptSchedule = New DorleVo.DmsReport
        Me.SuspendLayout()
        Me.lblCode.Text = "Nominal Code"
        Me.lblCode.Location = New System.Drawing.Point(12, 15)
        Me.txtCode.RecordName = "Code"
        Me.txtCode.Amc = 1
        Me.txtCode.Location = New System.Drawing.Point(100, 12)
        Me.txtCode.Size = New System.Drawing.Size(140, 24)
        Me.lblType.Text = "Schedule"
        Me.lblType.Location = New System.Drawing.Point(252, 15)
        Me.txtType.DmsRecordName = "Report"
        Me.txtType.Amc = 2
        Me.txtType.Value = New String() {"1", "2", "3"}
        Me.txtType.Description = New String() {"Revenue", "Expense", "Asset"}
        Me.txtType.Location = New System.Drawing.Point(320, 12)
        Me.txtType.Size = New System.Drawing.Size(120, 24)
        Me.lblPeriod.Text = "Period"
        Me.lblPeriod.Location = New System.Drawing.Point(12, 45)
        Me.txtPeriod.DmsRecordName = "Report"
        Me.txtPeriod.Amc = 4
        Me.txtPeriod.Value = New String() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18"}
        Me.txtPeriod.Description = Me.txtPeriod.Value
        Me.txtPeriod.Location = New System.Drawing.Point(100, 42)
        Me.txtPeriod.Size = New System.Drawing.Size(60, 24)
        Me.lblYear.Text = "Year"
        Me.lblYear.Location = New System.Drawing.Point(172, 45)
        Me.txtYear.DmsRecordName = "Report"
        Me.txtYear.Amc = 5
        Me.txtYear.DefaultValue = "0"
        Me.txtYear.Value = New String() {"0", "1"}
        Me.txtYear.Description = New String() {"Current Year", "Last Year"}
        Me.txtYear.Location = New System.Drawing.Point(220, 42)
        Me.txtYear.Size = New System.Drawing.Size(120, 24)
        Me.btnReport.Text = "Report"
        Me.btnReport.Location = New System.Drawing.Point(360, 42)
        Me.btnReport.Size = New System.Drawing.Size(75, 23)
        Me.btnExport.Text = "Export"
        Me.btnExport.Location = New System.Drawing.Point(441, 42)
        Me.btnExport.Size = New System.Drawing.Size(75, 23)
        Me.btnExport.Enabled = False
        Me.rptSchedule.Name = "rptSchedule"
        Me.rptSchedule.Location = New System.Drawing.Point(12, 74)
        Me.rptSchedule.Size = New System.Drawing.Size(960, 570)
        Me.rptSchedule.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        Me.Controls.AddRange(New Control() {Me.lblCode, Me.txtCode, Me.lblType, Me.txtType, Me.lblPeriod, Me.txtPeriod, Me.lblYear, Me.txtYear, Me.btnReport, Me.btnExport, Me.rptSchedule})
        Me.ClientSize = New System.Drawing.Size(984, 656)
        Me.Name = "frmNominalScheduleReport"
        Me.Text = "Schedule Nominal Account"
        Me.ResumeLayout(False)
    End Sub

    Private Sub frmNominalScheduleReport_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The entered code lives in its own Code record so that attribute 1 of Report can carry
        ' the company-prefixed form while the raw entry stays available for the heading.
        dms.CreateRecordOnly("Code")
        dms.CreateRecordOnly("Report")
        ' Year (attribute 5) starts at "0", which the lookup shows as Current Year; code, schedule
        ' and period start empty and are checked before each run.
        dms.data("Report", 5, 0, 0) = "0"
    End Sub

    Private Async Sub btnReport_Click(sender As Object, e As EventArgs) Handles btnReport.Click
        ' Or evaluates all three checks, and any one empty field stops the run before the button
        ' is disabled.
        If dms.data("Code", 1, 0, 0) = "" Or dms.data("Report", 2, 0, 0) = "" Or dms.data("Report", 4, 0, 0) = "" Then
            DorleVo.clsDmsData.DmsMsgbox("Nominal code, schedule and period must be entered!", MsgBoxStyle.Exclamation, "Schedule")
            Exit Sub
        End If
        Try
            btnReport.Enabled = False
            ' The code is entered as the trial balance shows it; the company goes in front, as
            ' frmNominalLedgerTrialBalanceDetail does.
            dms.data("Report", 1, 0, 0) = dmsuser.CompanyNo & "." & dms.data("Code", 1, 0, 0)
            ' With company 2 and code 4000 entered, attribute 1 is sent as "2.4000"; it is rebuilt
            ' on every run, so a changed code replaces the old one.
            Await rptSchedule.PopulateCallAsync("WIN.RETRO.NOMINAL.LIST", dms.record("Report"), False)
            ' The heading uses the code as typed, without the company prefix.
            rptSchedule.Heading = "Schedule " & dms.data("Code", 1, 0, 0)
            btnReport.Enabled = True
            btnExport.Enabled = True
        Catch ex As Exception
            btnReport.Enabled = True
            WriteDiagnostics("GalnoTra.frmNominalScheduleReport.btnReport_Click() - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnExport_Click(sender As Object, e As EventArgs) Handles btnExport.Click
        rptSchedule.ExportCsv()
    End Sub
End Class
