<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class StockList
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

    Friend WithEvents btnSearch As DorleVo.DmsButton
    Friend WithEvents Label1 As DorleVo.DmsLabel
    Friend WithEvents Label3 As DorleVo.DmsLabel
    Friend WithEvents btnSelectModel As DorleVo.DmsButton
    Friend WithEvents Label4 As DorleVo.DmsLabel
    Friend WithEvents rptStockList As DorleVo.DmsReport
    Friend WithEvents DmsLookup1 As DorleVo.DmsLookup
    Friend WithEvents DmsTextBox1 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox2 As DorleVo.DmsTextBox
    Friend WithEvents DmsCheckBox1 As DorleVo.DmsCheckBox
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents Label2 As DorleVo.DmsLabel
    Friend WithEvents DmsLookup2 As DorleVo.DmsLookup
    Friend WithEvents Label5 As DorleVo.DmsLabel
    Friend WithEvents txtModel As DorleVo.DmsLookup
    Friend WithEvents txtDerivative As DorleVo.DmsLookup
    Friend WithEvents Label6 As DorleVo.DmsLabel
    Friend WithEvents TabControl1 As DorleVo.NavTabControl
    Friend WithEvents tabSearch As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tabStockList As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents Label7 As DorleVo.DmsLabel
    Friend WithEvents QualaVelType1 As DorleVo.QualaVelType
    Friend WithEvents DmsTextBox3 As DorleVo.DmsTextBox
    Friend WithEvents GroupSearch As DorleVo.DmsCheckBox
    Friend WithEvents lblDoorsBerths As DorleVo.DmsLabel
    Friend WithEvents Label8 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox4 As DorleVo.DmsTextBox
    Friend WithEvents tabPriceList As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents rptPriceList As DorleVo.DmsReport
    Friend WithEvents txtUnsoldOnly As DorleVo.DmsCheckBox
    Friend WithEvents lblBranchList As DorleVo.DmsLabel
    Friend WithEvents DmsBranchList1 As DorleVo.DmsBranchList
    Friend WithEvents txtUninvoicedOnly As DorleVo.DmsCheckBox
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim clsDmsData1 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Dim clsDmsData2 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(StockList))
        Me.btnSearch = New DorleVo.DmsButton()
        Me.Label1 = New DorleVo.DmsLabel()
        Me.Label3 = New DorleVo.DmsLabel()
        Me.btnSelectModel = New DorleVo.DmsButton()
        Me.Label4 = New DorleVo.DmsLabel()
        Me.rptStockList = New DorleVo.DmsReport()
        Me.DmsLookup1 = New DorleVo.DmsLookup()
        Me.DmsTextBox1 = New DorleVo.DmsTextBox()
        Me.DmsTextBox2 = New DorleVo.DmsTextBox()
        Me.DmsCheckBox1 = New DorleVo.DmsCheckBox()
        Me.txtUnsoldOnly = New DorleVo.DmsCheckBox()
        Me.MainMenu1 = New System.Windows.Forms.MainMenu(Me.components)
        Me.Label2 = New DorleVo.DmsLabel()
        Me.DmsLookup2 = New DorleVo.DmsLookup()
        Me.Label5 = New DorleVo.DmsLabel()
        Me.txtModel = New DorleVo.DmsLookup()
        Me.txtDerivative = New DorleVo.DmsLookup()
        Me.Label6 = New DorleVo.DmsLabel()
        Me.TabControl1 = New DorleVo.NavTabControl()
        Me.tabSearch = New DevExpress.XtraTab.XtraTabPage()
        Me.txtUninvoicedOnly = New DorleVo.DmsCheckBox()
        Me.DmsBranchList1 = New DorleVo.DmsBranchList()
        Me.lblBranchList = New DorleVo.DmsLabel()
        Me.DmsTextBox4 = New DorleVo.DmsTextBox()
        Me.Label8 = New DorleVo.DmsLabel()
        Me.GroupSearch = New DorleVo.DmsCheckBox()
        Me.DmsTextBox3 = New DorleVo.DmsTextBox()
        Me.lblDoorsBerths = New DorleVo.DmsLabel()
        Me.QualaVelType1 = New DorleVo.QualaVelType()
        Me.Label7 = New DorleVo.DmsLabel()
        Me.tabStockList = New DevExpress.XtraTab.XtraTabPage()
        Me.tabPriceList = New DevExpress.XtraTab.XtraTabPage()
        Me.BtnBuildVehicleWithCapService = New DorleVo.DmsButton()
        Me.rptPriceList = New DorleVo.DmsReport()
        CType(Me.DmsCheckBox1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUnsoldOnly.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.tabSearch.SuspendLayout()
        CType(Me.txtUninvoicedOnly.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupSearch.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabStockList.SuspendLayout()
        Me.tabPriceList.SuspendLayout()
        Me.SuspendLayout()
        '
        'imgIcons
        '
        Me.imgIcons.ColorDepth = System.Windows.Forms.ColorDepth.Depth32Bit
        Me.imgIcons.ImageSize = New System.Drawing.Size(32, 32)
        Me.imgIcons.ImageStream = Nothing
        '
        'btnSearch
        '
        Me.btnSearch.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSearch.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnSearch.Appearance.BorderColor = System.Drawing.Color.SeaGreen
        Me.btnSearch.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSearch.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnSearch.Appearance.Options.UseBackColor = True
        Me.btnSearch.Appearance.Options.UseBorderColor = True
        Me.btnSearch.Appearance.Options.UseFont = True
        Me.btnSearch.Appearance.Options.UseForeColor = True
        Me.btnSearch.AppearanceHovered.BackColor = System.Drawing.Color.SeaGreen
        Me.btnSearch.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.btnSearch.AppearanceHovered.Options.UseBackColor = True
        Me.btnSearch.AppearanceHovered.Options.UseForeColor = True
        Me.btnSearch.DefaultButton = True
        Me.btnSearch.DmsDataControl = Nothing
        Me.btnSearch.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSearch.Location = New System.Drawing.Point(985, 19)
        Me.btnSearch.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.Size = New System.Drawing.Size(80, 23)
        Me.btnSearch.TabIndex = 16
        Me.btnSearch.Text = "&Search"
        Me.btnSearch.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.ImageAlign = Nothing
        Me.Label1.Location = New System.Drawing.Point(22, 19)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(53, 13)
        Me.Label1.TabIndex = 8
        Me.Label1.Text = "Stock Type"
        Me.Label1.TextAlign = "MiddleLeft"
        '
        'Label3
        '
        Me.Label3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label3.ImageAlign = Nothing
        Me.Label3.Location = New System.Drawing.Point(22, 73)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(35, 13)
        Me.Label3.TabIndex = 11
        Me.Label3.Text = "Reg No"
        Me.Label3.TextAlign = "MiddleLeft"
        '
        'btnSelectModel
        '
        Me.btnSelectModel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSelectModel.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnSelectModel.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSelectModel.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnSelectModel.Appearance.Options.UseBackColor = True
        Me.btnSelectModel.Appearance.Options.UseFont = True
        Me.btnSelectModel.Appearance.Options.UseForeColor = True
        Me.btnSelectModel.DefaultButton = False
        Me.btnSelectModel.DmsDataControl = Nothing
        Me.btnSelectModel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSelectModel.Location = New System.Drawing.Point(881, 19)
        Me.btnSelectModel.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnSelectModel.Name = "btnSelectModel"
        Me.btnSelectModel.Size = New System.Drawing.Size(80, 23)
        Me.btnSelectModel.TabIndex = 15
        Me.btnSelectModel.Text = "New Price List"
        Me.btnSelectModel.UseVisualStyleBackColor = False
        Me.btnSelectModel.Visible = False
        '
        'Label4
        '
        Me.Label4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label4.ImageAlign = Nothing
        Me.Label4.Location = New System.Drawing.Point(22, 44)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(42, 13)
        Me.Label4.TabIndex = 13
        Me.Label4.Text = "Stock No"
        Me.Label4.TextAlign = "MiddleLeft"
        '
        'rptStockList
        '
        Me.rptStockList.AllowColumnMove = False
        Me.rptStockList.AllowSort = True
        Me.rptStockList.AllowUpdate = False
        Me.rptStockList.AllowUpdateOnBlur = False
        Me.rptStockList.AlternatingRows = True
        Me.rptStockList.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rptStockList.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rptStockList.Appearance.Options.UseFont = True
        Me.rptStockList.AutoFilter = True
        Me.rptStockList.CacheResults = False
        Me.rptStockList.CaptionHeight = 17
        Me.rptStockList.CollapseColor = System.Drawing.Color.Black
        Me.rptStockList.ComboBoxSource = Nothing
        Me.rptStockList.Cursor = System.Windows.Forms.Cursors.Default
        Me.rptStockList.DataMember = CType("", Object)
        Me.rptStockList.DataSource = Nothing
        Me.rptStockList.DataView = Nothing
        Me.rptStockList.DisableDefaultRightClick = False
        clsDmsData1.NoEvents = False
        clsDmsData1.OperatingSilent = False
        clsDmsData1.SessionId = Nothing
        Me.rptStockList.DmsDataControl = clsDmsData1
        Me.rptStockList.ExpandColor = System.Drawing.Color.Black
        Me.rptStockList.ExportInProgress = False
        Me.rptStockList.FetchRowStyles = True
        Me.rptStockList.FilterBar = False
        Me.rptStockList.GroupBar = False
        Me.rptStockList.GroupByCaption = "Drag a column header here to group by that column"
        Me.rptStockList.GroupSummary = DorleVo.DmsReport.GroupFooterMode.Footers_only
        Me.rptStockList.Heading = "Report"
        Me.rptStockList.Location = New System.Drawing.Point(8, 8)
        Me.rptStockList.LookupDataSource = Nothing
        Me.rptStockList.MainViewStyle = DorleVo.DmsReport.ViewStyles.Basic
        Me.rptStockList.MarqueeStyle = Nothing
        Me.rptStockList.MultiSelect = False
        Me.rptStockList.Name = "rptStockList"
        Me.rptStockList.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.rptStockList.ScrollTrack = False
        Me.rptStockList.ShowSelectedCell = True
        Me.rptStockList.Size = New System.Drawing.Size(1076, 523)
        Me.rptStockList.SourceDataView = Nothing
        Me.rptStockList.TabIndex = 17
        Me.rptStockList.ToolTipController = Nothing
        Me.rptStockList.WrapCellPointer = True
        '
        'DmsLookup1
        '
        Me.DmsLookup1.AllowCreate = False
        Me.DmsLookup1.Amc = 3
        Me.DmsLookup1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup1.Appearance.Options.UseFont = True
        Me.DmsLookup1.CacheResults = False
        Me.DmsLookup1.DefaultValue = "2"
        Me.DmsLookup1.Description = New String() {"All Vehicles", "New Vehicles", "Used Vehicles", "Px Vehicles", "Demo Vehicles", "Loan Vehicles", "Hire Vehicles", "Company Vehicles"}
        Me.DmsLookup1.DmsDataControl = Nothing
        Me.DmsLookup1.DmsRecordName = "StockData"
        Me.DmsLookup1.IsCompany = False
        Me.DmsLookup1.Location = New System.Drawing.Point(132, 15)
        Me.DmsLookup1.LookupAmc = "0"
        Me.DmsLookup1.LookupData = ""
        Me.DmsLookup1.LookupFileName = "PROFILE.TABLES"
        Me.DmsLookup1.LookupItemName = Nothing
        Me.DmsLookup1.Name = "DmsLookup1"
        Me.DmsLookup1.Size = New System.Drawing.Size(159, 24)
        Me.DmsLookup1.Svmc = 0
        Me.DmsLookup1.TabIndex = 1
        Me.DmsLookup1.Value = New String() {"2", "0", "1", "3", "4", "5", "6", "7"}
        Me.DmsLookup1.Vmc = 0
        '
        'DmsTextBox1
        '
        Me.DmsTextBox1.AIPrompt = ""
        Me.DmsTextBox1.Amc = 7
        Me.DmsTextBox1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox1.Appearance.Options.UseFont = True
        Me.DmsTextBox1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox1.DmsDataControl = Nothing
        Me.DmsTextBox1.HintText = ""
        Me.DmsTextBox1.IsModified = False
        Me.DmsTextBox1.IsSage = False
        Me.DmsTextBox1.Location = New System.Drawing.Point(132, 42)
        Me.DmsTextBox1.MultiLine = False
        Me.DmsTextBox1.MultiLineSeperator = "ü"
        Me.DmsTextBox1.Name = "DmsTextBox1"
        Me.DmsTextBox1.Password = False
        Me.DmsTextBox1.ReadOnly = False
        Me.DmsTextBox1.RecordName = "StockData"
        Me.DmsTextBox1.SelectionStart = 0
        Me.DmsTextBox1.Size = New System.Drawing.Size(159, 24)
        Me.DmsTextBox1.Svmc = 0
        Me.DmsTextBox1.TabIndex = 2
        Me.DmsTextBox1.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox1.Vmc = 0
        Me.DmsTextBox1.WordWrap = False
        '
        'DmsTextBox2
        '
        Me.DmsTextBox2.AIPrompt = ""
        Me.DmsTextBox2.Amc = 8
        Me.DmsTextBox2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox2.Appearance.Options.UseFont = True
        Me.DmsTextBox2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox2.DmsDataControl = Nothing
        Me.DmsTextBox2.HintText = ""
        Me.DmsTextBox2.IsModified = False
        Me.DmsTextBox2.IsSage = False
        Me.DmsTextBox2.Location = New System.Drawing.Point(132, 70)
        Me.DmsTextBox2.MultiLine = False
        Me.DmsTextBox2.MultiLineSeperator = "ü"
        Me.DmsTextBox2.Name = "DmsTextBox2"
        Me.DmsTextBox2.Password = False
        Me.DmsTextBox2.ReadOnly = False
        Me.DmsTextBox2.RecordName = "StockData"
        Me.DmsTextBox2.SelectionStart = 0
        Me.DmsTextBox2.Size = New System.Drawing.Size(159, 24)
        Me.DmsTextBox2.Svmc = 0
        Me.DmsTextBox2.TabIndex = 3
        Me.DmsTextBox2.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox2.Vmc = 0
        Me.DmsTextBox2.WordWrap = False
        '
        'DmsCheckBox1
        '
        Me.DmsCheckBox1.Amc = 4
        Me.DmsCheckBox1.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox1.DmsDataControl = Nothing
        Me.DmsCheckBox1.enabled = True
        Me.DmsCheckBox1.FlatStyle = "Flat"
        Me.DmsCheckBox1.Location = New System.Drawing.Point(20, 101)
        Me.DmsCheckBox1.Name = "DmsCheckBox1"
        Me.DmsCheckBox1.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox1.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox1.Properties.Caption = "In Stock Only"
        Me.DmsCheckBox1.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox1.RecordName = "StockData"
        Me.DmsCheckBox1.Size = New System.Drawing.Size(128, 19)
        Me.DmsCheckBox1.Svmc = 0
        Me.DmsCheckBox1.TabIndex = 4
        Me.DmsCheckBox1.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox1.TextImageRelation = Nothing
        Me.DmsCheckBox1.UseVisualStyleBackColor = False
        Me.DmsCheckBox1.Vmc = 0
        '
        'txtUnsoldOnly
        '
        Me.txtUnsoldOnly.Amc = 5
        Me.txtUnsoldOnly.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.txtUnsoldOnly.DmsDataControl = Nothing
        Me.txtUnsoldOnly.enabled = True
        Me.txtUnsoldOnly.FlatStyle = "Flat"
        Me.txtUnsoldOnly.Location = New System.Drawing.Point(20, 159)
        Me.txtUnsoldOnly.Name = "txtUnsoldOnly"
        Me.txtUnsoldOnly.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUnsoldOnly.Properties.Appearance.Options.UseFont = True
        Me.txtUnsoldOnly.Properties.Caption = "Unsold Only"
        Me.txtUnsoldOnly.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtUnsoldOnly.RecordName = "StockData"
        Me.txtUnsoldOnly.Size = New System.Drawing.Size(128, 19)
        Me.txtUnsoldOnly.Svmc = 0
        Me.txtUnsoldOnly.TabIndex = 6
        Me.txtUnsoldOnly.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.txtUnsoldOnly.TextImageRelation = Nothing
        Me.txtUnsoldOnly.UseVisualStyleBackColor = False
        Me.txtUnsoldOnly.Vmc = 0
        '
        'Label2
        '
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label2.ImageAlign = Nothing
        Me.Label2.Location = New System.Drawing.Point(352, 45)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(25, 13)
        Me.Label2.TabIndex = 24
        Me.Label2.Text = "Make"
        Me.Label2.TextAlign = "MiddleLeft"
        '
        'DmsLookup2
        '
        Me.DmsLookup2.AllowCreate = False
        Me.DmsLookup2.Amc = 1
        Me.DmsLookup2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup2.Appearance.Options.UseFont = True
        Me.DmsLookup2.CacheResults = True
        Me.DmsLookup2.DefaultValue = Nothing
        Me.DmsLookup2.Description = Nothing
        Me.DmsLookup2.DmsDataControl = Nothing
        Me.DmsLookup2.DmsRecordName = "StockData"
        Me.DmsLookup2.IsCompany = False
        Me.DmsLookup2.Location = New System.Drawing.Point(457, 42)
        Me.DmsLookup2.LookupAmc = "1"
        Me.DmsLookup2.LookupData = ""
        Me.DmsLookup2.LookupFileName = "MODEL.DATA"
        Me.DmsLookup2.LookupItemName = "MAKES"
        Me.DmsLookup2.Name = "DmsLookup2"
        Me.DmsLookup2.Size = New System.Drawing.Size(192, 24)
        Me.DmsLookup2.Svmc = 0
        Me.DmsLookup2.TabIndex = 10
        Me.DmsLookup2.Value = Nothing
        Me.DmsLookup2.Vmc = 1
        '
        'Label5
        '
        Me.Label5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label5.ImageAlign = Nothing
        Me.Label5.Location = New System.Drawing.Point(352, 70)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(28, 13)
        Me.Label5.TabIndex = 26
        Me.Label5.Text = "Model"
        Me.Label5.TextAlign = "MiddleLeft"
        '
        'txtModel
        '
        Me.txtModel.AllowCreate = False
        Me.txtModel.Amc = 1
        Me.txtModel.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtModel.Appearance.Options.UseFont = True
        Me.txtModel.CacheResults = False
        Me.txtModel.DefaultValue = Nothing
        Me.txtModel.Description = Nothing
        Me.txtModel.DmsDataControl = Nothing
        Me.txtModel.DmsRecordName = "StockData"
        Me.txtModel.IsCompany = False
        Me.txtModel.Location = New System.Drawing.Point(457, 68)
        Me.txtModel.LookupAmc = "1"
        Me.txtModel.LookupData = ""
        Me.txtModel.LookupFileName = "MODEL.DATA"
        Me.txtModel.LookupItemName = ""
        Me.txtModel.Name = "txtModel"
        Me.txtModel.Size = New System.Drawing.Size(192, 24)
        Me.txtModel.Svmc = 0
        Me.txtModel.TabIndex = 11
        Me.txtModel.Value = Nothing
        Me.txtModel.Vmc = 2
        '
        'txtDerivative
        '
        Me.txtDerivative.AllowCreate = False
        Me.txtDerivative.Amc = 1
        Me.txtDerivative.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDerivative.Appearance.Options.UseFont = True
        Me.txtDerivative.CacheResults = False
        Me.txtDerivative.DefaultValue = Nothing
        Me.txtDerivative.Description = Nothing
        Me.txtDerivative.DmsDataControl = Nothing
        Me.txtDerivative.DmsRecordName = "StockData"
        Me.txtDerivative.IsCompany = False
        Me.txtDerivative.Location = New System.Drawing.Point(457, 94)
        Me.txtDerivative.LookupAmc = "1"
        Me.txtDerivative.LookupData = ""
        Me.txtDerivative.LookupFileName = "MODEL.DATA"
        Me.txtDerivative.LookupItemName = ""
        Me.txtDerivative.Name = "txtDerivative"
        Me.txtDerivative.Size = New System.Drawing.Size(192, 24)
        Me.txtDerivative.Svmc = 0
        Me.txtDerivative.TabIndex = 12
        Me.txtDerivative.Value = Nothing
        Me.txtDerivative.Vmc = 3
        '
        'Label6
        '
        Me.Label6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label6.ImageAlign = Nothing
        Me.Label6.Location = New System.Drawing.Point(352, 94)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(49, 13)
        Me.Label6.TabIndex = 28
        Me.Label6.Text = "Derivative"
        Me.Label6.TextAlign = "MiddleLeft"
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Location = New System.Drawing.Point(11, 8)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedTabPage = Me.tabSearch
        Me.TabControl1.Size = New System.Drawing.Size(1098, 565)
        Me.TabControl1.TabIndex = 30
        Me.TabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tabSearch, Me.tabStockList, Me.tabPriceList})
        '
        'tabSearch
        '
        Me.tabSearch.Controls.Add(Me.txtUninvoicedOnly)
        Me.tabSearch.Controls.Add(Me.DmsBranchList1)
        Me.tabSearch.Controls.Add(Me.lblBranchList)
        Me.tabSearch.Controls.Add(Me.DmsTextBox4)
        Me.tabSearch.Controls.Add(Me.Label8)
        Me.tabSearch.Controls.Add(Me.GroupSearch)
        Me.tabSearch.Controls.Add(Me.DmsTextBox3)
        Me.tabSearch.Controls.Add(Me.lblDoorsBerths)
        Me.tabSearch.Controls.Add(Me.QualaVelType1)
        Me.tabSearch.Controls.Add(Me.Label7)
        Me.tabSearch.Controls.Add(Me.DmsLookup1)
        Me.tabSearch.Controls.Add(Me.DmsTextBox1)
        Me.tabSearch.Controls.Add(Me.Label1)
        Me.tabSearch.Controls.Add(Me.DmsTextBox2)
        Me.tabSearch.Controls.Add(Me.Label3)
        Me.tabSearch.Controls.Add(Me.Label4)
        Me.tabSearch.Controls.Add(Me.txtModel)
        Me.tabSearch.Controls.Add(Me.txtDerivative)
        Me.tabSearch.Controls.Add(Me.Label6)
        Me.tabSearch.Controls.Add(Me.Label2)
        Me.tabSearch.Controls.Add(Me.DmsLookup2)
        Me.tabSearch.Controls.Add(Me.Label5)
        Me.tabSearch.Controls.Add(Me.DmsCheckBox1)
        Me.tabSearch.Controls.Add(Me.txtUnsoldOnly)
        Me.tabSearch.Controls.Add(Me.btnSearch)
        Me.tabSearch.Controls.Add(Me.btnSelectModel)
        Me.tabSearch.Name = "tabSearch"
        Me.tabSearch.Size = New System.Drawing.Size(1092, 537)
        Me.tabSearch.Text = "Search"
        '
        'txtUninvoicedOnly
        '
        Me.txtUninvoicedOnly.Amc = 27
        Me.txtUninvoicedOnly.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.txtUninvoicedOnly.DmsDataControl = Nothing
        Me.txtUninvoicedOnly.enabled = True
        Me.txtUninvoicedOnly.FlatStyle = "Flat"
        Me.txtUninvoicedOnly.Location = New System.Drawing.Point(20, 188)
        Me.txtUninvoicedOnly.Name = "txtUninvoicedOnly"
        Me.txtUninvoicedOnly.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUninvoicedOnly.Properties.Appearance.Options.UseFont = True
        Me.txtUninvoicedOnly.Properties.Caption = "Uninvoiced Only"
        Me.txtUninvoicedOnly.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtUninvoicedOnly.RecordName = "StockData"
        Me.txtUninvoicedOnly.Size = New System.Drawing.Size(128, 19)
        Me.txtUninvoicedOnly.Svmc = 0
        Me.txtUninvoicedOnly.TabIndex = 7
        Me.txtUninvoicedOnly.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.txtUninvoicedOnly.TextImageRelation = Nothing
        Me.txtUninvoicedOnly.UseVisualStyleBackColor = False
        Me.txtUninvoicedOnly.Visible = False
        Me.txtUninvoicedOnly.Vmc = 0
        '
        'DmsBranchList1
        '
        Me.DmsBranchList1.Amc = 2
        Me.DmsBranchList1.DmsDataControl = Nothing
        Me.DmsBranchList1.Location = New System.Drawing.Point(131, 218)
        Me.DmsBranchList1.Name = "DmsBranchList1"
        Me.DmsBranchList1.RecordName = "StockData"
        Me.DmsBranchList1.Size = New System.Drawing.Size(160, 24)
        Me.DmsBranchList1.SungleBranch = False
        Me.DmsBranchList1.TabIndex = 8
        Me.DmsBranchList1.Visible = False
        '
        'lblBranchList
        '
        Me.lblBranchList.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblBranchList.ImageAlign = Nothing
        Me.lblBranchList.Location = New System.Drawing.Point(22, 217)
        Me.lblBranchList.Name = "lblBranchList"
        Me.lblBranchList.Size = New System.Drawing.Size(44, 13)
        Me.lblBranchList.TabIndex = 37
        Me.lblBranchList.Text = "Branches"
        Me.lblBranchList.TextAlign = "MiddleLeft"
        Me.lblBranchList.Visible = False
        '
        'DmsTextBox4
        '
        Me.DmsTextBox4.AIPrompt = ""
        Me.DmsTextBox4.Amc = 25
        Me.DmsTextBox4.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox4.Appearance.Options.UseFont = True
        Me.DmsTextBox4.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox4.DmsDataControl = Nothing
        Me.DmsTextBox4.HintText = ""
        Me.DmsTextBox4.IsModified = False
        Me.DmsTextBox4.IsSage = False
        Me.DmsTextBox4.Location = New System.Drawing.Point(457, 148)
        Me.DmsTextBox4.MultiLine = False
        Me.DmsTextBox4.MultiLineSeperator = "ü"
        Me.DmsTextBox4.Name = "DmsTextBox4"
        Me.DmsTextBox4.Password = False
        Me.DmsTextBox4.ReadOnly = False
        Me.DmsTextBox4.RecordName = "StockData"
        Me.DmsTextBox4.SelectionStart = 0
        Me.DmsTextBox4.Size = New System.Drawing.Size(48, 24)
        Me.DmsTextBox4.Svmc = 0
        Me.DmsTextBox4.TabIndex = 14
        Me.DmsTextBox4.Type = DorleVo.DmsTextBox.DataType.Date
        Me.DmsTextBox4.Visible = False
        Me.DmsTextBox4.Vmc = 0
        Me.DmsTextBox4.WordWrap = False
        '
        'Label8
        '
        Me.Label8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label8.ImageAlign = Nothing
        Me.Label8.Location = New System.Drawing.Point(352, 148)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(60, 13)
        Me.Label8.TabIndex = 35
        Me.Label8.Text = "Year (eg 07)"
        Me.Label8.TextAlign = "MiddleLeft"
        Me.Label8.Visible = False
        '
        'GroupSearch
        '
        Me.GroupSearch.Amc = 1
        Me.GroupSearch.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.GroupSearch.DmsDataControl = Nothing
        Me.GroupSearch.enabled = True
        Me.GroupSearch.FlatStyle = "Flat"
        Me.GroupSearch.Location = New System.Drawing.Point(20, 130)
        Me.GroupSearch.Name = "GroupSearch"
        Me.GroupSearch.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupSearch.Properties.Appearance.Options.UseFont = True
        Me.GroupSearch.Properties.Caption = "Group Search"
        Me.GroupSearch.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GroupSearch.RecordName = "Group"
        Me.GroupSearch.Size = New System.Drawing.Size(128, 19)
        Me.GroupSearch.Svmc = 0
        Me.GroupSearch.TabIndex = 5
        Me.GroupSearch.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.GroupSearch.TextImageRelation = Nothing
        Me.GroupSearch.UseVisualStyleBackColor = False
        Me.GroupSearch.Vmc = 0
        '
        'DmsTextBox3
        '
        Me.DmsTextBox3.AIPrompt = ""
        Me.DmsTextBox3.Amc = 24
        Me.DmsTextBox3.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox3.Appearance.Options.UseFont = True
        Me.DmsTextBox3.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox3.DmsDataControl = Nothing
        Me.DmsTextBox3.HintText = ""
        Me.DmsTextBox3.IsModified = False
        Me.DmsTextBox3.IsSage = False
        Me.DmsTextBox3.Location = New System.Drawing.Point(457, 121)
        Me.DmsTextBox3.MultiLine = False
        Me.DmsTextBox3.MultiLineSeperator = "ü"
        Me.DmsTextBox3.Name = "DmsTextBox3"
        Me.DmsTextBox3.Password = False
        Me.DmsTextBox3.ReadOnly = False
        Me.DmsTextBox3.RecordName = "StockData"
        Me.DmsTextBox3.SelectionStart = 0
        Me.DmsTextBox3.Size = New System.Drawing.Size(48, 24)
        Me.DmsTextBox3.Svmc = 0
        Me.DmsTextBox3.TabIndex = 13
        Me.DmsTextBox3.Type = DorleVo.DmsTextBox.DataType.Date
        Me.DmsTextBox3.Visible = False
        Me.DmsTextBox3.Vmc = 0
        Me.DmsTextBox3.WordWrap = False
        '
        'lblDoorsBerths
        '
        Me.lblDoorsBerths.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblDoorsBerths.ImageAlign = Nothing
        Me.lblDoorsBerths.Location = New System.Drawing.Point(352, 122)
        Me.lblDoorsBerths.Name = "lblDoorsBerths"
        Me.lblDoorsBerths.Size = New System.Drawing.Size(57, 13)
        Me.lblDoorsBerths.TabIndex = 32
        Me.lblDoorsBerths.Text = "No of Doors"
        Me.lblDoorsBerths.TextAlign = "MiddleLeft"
        Me.lblDoorsBerths.Visible = False
        '
        'QualaVelType1
        '
        Me.QualaVelType1.allowAll = True
        Me.QualaVelType1.Amc = 23
        Me.QualaVelType1.BackColor = System.Drawing.Color.Transparent
        Me.QualaVelType1.DefaultValue = "0"
        Me.QualaVelType1.DmsDataControl = Nothing
        Me.QualaVelType1.DmsRecordName = "StockData"
        Me.QualaVelType1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QualaVelType1.Location = New System.Drawing.Point(457, 16)
        Me.QualaVelType1.Name = "QualaVelType1"
        Me.QualaVelType1.Size = New System.Drawing.Size(192, 24)
        Me.QualaVelType1.Svmc = 0
        Me.QualaVelType1.TabIndex = 9
        Me.QualaVelType1.Vmc = 0
        '
        'Label7
        '
        Me.Label7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label7.ImageAlign = Nothing
        Me.Label7.Location = New System.Drawing.Point(352, 19)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(60, 13)
        Me.Label7.TabIndex = 30
        Me.Label7.Text = "Vehicle Type"
        Me.Label7.TextAlign = "MiddleLeft"
        '
        'tabStockList
        '
        Me.tabStockList.Controls.Add(Me.rptStockList)
        Me.tabStockList.Name = "tabStockList"
        Me.tabStockList.Size = New System.Drawing.Size(1092, 537)
        Me.tabStockList.Text = "Stock List"
        '
        'tabPriceList
        '
        Me.tabPriceList.Controls.Add(Me.BtnBuildVehicleWithCapService)
        Me.tabPriceList.Controls.Add(Me.rptPriceList)
        Me.tabPriceList.Name = "tabPriceList"
        Me.tabPriceList.Size = New System.Drawing.Size(1092, 537)
        Me.tabPriceList.Text = "Price List"
        '
        'BtnBuildVehicleWithCapService
        '
        Me.BtnBuildVehicleWithCapService.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnBuildVehicleWithCapService.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.BtnBuildVehicleWithCapService.Appearance.BorderColor = System.Drawing.Color.SeaGreen
        Me.BtnBuildVehicleWithCapService.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnBuildVehicleWithCapService.Appearance.ForeColor = System.Drawing.Color.Black
        Me.BtnBuildVehicleWithCapService.Appearance.Options.UseBackColor = True
        Me.BtnBuildVehicleWithCapService.Appearance.Options.UseBorderColor = True
        Me.BtnBuildVehicleWithCapService.Appearance.Options.UseFont = True
        Me.BtnBuildVehicleWithCapService.Appearance.Options.UseForeColor = True
        Me.BtnBuildVehicleWithCapService.AppearanceHovered.BackColor = System.Drawing.Color.SeaGreen
        Me.BtnBuildVehicleWithCapService.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.BtnBuildVehicleWithCapService.AppearanceHovered.Options.UseBackColor = True
        Me.BtnBuildVehicleWithCapService.AppearanceHovered.Options.UseForeColor = True
        Me.BtnBuildVehicleWithCapService.DefaultButton = True
        Me.BtnBuildVehicleWithCapService.DmsDataControl = Nothing
        Me.BtnBuildVehicleWithCapService.Enabled = False
        Me.BtnBuildVehicleWithCapService.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnBuildVehicleWithCapService.Location = New System.Drawing.Point(982, 9)
        Me.BtnBuildVehicleWithCapService.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.BtnBuildVehicleWithCapService.Name = "BtnBuildVehicleWithCapService"
        Me.BtnBuildVehicleWithCapService.Size = New System.Drawing.Size(96, 23)
        Me.BtnBuildVehicleWithCapService.TabIndex = 136
        Me.BtnBuildVehicleWithCapService.Text = "Build Vehicle"
        Me.BtnBuildVehicleWithCapService.UseVisualStyleBackColor = False
        '
        'rptPriceList
        '
        Me.rptPriceList.AllowColumnMove = False
        Me.rptPriceList.AllowSort = True
        Me.rptPriceList.AllowUpdate = False
        Me.rptPriceList.AllowUpdateOnBlur = False
        Me.rptPriceList.AlternatingRows = False
        Me.rptPriceList.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rptPriceList.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rptPriceList.Appearance.Options.UseFont = True
        Me.rptPriceList.AutoFilter = True
        Me.rptPriceList.CacheResults = False
        Me.rptPriceList.CaptionHeight = 17
        Me.rptPriceList.CollapseColor = System.Drawing.Color.Black
        Me.rptPriceList.ComboBoxSource = Nothing
        Me.rptPriceList.Cursor = System.Windows.Forms.Cursors.Default
        Me.rptPriceList.DataMember = CType("", Object)
        Me.rptPriceList.DataSource = Nothing
        Me.rptPriceList.DataView = Nothing
        Me.rptPriceList.DisableDefaultRightClick = False
        clsDmsData2.NoEvents = False
        clsDmsData2.OperatingSilent = False
        clsDmsData2.SessionId = Nothing
        Me.rptPriceList.DmsDataControl = clsDmsData2
        Me.rptPriceList.ExpandColor = System.Drawing.Color.Black
        Me.rptPriceList.ExportInProgress = False
        Me.rptPriceList.FetchRowStyles = True
        Me.rptPriceList.FilterBar = False
        Me.rptPriceList.GroupBar = False
        Me.rptPriceList.GroupByCaption = "Drag a column header here to group by that column"
        Me.rptPriceList.GroupSummary = DorleVo.DmsReport.GroupFooterMode.Footers_only
        Me.rptPriceList.Heading = "Report"
        Me.rptPriceList.Location = New System.Drawing.Point(8, 9)
        Me.rptPriceList.LookupDataSource = Nothing
        Me.rptPriceList.MainViewStyle = DorleVo.DmsReport.ViewStyles.Basic
        Me.rptPriceList.MarqueeStyle = Nothing
        Me.rptPriceList.MultiSelect = False
        Me.rptPriceList.Name = "rptPriceList"
        Me.rptPriceList.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.rptPriceList.ScrollTrack = False
        Me.rptPriceList.ShowSelectedCell = True
        Me.rptPriceList.Size = New System.Drawing.Size(954, 515)
        Me.rptPriceList.SourceDataView = Nothing
        Me.rptPriceList.TabIndex = 18
        Me.rptPriceList.ToolTipController = Nothing
        Me.rptPriceList.WrapCellPointer = True
        '
        'StockList
        '
        Me.AcceptButton = Me.btnSearch
        Me.Appearance.BackColor = System.Drawing.Color.AliceBlue
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(1121, 581)
        Me.Controls.Add(Me.TabControl1)
        Me.IconOptions.Icon = CType(resources.GetObject("StockList.IconOptions.Icon"), System.Drawing.Icon)
        Me.IconOptions.SvgImage = CType(resources.GetObject("StockList.IconOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Menu = Me.MainMenu1
        Me.Name = "StockList"
        Me.Text = "StockList [BR: 0 CO: ]"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Controls.SetChildIndex(Me.TabControl1, 0)
        CType(Me.DmsCheckBox1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUnsoldOnly.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.tabSearch.ResumeLayout(False)
        Me.tabSearch.PerformLayout()
        CType(Me.txtUninvoicedOnly.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupSearch.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabStockList.ResumeLayout(False)
        Me.tabPriceList.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BtnBuildVehicleWithCapService As DorleVo.DmsButton

End Class
