<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class VehiclePriceList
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(VehiclePriceList))
        Dim ClsDmsData1 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Me.Label1 = New DorleVo.DmsLabel()
        Me.Label2 = New DorleVo.DmsLabel()
        Me.lblDerivative = New DorleVo.DmsLabel()
        Me.lblEngineSize = New DorleVo.DmsLabel()
        Me.lblEngineType = New DorleVo.DmsLabel()
        Me.lblTransmission = New DorleVo.DmsLabel()
        Me.lblBodyStyle = New DorleVo.DmsLabel()
        Me.Label8 = New DorleVo.DmsLabel()
        Me.DmsLookup1 = New DorleVo.DmsLookup()
        Me.txtModel = New DorleVo.DmsLookup()
        Me.txtDerivative = New DorleVo.DmsLookup()
        Me.txtEngineSize = New DorleVo.DmsLookup()
        Me.txtEngineType = New DorleVo.DmsLookup()
        Me.txtTransmission = New DorleVo.DmsLookup()
        Me.txtBodyStyle = New DorleVo.DmsLookup()
        Me.txtModelYear = New DorleVo.DmsLookup()
        Me.Button1 = New DorleVo.DmsButton()
        Me.btnReset = New DorleVo.DmsButton()
        Me.btnAdd = New DorleVo.DmsButton()
        Me.Label9 = New DorleVo.DmsLabel()
        Me.MainMenu1 = New System.Windows.Forms.MainMenu(Me.components)
        Me.MenuItem1 = New System.Windows.Forms.MenuItem()
        Me.mnuPricePriceList = New System.Windows.Forms.MenuItem()
        Me.QualaVelType1 = New DorleVo.QualaVelType()
        Me.rptModelList = New DorleVo.DmsReport()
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
        'Label1
        '
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.ImageAlign = Nothing
        Me.Label1.Location = New System.Drawing.Point(16, 45)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(25, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Make"
        Me.Label1.TextAlign = Nothing
        '
        'Label2
        '
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label2.ImageAlign = Nothing
        Me.Label2.Location = New System.Drawing.Point(16, 77)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(28, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Model"
        Me.Label2.TextAlign = Nothing
        '
        'lblDerivative
        '
        Me.lblDerivative.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblDerivative.ImageAlign = Nothing
        Me.lblDerivative.Location = New System.Drawing.Point(16, 109)
        Me.lblDerivative.Name = "lblDerivative"
        Me.lblDerivative.Size = New System.Drawing.Size(49, 13)
        Me.lblDerivative.TabIndex = 3
        Me.lblDerivative.Text = "Derivative"
        Me.lblDerivative.TextAlign = Nothing
        '
        'lblEngineSize
        '
        Me.lblEngineSize.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblEngineSize.ImageAlign = Nothing
        Me.lblEngineSize.Location = New System.Drawing.Point(16, 141)
        Me.lblEngineSize.Name = "lblEngineSize"
        Me.lblEngineSize.Size = New System.Drawing.Size(54, 13)
        Me.lblEngineSize.TabIndex = 4
        Me.lblEngineSize.Text = "Engine Size"
        Me.lblEngineSize.TextAlign = Nothing
        '
        'lblEngineType
        '
        Me.lblEngineType.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblEngineType.ImageAlign = Nothing
        Me.lblEngineType.Location = New System.Drawing.Point(16, 173)
        Me.lblEngineType.Name = "lblEngineType"
        Me.lblEngineType.Size = New System.Drawing.Size(59, 13)
        Me.lblEngineType.TabIndex = 5
        Me.lblEngineType.Text = "Engine Type"
        Me.lblEngineType.TextAlign = Nothing
        '
        'lblTransmission
        '
        Me.lblTransmission.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblTransmission.ImageAlign = Nothing
        Me.lblTransmission.Location = New System.Drawing.Point(16, 205)
        Me.lblTransmission.Name = "lblTransmission"
        Me.lblTransmission.Size = New System.Drawing.Size(61, 13)
        Me.lblTransmission.TabIndex = 6
        Me.lblTransmission.Text = "Transmission"
        Me.lblTransmission.TextAlign = Nothing
        '
        'lblBodyStyle
        '
        Me.lblBodyStyle.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblBodyStyle.ImageAlign = Nothing
        Me.lblBodyStyle.Location = New System.Drawing.Point(16, 237)
        Me.lblBodyStyle.Name = "lblBodyStyle"
        Me.lblBodyStyle.Size = New System.Drawing.Size(51, 13)
        Me.lblBodyStyle.TabIndex = 7
        Me.lblBodyStyle.Text = "Body Style"
        Me.lblBodyStyle.TextAlign = Nothing
        '
        'Label8
        '
        Me.Label8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label8.ImageAlign = Nothing
        Me.Label8.Location = New System.Drawing.Point(16, 269)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(53, 13)
        Me.Label8.TabIndex = 8
        Me.Label8.Text = "Model Year"
        Me.Label8.TextAlign = Nothing
        '
        'DmsLookup1
        '
        Me.DmsLookup1.AllowCreate = True
        Me.DmsLookup1.Amc = 1
        Me.DmsLookup1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup1.Appearance.Options.UseFont = True
        Me.DmsLookup1.CacheResults = False
        Me.DmsLookup1.DefaultValue = Nothing
        Me.DmsLookup1.Description = Nothing
        Me.DmsLookup1.DmsDataControl = Nothing
        Me.DmsLookup1.DmsRecordName = "Vehicle"
        Me.DmsLookup1.IsCompany = False
        Me.DmsLookup1.Location = New System.Drawing.Point(120, 45)
        Me.DmsLookup1.LookupAmc = "1"
        Me.DmsLookup1.LookupData = ""
        Me.DmsLookup1.LookupFileName = "MODEL.DATA"
        Me.DmsLookup1.LookupItemName = "MAKES"
        Me.DmsLookup1.Name = "DmsLookup1"
        Me.DmsLookup1.Size = New System.Drawing.Size(456, 24)
        Me.DmsLookup1.Svmc = 0
        Me.DmsLookup1.TabIndex = 2
        Me.DmsLookup1.Value = Nothing
        Me.DmsLookup1.Vmc = 1
        '
        'txtModel
        '
        Me.txtModel.AllowCreate = True
        Me.txtModel.Amc = 1
        Me.txtModel.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtModel.Appearance.Options.UseFont = True
        Me.txtModel.CacheResults = False
        Me.txtModel.DefaultValue = Nothing
        Me.txtModel.Description = Nothing
        Me.txtModel.DmsDataControl = Nothing
        Me.txtModel.DmsRecordName = "Vehicle"
        Me.txtModel.IsCompany = False
        Me.txtModel.Location = New System.Drawing.Point(120, 77)
        Me.txtModel.LookupAmc = "1"
        Me.txtModel.LookupData = ""
        Me.txtModel.LookupFileName = "MODEL.DATA"
        Me.txtModel.LookupItemName = Nothing
        Me.txtModel.Name = "txtModel"
        Me.txtModel.Size = New System.Drawing.Size(456, 24)
        Me.txtModel.Svmc = 0
        Me.txtModel.TabIndex = 3
        Me.txtModel.Value = Nothing
        Me.txtModel.Vmc = 2
        '
        'txtDerivative
        '
        Me.txtDerivative.AllowCreate = True
        Me.txtDerivative.Amc = 1
        Me.txtDerivative.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDerivative.Appearance.Options.UseFont = True
        Me.txtDerivative.CacheResults = False
        Me.txtDerivative.DefaultValue = Nothing
        Me.txtDerivative.Description = Nothing
        Me.txtDerivative.DmsDataControl = Nothing
        Me.txtDerivative.DmsRecordName = "Vehicle"
        Me.txtDerivative.IsCompany = False
        Me.txtDerivative.Location = New System.Drawing.Point(120, 109)
        Me.txtDerivative.LookupAmc = "1"
        Me.txtDerivative.LookupData = ""
        Me.txtDerivative.LookupFileName = "MODEL.DATA"
        Me.txtDerivative.LookupItemName = Nothing
        Me.txtDerivative.Name = "txtDerivative"
        Me.txtDerivative.Size = New System.Drawing.Size(456, 24)
        Me.txtDerivative.Svmc = 0
        Me.txtDerivative.TabIndex = 4
        Me.txtDerivative.Value = Nothing
        Me.txtDerivative.Vmc = 3
        '
        'txtEngineSize
        '
        Me.txtEngineSize.AllowCreate = True
        Me.txtEngineSize.Amc = 1
        Me.txtEngineSize.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEngineSize.Appearance.Options.UseFont = True
        Me.txtEngineSize.CacheResults = False
        Me.txtEngineSize.DefaultValue = Nothing
        Me.txtEngineSize.Description = Nothing
        Me.txtEngineSize.DmsDataControl = Nothing
        Me.txtEngineSize.DmsRecordName = "Vehicle"
        Me.txtEngineSize.IsCompany = False
        Me.txtEngineSize.Location = New System.Drawing.Point(120, 141)
        Me.txtEngineSize.LookupAmc = "1"
        Me.txtEngineSize.LookupData = ""
        Me.txtEngineSize.LookupFileName = "MODEL.DATA"
        Me.txtEngineSize.LookupItemName = Nothing
        Me.txtEngineSize.Name = "txtEngineSize"
        Me.txtEngineSize.Size = New System.Drawing.Size(456, 24)
        Me.txtEngineSize.Svmc = 0
        Me.txtEngineSize.TabIndex = 5
        Me.txtEngineSize.Value = Nothing
        Me.txtEngineSize.Vmc = 4
        '
        'txtEngineType
        '
        Me.txtEngineType.AllowCreate = True
        Me.txtEngineType.Amc = 1
        Me.txtEngineType.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEngineType.Appearance.Options.UseFont = True
        Me.txtEngineType.CacheResults = False
        Me.txtEngineType.DefaultValue = Nothing
        Me.txtEngineType.Description = Nothing
        Me.txtEngineType.DmsDataControl = Nothing
        Me.txtEngineType.DmsRecordName = "Vehicle"
        Me.txtEngineType.IsCompany = False
        Me.txtEngineType.Location = New System.Drawing.Point(120, 173)
        Me.txtEngineType.LookupAmc = "1"
        Me.txtEngineType.LookupData = ""
        Me.txtEngineType.LookupFileName = "MODEL.DATA"
        Me.txtEngineType.LookupItemName = Nothing
        Me.txtEngineType.Name = "txtEngineType"
        Me.txtEngineType.Size = New System.Drawing.Size(456, 24)
        Me.txtEngineType.Svmc = 0
        Me.txtEngineType.TabIndex = 6
        Me.txtEngineType.Value = Nothing
        Me.txtEngineType.Vmc = 5
        '
        'txtTransmission
        '
        Me.txtTransmission.AllowCreate = True
        Me.txtTransmission.Amc = 1
        Me.txtTransmission.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTransmission.Appearance.Options.UseFont = True
        Me.txtTransmission.CacheResults = False
        Me.txtTransmission.DefaultValue = Nothing
        Me.txtTransmission.Description = Nothing
        Me.txtTransmission.DmsDataControl = Nothing
        Me.txtTransmission.DmsRecordName = "Vehicle"
        Me.txtTransmission.IsCompany = False
        Me.txtTransmission.Location = New System.Drawing.Point(120, 205)
        Me.txtTransmission.LookupAmc = "1"
        Me.txtTransmission.LookupData = ""
        Me.txtTransmission.LookupFileName = "MODEL.DATA"
        Me.txtTransmission.LookupItemName = Nothing
        Me.txtTransmission.Name = "txtTransmission"
        Me.txtTransmission.Size = New System.Drawing.Size(456, 24)
        Me.txtTransmission.Svmc = 0
        Me.txtTransmission.TabIndex = 7
        Me.txtTransmission.Value = Nothing
        Me.txtTransmission.Vmc = 6
        '
        'txtBodyStyle
        '
        Me.txtBodyStyle.AllowCreate = True
        Me.txtBodyStyle.Amc = 1
        Me.txtBodyStyle.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBodyStyle.Appearance.Options.UseFont = True
        Me.txtBodyStyle.CacheResults = False
        Me.txtBodyStyle.DefaultValue = Nothing
        Me.txtBodyStyle.Description = Nothing
        Me.txtBodyStyle.DmsDataControl = Nothing
        Me.txtBodyStyle.DmsRecordName = "Vehicle"
        Me.txtBodyStyle.IsCompany = False
        Me.txtBodyStyle.Location = New System.Drawing.Point(120, 237)
        Me.txtBodyStyle.LookupAmc = "1"
        Me.txtBodyStyle.LookupData = ""
        Me.txtBodyStyle.LookupFileName = "MODEL.DATA"
        Me.txtBodyStyle.LookupItemName = Nothing
        Me.txtBodyStyle.Name = "txtBodyStyle"
        Me.txtBodyStyle.Size = New System.Drawing.Size(456, 24)
        Me.txtBodyStyle.Svmc = 0
        Me.txtBodyStyle.TabIndex = 8
        Me.txtBodyStyle.Value = Nothing
        Me.txtBodyStyle.Vmc = 7
        '
        'txtModelYear
        '
        Me.txtModelYear.AllowCreate = True
        Me.txtModelYear.Amc = 1
        Me.txtModelYear.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtModelYear.Appearance.Options.UseFont = True
        Me.txtModelYear.CacheResults = False
        Me.txtModelYear.DefaultValue = Nothing
        Me.txtModelYear.Description = Nothing
        Me.txtModelYear.DmsDataControl = Nothing
        Me.txtModelYear.DmsRecordName = "Vehicle"
        Me.txtModelYear.IsCompany = False
        Me.txtModelYear.Location = New System.Drawing.Point(120, 269)
        Me.txtModelYear.LookupAmc = "1"
        Me.txtModelYear.LookupData = ""
        Me.txtModelYear.LookupFileName = "MODEL.DATA"
        Me.txtModelYear.LookupItemName = Nothing
        Me.txtModelYear.Name = "txtModelYear"
        Me.txtModelYear.Size = New System.Drawing.Size(456, 24)
        Me.txtModelYear.Svmc = 0
        Me.txtModelYear.TabIndex = 9
        Me.txtModelYear.Value = Nothing
        Me.txtModelYear.Vmc = 8
        '
        'Button1
        '
        Me.Button1.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.Button1.Appearance.BorderColor = System.Drawing.Color.SeaGreen
        Me.Button1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.Button1.Appearance.Options.UseBackColor = True
        Me.Button1.Appearance.Options.UseBorderColor = True
        Me.Button1.Appearance.Options.UseFont = True
        Me.Button1.Appearance.Options.UseForeColor = True
        Me.Button1.AppearanceHovered.BackColor = System.Drawing.Color.SeaGreen
        Me.Button1.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.Button1.AppearanceHovered.Options.UseBackColor = True
        Me.Button1.AppearanceHovered.Options.UseForeColor = True
        Me.Button1.DefaultButton = True
        Me.Button1.DmsDataControl = Nothing
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Location = New System.Drawing.Point(689, 253)
        Me.Button1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(88, 40)
        Me.Button1.TabIndex = 10
        Me.Button1.Text = "&Search"
        Me.Button1.UseVisualStyleBackColor = False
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
        Me.btnReset.Location = New System.Drawing.Point(689, 205)
        Me.btnReset.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnReset.Name = "btnReset"
        Me.btnReset.Size = New System.Drawing.Size(88, 40)
        Me.btnReset.TabIndex = 11
        Me.btnReset.Text = "Reset"
        Me.btnReset.UseVisualStyleBackColor = False
        '
        'btnAdd
        '
        Me.btnAdd.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnAdd.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAdd.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnAdd.Appearance.Options.UseBackColor = True
        Me.btnAdd.Appearance.Options.UseFont = True
        Me.btnAdd.Appearance.Options.UseForeColor = True
        Me.btnAdd.DefaultButton = False
        Me.btnAdd.DmsDataControl = Nothing
        Me.btnAdd.Enabled = False
        Me.btnAdd.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAdd.Location = New System.Drawing.Point(689, 157)
        Me.btnAdd.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(88, 40)
        Me.btnAdd.TabIndex = 12
        Me.btnAdd.Text = "New"
        Me.btnAdd.UseVisualStyleBackColor = False
        '
        'Label9
        '
        Me.Label9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label9.ImageAlign = Nothing
        Me.Label9.Location = New System.Drawing.Point(16, 13)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(60, 13)
        Me.Label9.TabIndex = 23
        Me.Label9.Text = "Vehicle Type"
        Me.Label9.TextAlign = Nothing
        '
        'MainMenu1
        '
        Me.MainMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem1})
        '
        'MenuItem1
        '
        Me.MenuItem1.Index = 0
        Me.MenuItem1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuPricePriceList})
        Me.MenuItem1.Text = "Tools"
        '
        'mnuPricePriceList
        '
        Me.mnuPricePriceList.Index = 0
        Me.mnuPricePriceList.Text = "Print Price List"
        '
        'QualaVelType1
        '
        Me.QualaVelType1.allowAll = False
        Me.QualaVelType1.Amc = 1
        Me.QualaVelType1.BackColor = System.Drawing.Color.Transparent
        Me.QualaVelType1.DefaultValue = "0"
        Me.QualaVelType1.DmsDataControl = Nothing
        Me.QualaVelType1.DmsRecordName = "Vehicle"
        Me.QualaVelType1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QualaVelType1.Location = New System.Drawing.Point(120, 13)
        Me.QualaVelType1.Margin = New System.Windows.Forms.Padding(4)
        Me.QualaVelType1.Name = "QualaVelType1"
        Me.QualaVelType1.Size = New System.Drawing.Size(200, 24)
        Me.QualaVelType1.Svmc = 0
        Me.QualaVelType1.TabIndex = 1
        Me.QualaVelType1.Vmc = 9
        '
        'rptModelList
        '
        Me.rptModelList.AllowColumnMove = True
        Me.rptModelList.AllowSort = True
        Me.rptModelList.AllowUpdate = False
        Me.rptModelList.AllowUpdateOnBlur = False
        Me.rptModelList.AlternatingRows = False
        Me.rptModelList.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rptModelList.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rptModelList.Appearance.Options.UseFont = True
        Me.rptModelList.AutoFilter = True
        Me.rptModelList.CacheResults = False
        Me.rptModelList.CaptionHeight = 0
        Me.rptModelList.CollapseColor = System.Drawing.Color.Empty
        Me.rptModelList.ComboBoxSource = Nothing
        Me.rptModelList.Cursor = System.Windows.Forms.Cursors.Default
        Me.rptModelList.DataMember = ""
        Me.rptModelList.DataSource = Nothing
        Me.rptModelList.DataView = Nothing
        Me.rptModelList.DisableDefaultRightClick = False
        ClsDmsData1.NoEvents = False
        ClsDmsData1.OperatingSilent = False
        ClsDmsData1.SessionId = ""
        Me.rptModelList.DmsDataControl = ClsDmsData1
        Me.rptModelList.ExpandColor = System.Drawing.Color.Empty
        Me.rptModelList.ExportInProgress = False
        Me.rptModelList.FetchRowStyles = False
        Me.rptModelList.FilterBar = False
        Me.rptModelList.GroupBar = False
        Me.rptModelList.GroupByCaption = Nothing
        Me.rptModelList.GroupSummary = DorleVo.DmsReport.GroupFooterMode.VisibleIfExpanded
        Me.rptModelList.Heading = Nothing
        Me.rptModelList.Location = New System.Drawing.Point(9, 309)
        Me.rptModelList.LookupDataSource = Nothing
        Me.rptModelList.MainViewStyle = DorleVo.DmsReport.ViewStyles.GridView
        Me.rptModelList.MarqueeStyle = Nothing
        Me.rptModelList.MultiSelect = False
        Me.rptModelList.Name = "rptModelList"
        Me.rptModelList.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.rptModelList.ScrollTrack = False
        Me.rptModelList.ShowSelectedCell = True
        Me.rptModelList.Size = New System.Drawing.Size(1281, 816)
        Me.rptModelList.SourceDataView = Nothing
        Me.rptModelList.TabIndex = 24
        Me.rptModelList.TimeAwareColouring = False
        Me.rptModelList.ToolTipController = Nothing
        Me.rptModelList.WrapCellPointer = False
        '
        'VehiclePriceList
        '
        Me.AcceptButton = Me.Button1
        Me.Appearance.BackColor = System.Drawing.Color.AliceBlue
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(1299, 1110)
        Me.Controls.Add(Me.rptModelList)
        Me.Controls.Add(Me.QualaVelType1)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.btnAdd)
        Me.Controls.Add(Me.btnReset)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.txtModelYear)
        Me.Controls.Add(Me.txtBodyStyle)
        Me.Controls.Add(Me.txtTransmission)
        Me.Controls.Add(Me.txtEngineType)
        Me.Controls.Add(Me.txtEngineSize)
        Me.Controls.Add(Me.txtDerivative)
        Me.Controls.Add(Me.txtModel)
        Me.Controls.Add(Me.DmsLookup1)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.lblBodyStyle)
        Me.Controls.Add(Me.lblTransmission)
        Me.Controls.Add(Me.lblEngineType)
        Me.Controls.Add(Me.lblEngineSize)
        Me.Controls.Add(Me.lblDerivative)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.IconOptions.Icon = CType(resources.GetObject("VehiclePriceList.IconOptions.Icon"), System.Drawing.Icon)
        Me.IconOptions.SvgImage = CType(resources.GetObject("VehiclePriceList.IconOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Menu = Me.MainMenu1
        Me.Name = "VehiclePriceList"
        Me.Text = "Vehicle [BR: 0 CO: ]"
        Me.Controls.SetChildIndex(Me.Label1, 0)
        Me.Controls.SetChildIndex(Me.Label2, 0)
        Me.Controls.SetChildIndex(Me.lblDerivative, 0)
        Me.Controls.SetChildIndex(Me.lblEngineSize, 0)
        Me.Controls.SetChildIndex(Me.lblEngineType, 0)
        Me.Controls.SetChildIndex(Me.lblTransmission, 0)
        Me.Controls.SetChildIndex(Me.lblBodyStyle, 0)
        Me.Controls.SetChildIndex(Me.Label8, 0)
        Me.Controls.SetChildIndex(Me.DmsLookup1, 0)
        Me.Controls.SetChildIndex(Me.txtModel, 0)
        Me.Controls.SetChildIndex(Me.txtDerivative, 0)
        Me.Controls.SetChildIndex(Me.txtEngineSize, 0)
        Me.Controls.SetChildIndex(Me.txtEngineType, 0)
        Me.Controls.SetChildIndex(Me.txtTransmission, 0)
        Me.Controls.SetChildIndex(Me.txtBodyStyle, 0)
        Me.Controls.SetChildIndex(Me.txtModelYear, 0)
        Me.Controls.SetChildIndex(Me.Button1, 0)
        Me.Controls.SetChildIndex(Me.btnReset, 0)
        Me.Controls.SetChildIndex(Me.btnAdd, 0)
        Me.Controls.SetChildIndex(Me.Label9, 0)
        Me.Controls.SetChildIndex(Me.QualaVelType1, 0)
        Me.Controls.SetChildIndex(Me.rptModelList, 0)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label1 As DorleVo.DmsLabel
    Friend WithEvents Label2 As DorleVo.DmsLabel
    Friend WithEvents Label8 As DorleVo.DmsLabel
    Friend WithEvents DmsLookup1 As DorleVo.DmsLookup
    Friend WithEvents txtModel As DorleVo.DmsLookup
    Friend WithEvents txtEngineSize As DorleVo.DmsLookup
    Friend WithEvents txtEngineType As DorleVo.DmsLookup
    Friend WithEvents txtTransmission As DorleVo.DmsLookup
    Friend WithEvents txtBodyStyle As DorleVo.DmsLookup
    Friend WithEvents txtModelYear As DorleVo.DmsLookup
    Friend WithEvents txtDerivative As DorleVo.DmsLookup
    Friend WithEvents Button1 As DorleVo.DmsButton
    Friend WithEvents btnReset As DorleVo.DmsButton
    Friend WithEvents btnAdd As DorleVo.DmsButton
    Friend WithEvents Label9 As DorleVo.DmsLabel
    Friend WithEvents lblDerivative As DorleVo.DmsLabel
    Friend WithEvents lblEngineSize As DorleVo.DmsLabel
    Friend WithEvents lblEngineType As DorleVo.DmsLabel
    Friend WithEvents lblTransmission As DorleVo.DmsLabel
    Friend WithEvents lblBodyStyle As DorleVo.DmsLabel
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuPricePriceList As System.Windows.Forms.MenuItem
    Friend WithEvents rptModelList As DorleVo.DmsReport
    Friend WithEvents QualaVelType1 As DorleVo.QualaVelType
End Class
