Partial Class frmUsageReport
    Inherits TalvoTia.frmDmsBase

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents TabControl1 As DorleVo.NavTabControl
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuPrint As System.Windows.Forms.MenuItem
    Friend WithEvents mnuExport As System.Windows.Forms.MenuItem
    Friend WithEvents tabSelection As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tabReport As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents btnReport As DorleVo.DmsButton
    Friend WithEvents rptJobs As DorleVo.DmsReport
    Friend WithEvents Label2 As DorleVo.DmsLabel
    Friend WithEvents txtJobPage As DorleVo.DmsLookup
    Friend WithEvents Label1 As DorleVo.DmsLabel
    Friend WithEvents report As DorleVo.DmsReport
    Friend WithEvents Label3 As DorleVo.DmsLabel
    Friend WithEvents Label4 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox1 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox2 As DorleVo.DmsTextBox
    Friend WithEvents Label5 As DorleVo.DmsLabel
    Friend WithEvents DmsBranchList1 As DorleVo.DmsBranchList
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmUsageReport))
        Dim DmsDataControl6 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Dim DmsDataControl7 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Me.TabControl1 = New DorleVo.NavTabControl()
        Me.tabSelection = New DevExpress.XtraTab.XtraTabPage()
        Me.DmsBranchList1 = New DorleVo.DmsBranchList()
        Me.Label5 = New DorleVo.DmsLabel()
        Me.DmsTextBox2 = New DorleVo.DmsTextBox()
        Me.DmsTextBox1 = New DorleVo.DmsTextBox()
        Me.Label4 = New DorleVo.DmsLabel()
        Me.Label3 = New DorleVo.DmsLabel()
        Me.btnReport = New DorleVo.DmsButton()
        Me.rptJobs = New DorleVo.DmsReport()
        Me.Label2 = New DorleVo.DmsLabel()
        Me.txtJobPage = New DorleVo.DmsLookup()
        Me.Label1 = New DorleVo.DmsLabel()
        Me.tabReport = New DevExpress.XtraTab.XtraTabPage()
        Me.report = New DorleVo.DmsReport()
        Me.MainMenu1 = New System.Windows.Forms.MainMenu(Me.components)
        Me.MenuItem1 = New System.Windows.Forms.MenuItem()
        Me.mnuPrint = New System.Windows.Forms.MenuItem()
        Me.mnuExport = New System.Windows.Forms.MenuItem()
        CType(Me.TabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.tabSelection.SuspendLayout()
        Me.tabReport.SuspendLayout()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(0, 525)
        Me.StatusBar1.Size = New System.Drawing.Size(808, 24)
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
        'TabControl1
        '
        Me.TabControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Location = New System.Drawing.Point(8, 8)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedTabPage = Me.tabSelection
        Me.TabControl1.Size = New System.Drawing.Size(792, 553)
        Me.TabControl1.TabIndex = 1
        Me.TabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tabSelection, Me.tabReport})
        '
        'tabSelection
        '
        Me.tabSelection.Controls.Add(Me.DmsBranchList1)
        Me.tabSelection.Controls.Add(Me.Label5)
        Me.tabSelection.Controls.Add(Me.DmsTextBox2)
        Me.tabSelection.Controls.Add(Me.DmsTextBox1)
        Me.tabSelection.Controls.Add(Me.Label4)
        Me.tabSelection.Controls.Add(Me.Label3)
        Me.tabSelection.Controls.Add(Me.btnReport)
        Me.tabSelection.Controls.Add(Me.rptJobs)
        Me.tabSelection.Controls.Add(Me.Label2)
        Me.tabSelection.Controls.Add(Me.txtJobPage)
        Me.tabSelection.Controls.Add(Me.Label1)
        Me.tabSelection.Name = "tabSelection"
        Me.tabSelection.Size = New System.Drawing.Size(790, 528)
        Me.tabSelection.Text = "Selection"
        '
        'DmsBranchList1
        '
        Me.DmsBranchList1.Amc = 4
        Me.DmsBranchList1.DmsDataControl = Nothing
        Me.DmsBranchList1.Location = New System.Drawing.Point(120, 75)
        Me.DmsBranchList1.Name = "DmsBranchList1"
        Me.DmsBranchList1.RecordName = "Date"
        Me.DmsBranchList1.Size = New System.Drawing.Size(224, 24)
        Me.DmsBranchList1.SungleBranch = False
        Me.DmsBranchList1.TabIndex = 16
        '
        'Label5
        '
        Me.Label5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label5.ImageAlign = Nothing
        Me.Label5.Location = New System.Drawing.Point(24, 78)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(33, 13)
        Me.Label5.TabIndex = 15
        Me.Label5.Text = "Branch"
        Me.Label5.TextAlign = Nothing
        '
        'DmsTextBox2
        '
        Me.DmsTextBox2.AIPrompt = ""
        Me.DmsTextBox2.Amc = 2
        Me.DmsTextBox2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox2.Appearance.Options.UseFont = True
        Me.DmsTextBox2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox2.DmsDataControl = Nothing
        Me.DmsTextBox2.IsModified = False
        Me.DmsTextBox2.IsSage = False
        Me.DmsTextBox2.Location = New System.Drawing.Point(120, 45)
        Me.DmsTextBox2.MultiLine = False
        Me.DmsTextBox2.MultiLineSeperator = "ü"
        Me.DmsTextBox2.Name = "DmsTextBox2"
        Me.DmsTextBox2.Password = False
        Me.DmsTextBox2.RecordName = "Date"
        Me.DmsTextBox2.SelectionStart = CType(0, Object)
        Me.DmsTextBox2.Size = New System.Drawing.Size(96, 24)
        Me.DmsTextBox2.Svmc = 0
        Me.DmsTextBox2.TabIndex = 2
        Me.DmsTextBox2.Type = DorleVo.DmsTextBox.DataType.Date_dt
        Me.DmsTextBox2.Vmc = 0
        '
        'DmsTextBox1
        '
        Me.DmsTextBox1.AIPrompt = ""
        Me.DmsTextBox1.Amc = 1
        Me.DmsTextBox1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox1.Appearance.Options.UseFont = True
        Me.DmsTextBox1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox1.DmsDataControl = Nothing
        Me.DmsTextBox1.IsModified = False
        Me.DmsTextBox1.IsSage = False
        Me.DmsTextBox1.Location = New System.Drawing.Point(120, 16)
        Me.DmsTextBox1.MultiLine = False
        Me.DmsTextBox1.MultiLineSeperator = "ü"
        Me.DmsTextBox1.Name = "DmsTextBox1"
        Me.DmsTextBox1.Password = False
        Me.DmsTextBox1.RecordName = "Date"
        Me.DmsTextBox1.SelectionStart = CType(0, Object)
        Me.DmsTextBox1.Size = New System.Drawing.Size(96, 24)
        Me.DmsTextBox1.Svmc = 0
        Me.DmsTextBox1.TabIndex = 1
        Me.DmsTextBox1.Type = DorleVo.DmsTextBox.DataType.Date_dt
        Me.DmsTextBox1.Vmc = 0
        '
        'Label4
        '
        Me.Label4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label4.ImageAlign = Nothing
        Me.Label4.Location = New System.Drawing.Point(24, 45)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(38, 13)
        Me.Label4.TabIndex = 12
        Me.Label4.Text = "Date To"
        Me.Label4.TextAlign = Nothing
        '
        'Label3
        '
        Me.Label3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label3.ImageAlign = Nothing
        Me.Label3.Location = New System.Drawing.Point(24, 17)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(50, 13)
        Me.Label3.TabIndex = 11
        Me.Label3.Text = "Date From"
        Me.Label3.TextAlign = Nothing
        '
        'btnReport
        '
        Me.btnReport.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnReport.Appearance.Options.UseFont = True
        Me.btnReport.DefaultButton = False
        Me.btnReport.DmsDataControl = Nothing
        Me.btnReport.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnReport.Location = New System.Drawing.Point(673, 437)
        Me.btnReport.Name = "btnReport"
        Me.btnReport.Size = New System.Drawing.Size(75, 23)
        Me.btnReport.TabIndex = 4
        Me.btnReport.Text = "Report"
        Me.btnReport.UseVisualStyleBackColor = False
        '
        'rptJobs
        '
        Me.rptJobs.AllowColumnMove = False
        Me.rptJobs.AllowSort = True
        Me.rptJobs.AllowUpdate = False
        Me.rptJobs.AllowUpdateOnBlur = False
        Me.rptJobs.AlternatingRows = False
        Me.rptJobs.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rptJobs.Appearance.Options.UseFont = True
        Me.rptJobs.AutoFilter = True
        Me.rptJobs.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.rptJobs.CaptionHeight = 17
        Me.rptJobs.CollapseColor = System.Drawing.Color.Black
        Me.rptJobs.ComboBoxSource = Nothing
        Me.rptJobs.Cursor = System.Windows.Forms.Cursors.Default
        Me.rptJobs.DataMember = ""
        Me.rptJobs.DataSource = Nothing
        Me.rptJobs.DataView = Nothing
        DmsDataControl6.NoEvents = False
        DmsDataControl6.OperatingSilent = False
        DmsDataControl6.SessionId = ""
        Me.rptJobs.DmsDataControl = DmsDataControl6
        Me.rptJobs.ExpandColor = System.Drawing.Color.Black
        Me.rptJobs.ExportInProgress = False
        Me.rptJobs.FetchRowStyles = True
        Me.rptJobs.FilterBar = False
        Me.rptJobs.GroupBar = False
        Me.rptJobs.GroupByCaption = "Drag a column header here to group by that column"
        Me.rptJobs.GroupSummary = DorleVo.DmsReport.GroupFooterMode.Left
        Me.rptJobs.Heading = "Report"
        Me.rptJobs.Location = New System.Drawing.Point(120, 141)
        Me.rptJobs.LookupDataSource = Nothing
        Me.rptJobs.MainViewStyle = DorleVo.DmsReport.ViewStyles.Card
        Me.rptJobs.MarqueeStyle = Nothing
        Me.rptJobs.MultiSelect = False
        Me.rptJobs.Name = "rptJobs"
        Me.rptJobs.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.rptJobs.ScrollTrack = False
        Me.rptJobs.ShowSelectedCell = True
        Me.rptJobs.Size = New System.Drawing.Size(512, 320)
        Me.rptJobs.SourceDataView = Nothing
        Me.rptJobs.TabIndex = 9
        Me.rptJobs.ToolTipController = Nothing
        Me.rptJobs.WrapCellPointer = True
        '
        'Label2
        '
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label2.ImageAlign = Nothing
        Me.Label2.Location = New System.Drawing.Point(24, 142)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(45, 13)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = "Job Code"
        Me.Label2.TextAlign = Nothing
        '
        'txtJobPage
        '
        Me.txtJobPage.AllowCreate = False
        Me.txtJobPage.Amc = 1
        Me.txtJobPage.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtJobPage.Appearance.Options.UseFont = True
        Me.txtJobPage.DefaultValue = Nothing
        Me.txtJobPage.Description = Nothing
        Me.txtJobPage.DmsDataControl = Nothing
        Me.txtJobPage.DmsRecordName = "JobPage"
        Me.txtJobPage.IsCompany = False
        Me.txtJobPage.Location = New System.Drawing.Point(120, 107)
        Me.txtJobPage.LookupAmc = "1"
        Me.txtJobPage.LookupFileName = "PROFILE.TABLES"
        Me.txtJobPage.LookupItemName = "JOB.GROUPS"
        Me.txtJobPage.Name = "txtJobPage"
        Me.txtJobPage.Size = New System.Drawing.Size(400, 24)
        Me.txtJobPage.Svmc = 0
        Me.txtJobPage.TabIndex = 3
        Me.txtJobPage.Value = Nothing
        Me.txtJobPage.Vmc = 0
        '
        'Label1
        '
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.ImageAlign = Nothing
        Me.Label1.Location = New System.Drawing.Point(24, 111)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(44, 13)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "Job Page"
        Me.Label1.TextAlign = Nothing
        '
        'tabReport
        '
        Me.tabReport.Controls.Add(Me.report)
        Me.tabReport.Name = "tabReport"
        Me.tabReport.Size = New System.Drawing.Size(790, 528)
        Me.tabReport.Text = "Report"
        '
        'report
        '
        Me.report.AllowColumnMove = False
        Me.report.AllowSort = True
        Me.report.AllowUpdate = False
        Me.report.AllowUpdateOnBlur = False
        Me.report.AlternatingRows = False
        Me.report.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.report.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.report.Appearance.Options.UseFont = True
        Me.report.AutoFilter = True
        Me.report.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.report.CaptionHeight = 17
        Me.report.CollapseColor = System.Drawing.Color.Black
        Me.report.ComboBoxSource = Nothing
        Me.report.Cursor = System.Windows.Forms.Cursors.Default
        Me.report.DataMember = ""
        Me.report.DataSource = Nothing
        Me.report.DataView = Nothing
        DmsDataControl7.NoEvents = False
        DmsDataControl7.OperatingSilent = False
        DmsDataControl7.SessionId = ""
        Me.report.DmsDataControl = DmsDataControl7
        Me.report.ExpandColor = System.Drawing.Color.Black
        Me.report.ExportInProgress = False
        Me.report.FetchRowStyles = True
        Me.report.FilterBar = False
        Me.report.GroupBar = False
        Me.report.GroupByCaption = "Drag a column header here to group by that column"
        Me.report.GroupSummary = DorleVo.DmsReport.GroupFooterMode.Left
        Me.report.Heading = "Report"
        Me.report.Location = New System.Drawing.Point(8, 7)
        Me.report.LookupDataSource = Nothing
        Me.report.MainViewStyle = DorleVo.DmsReport.ViewStyles.Card
        Me.report.MarqueeStyle = Nothing
        Me.report.MultiSelect = False
        Me.report.Name = "report"
        Me.report.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.report.ScrollTrack = False
        Me.report.ShowSelectedCell = True
        Me.report.Size = New System.Drawing.Size(774, 514)
        Me.report.SourceDataView = Nothing
        Me.report.TabIndex = 0
        Me.report.ToolTipController = Nothing
        Me.report.WrapCellPointer = True
        '
        'MainMenu1
        '
        Me.MainMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem1})
        '
        'MenuItem1
        '
        Me.MenuItem1.Index = 0
        Me.MenuItem1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuPrint, Me.mnuExport})
        Me.MenuItem1.Text = "Export"
        '
        'mnuPrint
        '
        Me.mnuPrint.Index = 0
        Me.mnuPrint.Text = "Print"
        '
        'mnuExport
        '
        Me.mnuExport.Index = 1
        Me.mnuExport.Text = "Export to Spreadsheet"
        '
        'frmUsageReport
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(808, 591)
        Me.Controls.Add(Me.TabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.IconOptions.Icon = CType(resources.GetObject("frmUsageReport.IconOptions.Icon"), System.Drawing.Icon)
        Me.Menu = Me.MainMenu1
        Me.Name = "frmUsageReport"
        Me.Text = "Job Code Usage Report"
        Me.Controls.SetChildIndex(Me.TabControl1, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        CType(Me.TabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.tabSelection.ResumeLayout(False)
        Me.tabSelection.PerformLayout()
        Me.tabReport.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
