<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmViewLoading
    Inherits TalvoTia.frmDmsBase

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents DmsReport1 As DorleVo.DmsReport
    Friend WithEvents btnClose As DorleVo.DmsButton
    Friend WithEvents TabControl1 As DorleVo.NavTabControl
    Friend WithEvents tabJobs As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tabMot As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents btnAll As System.Windows.Forms.RadioButton
    Friend WithEvents btnWaiting As System.Windows.Forms.RadioButton
    Friend WithEvents btnCollectionOnly As System.Windows.Forms.RadioButton
    Friend WithEvents btnCourtesyOnly As System.Windows.Forms.RadioButton
    Friend WithEvents TbpTechniciansHours As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents RptTechniciansHours As DorleVo.DmsReport
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmViewLoading))
        Dim DmsData1 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Dim DmsData2 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Dim DmsData3 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Dim DmsData4 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Me.DmsReport1 = New DorleVo.DmsReport()
        Me.btnClose = New DorleVo.DmsButton()
        Me.TabControl1 = New DorleVo.NavTabControl()
        Me.tabJobs = New DevExpress.XtraTab.XtraTabPage()
        Me.btnCourtesyOnly = New System.Windows.Forms.RadioButton()
        Me.btnCollectionOnly = New System.Windows.Forms.RadioButton()
        Me.btnWaiting = New System.Windows.Forms.RadioButton()
        Me.btnAll = New System.Windows.Forms.RadioButton()
        Me.tabMot = New DevExpress.XtraTab.XtraTabPage()
        Me.TbpLoanCar = New DevExpress.XtraTab.XtraTabPage()
        Me.RptLoanCar = New DorleVo.DmsReport()
        Me.TbpTechniciansHours = New DevExpress.XtraTab.XtraTabPage()
        Me.RptTechniciansHours = New DorleVo.DmsReport()
        Me.TbpSkillsLoading = New DevExpress.XtraTab.XtraTabPage()
        Me.RptSkillsLoading = New DorleVo.DmsReport()
        CType(Me.TabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.tabJobs.SuspendLayout()
        Me.TbpLoanCar.SuspendLayout()
        Me.TbpTechniciansHours.SuspendLayout()
        Me.TbpSkillsLoading.SuspendLayout()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(0, 457)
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
        'DmsReport1
        '
        Me.DmsReport1.AllowColumnMove = False
        Me.DmsReport1.AllowSort = True
        Me.DmsReport1.AllowUpdate = False
        Me.DmsReport1.AllowUpdateOnBlur = False
        Me.DmsReport1.AlternatingRows = False
        Me.DmsReport1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DmsReport1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsReport1.Appearance.Options.UseFont = True
        Me.DmsReport1.AutoFilter = True
        Me.DmsReport1.CaptionHeight = 17
        Me.DmsReport1.CollapseColor = System.Drawing.Color.Black
        Me.DmsReport1.Cursor = System.Windows.Forms.Cursors.Default
        Me.DmsReport1.DataMember = ""
        Me.DmsReport1.DataSource = Nothing
        Me.DmsReport1.DataView = Nothing
        DmsData1.NoEvents = False
        DmsData1.OperatingSilent = False
        DmsData1.SessionId = ""
        Me.DmsReport1.DmsDataControl = DmsData1
        Me.DmsReport1.ExpandColor = System.Drawing.Color.Black
        Me.DmsReport1.ExportInProgress = False
        Me.DmsReport1.FetchRowStyles = True
        Me.DmsReport1.FilterBar = False
        Me.DmsReport1.GroupBar = False
        Me.DmsReport1.GroupByCaption = "Drag a column header here to group by that column"
        Me.DmsReport1.GroupSummary = DorleVo.DmsReport.GroupFooterMode.SummaryText
        Me.DmsReport1.Heading = "Report"
        Me.DmsReport1.Location = New System.Drawing.Point(9, 38)
        Me.DmsReport1.MainViewStyle = DorleVo.DmsReport.ViewStyles.GridView
        Me.DmsReport1.MarqueeStyle = Nothing
        Me.DmsReport1.MultiSelect = False
        Me.DmsReport1.Name = "DmsReport1"
        Me.DmsReport1.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.DmsReport1.ScrollTrack = False
        Me.DmsReport1.ShowSelectedCell = True
        Me.DmsReport1.Size = New System.Drawing.Size(896, 361)
        Me.DmsReport1.SourceDataView = Nothing
        Me.DmsReport1.TabIndex = 1
        Me.DmsReport1.TabStop = False
        Me.DmsReport1.ToolTipController = Nothing
        Me.DmsReport1.WrapCellPointer = True
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClose.Appearance.Options.UseFont = True
        Me.btnClose.DefaultButton = True
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnClose.Location = New System.Drawing.Point(849, 452)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 23)
        Me.btnClose.TabIndex = 1
        Me.btnClose.Text = "Close"
        Me.btnClose.UseVisualStyleBackColor = False
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Location = New System.Drawing.Point(9, 9)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedTabPage = Me.tabJobs
        Me.TabControl1.Size = New System.Drawing.Size(920, 437)
        Me.TabControl1.TabIndex = 2
        Me.TabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tabJobs, Me.tabMot, Me.TbpLoanCar, Me.TbpTechniciansHours, Me.TbpSkillsLoading})
        '
        'tabJobs
        '
        Me.tabJobs.Controls.Add(Me.btnCourtesyOnly)
        Me.tabJobs.Controls.Add(Me.btnCollectionOnly)
        Me.tabJobs.Controls.Add(Me.btnWaiting)
        Me.tabJobs.Controls.Add(Me.btnAll)
        Me.tabJobs.Controls.Add(Me.DmsReport1)
        Me.tabJobs.Name = "tabJobs"
        Me.tabJobs.Size = New System.Drawing.Size(914, 409)
        Me.tabJobs.Text = "Loading"
        '
        'btnCourtesyOnly
        '
        Me.btnCourtesyOnly.Location = New System.Drawing.Point(328, 8)
        Me.btnCourtesyOnly.Name = "btnCourtesyOnly"
        Me.btnCourtesyOnly.Size = New System.Drawing.Size(128, 24)
        Me.btnCourtesyOnly.TabIndex = 5
        Me.btnCourtesyOnly.Text = "Courtesy Car Only"
        '
        'btnCollectionOnly
        '
        Me.btnCollectionOnly.Location = New System.Drawing.Point(224, 8)
        Me.btnCollectionOnly.Name = "btnCollectionOnly"
        Me.btnCollectionOnly.Size = New System.Drawing.Size(104, 24)
        Me.btnCollectionOnly.TabIndex = 4
        Me.btnCollectionOnly.Text = "Collection Only"
        '
        'btnWaiting
        '
        Me.btnWaiting.Location = New System.Drawing.Point(120, 8)
        Me.btnWaiting.Name = "btnWaiting"
        Me.btnWaiting.Size = New System.Drawing.Size(104, 24)
        Me.btnWaiting.TabIndex = 3
        Me.btnWaiting.Text = "Waiting Only"
        '
        'btnAll
        '
        Me.btnAll.Checked = True
        Me.btnAll.Location = New System.Drawing.Point(16, 8)
        Me.btnAll.Name = "btnAll"
        Me.btnAll.Size = New System.Drawing.Size(104, 24)
        Me.btnAll.TabIndex = 2
        Me.btnAll.TabStop = True
        Me.btnAll.Text = "All Jobs"
        '
        'tabMot
        '
        Me.tabMot.Name = "tabMot"
        Me.tabMot.Size = New System.Drawing.Size(914, 409)
        Me.tabMot.Text = "MOT Loading"
        '
        'TbpLoanCar
        '
        Me.TbpLoanCar.Controls.Add(Me.RptLoanCar)
        Me.TbpLoanCar.Name = "TbpLoanCar"
        Me.TbpLoanCar.Size = New System.Drawing.Size(914, 409)
        Me.TbpLoanCar.Text = "Loan Car"
        '
        'RptLoanCar
        '
        Me.RptLoanCar.AllowColumnMove = False
        Me.RptLoanCar.AllowSort = False
        Me.RptLoanCar.AllowUpdate = False
        Me.RptLoanCar.AllowUpdateOnBlur = False
        Me.RptLoanCar.AlternatingRows = False
        Me.RptLoanCar.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RptLoanCar.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RptLoanCar.Appearance.Options.UseFont = True
        Me.RptLoanCar.AutoFilter = True
        Me.RptLoanCar.CaptionHeight = 17
        Me.RptLoanCar.CollapseColor = System.Drawing.Color.Black
        Me.RptLoanCar.Cursor = System.Windows.Forms.Cursors.Default
        Me.RptLoanCar.DataMember = ""
        Me.RptLoanCar.DataSource = Nothing
        Me.RptLoanCar.DataView = Nothing
        DmsData2.NoEvents = False
        DmsData2.OperatingSilent = False
        DmsData2.SessionId = ""
        Me.RptLoanCar.DmsDataControl = DmsData2
        Me.RptLoanCar.ExpandColor = System.Drawing.Color.Black
        Me.RptLoanCar.ExportInProgress = False
        Me.RptLoanCar.FetchRowStyles = True
        Me.RptLoanCar.FilterBar = False
        Me.RptLoanCar.GroupBar = False
        Me.RptLoanCar.GroupByCaption = "Drag a column header here to group by that column"
        Me.RptLoanCar.GroupSummary = DorleVo.DmsReport.GroupFooterMode.SummaryText
        Me.RptLoanCar.Heading = "Report"
        Me.RptLoanCar.Location = New System.Drawing.Point(9, 10)
        Me.RptLoanCar.MainViewStyle = DorleVo.DmsReport.ViewStyles.GridView
        Me.RptLoanCar.MarqueeStyle = Nothing
        Me.RptLoanCar.MultiSelect = False
        Me.RptLoanCar.Name = "RptLoanCar"
        Me.RptLoanCar.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.RptLoanCar.ScrollTrack = False
        Me.RptLoanCar.ShowSelectedCell = True
        Me.RptLoanCar.Size = New System.Drawing.Size(896, 388)
        Me.RptLoanCar.SourceDataView = Nothing
        Me.RptLoanCar.TabIndex = 3
        Me.RptLoanCar.TabStop = False
        Me.RptLoanCar.ToolTipController = Nothing
        Me.RptLoanCar.WrapCellPointer = True
        '
        'TbpTechniciansHours
        '
        Me.TbpTechniciansHours.Controls.Add(Me.RptTechniciansHours)
        Me.TbpTechniciansHours.Name = "TbpTechniciansHours"
        Me.TbpTechniciansHours.Size = New System.Drawing.Size(914, 409)
        Me.TbpTechniciansHours.Text = "Technician's Hours"
        '
        'RptTechniciansHours
        '
        Me.RptTechniciansHours.AllowColumnMove = False
        Me.RptTechniciansHours.AllowSort = True
        Me.RptTechniciansHours.AllowUpdate = False
        Me.RptTechniciansHours.AllowUpdateOnBlur = False
        Me.RptTechniciansHours.AlternatingRows = False
        Me.RptTechniciansHours.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RptTechniciansHours.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RptTechniciansHours.Appearance.Options.UseFont = True
        Me.RptTechniciansHours.AutoFilter = True
        Me.RptTechniciansHours.CaptionHeight = 17
        Me.RptTechniciansHours.CollapseColor = System.Drawing.Color.Black
        Me.RptTechniciansHours.Cursor = System.Windows.Forms.Cursors.Default
        Me.RptTechniciansHours.DataMember = ""
        Me.RptTechniciansHours.DataSource = Nothing
        Me.RptTechniciansHours.DataView = Nothing
        DmsData3.NoEvents = False
        DmsData3.OperatingSilent = False
        DmsData3.SessionId = ""
        Me.RptTechniciansHours.DmsDataControl = DmsData3
        Me.RptTechniciansHours.ExpandColor = System.Drawing.Color.Black
        Me.RptTechniciansHours.ExportInProgress = False
        Me.RptTechniciansHours.FetchRowStyles = True
        Me.RptTechniciansHours.FilterBar = False
        Me.RptTechniciansHours.GroupBar = False
        Me.RptTechniciansHours.GroupByCaption = "Drag a column header here to group by that column"
        Me.RptTechniciansHours.GroupSummary = DorleVo.DmsReport.GroupFooterMode.SummaryText
        Me.RptTechniciansHours.Heading = "Report"
        Me.RptTechniciansHours.Location = New System.Drawing.Point(9, 9)
        Me.RptTechniciansHours.MainViewStyle = DorleVo.DmsReport.ViewStyles.GridView
        Me.RptTechniciansHours.MarqueeStyle = Nothing
        Me.RptTechniciansHours.MultiSelect = False
        Me.RptTechniciansHours.Name = "RptTechniciansHours"
        Me.RptTechniciansHours.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.RptTechniciansHours.ScrollTrack = False
        Me.RptTechniciansHours.ShowSelectedCell = True
        Me.RptTechniciansHours.Size = New System.Drawing.Size(896, 388)
        Me.RptTechniciansHours.SourceDataView = Nothing
        Me.RptTechniciansHours.TabIndex = 2
        Me.RptTechniciansHours.TabStop = False
        Me.RptTechniciansHours.ToolTipController = Nothing
        Me.RptTechniciansHours.WrapCellPointer = True
        '
        'TbpSkillsLoading
        '
        Me.TbpSkillsLoading.Controls.Add(Me.RptSkillsLoading)
        Me.TbpSkillsLoading.Name = "TbpSkillsLoading"
        Me.TbpSkillsLoading.Size = New System.Drawing.Size(914, 409)
        Me.TbpSkillsLoading.Text = "Skills Loading"
        '
        'RptSkillsLoading
        '
        Me.RptSkillsLoading.AllowColumnMove = False
        Me.RptSkillsLoading.AllowSort = True
        Me.RptSkillsLoading.AllowUpdate = False
        Me.RptSkillsLoading.AllowUpdateOnBlur = False
        Me.RptSkillsLoading.AlternatingRows = False
        Me.RptSkillsLoading.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RptSkillsLoading.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RptSkillsLoading.Appearance.Options.UseFont = True
        Me.RptSkillsLoading.AutoFilter = True
        Me.RptSkillsLoading.CaptionHeight = 17
        Me.RptSkillsLoading.CollapseColor = System.Drawing.Color.Black
        Me.RptSkillsLoading.Cursor = System.Windows.Forms.Cursors.Default
        Me.RptSkillsLoading.DataMember = ""
        Me.RptSkillsLoading.DataSource = Nothing
        Me.RptSkillsLoading.DataView = Nothing
        DmsData4.NoEvents = False
        DmsData4.OperatingSilent = False
        DmsData4.SessionId = ""
        Me.RptSkillsLoading.DmsDataControl = DmsData4
        Me.RptSkillsLoading.ExpandColor = System.Drawing.Color.Black
        Me.RptSkillsLoading.ExportInProgress = False
        Me.RptSkillsLoading.FetchRowStyles = True
        Me.RptSkillsLoading.FilterBar = False
        Me.RptSkillsLoading.GroupBar = False
        Me.RptSkillsLoading.GroupByCaption = "Drag a column header here to group by that column"
        Me.RptSkillsLoading.GroupSummary = DorleVo.DmsReport.GroupFooterMode.SummaryText
        Me.RptSkillsLoading.Heading = "Report"
        Me.RptSkillsLoading.Location = New System.Drawing.Point(9, 10)
        Me.RptSkillsLoading.MainViewStyle = DorleVo.DmsReport.ViewStyles.GridView
        Me.RptSkillsLoading.MarqueeStyle = Nothing
        Me.RptSkillsLoading.MultiSelect = False
        Me.RptSkillsLoading.Name = "RptSkillsLoading"
        Me.RptSkillsLoading.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.RptSkillsLoading.ScrollTrack = False
        Me.RptSkillsLoading.ShowSelectedCell = True
        Me.RptSkillsLoading.Size = New System.Drawing.Size(896, 388)
        Me.RptSkillsLoading.SourceDataView = Nothing
        Me.RptSkillsLoading.TabIndex = 3
        Me.RptSkillsLoading.TabStop = False
        Me.RptSkillsLoading.ToolTipController = Nothing
        Me.RptSkillsLoading.WrapCellPointer = True
        '
        'frmViewLoading
        '
        Me.AcceptButton = Me.btnClose
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.CancelButton = Me.btnClose
        Me.ClientSize = New System.Drawing.Size(936, 481)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.btnClose)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmViewLoading"
        Me.Text = "View Loading"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Controls.SetChildIndex(Me.btnClose, 0)
        Me.Controls.SetChildIndex(Me.TabControl1, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        CType(Me.TabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.tabJobs.ResumeLayout(False)
        Me.TbpLoanCar.ResumeLayout(False)
        Me.TbpTechniciansHours.ResumeLayout(False)
        Me.TbpSkillsLoading.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents TbpLoanCar As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents RptLoanCar As DorleVo.DmsReport
    Friend WithEvents TbpSkillsLoading As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents RptSkillsLoading As DorleVo.DmsReport
End Class
