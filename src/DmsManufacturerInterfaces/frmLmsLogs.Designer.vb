<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmLmsLogs
    Inherits TalvoTia.frmDmsBase

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents tabControlLogViewer As DorleVo.NavTabControl
    Friend WithEvents tabPageQueued As DevExpress.XtraTab.XtraTabPage

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer


    Friend WithEvents tabPageCleared As DevExpress.XtraTab.XtraTabPage

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmLmsLogs))
        Dim DmsData1 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Dim DmsData2 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Dim DmsData3 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.btnRefresh = New DevExpress.XtraEditors.SimpleButton()
        Me.btnReplayFailed = New DevExpress.XtraEditors.SimpleButton()
        Me.tabControlLogViewer = New DorleVo.NavTabControl()
        Me.tabPageFailed = New DevExpress.XtraTab.XtraTabPage()
        Me.dmsReportFailed = New DorleVo.DmsReport()
        Me.tabPageQueued = New DevExpress.XtraTab.XtraTabPage()
        Me.dmsReportQueued = New DorleVo.DmsReport()
        Me.tabPageCleared = New DevExpress.XtraTab.XtraTabPage()
        Me.dmsReportCleared = New DorleVo.DmsReport()
        Me.xTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.btnReplayQueued = New DevExpress.XtraEditors.SimpleButton()
        Me.btnReplayCleared = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupBox2.SuspendLayout()
        CType(Me.tabControlLogViewer, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabControlLogViewer.SuspendLayout()
        Me.tabPageFailed.SuspendLayout()
        Me.tabPageQueued.SuspendLayout()
        Me.tabPageCleared.SuspendLayout()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(-3, 835)
        Me.StatusBar1.Size = New System.Drawing.Size(1093, 24)
        '
        'imgIcons
        '
        Me.imgIcons.ImageStream = CType(resources.GetObject("imgIcons.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imgIcons.Images.SetKeyName(0, "")
        Me.imgIcons.Images.SetKeyName(1, "")
        Me.imgIcons.Images.SetKeyName(2, "")
        Me.imgIcons.Images.SetKeyName(3, "")
        Me.imgIcons.Images.SetKeyName(4, "")
        Me.imgIcons.Images.SetKeyName(5, "")
        Me.imgIcons.Images.SetKeyName(6, "")
        Me.imgIcons.Images.SetKeyName(7, "")
        Me.imgIcons.Images.SetKeyName(8, "")
        Me.imgIcons.Images.SetKeyName(9, "")
        Me.imgIcons.Images.SetKeyName(10, "")
        Me.imgIcons.Images.SetKeyName(11, "")
        Me.imgIcons.Images.SetKeyName(12, "")
        Me.imgIcons.Images.SetKeyName(13, "")
        Me.imgIcons.Images.SetKeyName(14, "")
        Me.imgIcons.Images.SetKeyName(15, "")
        Me.imgIcons.Images.SetKeyName(16, "")
        Me.imgIcons.Images.SetKeyName(17, "")
        Me.imgIcons.Images.SetKeyName(18, "")
        Me.imgIcons.Images.SetKeyName(19, "")
        Me.imgIcons.Images.SetKeyName(20, "")
        Me.imgIcons.Images.SetKeyName(21, "")
        Me.imgIcons.Images.SetKeyName(22, "")
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.btnRefresh)
        Me.GroupBox2.Controls.Add(Me.tabControlLogViewer)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(1067, 817)
        Me.GroupBox2.TabIndex = 29
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "VW Lms Logs"
        '
        'btnRefresh
        '
        Me.btnRefresh.Location = New System.Drawing.Point(970, 41)
        Me.btnRefresh.Name = "btnRefresh"
        Me.btnRefresh.Size = New System.Drawing.Size(75, 23)
        Me.btnRefresh.TabIndex = 31
        Me.btnRefresh.Text = "Refresh"
        '
        'btnReplayFailed
        '
        Me.btnReplayFailed.Location = New System.Drawing.Point(906, 5)
        Me.btnReplayFailed.Name = "btnReplayFailed"
        Me.btnReplayFailed.Size = New System.Drawing.Size(118, 23)
        Me.btnReplayFailed.TabIndex = 30
        Me.btnReplayFailed.Text = "Replay Selected"
        '
        'tabControlLogViewer
        '
        Me.tabControlLogViewer.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tabControlLogViewer.Appearance.ForeColor = System.Drawing.Color.Transparent
        Me.tabControlLogViewer.Appearance.Options.UseForeColor = True
        Me.tabControlLogViewer.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.tabControlLogViewer.BorderStylePage = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.tabControlLogViewer.Location = New System.Drawing.Point(16, 46)
        Me.tabControlLogViewer.Name = "tabControlLogViewer"
        Me.tabControlLogViewer.SelectedTabPage = Me.tabPageFailed
        Me.tabControlLogViewer.Size = New System.Drawing.Size(1035, 765)
        Me.tabControlLogViewer.TabIndex = 24
        Me.tabControlLogViewer.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tabPageFailed, Me.tabPageQueued, Me.tabPageCleared})
        '
        'tabPageFailed
        '
        Me.tabPageFailed.Controls.Add(Me.dmsReportFailed)
        Me.tabPageFailed.Controls.Add(Me.btnReplayFailed)
        Me.tabPageFailed.Name = "tabPageFailed"
        Me.tabPageFailed.Size = New System.Drawing.Size(1027, 735)
        Me.tabPageFailed.Text = "Failed"
        '
        'dmsReportFailed
        '
        Me.dmsReportFailed.AllowColumnMove = True
        Me.dmsReportFailed.AllowSort = True
        Me.dmsReportFailed.AllowUpdate = False
        Me.dmsReportFailed.AllowUpdateOnBlur = False
        Me.dmsReportFailed.AlternatingRows = False
        Me.dmsReportFailed.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.dmsReportFailed.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dmsReportFailed.Appearance.Options.UseBorderColor = True
        Me.dmsReportFailed.Appearance.Options.UseFont = True
        Me.dmsReportFailed.AutoFilter = True
        Me.dmsReportFailed.CaptionHeight = 0
        Me.dmsReportFailed.CollapseColor = System.Drawing.Color.Empty
        Me.dmsReportFailed.ComboBoxSource = Nothing
        Me.dmsReportFailed.Cursor = System.Windows.Forms.Cursors.Default
        Me.dmsReportFailed.DataMember = ""
        Me.dmsReportFailed.DataSource = Nothing
        Me.dmsReportFailed.DataView = Nothing
        DmsData1.NoEvents = False
        DmsData1.OperatingSilent = False
        DmsData1.SessionId = ""
        Me.dmsReportFailed.DmsDataControl = DmsData1
        Me.dmsReportFailed.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.dmsReportFailed.ExpandColor = System.Drawing.Color.Empty
        Me.dmsReportFailed.ExportInProgress = False
        Me.dmsReportFailed.FetchRowStyles = False
        Me.dmsReportFailed.FilterBar = False
        Me.dmsReportFailed.GroupBar = False
        Me.dmsReportFailed.GroupByCaption = Nothing
        Me.dmsReportFailed.GroupSummary = DorleVo.DmsReport.GroupFooterMode.Off
        Me.dmsReportFailed.Heading = Nothing
        Me.dmsReportFailed.Location = New System.Drawing.Point(0, 39)
        Me.dmsReportFailed.LookupDataSource = Nothing
        Me.dmsReportFailed.MainViewStyle = DorleVo.DmsReport.ViewStyles.Grid
        Me.dmsReportFailed.MarqueeStyle = Nothing
        Me.dmsReportFailed.MultiSelect = False
        Me.dmsReportFailed.Name = "dmsReportFailed"
        Me.dmsReportFailed.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.dmsReportFailed.ScrollTrack = False
        Me.dmsReportFailed.ShowSelectedCell = True
        Me.dmsReportFailed.Size = New System.Drawing.Size(1027, 696)
        Me.dmsReportFailed.SourceDataView = Nothing
        Me.dmsReportFailed.TabIndex = 1
        Me.dmsReportFailed.ToolTipController = Nothing
        Me.dmsReportFailed.WrapCellPointer = False
        '
        'tabPageQueued
        '
        Me.tabPageQueued.Controls.Add(Me.btnReplayQueued)
        Me.tabPageQueued.Controls.Add(Me.dmsReportQueued)
        Me.tabPageQueued.Name = "tabPageQueued"
        Me.tabPageQueued.Size = New System.Drawing.Size(1027, 735)
        Me.tabPageQueued.Text = "Queued"
        '
        'dmsReportQueued
        '
        Me.dmsReportQueued.AllowColumnMove = True
        Me.dmsReportQueued.AllowSort = True
        Me.dmsReportQueued.AllowUpdate = False
        Me.dmsReportQueued.AllowUpdateOnBlur = False
        Me.dmsReportQueued.AlternatingRows = False
        Me.dmsReportQueued.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.dmsReportQueued.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dmsReportQueued.Appearance.Options.UseBorderColor = True
        Me.dmsReportQueued.Appearance.Options.UseFont = True
        Me.dmsReportQueued.AutoFilter = True
        Me.dmsReportQueued.CaptionHeight = 0
        Me.dmsReportQueued.CollapseColor = System.Drawing.Color.Empty
        Me.dmsReportQueued.ComboBoxSource = Nothing
        Me.dmsReportQueued.Cursor = System.Windows.Forms.Cursors.Default
        Me.dmsReportQueued.DataMember = ""
        Me.dmsReportQueued.DataSource = Nothing
        Me.dmsReportQueued.DataView = Nothing
        DmsData2.NoEvents = False
        DmsData2.OperatingSilent = False
        DmsData2.SessionId = ""
        Me.dmsReportQueued.DmsDataControl = DmsData2
        Me.dmsReportQueued.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.dmsReportQueued.ExpandColor = System.Drawing.Color.Empty
        Me.dmsReportQueued.ExportInProgress = False
        Me.dmsReportQueued.FetchRowStyles = False
        Me.dmsReportQueued.FilterBar = False
        Me.dmsReportQueued.GroupBar = False
        Me.dmsReportQueued.GroupByCaption = Nothing
        Me.dmsReportQueued.GroupSummary = DorleVo.DmsReport.GroupFooterMode.Off
        Me.dmsReportQueued.Heading = Nothing
        Me.dmsReportQueued.Location = New System.Drawing.Point(0, 42)
        Me.dmsReportQueued.LookupDataSource = Nothing
        Me.dmsReportQueued.MainViewStyle = DorleVo.DmsReport.ViewStyles.Grid
        Me.dmsReportQueued.MarqueeStyle = Nothing
        Me.dmsReportQueued.MultiSelect = False
        Me.dmsReportQueued.Name = "dmsReportQueued"
        Me.dmsReportQueued.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.dmsReportQueued.ScrollTrack = False
        Me.dmsReportQueued.ShowSelectedCell = True
        Me.dmsReportQueued.Size = New System.Drawing.Size(1027, 693)
        Me.dmsReportQueued.SourceDataView = Nothing
        Me.dmsReportQueued.TabIndex = 0
        Me.dmsReportQueued.ToolTipController = Nothing
        Me.dmsReportQueued.WrapCellPointer = False
        '
        'tabPageCleared
        '
        Me.tabPageCleared.Controls.Add(Me.btnReplayCleared)
        Me.tabPageCleared.Controls.Add(Me.dmsReportCleared)
        Me.tabPageCleared.Name = "tabPageCleared"
        Me.tabPageCleared.Size = New System.Drawing.Size(1027, 735)
        Me.tabPageCleared.Text = "Cleared"
        '
        'dmsReportCleared
        '
        Me.dmsReportCleared.AllowColumnMove = True
        Me.dmsReportCleared.AllowSort = True
        Me.dmsReportCleared.AllowUpdate = False
        Me.dmsReportCleared.AllowUpdateOnBlur = False
        Me.dmsReportCleared.AlternatingRows = False
        Me.dmsReportCleared.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.dmsReportCleared.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dmsReportCleared.Appearance.Options.UseBorderColor = True
        Me.dmsReportCleared.Appearance.Options.UseFont = True
        Me.dmsReportCleared.AutoFilter = True
        Me.dmsReportCleared.CaptionHeight = 0
        Me.dmsReportCleared.CollapseColor = System.Drawing.Color.Empty
        Me.dmsReportCleared.ComboBoxSource = Nothing
        Me.dmsReportCleared.Cursor = System.Windows.Forms.Cursors.Default
        Me.dmsReportCleared.DataMember = ""
        Me.dmsReportCleared.DataSource = Nothing
        Me.dmsReportCleared.DataView = Nothing
        DmsData3.NoEvents = False
        DmsData3.OperatingSilent = False
        DmsData3.SessionId = ""
        Me.dmsReportCleared.DmsDataControl = DmsData3
        Me.dmsReportCleared.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.dmsReportCleared.ExpandColor = System.Drawing.Color.Empty
        Me.dmsReportCleared.ExportInProgress = False
        Me.dmsReportCleared.FetchRowStyles = False
        Me.dmsReportCleared.FilterBar = False
        Me.dmsReportCleared.GroupBar = False
        Me.dmsReportCleared.GroupByCaption = Nothing
        Me.dmsReportCleared.GroupSummary = DorleVo.DmsReport.GroupFooterMode.Off
        Me.dmsReportCleared.Heading = Nothing
        Me.dmsReportCleared.Location = New System.Drawing.Point(0, 41)
        Me.dmsReportCleared.LookupDataSource = Nothing
        Me.dmsReportCleared.MainViewStyle = DorleVo.DmsReport.ViewStyles.Grid
        Me.dmsReportCleared.MarqueeStyle = Nothing
        Me.dmsReportCleared.MultiSelect = False
        Me.dmsReportCleared.Name = "dmsReportCleared"
        Me.dmsReportCleared.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.dmsReportCleared.ScrollTrack = False
        Me.dmsReportCleared.ShowSelectedCell = True
        Me.dmsReportCleared.Size = New System.Drawing.Size(1027, 694)
        Me.dmsReportCleared.SourceDataView = Nothing
        Me.dmsReportCleared.TabIndex = 1
        Me.dmsReportCleared.ToolTipController = Nothing
        Me.dmsReportCleared.WrapCellPointer = False
        '
        'xTabPage1
        '
        Me.xTabPage1.Name = "xTabPage1"
        Me.xTabPage1.Size = New System.Drawing.Size(546, 244)
        Me.xTabPage1.Text = "XtraTabPage1"
        '
        'btnReplayQueued
        '
        Me.btnReplayQueued.Location = New System.Drawing.Point(905, 8)
        Me.btnReplayQueued.Name = "btnReplayQueued"
        Me.btnReplayQueued.Size = New System.Drawing.Size(118, 22)
        Me.btnReplayQueued.TabIndex = 31
        Me.btnReplayQueued.Text = "Replay Selected"
        '
        'btnReplayCleared
        '
        Me.btnReplayCleared.Location = New System.Drawing.Point(906, 8)
        Me.btnReplayCleared.Name = "btnReplayCleared"
        Me.btnReplayCleared.Size = New System.Drawing.Size(118, 23)
        Me.btnReplayCleared.TabIndex = 31
        Me.btnReplayCleared.Text = "Replay Selected"
        '
        'frmLmsLogs
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(1091, 856)
        Me.Controls.Add(Me.GroupBox2)
        Me.Name = "frmLmsLogs"
        Me.Text = "Volkswagen - Lms logs"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Controls.SetChildIndex(Me.GroupBox2, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.tabControlLogViewer, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabControlLogViewer.ResumeLayout(False)
        Me.tabPageFailed.ResumeLayout(False)
        Me.tabPageQueued.ResumeLayout(False)
        Me.tabPageCleared.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tabPageFailed As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents dmsReportFailed As DorleVo.DmsReport
    Friend WithEvents dmsReportCleared As DorleVo.DmsReport
    Friend WithEvents btnReplayFailed As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnRefresh As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnReplayQueued As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnReplayCleared As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents xTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents dmsReportQueued As DorleVo.DmsReport
End Class
