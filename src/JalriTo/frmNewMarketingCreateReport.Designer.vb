<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmNewMarketingCreateReport
    Inherits TalvoTia.frmDmsBase

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents TabControl1 As DorleVo.NavTabControl
    Friend WithEvents tabDesign As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tabReport As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents tableReportedFields As DorleVo.DmsTable
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents btnReset As DorleVo.DmsButton
    Friend WithEvents DmsReport1 As DorleVo.DmsReport
    Friend WithEvents btnOK As DorleVo.DmsButton
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuExit As System.Windows.Forms.MenuItem
    Friend WithEvents mnuPrint As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    Friend WithEvents btnEmailReport As DorleVo.DmsButton
    Friend WithEvents btnSaveTemplate As DorleVo.DmsButton
    Friend WithEvents btnLoadTemplate As DorleVo.DmsButton
    Friend WithEvents FieldsReport As DorleVo.DmsReport
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmNewMarketingCreateReport))
        Dim clsDmsData1 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Dim clsDmsData2 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Me.TabControl1 = New DorleVo.NavTabControl()
        Me.tabDesign = New DevExpress.XtraTab.XtraTabPage()
        Me.FieldsReport = New DorleVo.DmsReport()
        Me.btnSaveTemplate = New DorleVo.DmsButton()
        Me.btnLoadTemplate = New DorleVo.DmsButton()
        Me.btnEmailReport = New DorleVo.DmsButton()
        Me.btnOK = New DorleVo.DmsButton()
        Me.btnReset = New DorleVo.DmsButton()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.tableReportedFields = New DorleVo.DmsTable()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.tabReport = New DevExpress.XtraTab.XtraTabPage()
        Me.DmsReport1 = New DorleVo.DmsReport()
        Me.MainMenu1 = New System.Windows.Forms.MainMenu(Me.components)
        Me.MenuItem1 = New System.Windows.Forms.MenuItem()
        Me.mnuPrint = New System.Windows.Forms.MenuItem()
        Me.mnuExit = New System.Windows.Forms.MenuItem()
        Me.MenuItem2 = New System.Windows.Forms.MenuItem()
        Me.mnuExportCsv = New System.Windows.Forms.MenuItem()
        CType(Me.TabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.tabDesign.SuspendLayout()
        Me.tabReport.SuspendLayout()
        Me.SuspendLayout()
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
        Me.TabControl1.AppearancePage.Header.Font = New System.Drawing.Font("Segoe UI", 15.0!)
        Me.TabControl1.AppearancePage.Header.Options.UseFont = True
        Me.TabControl1.AppearancePage.HeaderActive.Font = New System.Drawing.Font("Segoe UI", 15.0!)
        Me.TabControl1.AppearancePage.HeaderActive.Options.UseFont = True
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.TabControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedTabPage = Me.tabDesign
        Me.TabControl1.Size = New System.Drawing.Size(792, 916)
        Me.TabControl1.TabIndex = 1
        Me.TabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tabDesign, Me.tabReport})
        '
        'tabDesign
        '
        Me.tabDesign.Appearance.PageClient.BackColor = System.Drawing.Color.White
        Me.tabDesign.Appearance.PageClient.Options.UseBackColor = True
        Me.tabDesign.Controls.Add(Me.FieldsReport)
        Me.tabDesign.Controls.Add(Me.btnSaveTemplate)
        Me.tabDesign.Controls.Add(Me.btnLoadTemplate)
        Me.tabDesign.Controls.Add(Me.btnEmailReport)
        Me.tabDesign.Controls.Add(Me.btnOK)
        Me.tabDesign.Controls.Add(Me.btnReset)
        Me.tabDesign.Controls.Add(Me.Label2)
        Me.tabDesign.Controls.Add(Me.tableReportedFields)
        Me.tabDesign.Controls.Add(Me.Label1)
        Me.tabDesign.Name = "tabDesign"
        Me.tabDesign.Size = New System.Drawing.Size(788, 875)
        Me.tabDesign.Text = "Design"
        '
        'FieldsReport
        '
        Me.FieldsReport.AllowColumnMove = False
        Me.FieldsReport.AllowSort = True
        Me.FieldsReport.AllowUpdate = False
        Me.FieldsReport.AllowUpdateOnBlur = False
        Me.FieldsReport.AlternatingRows = False
        Me.FieldsReport.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.FieldsReport.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FieldsReport.Appearance.Options.UseBorderColor = True
        Me.FieldsReport.Appearance.Options.UseFont = True
        Me.FieldsReport.AutoFilter = True
        Me.FieldsReport.CacheResults = False
        Me.FieldsReport.CaptionHeight = 0
        Me.FieldsReport.CollapseColor = System.Drawing.Color.Empty
        Me.FieldsReport.ComboBoxSource = Nothing
        Me.FieldsReport.Cursor = System.Windows.Forms.Cursors.Default
        Me.FieldsReport.DataMember = ""
        Me.FieldsReport.DataSource = Nothing
        Me.FieldsReport.DataView = Nothing
        Me.FieldsReport.DisableDefaultRightClick = False
        clsDmsData1.NoEvents = False
        clsDmsData1.OperatingSilent = False
        clsDmsData1.SessionId = Nothing
        Me.FieldsReport.DmsDataControl = clsDmsData1
        Me.FieldsReport.ExpandColor = System.Drawing.Color.Empty
        Me.FieldsReport.ExportInProgress = False
        Me.FieldsReport.FetchRowStyles = False
        Me.FieldsReport.FilterBar = False
        Me.FieldsReport.GroupBar = False
        Me.FieldsReport.GroupByCaption = Nothing
        Me.FieldsReport.GroupSummary = DorleVo.DmsReport.GroupFooterMode.ShowCount
        Me.FieldsReport.Heading = Nothing
        Me.FieldsReport.Location = New System.Drawing.Point(6, 32)
        Me.FieldsReport.LookupDataSource = Nothing
        Me.FieldsReport.MainViewStyle = DorleVo.DmsReport.ViewStyles.GRID
        Me.FieldsReport.MarqueeStyle = Nothing
        Me.FieldsReport.MultiSelect = False
        Me.FieldsReport.Name = "FieldsReport"
        Me.FieldsReport.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.FieldsReport.ScrollTrack = False
        Me.FieldsReport.ShowSelectedCell = True
        Me.FieldsReport.Size = New System.Drawing.Size(258, 432)
        Me.FieldsReport.SourceDataView = Nothing
        Me.FieldsReport.TabIndex = 11
        Me.FieldsReport.TimeAwareColouring = False
        Me.FieldsReport.ToolTipController = Nothing
        Me.FieldsReport.WrapCellPointer = False
        '
        'btnSaveTemplate
        '
        Me.btnSaveTemplate.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnSaveTemplate.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSaveTemplate.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnSaveTemplate.Appearance.Options.UseBackColor = True
        Me.btnSaveTemplate.Appearance.Options.UseFont = True
        Me.btnSaveTemplate.Appearance.Options.UseForeColor = True
        Me.btnSaveTemplate.DefaultButton = False
        Me.btnSaveTemplate.DmsDataControl = Nothing
        Me.btnSaveTemplate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSaveTemplate.Location = New System.Drawing.Point(671, 311)
        Me.btnSaveTemplate.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnSaveTemplate.Name = "btnSaveTemplate"
        Me.btnSaveTemplate.Size = New System.Drawing.Size(97, 23)
        Me.btnSaveTemplate.TabIndex = 10
        Me.btnSaveTemplate.Text = "Save Template"
        Me.btnSaveTemplate.UseVisualStyleBackColor = False
        '
        'btnLoadTemplate
        '
        Me.btnLoadTemplate.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnLoadTemplate.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLoadTemplate.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnLoadTemplate.Appearance.Options.UseBackColor = True
        Me.btnLoadTemplate.Appearance.Options.UseFont = True
        Me.btnLoadTemplate.Appearance.Options.UseForeColor = True
        Me.btnLoadTemplate.DefaultButton = False
        Me.btnLoadTemplate.DmsDataControl = Nothing
        Me.btnLoadTemplate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnLoadTemplate.Location = New System.Drawing.Point(671, 351)
        Me.btnLoadTemplate.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnLoadTemplate.Name = "btnLoadTemplate"
        Me.btnLoadTemplate.Size = New System.Drawing.Size(97, 23)
        Me.btnLoadTemplate.TabIndex = 9
        Me.btnLoadTemplate.Text = "Load Template"
        Me.btnLoadTemplate.UseVisualStyleBackColor = False
        '
        'btnEmailReport
        '
        Me.btnEmailReport.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnEmailReport.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnEmailReport.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnEmailReport.Appearance.Options.UseBackColor = True
        Me.btnEmailReport.Appearance.Options.UseFont = True
        Me.btnEmailReport.Appearance.Options.UseForeColor = True
        Me.btnEmailReport.DefaultButton = False
        Me.btnEmailReport.DmsDataControl = Nothing
        Me.btnEmailReport.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnEmailReport.Location = New System.Drawing.Point(671, 391)
        Me.btnEmailReport.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnEmailReport.Name = "btnEmailReport"
        Me.btnEmailReport.Size = New System.Drawing.Size(97, 24)
        Me.btnEmailReport.TabIndex = 8
        Me.btnEmailReport.Text = "Email Report"
        Me.btnEmailReport.UseVisualStyleBackColor = False
        '
        'btnOK
        '
        Me.btnOK.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnOK.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnOK.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnOK.Appearance.Options.UseBackColor = True
        Me.btnOK.Appearance.Options.UseFont = True
        Me.btnOK.Appearance.Options.UseForeColor = True
        Me.btnOK.DefaultButton = False
        Me.btnOK.DmsDataControl = Nothing
        Me.btnOK.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnOK.Location = New System.Drawing.Point(671, 432)
        Me.btnOK.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(97, 24)
        Me.btnOK.TabIndex = 7
        Me.btnOK.Text = "Create Report"
        Me.btnOK.UseVisualStyleBackColor = False
        '
        'btnReset
        '
        Me.btnReset.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnReset.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnReset.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnReset.Appearance.Options.UseBackColor = True
        Me.btnReset.Appearance.Options.UseFont = True
        Me.btnReset.Appearance.Options.UseForeColor = True
        Me.btnReset.DefaultButton = False
        Me.btnReset.DmsDataControl = Nothing
        Me.btnReset.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnReset.Location = New System.Drawing.Point(291, 32)
        Me.btnReset.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnReset.Name = "btnReset"
        Me.btnReset.Size = New System.Drawing.Size(75, 23)
        Me.btnReset.TabIndex = 6
        Me.btnReset.Text = "Reset"
        Me.btnReset.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label2.Location = New System.Drawing.Point(400, 8)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(100, 23)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Reported Fields"
        '
        'tableReportedFields
        '
        Me.tableReportedFields.AllowManualSort = False
        Me.tableReportedFields.AllowMultiSelect = False
        Me.tableReportedFields.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tableReportedFields.Appearance.Options.UseFont = True
        Me.tableReportedFields.Backcolor = System.Drawing.Color.Empty
        Me.tableReportedFields.CacheResults = False
        Me.tableReportedFields.Checked = False
        Me.tableReportedFields.Cols = 0
        Me.tableReportedFields.ColumnAutoSize = True
        Me.tableReportedFields.DmsDataControl = Nothing
        Me.tableReportedFields.Location = New System.Drawing.Point(400, 32)
        Me.tableReportedFields.Name = "tableReportedFields"
        Me.tableReportedFields.NoRefresh = False
        Me.tableReportedFields.Size = New System.Drawing.Size(256, 432)
        Me.tableReportedFields.TabIndex = 2
        Me.tableReportedFields.TableStyle = DorleVo.DmsTable.Style.TableWithCheckbox
        '
        'Label1
        '
        Me.Label1.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label1.Location = New System.Drawing.Point(8, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(100, 23)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Available Fields"
        '
        'tabReport
        '
        Me.tabReport.Appearance.PageClient.BackColor = System.Drawing.Color.White
        Me.tabReport.Appearance.PageClient.Options.UseBackColor = True
        Me.tabReport.Controls.Add(Me.DmsReport1)
        Me.tabReport.Name = "tabReport"
        Me.tabReport.Size = New System.Drawing.Size(788, 833)
        Me.tabReport.Text = "Report"
        '
        'DmsReport1
        '
        Me.DmsReport1.AllowColumnMove = True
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
        Me.DmsReport1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DmsReport1.CacheResults = False
        Me.DmsReport1.CaptionHeight = 17
        Me.DmsReport1.CollapseColor = System.Drawing.Color.Black
        Me.DmsReport1.ComboBoxSource = Nothing
        Me.DmsReport1.Cursor = System.Windows.Forms.Cursors.Default
        Me.DmsReport1.DataMember = ""
        Me.DmsReport1.DataSource = Nothing
        Me.DmsReport1.DataView = Nothing
        Me.DmsReport1.DisableDefaultRightClick = False
        clsDmsData2.NoEvents = False
        clsDmsData2.OperatingSilent = False
        clsDmsData2.SessionId = Nothing
        Me.DmsReport1.DmsDataControl = clsDmsData2
        Me.DmsReport1.ExpandColor = System.Drawing.Color.Black
        Me.DmsReport1.ExportInProgress = False
        Me.DmsReport1.FetchRowStyles = True
        Me.DmsReport1.FilterBar = False
        Me.DmsReport1.GroupBar = False
        Me.DmsReport1.GroupByCaption = "Drag a column header here to group by that column"
        Me.DmsReport1.GroupSummary = DorleVo.DmsReport.GroupFooterMode.ShowCount
        Me.DmsReport1.Heading = "Report"
        Me.DmsReport1.Location = New System.Drawing.Point(0, 0)
        Me.DmsReport1.LookupDataSource = Nothing
        Me.DmsReport1.MainViewStyle = DorleVo.DmsReport.ViewStyles.GRID
        Me.DmsReport1.MarqueeStyle = Nothing
        Me.DmsReport1.MultiSelect = False
        Me.DmsReport1.Name = "DmsReport1"
        Me.DmsReport1.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.DmsReport1.ScrollTrack = False
        Me.DmsReport1.ShowSelectedCell = True
        Me.DmsReport1.Size = New System.Drawing.Size(788, 835)
        Me.DmsReport1.SourceDataView = Nothing
        Me.DmsReport1.TabIndex = 0
        Me.DmsReport1.TimeAwareColouring = False
        Me.DmsReport1.ToolTipController = Nothing
        Me.DmsReport1.WrapCellPointer = True
        '
        'MainMenu1
        '
        Me.MainMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem1, Me.MenuItem2})
        '
        'MenuItem1
        '
        Me.MenuItem1.Index = 0
        Me.MenuItem1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuPrint, Me.mnuExit})
        Me.MenuItem1.Text = "File"
        '
        'mnuPrint
        '
        Me.mnuPrint.Index = 0
        Me.mnuPrint.Text = "Print"
        '
        'mnuExit
        '
        Me.mnuExit.Index = 1
        Me.mnuExit.Text = "Exit"
        '
        'MenuItem2
        '
        Me.MenuItem2.Index = 1
        Me.MenuItem2.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuExportCsv})
        Me.MenuItem2.Text = "Export"
        '
        'mnuExportCsv
        '
        Me.mnuExportCsv.Index = 0
        Me.mnuExportCsv.Text = "To Spreadsheet"
        '
        'frmNewMarketingCreateReport
        '
        Me.Appearance.BackColor = System.Drawing.Color.AliceBlue
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(792, 941)
        Me.Controls.Add(Me.TabControl1)
        Me.IconOptions.Icon = CType(resources.GetObject("frmNewMarketingCreateReport.IconOptions.Icon"), System.Drawing.Icon)
        Me.IconOptions.SvgImage = CType(resources.GetObject("frmNewMarketingCreateReport.IconOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Menu = Me.MainMenu1
        Me.Name = "frmNewMarketingCreateReport"
        Me.Text = "Create Marketing Report [BR: 0 CO: ]"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Controls.SetChildIndex(Me.TabControl1, 0)
        CType(Me.TabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.tabDesign.ResumeLayout(False)
        Me.tabReport.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents mnuExportCsv As System.Windows.Forms.MenuItem
End Class
