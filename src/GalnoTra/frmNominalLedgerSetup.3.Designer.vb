Partial Class frmNominalLedgerSetup
    Inherits TalvoTia.frmDmsBase

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmNominalLedgerSetup))
        Dim DmsData1 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Dim DmsData2 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Dim DmsData3 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Me.TabControl1 = New DorleVo.NavTabControl()
        Me.TabPage3 = New DevExpress.XtraTab.XtraTabPage()
        Me.btnImport = New DorleVo.DmsButton()
        Me.btnExport = New DorleVo.DmsButton()
        Me.btnCreate = New DorleVo.DmsButton()
        Me.rptShortcuts = New DorleVo.DmsReport()
        Me.TabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.btnSaveBackPosting = New DorleVo.DmsButton()
        Me.DmsTextBox1 = New DorleVo.DmsTextBox()
        Me.Label1 = New DorleVo.DmsLabel()
        Me.TabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.btnExportNominalCodes = New DorleVo.DmsButton()
        Me.btnPrint = New DorleVo.DmsButton()
        Me.btnCreateNomCode = New DorleVo.DmsButton()
        Me.rptNominalCodes = New DorleVo.DmsReport()
        Me.tabTrialBalanceSetup = New DevExpress.XtraTab.XtraTabPage()
        Me.DmsCheckBox4 = New DorleVo.DmsCheckBox()
        Me.btnPlCategoryAdd = New DorleVo.DmsButton()
        Me.tblPlCategories = New DorleVo.DmsTable()
        Me.Label17 = New DorleVo.DmsLabel()
        Me.btnAddSlCategory = New DorleVo.DmsButton()
        Me.tblSlCategories = New DorleVo.DmsTable()
        Me.Label16 = New DorleVo.DmsLabel()
        Me.btnAddNominalReMap = New DorleVo.DmsButton()
        Me.tblNominalRemap = New DorleVo.DmsTable()
        Me.Label15 = New DorleVo.DmsLabel()
        Me.DmsCheckBox3 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox2 = New DorleVo.DmsCheckBox()
        Me.btnTBSetupSave = New DorleVo.DmsButton()
        Me.btnTbSetupMakesAdd = New DorleVo.DmsButton()
        Me.btnAddTbSetupFranchise = New DorleVo.DmsButton()
        Me.tblTbSetupMakes = New DorleVo.DmsTable()
        Me.Label12 = New DorleVo.DmsLabel()
        Me.tblTbSetupParts = New DorleVo.DmsTable()
        Me.Label11 = New DorleVo.DmsLabel()
        Me.DmsCheckBox1 = New DorleVo.DmsCheckBox()
        Me.tabNominalReporting = New DevExpress.XtraTab.XtraTabPage()
        Me.GroupBox1 = New DorleVo.DmsGroupControl()
        Me.btnTBAddSortedColumn = New DorleVo.DmsButton()
        Me.btnTbAddDisplayedColumn = New DorleVo.DmsButton()
        Me.Label4 = New DorleVo.DmsLabel()
        Me.tblTBSortedColumns = New DorleVo.DmsTable()
        Me.btnTbSave = New DorleVo.DmsButton()
        Me.Label3 = New DorleVo.DmsLabel()
        Me.tblNominalReportDisplayColumns = New DorleVo.DmsTable()
        Me.txtTbReportStyle = New DorleVo.DmsLookup()
        Me.Label2 = New DorleVo.DmsLabel()
        Me.tabTransactions = New DevExpress.XtraTab.XtraTabPage()
        Me.GroupBox2 = New DorleVo.DmsGroupControl()
        Me.btnTransactionReportAddSubTotals = New DorleVo.DmsButton()
        Me.Label8 = New DorleVo.DmsLabel()
        Me.tblTransactionReportTotalledColumns = New DorleVo.DmsTable()
        Me.btnTransactionReportAddSortedColumn = New DorleVo.DmsButton()
        Me.btnTransactionReportAddDisplayedColumn = New DorleVo.DmsButton()
        Me.Label6 = New DorleVo.DmsLabel()
        Me.tblTransactionReportSortedColumns = New DorleVo.DmsTable()
        Me.btnTransactionReportSave = New DorleVo.DmsButton()
        Me.Label7 = New DorleVo.DmsLabel()
        Me.tblTransactionReportDisplayedColumns = New DorleVo.DmsTable()
        Me.txtTransactionReport = New DorleVo.DmsLookup()
        Me.Label5 = New DorleVo.DmsLabel()
        Me.tabPurchaseOrderConfig = New DevExpress.XtraTab.XtraTabPage()
        Me.btnAddAuthoriser = New DorleVo.DmsButton()
        Me.tblPurchaseOrderAuthorisers = New DorleVo.DmsTable()
        Me.Label10 = New DorleVo.DmsLabel()
        Me.btnAddPurchaseOrderLevels = New DorleVo.DmsButton()
        Me.tblPurchaseOrderLevels = New DorleVo.DmsTable()
        Me.Label9 = New DorleVo.DmsLabel()
        Me.tabMakeModel = New DevExpress.XtraTab.XtraTabPage()
        Me.BtnRemoveMake = New DorleVo.DmsButton()
        Me.btnExportModelList = New DorleVo.DmsButton()
        Me.tableModels = New DorleVo.DmsTable()
        Me.Label14 = New DorleVo.DmsLabel()
        Me.tableMakes = New DorleVo.DmsTable()
        Me.Label13 = New DorleVo.DmsLabel()
        Me.tabBankSetup = New DevExpress.XtraTab.XtraTabPage()
        Me.btnAddBank = New DorleVo.DmsButton()
        Me.lblBanks = New DorleVo.DmsLabel()
        Me.rptBanks = New DorleVo.DmsReport()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.XtraTabPage3 = New DevExpress.XtraTab.XtraTabPage()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        CType(Me.TabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.tabTrialBalanceSetup.SuspendLayout()
        CType(Me.DmsCheckBox4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabNominalReporting.SuspendLayout()
        CType(Me.GroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.tabTransactions.SuspendLayout()
        CType(Me.GroupBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.tabPurchaseOrderConfig.SuspendLayout()
        Me.tabMakeModel.SuspendLayout()
        Me.tabBankSetup.SuspendLayout()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(24, 685)
        Me.StatusBar1.Size = New System.Drawing.Size(342, 0)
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
        Me.TabControl1.AllowHtmlDraw = True
        Me.TabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Location = New System.Drawing.Point(9, 9)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedTabPage = Me.TabPage3
        Me.TabControl1.Size = New System.Drawing.Size(1332, 688)
        Me.TabControl1.TabIndex = 1
        Me.TabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.TabPage1, Me.TabPage2, Me.TabPage3, Me.tabTrialBalanceSetup, Me.tabNominalReporting, Me.tabTransactions, Me.tabPurchaseOrderConfig, Me.tabMakeModel, Me.tabBankSetup})
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.btnImport)
        Me.TabPage3.Controls.Add(Me.btnExport)
        Me.TabPage3.Controls.Add(Me.btnCreate)
        Me.TabPage3.Controls.Add(Me.rptShortcuts)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(1330, 663)
        Me.TabPage3.Text = "Shortcuts"
        '
        'btnImport
        '
        Me.btnImport.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnImport.Appearance.Options.UseFont = True
        Me.btnImport.DefaultButton = False
        Me.btnImport.DmsDataControl = Nothing
        Me.btnImport.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnImport.Location = New System.Drawing.Point(683, 107)
        Me.btnImport.Name = "btnImport"
        Me.btnImport.Size = New System.Drawing.Size(75, 23)
        Me.btnImport.TabIndex = 25
        Me.btnImport.Text = "Import"
        Me.btnImport.UseVisualStyleBackColor = False
        '
        'btnExport
        '
        Me.btnExport.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExport.Appearance.Options.UseFont = True
        Me.btnExport.DefaultButton = False
        Me.btnExport.DmsDataControl = Nothing
        Me.btnExport.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnExport.Location = New System.Drawing.Point(683, 61)
        Me.btnExport.Name = "btnExport"
        Me.btnExport.Size = New System.Drawing.Size(75, 23)
        Me.btnExport.TabIndex = 24
        Me.btnExport.Text = "Export"
        Me.btnExport.UseVisualStyleBackColor = False
        '
        'btnCreate
        '
        Me.btnCreate.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCreate.Appearance.Options.UseFont = True
        Me.btnCreate.DefaultButton = False
        Me.btnCreate.DmsDataControl = Nothing
        Me.btnCreate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCreate.Location = New System.Drawing.Point(683, 21)
        Me.btnCreate.Name = "btnCreate"
        Me.btnCreate.Size = New System.Drawing.Size(75, 23)
        Me.btnCreate.TabIndex = 23
        Me.btnCreate.Text = "Create"
        Me.btnCreate.UseVisualStyleBackColor = False
        '
        'rptShortcuts
        '
        Me.rptShortcuts.AllowColumnMove = False
        Me.rptShortcuts.AllowSort = True
        Me.rptShortcuts.AllowUpdate = False
        Me.rptShortcuts.AllowUpdateOnBlur = False
        Me.rptShortcuts.AlternatingRows = False
        Me.rptShortcuts.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.rptShortcuts.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rptShortcuts.Appearance.Options.UseFont = True
        Me.rptShortcuts.AutoFilter = True
        Me.rptShortcuts.CaptionHeight = 17
        Me.rptShortcuts.CollapseColor = System.Drawing.Color.Black
        Me.rptShortcuts.ComboBoxSource = Nothing
        Me.rptShortcuts.Cursor = System.Windows.Forms.Cursors.Default
        Me.rptShortcuts.DataMember = ""
        Me.rptShortcuts.DataSource = Nothing
        Me.rptShortcuts.DataView = Nothing
        DmsData1.NoEvents = False
        DmsData1.OperatingSilent = False
        DmsData1.SessionId = ""
        Me.rptShortcuts.DmsDataControl = DmsData1
        Me.rptShortcuts.ExpandColor = System.Drawing.Color.Black
        Me.rptShortcuts.ExportInProgress = False
        Me.rptShortcuts.FetchRowStyles = True
        Me.rptShortcuts.FilterBar = False
        Me.rptShortcuts.GroupBar = False
        Me.rptShortcuts.GroupByCaption = "Drag a column header here to group by that column"
        Me.rptShortcuts.GroupSummary = DorleVo.DmsReport.GroupFooterMode.Branch
        Me.rptShortcuts.Heading = "Report"
        Me.rptShortcuts.Location = New System.Drawing.Point(9, 9)
        Me.rptShortcuts.LookupDataSource = Nothing
        Me.rptShortcuts.MainViewStyle = DorleVo.DmsReport.ViewStyles.GridView
        Me.rptShortcuts.MarqueeStyle = Nothing
        Me.rptShortcuts.MultiSelect = False
        Me.rptShortcuts.Name = "rptShortcuts"
        Me.rptShortcuts.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.rptShortcuts.ScrollTrack = False
        Me.rptShortcuts.ShowSelectedCell = True
        Me.rptShortcuts.Size = New System.Drawing.Size(650, 645)
        Me.rptShortcuts.SourceDataView = Nothing
        Me.rptShortcuts.TabIndex = 22
        Me.rptShortcuts.ToolTipController = Nothing
        Me.rptShortcuts.WrapCellPointer = True
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.btnSaveBackPosting)
        Me.TabPage1.Controls.Add(Me.DmsTextBox1)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(1330, 663)
        Me.TabPage1.Text = "BackPosting Prevention"
        '
        'btnSaveBackPosting
        '
        Me.btnSaveBackPosting.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSaveBackPosting.Appearance.Options.UseFont = True
        Me.btnSaveBackPosting.DefaultButton = False
        Me.btnSaveBackPosting.DmsDataControl = Nothing
        Me.btnSaveBackPosting.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSaveBackPosting.Location = New System.Drawing.Point(352, 16)
        Me.btnSaveBackPosting.Name = "btnSaveBackPosting"
        Me.btnSaveBackPosting.Size = New System.Drawing.Size(75, 23)
        Me.btnSaveBackPosting.TabIndex = 2
        Me.btnSaveBackPosting.Text = "Save"
        Me.btnSaveBackPosting.UseVisualStyleBackColor = False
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
        Me.DmsTextBox1.Location = New System.Drawing.Point(160, 16)
        Me.DmsTextBox1.MultiLine = False
        Me.DmsTextBox1.MultiLineSeperator = "ü"
        Me.DmsTextBox1.Name = "DmsTextBox1"
        Me.DmsTextBox1.Password = False
        Me.DmsTextBox1.RecordName = "AccountingDates"
        Me.DmsTextBox1.SelectionStart = CType(0, Object)
        Me.DmsTextBox1.Size = New System.Drawing.Size(144, 23)
        Me.DmsTextBox1.Svmc = 0
        Me.DmsTextBox1.TabIndex = 1
        Me.DmsTextBox1.Type = DorleVo.DmsTextBox.DataType.DdMmYy
        Me.DmsTextBox1.Vmc = 20
        Me.DmsTextBox1.WordWrap = False
        '
        'Label1
        '
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.ImageAlign = Nothing
        Me.Label1.Location = New System.Drawing.Point(24, 19)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(91, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Closed Period Date"
        Me.Label1.TextAlign = Nothing
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.btnExportNominalCodes)
        Me.TabPage2.Controls.Add(Me.btnPrint)
        Me.TabPage2.Controls.Add(Me.btnCreateNomCode)
        Me.TabPage2.Controls.Add(Me.rptNominalCodes)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(1330, 663)
        Me.TabPage2.Text = "Nominal Code"
        '
        'btnExportNominalCodes
        '
        Me.btnExportNominalCodes.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExportNominalCodes.Appearance.Options.UseFont = True
        Me.btnExportNominalCodes.DefaultButton = False
        Me.btnExportNominalCodes.DmsDataControl = Nothing
        Me.btnExportNominalCodes.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnExportNominalCodes.Location = New System.Drawing.Point(683, 101)
        Me.btnExportNominalCodes.Name = "btnExportNominalCodes"
        Me.btnExportNominalCodes.Size = New System.Drawing.Size(75, 23)
        Me.btnExportNominalCodes.TabIndex = 21
        Me.btnExportNominalCodes.Text = "Export"
        Me.btnExportNominalCodes.UseVisualStyleBackColor = False
        '
        'btnPrint
        '
        Me.btnPrint.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPrint.Appearance.Options.UseFont = True
        Me.btnPrint.DefaultButton = False
        Me.btnPrint.DmsDataControl = Nothing
        Me.btnPrint.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPrint.Location = New System.Drawing.Point(683, 61)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(75, 23)
        Me.btnPrint.TabIndex = 20
        Me.btnPrint.Text = "Print"
        Me.btnPrint.UseVisualStyleBackColor = False
        '
        'btnCreateNomCode
        '
        Me.btnCreateNomCode.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCreateNomCode.Appearance.Options.UseFont = True
        Me.btnCreateNomCode.DefaultButton = False
        Me.btnCreateNomCode.DmsDataControl = Nothing
        Me.btnCreateNomCode.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCreateNomCode.Location = New System.Drawing.Point(683, 21)
        Me.btnCreateNomCode.Name = "btnCreateNomCode"
        Me.btnCreateNomCode.Size = New System.Drawing.Size(75, 23)
        Me.btnCreateNomCode.TabIndex = 19
        Me.btnCreateNomCode.Text = "Create"
        Me.btnCreateNomCode.UseVisualStyleBackColor = False
        '
        'rptNominalCodes
        '
        Me.rptNominalCodes.AllowColumnMove = False
        Me.rptNominalCodes.AllowSort = True
        Me.rptNominalCodes.AllowUpdate = False
        Me.rptNominalCodes.AllowUpdateOnBlur = False
        Me.rptNominalCodes.AlternatingRows = False
        Me.rptNominalCodes.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.rptNominalCodes.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rptNominalCodes.Appearance.Options.UseFont = True
        Me.rptNominalCodes.AutoFilter = True
        Me.rptNominalCodes.CaptionHeight = 17
        Me.rptNominalCodes.CollapseColor = System.Drawing.Color.Black
        Me.rptNominalCodes.ComboBoxSource = Nothing
        Me.rptNominalCodes.Cursor = System.Windows.Forms.Cursors.Default
        Me.rptNominalCodes.DataMember = ""
        Me.rptNominalCodes.DataSource = Nothing
        Me.rptNominalCodes.DataView = Nothing
        DmsData2.NoEvents = False
        DmsData2.OperatingSilent = False
        DmsData2.SessionId = ""
        Me.rptNominalCodes.DmsDataControl = DmsData2
        Me.rptNominalCodes.ExpandColor = System.Drawing.Color.Black
        Me.rptNominalCodes.ExportInProgress = False
        Me.rptNominalCodes.FetchRowStyles = True
        Me.rptNominalCodes.FilterBar = False
        Me.rptNominalCodes.GroupBar = False
        Me.rptNominalCodes.GroupByCaption = "Drag a column header here to group by that column"
        Me.rptNominalCodes.GroupSummary = DorleVo.DmsReport.GroupFooterMode.Branch
        Me.rptNominalCodes.Heading = "Report"
        Me.rptNominalCodes.Location = New System.Drawing.Point(9, 9)
        Me.rptNominalCodes.LookupDataSource = Nothing
        Me.rptNominalCodes.MainViewStyle = DorleVo.DmsReport.ViewStyles.GridView
        Me.rptNominalCodes.MarqueeStyle = Nothing
        Me.rptNominalCodes.MultiSelect = False
        Me.rptNominalCodes.Name = "rptNominalCodes"
        Me.rptNominalCodes.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.rptNominalCodes.ScrollTrack = False
        Me.rptNominalCodes.ShowSelectedCell = True
        Me.rptNominalCodes.Size = New System.Drawing.Size(650, 645)
        Me.rptNominalCodes.SourceDataView = Nothing
        Me.rptNominalCodes.TabIndex = 18
        Me.rptNominalCodes.ToolTipController = Nothing
        Me.rptNominalCodes.WrapCellPointer = True
        '
        'tabTrialBalanceSetup
        '
        Me.tabTrialBalanceSetup.Controls.Add(Me.DmsCheckBox4)
        Me.tabTrialBalanceSetup.Controls.Add(Me.btnPlCategoryAdd)
        Me.tabTrialBalanceSetup.Controls.Add(Me.tblPlCategories)
        Me.tabTrialBalanceSetup.Controls.Add(Me.Label17)
        Me.tabTrialBalanceSetup.Controls.Add(Me.btnAddSlCategory)
        Me.tabTrialBalanceSetup.Controls.Add(Me.tblSlCategories)
        Me.tabTrialBalanceSetup.Controls.Add(Me.Label16)
        Me.tabTrialBalanceSetup.Controls.Add(Me.btnAddNominalReMap)
        Me.tabTrialBalanceSetup.Controls.Add(Me.tblNominalRemap)
        Me.tabTrialBalanceSetup.Controls.Add(Me.Label15)
        Me.tabTrialBalanceSetup.Controls.Add(Me.DmsCheckBox3)
        Me.tabTrialBalanceSetup.Controls.Add(Me.DmsCheckBox2)
        Me.tabTrialBalanceSetup.Controls.Add(Me.btnTBSetupSave)
        Me.tabTrialBalanceSetup.Controls.Add(Me.btnTbSetupMakesAdd)
        Me.tabTrialBalanceSetup.Controls.Add(Me.btnAddTbSetupFranchise)
        Me.tabTrialBalanceSetup.Controls.Add(Me.tblTbSetupMakes)
        Me.tabTrialBalanceSetup.Controls.Add(Me.Label12)
        Me.tabTrialBalanceSetup.Controls.Add(Me.tblTbSetupParts)
        Me.tabTrialBalanceSetup.Controls.Add(Me.Label11)
        Me.tabTrialBalanceSetup.Controls.Add(Me.DmsCheckBox1)
        Me.tabTrialBalanceSetup.Name = "tabTrialBalanceSetup"
        Me.tabTrialBalanceSetup.Size = New System.Drawing.Size(1330, 663)
        Me.tabTrialBalanceSetup.Text = "Trial Balance Setup"
        '
        'DmsCheckBox4
        '
        Me.DmsCheckBox4.Amc = 11
        Me.DmsCheckBox4.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.DmsCheckBox4.DmsDataControl = Nothing
        Me.DmsCheckBox4.enabled = True
        Me.DmsCheckBox4.FlatStyle = "Flat"
        Me.DmsCheckBox4.Location = New System.Drawing.Point(34, 510)
        Me.DmsCheckBox4.Name = "DmsCheckBox4"
        Me.DmsCheckBox4.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox4.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox4.Properties.Caption = "Add vehicle type to customer category?"
        Me.DmsCheckBox4.RecordName = "TBSetup"
        Me.DmsCheckBox4.Size = New System.Drawing.Size(228, 20)
        Me.DmsCheckBox4.Svmc = 0
        Me.DmsCheckBox4.TabIndex = 16
        Me.DmsCheckBox4.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DmsCheckBox4.TextImageRelation = Nothing
        Me.DmsCheckBox4.UseVisualStyleBackColor = False
        Me.DmsCheckBox4.Vmc = 0
        '
        'btnPlCategoryAdd
        '
        Me.btnPlCategoryAdd.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPlCategoryAdd.Appearance.Options.UseFont = True
        Me.btnPlCategoryAdd.DefaultButton = False
        Me.btnPlCategoryAdd.DmsDataControl = Nothing
        Me.btnPlCategoryAdd.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPlCategoryAdd.Location = New System.Drawing.Point(737, 476)
        Me.btnPlCategoryAdd.Name = "btnPlCategoryAdd"
        Me.btnPlCategoryAdd.Size = New System.Drawing.Size(75, 23)
        Me.btnPlCategoryAdd.TabIndex = 15
        Me.btnPlCategoryAdd.Text = "Add"
        Me.btnPlCategoryAdd.UseVisualStyleBackColor = False
        '
        'tblPlCategories
        '
        Me.tblPlCategories.AllowManualSort = False
        Me.tblPlCategories.AllowMultiSelect = False
        Me.tblPlCategories.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblPlCategories.Appearance.Options.UseFont = True
        Me.tblPlCategories.Backcolor = System.Drawing.Color.Empty
        Me.tblPlCategories.Checked = False
        Me.tblPlCategories.Cols = 0
        Me.tblPlCategories.ColumnAutoSize = True
        Me.tblPlCategories.DmsDataControl = Nothing
        Me.tblPlCategories.Location = New System.Drawing.Point(628, 315)
        Me.tblPlCategories.Name = "tblPlCategories"
        Me.tblPlCategories.NoRefresh = False
        Me.tblPlCategories.Size = New System.Drawing.Size(184, 145)
        Me.tblPlCategories.TabIndex = 14
        Me.tblPlCategories.TableStyle = DorleVo.DmsTable.Style.List
        '
        'Label17
        '
        Me.Label17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label17.ImageAlign = Nothing
        Me.Label17.Location = New System.Drawing.Point(628, 291)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(175, 13)
        Me.Label17.TabIndex = 16
        Me.Label17.Text = "Purchase Ledger Nominal Categories"
        Me.Label17.TextAlign = Nothing
        '
        'btnAddSlCategory
        '
        Me.btnAddSlCategory.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAddSlCategory.Appearance.Options.UseFont = True
        Me.btnAddSlCategory.DefaultButton = False
        Me.btnAddSlCategory.DmsDataControl = Nothing
        Me.btnAddSlCategory.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAddSlCategory.Location = New System.Drawing.Point(518, 476)
        Me.btnAddSlCategory.Name = "btnAddSlCategory"
        Me.btnAddSlCategory.Size = New System.Drawing.Size(75, 23)
        Me.btnAddSlCategory.TabIndex = 13
        Me.btnAddSlCategory.Text = "Add"
        Me.btnAddSlCategory.UseVisualStyleBackColor = False
        '
        'tblSlCategories
        '
        Me.tblSlCategories.AllowManualSort = False
        Me.tblSlCategories.AllowMultiSelect = False
        Me.tblSlCategories.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblSlCategories.Appearance.Options.UseFont = True
        Me.tblSlCategories.Backcolor = System.Drawing.Color.Empty
        Me.tblSlCategories.Checked = False
        Me.tblSlCategories.Cols = 0
        Me.tblSlCategories.ColumnAutoSize = True
        Me.tblSlCategories.DmsDataControl = Nothing
        Me.tblSlCategories.Location = New System.Drawing.Point(408, 315)
        Me.tblSlCategories.Name = "tblSlCategories"
        Me.tblSlCategories.NoRefresh = False
        Me.tblSlCategories.Size = New System.Drawing.Size(184, 145)
        Me.tblSlCategories.TabIndex = 12
        Me.tblSlCategories.TableStyle = DorleVo.DmsTable.Style.List
        '
        'Label16
        '
        Me.Label16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label16.ImageAlign = Nothing
        Me.Label16.Location = New System.Drawing.Point(408, 291)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(156, 13)
        Me.Label16.TabIndex = 13
        Me.Label16.Text = "Sales Ledger Nominal Categories"
        Me.Label16.TextAlign = Nothing
        '
        'btnAddNominalReMap
        '
        Me.btnAddNominalReMap.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAddNominalReMap.Appearance.Options.UseFont = True
        Me.btnAddNominalReMap.DefaultButton = False
        Me.btnAddNominalReMap.DmsDataControl = Nothing
        Me.btnAddNominalReMap.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAddNominalReMap.Location = New System.Drawing.Point(295, 476)
        Me.btnAddNominalReMap.Name = "btnAddNominalReMap"
        Me.btnAddNominalReMap.Size = New System.Drawing.Size(75, 23)
        Me.btnAddNominalReMap.TabIndex = 11
        Me.btnAddNominalReMap.Text = "Add"
        Me.btnAddNominalReMap.UseVisualStyleBackColor = False
        '
        'tblNominalRemap
        '
        Me.tblNominalRemap.AllowManualSort = False
        Me.tblNominalRemap.AllowMultiSelect = False
        Me.tblNominalRemap.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblNominalRemap.Appearance.Options.UseFont = True
        Me.tblNominalRemap.Backcolor = System.Drawing.Color.Empty
        Me.tblNominalRemap.Checked = False
        Me.tblNominalRemap.Cols = 0
        Me.tblNominalRemap.ColumnAutoSize = True
        Me.tblNominalRemap.DmsDataControl = Nothing
        Me.tblNominalRemap.Location = New System.Drawing.Point(34, 315)
        Me.tblNominalRemap.Name = "tblNominalRemap"
        Me.tblNominalRemap.NoRefresh = False
        Me.tblNominalRemap.Size = New System.Drawing.Size(336, 145)
        Me.tblNominalRemap.TabIndex = 10
        Me.tblNominalRemap.TableStyle = DorleVo.DmsTable.Style.List
        '
        'Label15
        '
        Me.Label15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label15.ImageAlign = Nothing
        Me.Label15.Location = New System.Drawing.Point(34, 291)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(126, 13)
        Me.Label15.TabIndex = 10
        Me.Label15.Text = "Nominal Re-Mapping Table"
        Me.Label15.TextAlign = Nothing
        '
        'DmsCheckBox3
        '
        Me.DmsCheckBox3.Amc = 8
        Me.DmsCheckBox3.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.DmsCheckBox3.DmsDataControl = Nothing
        Me.DmsCheckBox3.enabled = True
        Me.DmsCheckBox3.FlatStyle = "Flat"
        Me.DmsCheckBox3.Location = New System.Drawing.Point(518, 17)
        Me.DmsCheckBox3.Name = "DmsCheckBox3"
        Me.DmsCheckBox3.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox3.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox3.Properties.Caption = "Run Monthly WIP Reschedule?"
        Me.DmsCheckBox3.RecordName = "TBSetup"
        Me.DmsCheckBox3.Size = New System.Drawing.Size(272, 20)
        Me.DmsCheckBox3.Svmc = 0
        Me.DmsCheckBox3.TabIndex = 5
        Me.DmsCheckBox3.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DmsCheckBox3.TextImageRelation = Nothing
        Me.DmsCheckBox3.UseVisualStyleBackColor = False
        Me.DmsCheckBox3.Vmc = 0
        '
        'DmsCheckBox2
        '
        Me.DmsCheckBox2.Amc = 7
        Me.DmsCheckBox2.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.DmsCheckBox2.DmsDataControl = Nothing
        Me.DmsCheckBox2.enabled = True
        Me.DmsCheckBox2.FlatStyle = "Flat"
        Me.DmsCheckBox2.Location = New System.Drawing.Point(278, 17)
        Me.DmsCheckBox2.Name = "DmsCheckBox2"
        Me.DmsCheckBox2.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox2.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox2.Properties.Caption = "Consolidated Suspense Accounts"
        Me.DmsCheckBox2.RecordName = "TBSetup"
        Me.DmsCheckBox2.Size = New System.Drawing.Size(208, 20)
        Me.DmsCheckBox2.Svmc = 0
        Me.DmsCheckBox2.TabIndex = 4
        Me.DmsCheckBox2.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DmsCheckBox2.TextImageRelation = Nothing
        Me.DmsCheckBox2.UseVisualStyleBackColor = False
        Me.DmsCheckBox2.Vmc = 0
        '
        'btnTBSetupSave
        '
        Me.btnTBSetupSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnTBSetupSave.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTBSetupSave.Appearance.Options.UseFont = True
        Me.btnTBSetupSave.DefaultButton = False
        Me.btnTBSetupSave.DmsDataControl = Nothing
        Me.btnTBSetupSave.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnTBSetupSave.Location = New System.Drawing.Point(1229, 624)
        Me.btnTBSetupSave.Name = "btnTBSetupSave"
        Me.btnTBSetupSave.Size = New System.Drawing.Size(88, 22)
        Me.btnTBSetupSave.TabIndex = 17
        Me.btnTBSetupSave.Text = "Save"
        Me.btnTBSetupSave.UseVisualStyleBackColor = False
        '
        'btnTbSetupMakesAdd
        '
        Me.btnTbSetupMakesAdd.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTbSetupMakesAdd.Appearance.Options.UseFont = True
        Me.btnTbSetupMakesAdd.DefaultButton = False
        Me.btnTbSetupMakesAdd.DmsDataControl = Nothing
        Me.btnTbSetupMakesAdd.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnTbSetupMakesAdd.Location = New System.Drawing.Point(602, 224)
        Me.btnTbSetupMakesAdd.Name = "btnTbSetupMakesAdd"
        Me.btnTbSetupMakesAdd.Size = New System.Drawing.Size(75, 23)
        Me.btnTbSetupMakesAdd.TabIndex = 9
        Me.btnTbSetupMakesAdd.Text = "Add"
        Me.btnTbSetupMakesAdd.UseVisualStyleBackColor = False
        '
        'btnAddTbSetupFranchise
        '
        Me.btnAddTbSetupFranchise.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAddTbSetupFranchise.Appearance.Options.UseFont = True
        Me.btnAddTbSetupFranchise.DefaultButton = False
        Me.btnAddTbSetupFranchise.DmsDataControl = Nothing
        Me.btnAddTbSetupFranchise.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAddTbSetupFranchise.Location = New System.Drawing.Point(231, 224)
        Me.btnAddTbSetupFranchise.Name = "btnAddTbSetupFranchise"
        Me.btnAddTbSetupFranchise.Size = New System.Drawing.Size(75, 23)
        Me.btnAddTbSetupFranchise.TabIndex = 7
        Me.btnAddTbSetupFranchise.Text = "Add"
        Me.btnAddTbSetupFranchise.UseVisualStyleBackColor = False
        '
        'tblTbSetupMakes
        '
        Me.tblTbSetupMakes.AllowManualSort = False
        Me.tblTbSetupMakes.AllowMultiSelect = False
        Me.tblTbSetupMakes.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblTbSetupMakes.Appearance.Options.UseFont = True
        Me.tblTbSetupMakes.Backcolor = System.Drawing.Color.Empty
        Me.tblTbSetupMakes.Checked = False
        Me.tblTbSetupMakes.Cols = 0
        Me.tblTbSetupMakes.ColumnAutoSize = True
        Me.tblTbSetupMakes.DmsDataControl = Nothing
        Me.tblTbSetupMakes.Location = New System.Drawing.Point(408, 88)
        Me.tblTbSetupMakes.Name = "tblTbSetupMakes"
        Me.tblTbSetupMakes.NoRefresh = False
        Me.tblTbSetupMakes.Size = New System.Drawing.Size(184, 160)
        Me.tblTbSetupMakes.TabIndex = 8
        Me.tblTbSetupMakes.TableStyle = DorleVo.DmsTable.Style.List
        '
        'Label12
        '
        Me.Label12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label12.ImageAlign = Nothing
        Me.Label12.Location = New System.Drawing.Point(400, 56)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(184, 13)
        Me.Label12.TabIndex = 3
        Me.Label12.Text = "Vehicle Makes to Analyse (this branch)"
        Me.Label12.TextAlign = Nothing
        '
        'tblTbSetupParts
        '
        Me.tblTbSetupParts.AllowManualSort = False
        Me.tblTbSetupParts.AllowMultiSelect = False
        Me.tblTbSetupParts.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblTbSetupParts.Appearance.Options.UseFont = True
        Me.tblTbSetupParts.Backcolor = System.Drawing.Color.Empty
        Me.tblTbSetupParts.Checked = False
        Me.tblTbSetupParts.Cols = 0
        Me.tblTbSetupParts.ColumnAutoSize = True
        Me.tblTbSetupParts.DmsDataControl = Nothing
        Me.tblTbSetupParts.Location = New System.Drawing.Point(32, 88)
        Me.tblTbSetupParts.Name = "tblTbSetupParts"
        Me.tblTbSetupParts.NoRefresh = False
        Me.tblTbSetupParts.Size = New System.Drawing.Size(184, 160)
        Me.tblTbSetupParts.TabIndex = 6
        Me.tblTbSetupParts.TableStyle = DorleVo.DmsTable.Style.List
        '
        'Label11
        '
        Me.Label11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label11.ImageAlign = Nothing
        Me.Label11.Location = New System.Drawing.Point(32, 56)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(197, 13)
        Me.Label11.TabIndex = 1
        Me.Label11.Text = "Parts Franchises to Analyse (this branch)"
        Me.Label11.TextAlign = Nothing
        '
        'DmsCheckBox1
        '
        Me.DmsCheckBox1.Amc = 1
        Me.DmsCheckBox1.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.DmsCheckBox1.DmsDataControl = Nothing
        Me.DmsCheckBox1.enabled = True
        Me.DmsCheckBox1.FlatStyle = "Flat"
        Me.DmsCheckBox1.Location = New System.Drawing.Point(34, 17)
        Me.DmsCheckBox1.Name = "DmsCheckBox1"
        Me.DmsCheckBox1.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox1.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox1.Properties.Caption = "Extended Nominal Analysis ?"
        Me.DmsCheckBox1.RecordName = "TBSetup"
        Me.DmsCheckBox1.Size = New System.Drawing.Size(272, 20)
        Me.DmsCheckBox1.Svmc = 0
        Me.DmsCheckBox1.TabIndex = 3
        Me.DmsCheckBox1.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DmsCheckBox1.TextImageRelation = Nothing
        Me.DmsCheckBox1.UseVisualStyleBackColor = False
        Me.DmsCheckBox1.Vmc = 0
        '
        'tabNominalReporting
        '
        Me.tabNominalReporting.Controls.Add(Me.GroupBox1)
        Me.tabNominalReporting.Controls.Add(Me.txtTbReportStyle)
        Me.tabNominalReporting.Controls.Add(Me.Label2)
        Me.tabNominalReporting.Name = "tabNominalReporting"
        Me.tabNominalReporting.Size = New System.Drawing.Size(1330, 663)
        Me.tabNominalReporting.Text = "Ledger Reports"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.btnTBAddSortedColumn)
        Me.GroupBox1.Controls.Add(Me.btnTbAddDisplayedColumn)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.tblTBSortedColumns)
        Me.GroupBox1.Controls.Add(Me.btnTbSave)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.tblNominalReportDisplayColumns)
        Me.GroupBox1.Location = New System.Drawing.Point(11, 48)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(665, 411)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.Text = "Report Conguration"
        '
        'btnTBAddSortedColumn
        '
        Me.btnTBAddSortedColumn.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTBAddSortedColumn.Appearance.Options.UseFont = True
        Me.btnTBAddSortedColumn.DefaultButton = False
        Me.btnTBAddSortedColumn.DmsDataControl = Nothing
        Me.btnTBAddSortedColumn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnTBAddSortedColumn.Location = New System.Drawing.Point(496, 320)
        Me.btnTBAddSortedColumn.Name = "btnTBAddSortedColumn"
        Me.btnTBAddSortedColumn.Size = New System.Drawing.Size(75, 23)
        Me.btnTBAddSortedColumn.TabIndex = 29
        Me.btnTBAddSortedColumn.Text = "Add"
        Me.btnTBAddSortedColumn.UseVisualStyleBackColor = False
        '
        'btnTbAddDisplayedColumn
        '
        Me.btnTbAddDisplayedColumn.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTbAddDisplayedColumn.Appearance.Options.UseFont = True
        Me.btnTbAddDisplayedColumn.DefaultButton = False
        Me.btnTbAddDisplayedColumn.DmsDataControl = Nothing
        Me.btnTbAddDisplayedColumn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnTbAddDisplayedColumn.Location = New System.Drawing.Point(496, 152)
        Me.btnTbAddDisplayedColumn.Name = "btnTbAddDisplayedColumn"
        Me.btnTbAddDisplayedColumn.Size = New System.Drawing.Size(75, 23)
        Me.btnTbAddDisplayedColumn.TabIndex = 27
        Me.btnTbAddDisplayedColumn.Text = "Add"
        Me.btnTbAddDisplayedColumn.UseVisualStyleBackColor = False
        '
        'Label4
        '
        Me.Label4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label4.ImageAlign = Nothing
        Me.Label4.Location = New System.Drawing.Point(16, 200)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(75, 13)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "Sorted Columns"
        Me.Label4.TextAlign = Nothing
        '
        'tblTBSortedColumns
        '
        Me.tblTBSortedColumns.AllowManualSort = False
        Me.tblTBSortedColumns.AllowMultiSelect = False
        Me.tblTBSortedColumns.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblTBSortedColumns.Appearance.Options.UseFont = True
        Me.tblTBSortedColumns.Backcolor = System.Drawing.Color.Empty
        Me.tblTBSortedColumns.Checked = False
        Me.tblTBSortedColumns.Cols = 0
        Me.tblTBSortedColumns.ColumnAutoSize = True
        Me.tblTBSortedColumns.DmsDataControl = Nothing
        Me.tblTBSortedColumns.Location = New System.Drawing.Point(16, 224)
        Me.tblTBSortedColumns.Name = "tblTBSortedColumns"
        Me.tblTBSortedColumns.NoRefresh = False
        Me.tblTBSortedColumns.Size = New System.Drawing.Size(464, 120)
        Me.tblTBSortedColumns.TabIndex = 28
        Me.tblTBSortedColumns.TableStyle = DorleVo.DmsTable.Style.List
        '
        'btnTbSave
        '
        Me.btnTbSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnTbSave.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTbSave.Appearance.Options.UseFont = True
        Me.btnTbSave.DefaultButton = False
        Me.btnTbSave.DmsDataControl = Nothing
        Me.btnTbSave.Enabled = False
        Me.btnTbSave.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnTbSave.Location = New System.Drawing.Point(577, 363)
        Me.btnTbSave.Name = "btnTbSave"
        Me.btnTbSave.Size = New System.Drawing.Size(75, 23)
        Me.btnTbSave.TabIndex = 30
        Me.btnTbSave.Text = "Save"
        Me.btnTbSave.UseVisualStyleBackColor = False
        '
        'Label3
        '
        Me.Label3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label3.ImageAlign = Nothing
        Me.Label3.Location = New System.Drawing.Point(16, 32)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(89, 13)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "Displayed Columns"
        Me.Label3.TextAlign = Nothing
        '
        'tblNominalReportDisplayColumns
        '
        Me.tblNominalReportDisplayColumns.AllowManualSort = False
        Me.tblNominalReportDisplayColumns.AllowMultiSelect = False
        Me.tblNominalReportDisplayColumns.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblNominalReportDisplayColumns.Appearance.Options.UseFont = True
        Me.tblNominalReportDisplayColumns.Backcolor = System.Drawing.Color.Empty
        Me.tblNominalReportDisplayColumns.Checked = False
        Me.tblNominalReportDisplayColumns.Cols = 0
        Me.tblNominalReportDisplayColumns.ColumnAutoSize = True
        Me.tblNominalReportDisplayColumns.DmsDataControl = Nothing
        Me.tblNominalReportDisplayColumns.Location = New System.Drawing.Point(16, 56)
        Me.tblNominalReportDisplayColumns.Name = "tblNominalReportDisplayColumns"
        Me.tblNominalReportDisplayColumns.NoRefresh = False
        Me.tblNominalReportDisplayColumns.Size = New System.Drawing.Size(464, 120)
        Me.tblNominalReportDisplayColumns.TabIndex = 26
        Me.tblNominalReportDisplayColumns.TableStyle = DorleVo.DmsTable.Style.List
        '
        'txtTbReportStyle
        '
        Me.txtTbReportStyle.AllowCreate = True
        Me.txtTbReportStyle.Amc = 1
        Me.txtTbReportStyle.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTbReportStyle.Appearance.Options.UseFont = True
        Me.txtTbReportStyle.DefaultValue = Nothing
        Me.txtTbReportStyle.Description = Nothing
        Me.txtTbReportStyle.DmsDataControl = Nothing
        Me.txtTbReportStyle.DmsRecordName = "ReportNo"
        Me.txtTbReportStyle.IsCompany = False
        Me.txtTbReportStyle.Location = New System.Drawing.Point(120, 16)
        Me.txtTbReportStyle.LookupAmc = "1"
        Me.txtTbReportStyle.LookupData = ""
        Me.txtTbReportStyle.LookupFileName = "PROFILE.TABLES"
        Me.txtTbReportStyle.LookupItemName = "NOMINAL.TRIAL.BALANCE.REPORT.STYLE"
        Me.txtTbReportStyle.Name = "txtTbReportStyle"
        Me.txtTbReportStyle.Size = New System.Drawing.Size(392, 24)
        Me.txtTbReportStyle.Svmc = 0
        Me.txtTbReportStyle.TabIndex = 25
        Me.txtTbReportStyle.Value = Nothing
        Me.txtTbReportStyle.Vmc = 0
        '
        'Label2
        '
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label2.ImageAlign = Nothing
        Me.Label2.Location = New System.Drawing.Point(16, 16)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(33, 13)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Report"
        Me.Label2.TextAlign = Nothing
        '
        'tabTransactions
        '
        Me.tabTransactions.Controls.Add(Me.GroupBox2)
        Me.tabTransactions.Controls.Add(Me.txtTransactionReport)
        Me.tabTransactions.Controls.Add(Me.Label5)
        Me.tabTransactions.Name = "tabTransactions"
        Me.tabTransactions.Size = New System.Drawing.Size(1330, 663)
        Me.tabTransactions.Text = "Transaction Reports"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.btnTransactionReportAddSubTotals)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.tblTransactionReportTotalledColumns)
        Me.GroupBox2.Controls.Add(Me.btnTransactionReportAddSortedColumn)
        Me.GroupBox2.Controls.Add(Me.btnTransactionReportAddDisplayedColumn)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.tblTransactionReportSortedColumns)
        Me.GroupBox2.Controls.Add(Me.btnTransactionReportSave)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.tblTransactionReportDisplayedColumns)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 48)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(858, 424)
        Me.GroupBox2.TabIndex = 4
        Me.GroupBox2.Text = "Report Conguration"
        '
        'btnTransactionReportAddSubTotals
        '
        Me.btnTransactionReportAddSubTotals.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTransactionReportAddSubTotals.Appearance.Options.UseFont = True
        Me.btnTransactionReportAddSubTotals.DefaultButton = False
        Me.btnTransactionReportAddSubTotals.DmsDataControl = Nothing
        Me.btnTransactionReportAddSubTotals.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnTransactionReportAddSubTotals.Location = New System.Drawing.Point(631, 369)
        Me.btnTransactionReportAddSubTotals.Name = "btnTransactionReportAddSubTotals"
        Me.btnTransactionReportAddSubTotals.Size = New System.Drawing.Size(75, 23)
        Me.btnTransactionReportAddSubTotals.TabIndex = 37
        Me.btnTransactionReportAddSubTotals.Text = "Add"
        Me.btnTransactionReportAddSubTotals.UseVisualStyleBackColor = False
        '
        'Label8
        '
        Me.Label8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label8.ImageAlign = Nothing
        Me.Label8.Location = New System.Drawing.Point(16, 297)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(102, 13)
        Me.Label8.TabIndex = 8
        Me.Label8.Text = "Sub Totalled Columns"
        Me.Label8.TextAlign = Nothing
        '
        'tblTransactionReportTotalledColumns
        '
        Me.tblTransactionReportTotalledColumns.AllowManualSort = False
        Me.tblTransactionReportTotalledColumns.AllowMultiSelect = False
        Me.tblTransactionReportTotalledColumns.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblTransactionReportTotalledColumns.Appearance.Options.UseFont = True
        Me.tblTransactionReportTotalledColumns.Backcolor = System.Drawing.Color.Empty
        Me.tblTransactionReportTotalledColumns.Checked = False
        Me.tblTransactionReportTotalledColumns.Cols = 0
        Me.tblTransactionReportTotalledColumns.ColumnAutoSize = True
        Me.tblTransactionReportTotalledColumns.DmsDataControl = Nothing
        Me.tblTransactionReportTotalledColumns.Location = New System.Drawing.Point(151, 297)
        Me.tblTransactionReportTotalledColumns.Name = "tblTransactionReportTotalledColumns"
        Me.tblTransactionReportTotalledColumns.NoRefresh = False
        Me.tblTransactionReportTotalledColumns.Size = New System.Drawing.Size(464, 96)
        Me.tblTransactionReportTotalledColumns.TabIndex = 36
        Me.tblTransactionReportTotalledColumns.TableStyle = DorleVo.DmsTable.Style.List
        '
        'btnTransactionReportAddSortedColumn
        '
        Me.btnTransactionReportAddSortedColumn.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTransactionReportAddSortedColumn.Appearance.Options.UseFont = True
        Me.btnTransactionReportAddSortedColumn.DefaultButton = False
        Me.btnTransactionReportAddSortedColumn.DmsDataControl = Nothing
        Me.btnTransactionReportAddSortedColumn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnTransactionReportAddSortedColumn.Location = New System.Drawing.Point(631, 240)
        Me.btnTransactionReportAddSortedColumn.Name = "btnTransactionReportAddSortedColumn"
        Me.btnTransactionReportAddSortedColumn.Size = New System.Drawing.Size(75, 23)
        Me.btnTransactionReportAddSortedColumn.TabIndex = 35
        Me.btnTransactionReportAddSortedColumn.Text = "Add"
        Me.btnTransactionReportAddSortedColumn.UseVisualStyleBackColor = False
        '
        'btnTransactionReportAddDisplayedColumn
        '
        Me.btnTransactionReportAddDisplayedColumn.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTransactionReportAddDisplayedColumn.Appearance.Options.UseFont = True
        Me.btnTransactionReportAddDisplayedColumn.DefaultButton = False
        Me.btnTransactionReportAddDisplayedColumn.DmsDataControl = Nothing
        Me.btnTransactionReportAddDisplayedColumn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnTransactionReportAddDisplayedColumn.Location = New System.Drawing.Point(631, 112)
        Me.btnTransactionReportAddDisplayedColumn.Name = "btnTransactionReportAddDisplayedColumn"
        Me.btnTransactionReportAddDisplayedColumn.Size = New System.Drawing.Size(75, 23)
        Me.btnTransactionReportAddDisplayedColumn.TabIndex = 33
        Me.btnTransactionReportAddDisplayedColumn.Text = "Add"
        Me.btnTransactionReportAddDisplayedColumn.UseVisualStyleBackColor = False
        '
        'Label6
        '
        Me.Label6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label6.ImageAlign = Nothing
        Me.Label6.Location = New System.Drawing.Point(16, 167)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(75, 13)
        Me.Label6.TabIndex = 4
        Me.Label6.Text = "Sorted Columns"
        Me.Label6.TextAlign = Nothing
        '
        'tblTransactionReportSortedColumns
        '
        Me.tblTransactionReportSortedColumns.AllowManualSort = False
        Me.tblTransactionReportSortedColumns.AllowMultiSelect = False
        Me.tblTransactionReportSortedColumns.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblTransactionReportSortedColumns.Appearance.Options.UseFont = True
        Me.tblTransactionReportSortedColumns.Backcolor = System.Drawing.Color.Empty
        Me.tblTransactionReportSortedColumns.Checked = False
        Me.tblTransactionReportSortedColumns.Cols = 0
        Me.tblTransactionReportSortedColumns.ColumnAutoSize = True
        Me.tblTransactionReportSortedColumns.DmsDataControl = Nothing
        Me.tblTransactionReportSortedColumns.Location = New System.Drawing.Point(151, 167)
        Me.tblTransactionReportSortedColumns.Name = "tblTransactionReportSortedColumns"
        Me.tblTransactionReportSortedColumns.NoRefresh = False
        Me.tblTransactionReportSortedColumns.Size = New System.Drawing.Size(464, 96)
        Me.tblTransactionReportSortedColumns.TabIndex = 34
        Me.tblTransactionReportSortedColumns.TableStyle = DorleVo.DmsTable.Style.List
        '
        'btnTransactionReportSave
        '
        Me.btnTransactionReportSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnTransactionReportSave.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTransactionReportSave.Appearance.Options.UseFont = True
        Me.btnTransactionReportSave.DefaultButton = False
        Me.btnTransactionReportSave.DmsDataControl = Nothing
        Me.btnTransactionReportSave.Enabled = False
        Me.btnTransactionReportSave.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnTransactionReportSave.Location = New System.Drawing.Point(760, 365)
        Me.btnTransactionReportSave.Name = "btnTransactionReportSave"
        Me.btnTransactionReportSave.Size = New System.Drawing.Size(75, 31)
        Me.btnTransactionReportSave.TabIndex = 38
        Me.btnTransactionReportSave.Text = "Save"
        Me.btnTransactionReportSave.UseVisualStyleBackColor = False
        '
        'Label7
        '
        Me.Label7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label7.ImageAlign = Nothing
        Me.Label7.Location = New System.Drawing.Point(16, 41)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(89, 13)
        Me.Label7.TabIndex = 1
        Me.Label7.Text = "Displayed Columns"
        Me.Label7.TextAlign = Nothing
        '
        'tblTransactionReportDisplayedColumns
        '
        Me.tblTransactionReportDisplayedColumns.AllowManualSort = False
        Me.tblTransactionReportDisplayedColumns.AllowMultiSelect = False
        Me.tblTransactionReportDisplayedColumns.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblTransactionReportDisplayedColumns.Appearance.Options.UseFont = True
        Me.tblTransactionReportDisplayedColumns.Backcolor = System.Drawing.Color.Empty
        Me.tblTransactionReportDisplayedColumns.Checked = False
        Me.tblTransactionReportDisplayedColumns.Cols = 0
        Me.tblTransactionReportDisplayedColumns.ColumnAutoSize = True
        Me.tblTransactionReportDisplayedColumns.DmsDataControl = Nothing
        Me.tblTransactionReportDisplayedColumns.Location = New System.Drawing.Point(151, 41)
        Me.tblTransactionReportDisplayedColumns.Name = "tblTransactionReportDisplayedColumns"
        Me.tblTransactionReportDisplayedColumns.NoRefresh = False
        Me.tblTransactionReportDisplayedColumns.Size = New System.Drawing.Size(464, 94)
        Me.tblTransactionReportDisplayedColumns.TabIndex = 32
        Me.tblTransactionReportDisplayedColumns.TableStyle = DorleVo.DmsTable.Style.List
        '
        'txtTransactionReport
        '
        Me.txtTransactionReport.AllowCreate = True
        Me.txtTransactionReport.Amc = 1
        Me.txtTransactionReport.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTransactionReport.Appearance.Options.UseFont = True
        Me.txtTransactionReport.DefaultValue = Nothing
        Me.txtTransactionReport.Description = Nothing
        Me.txtTransactionReport.DmsDataControl = Nothing
        Me.txtTransactionReport.DmsRecordName = "TranReportNo"
        Me.txtTransactionReport.IsCompany = False
        Me.txtTransactionReport.Location = New System.Drawing.Point(120, 16)
        Me.txtTransactionReport.LookupAmc = "1"
        Me.txtTransactionReport.LookupData = ""
        Me.txtTransactionReport.LookupFileName = "PROFILE.TABLES"
        Me.txtTransactionReport.LookupItemName = "NOMINAL.TRANSACTION.REPORT.STYLE"
        Me.txtTransactionReport.Name = "txtTransactionReport"
        Me.txtTransactionReport.Size = New System.Drawing.Size(392, 24)
        Me.txtTransactionReport.Svmc = 0
        Me.txtTransactionReport.TabIndex = 31
        Me.txtTransactionReport.Value = Nothing
        Me.txtTransactionReport.Vmc = 0
        '
        'Label5
        '
        Me.Label5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label5.ImageAlign = Nothing
        Me.Label5.Location = New System.Drawing.Point(16, 16)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(33, 13)
        Me.Label5.TabIndex = 2
        Me.Label5.Text = "Report"
        Me.Label5.TextAlign = Nothing
        '
        'tabPurchaseOrderConfig
        '
        Me.tabPurchaseOrderConfig.Controls.Add(Me.btnAddAuthoriser)
        Me.tabPurchaseOrderConfig.Controls.Add(Me.tblPurchaseOrderAuthorisers)
        Me.tabPurchaseOrderConfig.Controls.Add(Me.Label10)
        Me.tabPurchaseOrderConfig.Controls.Add(Me.btnAddPurchaseOrderLevels)
        Me.tabPurchaseOrderConfig.Controls.Add(Me.tblPurchaseOrderLevels)
        Me.tabPurchaseOrderConfig.Controls.Add(Me.Label9)
        Me.tabPurchaseOrderConfig.Name = "tabPurchaseOrderConfig"
        Me.tabPurchaseOrderConfig.Size = New System.Drawing.Size(1330, 663)
        Me.tabPurchaseOrderConfig.Text = "Purchase Order Config."
        '
        'btnAddAuthoriser
        '
        Me.btnAddAuthoriser.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAddAuthoriser.Appearance.Options.UseFont = True
        Me.btnAddAuthoriser.DefaultButton = False
        Me.btnAddAuthoriser.DmsDataControl = Nothing
        Me.btnAddAuthoriser.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAddAuthoriser.Location = New System.Drawing.Point(425, 221)
        Me.btnAddAuthoriser.Name = "btnAddAuthoriser"
        Me.btnAddAuthoriser.Size = New System.Drawing.Size(56, 23)
        Me.btnAddAuthoriser.TabIndex = 42
        Me.btnAddAuthoriser.Text = "Add"
        Me.btnAddAuthoriser.UseVisualStyleBackColor = False
        '
        'tblPurchaseOrderAuthorisers
        '
        Me.tblPurchaseOrderAuthorisers.AllowManualSort = False
        Me.tblPurchaseOrderAuthorisers.AllowMultiSelect = False
        Me.tblPurchaseOrderAuthorisers.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblPurchaseOrderAuthorisers.Appearance.Options.UseFont = True
        Me.tblPurchaseOrderAuthorisers.Backcolor = System.Drawing.Color.Empty
        Me.tblPurchaseOrderAuthorisers.Checked = False
        Me.tblPurchaseOrderAuthorisers.Cols = 0
        Me.tblPurchaseOrderAuthorisers.ColumnAutoSize = True
        Me.tblPurchaseOrderAuthorisers.DmsDataControl = Nothing
        Me.tblPurchaseOrderAuthorisers.Location = New System.Drawing.Point(201, 213)
        Me.tblPurchaseOrderAuthorisers.Name = "tblPurchaseOrderAuthorisers"
        Me.tblPurchaseOrderAuthorisers.NoRefresh = False
        Me.tblPurchaseOrderAuthorisers.Size = New System.Drawing.Size(200, 152)
        Me.tblPurchaseOrderAuthorisers.TabIndex = 41
        Me.tblPurchaseOrderAuthorisers.TableStyle = DorleVo.DmsTable.Style.List
        '
        'Label10
        '
        Me.Label10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label10.ImageAlign = Nothing
        Me.Label10.Location = New System.Drawing.Point(25, 213)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(83, 13)
        Me.Label10.TabIndex = 3
        Me.Label10.Text = "Authorisor Levels"
        Me.Label10.TextAlign = Nothing
        '
        'btnAddPurchaseOrderLevels
        '
        Me.btnAddPurchaseOrderLevels.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAddPurchaseOrderLevels.Appearance.Options.UseFont = True
        Me.btnAddPurchaseOrderLevels.DefaultButton = False
        Me.btnAddPurchaseOrderLevels.DmsDataControl = Nothing
        Me.btnAddPurchaseOrderLevels.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAddPurchaseOrderLevels.Location = New System.Drawing.Point(425, 34)
        Me.btnAddPurchaseOrderLevels.Name = "btnAddPurchaseOrderLevels"
        Me.btnAddPurchaseOrderLevels.Size = New System.Drawing.Size(56, 23)
        Me.btnAddPurchaseOrderLevels.TabIndex = 40
        Me.btnAddPurchaseOrderLevels.Text = "Add"
        Me.btnAddPurchaseOrderLevels.UseVisualStyleBackColor = False
        '
        'tblPurchaseOrderLevels
        '
        Me.tblPurchaseOrderLevels.AllowManualSort = False
        Me.tblPurchaseOrderLevels.AllowMultiSelect = False
        Me.tblPurchaseOrderLevels.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblPurchaseOrderLevels.Appearance.Options.UseFont = True
        Me.tblPurchaseOrderLevels.Backcolor = System.Drawing.Color.Empty
        Me.tblPurchaseOrderLevels.Checked = False
        Me.tblPurchaseOrderLevels.Cols = 0
        Me.tblPurchaseOrderLevels.ColumnAutoSize = True
        Me.tblPurchaseOrderLevels.DmsDataControl = Nothing
        Me.tblPurchaseOrderLevels.Location = New System.Drawing.Point(201, 26)
        Me.tblPurchaseOrderLevels.Name = "tblPurchaseOrderLevels"
        Me.tblPurchaseOrderLevels.NoRefresh = False
        Me.tblPurchaseOrderLevels.Size = New System.Drawing.Size(200, 152)
        Me.tblPurchaseOrderLevels.TabIndex = 39
        Me.tblPurchaseOrderLevels.TableStyle = DorleVo.DmsTable.Style.List
        '
        'Label9
        '
        Me.Label9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label9.ImageAlign = Nothing
        Me.Label9.Location = New System.Drawing.Point(25, 26)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(108, 13)
        Me.Label9.TabIndex = 0
        Me.Label9.Text = "Purchase Order Levels"
        Me.Label9.TextAlign = Nothing
        '
        'tabMakeModel
        '
        Me.tabMakeModel.Controls.Add(Me.BtnRemoveMake)
        Me.tabMakeModel.Controls.Add(Me.btnExportModelList)
        Me.tabMakeModel.Controls.Add(Me.tableModels)
        Me.tabMakeModel.Controls.Add(Me.Label14)
        Me.tabMakeModel.Controls.Add(Me.tableMakes)
        Me.tabMakeModel.Controls.Add(Me.Label13)
        Me.tabMakeModel.Name = "tabMakeModel"
        Me.tabMakeModel.Size = New System.Drawing.Size(1330, 663)
        Me.tabMakeModel.Text = "Make/Model List"
        '
        'BtnRemoveMake
        '
        Me.BtnRemoveMake.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnRemoveMake.Appearance.Options.UseFont = True
        Me.BtnRemoveMake.DefaultButton = False
        Me.BtnRemoveMake.DmsDataControl = Nothing
        Me.BtnRemoveMake.Enabled = False
        Me.BtnRemoveMake.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnRemoveMake.Location = New System.Drawing.Point(220, 38)
        Me.BtnRemoveMake.Name = "BtnRemoveMake"
        Me.BtnRemoveMake.Size = New System.Drawing.Size(75, 23)
        Me.BtnRemoveMake.TabIndex = 46
        Me.BtnRemoveMake.Text = "Remove"
        Me.BtnRemoveMake.UseVisualStyleBackColor = False
        '
        'btnExportModelList
        '
        Me.btnExportModelList.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnExportModelList.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExportModelList.Appearance.Options.UseFont = True
        Me.btnExportModelList.DefaultButton = False
        Me.btnExportModelList.DmsDataControl = Nothing
        Me.btnExportModelList.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnExportModelList.Location = New System.Drawing.Point(533, 610)
        Me.btnExportModelList.Name = "btnExportModelList"
        Me.btnExportModelList.Size = New System.Drawing.Size(75, 23)
        Me.btnExportModelList.TabIndex = 45
        Me.btnExportModelList.Text = "Export"
        Me.btnExportModelList.UseVisualStyleBackColor = False
        '
        'tableModels
        '
        Me.tableModels.AllowManualSort = False
        Me.tableModels.AllowMultiSelect = False
        Me.tableModels.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.tableModels.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tableModels.Appearance.Options.UseFont = True
        Me.tableModels.Backcolor = System.Drawing.Color.Empty
        Me.tableModels.Checked = False
        Me.tableModels.Cols = 0
        Me.tableModels.ColumnAutoSize = True
        Me.tableModels.DmsDataControl = Nothing
        Me.tableModels.Location = New System.Drawing.Point(320, 38)
        Me.tableModels.Name = "tableModels"
        Me.tableModels.NoRefresh = False
        Me.tableModels.Size = New System.Drawing.Size(184, 606)
        Me.tableModels.TabIndex = 44
        Me.tableModels.TableStyle = DorleVo.DmsTable.Style.List
        '
        'Label14
        '
        Me.Label14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label14.ImageAlign = Nothing
        Me.Label14.Location = New System.Drawing.Point(320, 15)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(33, 13)
        Me.Label14.TabIndex = 2
        Me.Label14.Text = "Models"
        Me.Label14.TextAlign = Nothing
        '
        'tableMakes
        '
        Me.tableMakes.AllowManualSort = False
        Me.tableMakes.AllowMultiSelect = False
        Me.tableMakes.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.tableMakes.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tableMakes.Appearance.Options.UseFont = True
        Me.tableMakes.Backcolor = System.Drawing.Color.Empty
        Me.tableMakes.Checked = False
        Me.tableMakes.Cols = 0
        Me.tableMakes.ColumnAutoSize = True
        Me.tableMakes.DmsDataControl = Nothing
        Me.tableMakes.Location = New System.Drawing.Point(16, 35)
        Me.tableMakes.Name = "tableMakes"
        Me.tableMakes.NoRefresh = False
        Me.tableMakes.Size = New System.Drawing.Size(184, 609)
        Me.tableMakes.TabIndex = 43
        Me.tableMakes.TableStyle = DorleVo.DmsTable.Style.List
        '
        'Label13
        '
        Me.Label13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label13.ImageAlign = Nothing
        Me.Label13.Location = New System.Drawing.Point(16, 13)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(30, 13)
        Me.Label13.TabIndex = 0
        Me.Label13.Text = "Makes"
        Me.Label13.TextAlign = Nothing
        '
        'tabBankSetup
        '
        Me.tabBankSetup.Controls.Add(Me.btnAddBank)
        Me.tabBankSetup.Controls.Add(Me.lblBanks)
        Me.tabBankSetup.Controls.Add(Me.rptBanks)
        Me.tabBankSetup.Name = "tabBankSetup"
        Me.tabBankSetup.Size = New System.Drawing.Size(1330, 663)
        Me.tabBankSetup.Text = "Bank Setup"
        '
        'btnAddBank
        '
        Me.btnAddBank.DefaultButton = False
        Me.btnAddBank.DmsDataControl = Nothing
        Me.btnAddBank.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAddBank.Location = New System.Drawing.Point(455, 69)
        Me.btnAddBank.Name = "btnAddBank"
        Me.btnAddBank.Size = New System.Drawing.Size(75, 23)
        Me.btnAddBank.TabIndex = 2
        Me.btnAddBank.Text = "Add Bank"
        Me.btnAddBank.UseVisualStyleBackColor = False
        '
        'lblBanks
        '
        Me.lblBanks.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblBanks.ImageAlign = Nothing
        Me.lblBanks.Location = New System.Drawing.Point(14, 49)
        Me.lblBanks.Name = "lblBanks"
        Me.lblBanks.Size = New System.Drawing.Size(28, 13)
        Me.lblBanks.TabIndex = 1
        Me.lblBanks.Text = "Banks"
        Me.lblBanks.TextAlign = Nothing
        '
        'rptBanks
        '
        Me.rptBanks.AllowColumnMove = True
        Me.rptBanks.AllowSort = True
        Me.rptBanks.AllowUpdate = False
        Me.rptBanks.AllowUpdateOnBlur = False
        Me.rptBanks.AlternatingRows = False
        Me.rptBanks.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.rptBanks.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rptBanks.Appearance.Options.UseBorderColor = True
        Me.rptBanks.Appearance.Options.UseFont = True
        Me.rptBanks.AutoFilter = True
        Me.rptBanks.CaptionHeight = 0
        Me.rptBanks.CollapseColor = System.Drawing.Color.Empty
        Me.rptBanks.ComboBoxSource = Nothing
        Me.rptBanks.Cursor = System.Windows.Forms.Cursors.Default
        Me.rptBanks.DataMember = ""
        Me.rptBanks.DataSource = Nothing
        Me.rptBanks.DataView = Nothing
        DmsData3.NoEvents = False
        DmsData3.OperatingSilent = False
        DmsData3.SessionId = ""
        Me.rptBanks.DmsDataControl = DmsData3
        Me.rptBanks.ExpandColor = System.Drawing.Color.Empty
        Me.rptBanks.ExportInProgress = False
        Me.rptBanks.FetchRowStyles = False
        Me.rptBanks.FilterBar = False
        Me.rptBanks.GroupBar = False
        Me.rptBanks.GroupByCaption = Nothing
        Me.rptBanks.GroupSummary = DorleVo.DmsReport.GroupFooterMode.Branch
        Me.rptBanks.Heading = Nothing
        Me.rptBanks.Location = New System.Drawing.Point(14, 69)
        Me.rptBanks.LookupDataSource = Nothing
        Me.rptBanks.MainViewStyle = DorleVo.DmsReport.ViewStyles.GridView
        Me.rptBanks.MarqueeStyle = Nothing
        Me.rptBanks.MultiSelect = False
        Me.rptBanks.Name = "rptBanks"
        Me.rptBanks.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.rptBanks.ScrollTrack = False
        Me.rptBanks.ShowSelectedCell = True
        Me.rptBanks.Size = New System.Drawing.Size(400, 200)
        Me.rptBanks.SourceDataView = Nothing
        Me.rptBanks.TabIndex = 0
        Me.rptBanks.ToolTipController = Nothing
        Me.rptBanks.WrapCellPointer = False
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(734, 296)
        Me.XtraTabPage1.Text = "Trial Balance Setup"
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(984, 512)
        Me.XtraTabPage2.Text = "XtraTabPage2"
        '
        'XtraTabPage3
        '
        Me.XtraTabPage3.Name = "XtraTabPage3"
        Me.XtraTabPage3.Size = New System.Drawing.Size(984, 512)
        Me.XtraTabPage3.Text = "XtraTabPage3"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'frmNominalLedgerSetup
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(1350, 709)
        Me.Controls.Add(Me.TabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.IconOptions.Icon = CType(resources.GetObject("frmNominalLedgerSetup.IconOptions.Icon"), System.Drawing.Icon)
        Me.Name = "frmNominalLedgerSetup"
        Me.Text = "Period End"
        Me.Controls.SetChildIndex(Me.TabControl1, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        CType(Me.TabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.tabTrialBalanceSetup.ResumeLayout(False)
        Me.tabTrialBalanceSetup.PerformLayout()
        CType(Me.DmsCheckBox4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabNominalReporting.ResumeLayout(False)
        Me.tabNominalReporting.PerformLayout()
        CType(Me.GroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.tabTransactions.ResumeLayout(False)
        Me.tabTransactions.PerformLayout()
        CType(Me.GroupBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.tabPurchaseOrderConfig.ResumeLayout(False)
        Me.tabPurchaseOrderConfig.PerformLayout()
        Me.tabMakeModel.ResumeLayout(False)
        Me.tabMakeModel.PerformLayout()
        Me.tabBankSetup.ResumeLayout(False)
        Me.tabBankSetup.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
