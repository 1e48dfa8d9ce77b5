Partial Class frmMergCustomers
    Inherits TalvoTia.frmDmsBase

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMergCustomers))
        Dim TileItemElement146 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement147 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement148 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement149 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement150 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement151 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement152 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement153 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement154 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement155 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim clsDmsData1 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Dim clsDmsData2 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Me.tcCustTCards = New DevExpress.XtraEditors.TileControl()
        Me.tcgSimilar = New DevExpress.XtraEditors.TileGroup()
        Me.itmSimilarCard = New DevExpress.XtraEditors.TileItem()
        Me.grpActionBox = New DorleVo.DmsGroupControl()
        Me.btnFinish = New DorleVo.DmsButton()
        Me.DmsGroupControl1 = New DorleVo.DmsGroupControl()
        Me.tableMasterVehicle = New DorleVo.DmsReport()
        Me.addrMaster = New DorleVo.DmsAddress()
        Me.txtMasterMobileNumber2 = New DorleVo.DmsTextBox()
        Me.Label14 = New DorleVo.DmsLabel()
        Me.Label41 = New DorleVo.DmsLabel()
        Me.txtMasterEmail2 = New DorleVo.DmsTextBox()
        Me.txtMasterMobileNumber1 = New DorleVo.DmsTextBox()
        Me.txtMasterTeleWorkNumber = New DorleVo.DmsTextBox()
        Me.txtMasterTeleWorkCode = New DorleVo.DmsTextBox()
        Me.txtMasterEmail1 = New DorleVo.DmsTextBox()
        Me.txtMasterFaxNumber = New DorleVo.DmsTextBox()
        Me.txtMasterFaxCode = New DorleVo.DmsTextBox()
        Me.txtMasterTelephoneNumber = New DorleVo.DmsTextBox()
        Me.txtMasterTelephoneCode = New DorleVo.DmsTextBox()
        Me.txtMasterSortName = New DorleVo.DmsTextBox()
        Me.Label10 = New DorleVo.DmsLabel()
        Me.Label9 = New DorleVo.DmsLabel()
        Me.Label8 = New DorleVo.DmsLabel()
        Me.Label7 = New DorleVo.DmsLabel()
        Me.Label6 = New DorleVo.DmsLabel()
        Me.Label4 = New DorleVo.DmsLabel()
        Me.txtMasterSurname = New DorleVo.DmsTextBox()
        Me.txtMasterFirstName = New DorleVo.DmsTextBox()
        Me.txtMasterTitle = New DorleVo.DmsTextBox()
        Me.lblMasterSurname = New DorleVo.DmsLabel()
        Me.lblMasterFirstName = New DorleVo.DmsLabel()
        Me.lblMasterTitle = New DorleVo.DmsLabel()
        Me.DmsGroupControl2 = New DorleVo.DmsGroupControl()
        Me.tableSimilarVehicle = New DorleVo.DmsReport()
        Me.addrSimilar = New DorleVo.DmsAddress()
        Me.txtSimilarMobileNumber2 = New DorleVo.DmsTextBox()
        Me.DmsLabel1 = New DorleVo.DmsLabel()
        Me.DmsLabel2 = New DorleVo.DmsLabel()
        Me.txtSimilarEmail2 = New DorleVo.DmsTextBox()
        Me.txtSimilarMobileNumber1 = New DorleVo.DmsTextBox()
        Me.txtSimilarTeleWorkNumber = New DorleVo.DmsTextBox()
        Me.txtSimilarTeleWorkCode = New DorleVo.DmsTextBox()
        Me.txtSimilarEmail1 = New DorleVo.DmsTextBox()
        Me.txtSimilarFaxNumber = New DorleVo.DmsTextBox()
        Me.txtSimilarFaxCode = New DorleVo.DmsTextBox()
        Me.txtSimilarTelephoneNumber = New DorleVo.DmsTextBox()
        Me.txtSimilarTelephoneCode = New DorleVo.DmsTextBox()
        Me.txtSimilarSortName = New DorleVo.DmsTextBox()
        Me.DmsLabel3 = New DorleVo.DmsLabel()
        Me.DmsLabel4 = New DorleVo.DmsLabel()
        Me.DmsLabel5 = New DorleVo.DmsLabel()
        Me.DmsLabel6 = New DorleVo.DmsLabel()
        Me.DmsLabel7 = New DorleVo.DmsLabel()
        Me.DmsLabel8 = New DorleVo.DmsLabel()
        Me.txtSimilarSurname = New DorleVo.DmsTextBox()
        Me.txtSimilarFirstName = New DorleVo.DmsTextBox()
        Me.txtSimilarTitle = New DorleVo.DmsTextBox()
        Me.DmsLabel9 = New DorleVo.DmsLabel()
        Me.DmsLabel10 = New DorleVo.DmsLabel()
        Me.DmsLabel11 = New DorleVo.DmsLabel()
        Me.btn = New DorleVo.DmsButton()
        Me.DmsTextBox2 = New DorleVo.DmsTextBox()
        Me.DmsTextBox4 = New DorleVo.DmsTextBox()
        Me.Label3 = New DorleVo.DmsLabel()
        Me.DmsTextBox5 = New DorleVo.DmsTextBox()
        Me.DmsTextBox6 = New DorleVo.DmsTextBox()
        Me.DmsTextBox9 = New DorleVo.DmsTextBox()
        Me.txtTelephoneCode = New DorleVo.DmsTextBox()
        Me.txtFaxCode = New DorleVo.DmsTextBox()
        Me.DmsTextBox10 = New DorleVo.DmsTextBox()
        Me.DmsTextBox23 = New DorleVo.DmsTextBox()
        Me.DmsTextBox12 = New DorleVo.DmsTextBox()
        Me.txtTeleWorkNumber = New DorleVo.DmsTextBox()
        Me.txtMasterMobileNumber = New DorleVo.DmsTextBox()
        Me.DmsTextBox27 = New DorleVo.DmsTextBox()
        Me.DmsTextBox25 = New DorleVo.DmsTextBox()
        Me.DmsTextBox24 = New DorleVo.DmsTextBox()
        Me.DmsTextBox21 = New DorleVo.DmsTextBox()
        Me.DmsTextBox19 = New DorleVo.DmsTextBox()
        Me.DmsTextBox18 = New DorleVo.DmsTextBox()
        Me.DmsTextBox16 = New DorleVo.DmsTextBox()
        CType(Me.grpActionBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpActionBox.SuspendLayout()
        CType(Me.DmsGroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DmsGroupControl1.SuspendLayout()
        CType(Me.DmsGroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DmsGroupControl2.SuspendLayout()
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
        'tcCustTCards
        '
        Me.tcCustTCards.AllowDrag = False
        Me.tcCustTCards.AllowDragTilesBetweenGroups = False
        Me.tcCustTCards.AllowSelectedItem = True
        Me.tcCustTCards.Groups.Add(Me.tcgSimilar)
        Me.tcCustTCards.IndentBetweenGroups = 14
        Me.tcCustTCards.ItemCheckMode = DevExpress.XtraEditors.TileItemCheckMode.Single
        Me.tcCustTCards.Location = New System.Drawing.Point(1087, 12)
        Me.tcCustTCards.MaxId = 4
        Me.tcCustTCards.Name = "tcCustTCards"
        Me.tcCustTCards.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.tcCustTCards.ScrollMode = DevExpress.XtraEditors.TileControlScrollMode.ScrollButtons
        Me.tcCustTCards.Size = New System.Drawing.Size(295, 591)
        Me.tcCustTCards.TabIndex = 5
        Me.tcCustTCards.Text = "TileControl1"
        '
        'tcgSimilar
        '
        Me.tcgSimilar.Items.Add(Me.itmSimilarCard)
        Me.tcgSimilar.Name = "tcgSimilar"
        Me.tcgSimilar.Text = "Similar"
        '
        'itmSimilarCard
        '
        Me.itmSimilarCard.AppearanceItem.Normal.BackColor = System.Drawing.Color.White
        Me.itmSimilarCard.AppearanceItem.Normal.BorderColor = System.Drawing.Color.FromArgb(CType(CType(189, Byte), Integer), CType(CType(189, Byte), Integer), CType(CType(189, Byte), Integer))
        Me.itmSimilarCard.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.itmSimilarCard.AppearanceItem.Normal.FontStyleDelta = System.Drawing.FontStyle.Bold
        Me.itmSimilarCard.AppearanceItem.Normal.ForeColor = System.Drawing.Color.Black
        Me.itmSimilarCard.AppearanceItem.Normal.Options.UseBackColor = True
        Me.itmSimilarCard.AppearanceItem.Normal.Options.UseBorderColor = True
        Me.itmSimilarCard.AppearanceItem.Normal.Options.UseFont = True
        Me.itmSimilarCard.AppearanceItem.Normal.Options.UseForeColor = True
        Me.itmSimilarCard.AppearanceItem.Selected.BackColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(253, Byte), Integer))
        Me.itmSimilarCard.AppearanceItem.Selected.BorderColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(101, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.itmSimilarCard.AppearanceItem.Selected.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.itmSimilarCard.AppearanceItem.Selected.FontStyleDelta = System.Drawing.FontStyle.Bold
        Me.itmSimilarCard.AppearanceItem.Selected.Options.UseBackColor = True
        Me.itmSimilarCard.AppearanceItem.Selected.Options.UseBorderColor = True
        Me.itmSimilarCard.AppearanceItem.Selected.Options.UseFont = True
        TileItemElement146.Text = "SIMILAR CUSTOMER"
        TileItemElement147.Appearance.Normal.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TileItemElement147.Appearance.Normal.Options.UseFont = True
        TileItemElement147.Text = "CustomerName"
        TileItemElement147.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.Manual
        TileItemElement147.TextLocation = New System.Drawing.Point(0, 35)
        TileItemElement148.Appearance.Normal.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TileItemElement148.Appearance.Normal.Options.UseFont = True
        TileItemElement148.Text = "CustomerEmail1"
        TileItemElement148.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.Manual
        TileItemElement148.TextLocation = New System.Drawing.Point(0, 60)
        TileItemElement149.Appearance.Normal.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TileItemElement149.Appearance.Normal.Options.UseFont = True
        TileItemElement149.Text = "CustomerEmail2"
        TileItemElement149.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.Manual
        TileItemElement149.TextLocation = New System.Drawing.Point(0, 80)
        TileItemElement150.Appearance.Normal.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TileItemElement150.Appearance.Normal.Options.UseFont = True
        TileItemElement150.Text = "CustomerAddressline1"
        TileItemElement150.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.Manual
        TileItemElement150.TextLocation = New System.Drawing.Point(0, 100)
        TileItemElement151.Appearance.Normal.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TileItemElement151.Appearance.Normal.Options.UseFont = True
        TileItemElement151.Text = "CustomerAddressline2"
        TileItemElement151.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.Manual
        TileItemElement151.TextLocation = New System.Drawing.Point(0, 120)
        TileItemElement152.Appearance.Normal.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TileItemElement152.Appearance.Normal.Options.UseFont = True
        TileItemElement152.Text = "CustomerAddressline3"
        TileItemElement152.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.Manual
        TileItemElement152.TextLocation = New System.Drawing.Point(0, 140)
        TileItemElement153.Appearance.Normal.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TileItemElement153.Appearance.Normal.Options.UseFont = True
        TileItemElement153.Text = "CustomerPostcode"
        TileItemElement153.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.Manual
        TileItemElement153.TextLocation = New System.Drawing.Point(0, 160)
        TileItemElement154.Appearance.Normal.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TileItemElement154.Appearance.Normal.Options.UseFont = True
        TileItemElement154.Text = "CustomerNumber1"
        TileItemElement154.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.Manual
        TileItemElement154.TextLocation = New System.Drawing.Point(0, 180)
        TileItemElement155.Appearance.Normal.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TileItemElement155.Appearance.Normal.Options.UseFont = True
        TileItemElement155.Text = "CustomerNumber2"
        TileItemElement155.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.Manual
        TileItemElement155.TextLocation = New System.Drawing.Point(0, 200)
        Me.itmSimilarCard.Elements.Add(TileItemElement146)
        Me.itmSimilarCard.Elements.Add(TileItemElement147)
        Me.itmSimilarCard.Elements.Add(TileItemElement148)
        Me.itmSimilarCard.Elements.Add(TileItemElement149)
        Me.itmSimilarCard.Elements.Add(TileItemElement150)
        Me.itmSimilarCard.Elements.Add(TileItemElement151)
        Me.itmSimilarCard.Elements.Add(TileItemElement152)
        Me.itmSimilarCard.Elements.Add(TileItemElement153)
        Me.itmSimilarCard.Elements.Add(TileItemElement154)
        Me.itmSimilarCard.Elements.Add(TileItemElement155)
        Me.itmSimilarCard.Id = 3
        Me.itmSimilarCard.ItemSize = DevExpress.XtraEditors.TileItemSize.Large
        Me.itmSimilarCard.Name = "itmSimilarCard"
        '
        'grpActionBox
        '
        Me.grpActionBox.Appearance.BackColor = System.Drawing.Color.AliceBlue
        Me.grpActionBox.Appearance.Options.UseBackColor = True
        Me.grpActionBox.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grpActionBox.AppearanceCaption.ForeColor = System.Drawing.Color.White
        Me.grpActionBox.AppearanceCaption.Options.UseFont = True
        Me.grpActionBox.AppearanceCaption.Options.UseForeColor = True
        Me.grpActionBox.Controls.Add(Me.btnFinish)
        Me.grpActionBox.Location = New System.Drawing.Point(1087, 609)
        Me.grpActionBox.Name = "grpActionBox"
        Me.grpActionBox.Padding = New System.Windows.Forms.Padding(2)
        Me.grpActionBox.Size = New System.Drawing.Size(295, 101)
        Me.grpActionBox.TabIndex = 6
        Me.grpActionBox.Text = "Actions"
        '
        'btnFinish
        '
        Me.btnFinish.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnFinish.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.btnFinish.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnFinish.Appearance.Options.UseBackColor = True
        Me.btnFinish.Appearance.Options.UseBorderColor = True
        Me.btnFinish.Appearance.Options.UseForeColor = True
        Me.btnFinish.Appearance.Options.UseTextOptions = True
        Me.btnFinish.AppearanceHovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.btnFinish.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.btnFinish.AppearanceHovered.Options.UseBackColor = True
        Me.btnFinish.AppearanceHovered.Options.UseForeColor = True
        Me.btnFinish.DefaultButton = False
        Me.btnFinish.DmsDataControl = Nothing
        Me.btnFinish.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnFinish.Location = New System.Drawing.Point(98, 38)
        Me.btnFinish.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnFinish.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnFinish.Name = "btnFinish"
        Me.btnFinish.Size = New System.Drawing.Size(96, 38)
        Me.btnFinish.TabIndex = 0
        Me.btnFinish.Text = "Finish"
        Me.btnFinish.UseVisualStyleBackColor = False
        '
        'DmsGroupControl1
        '
        Me.DmsGroupControl1.Appearance.BackColor = System.Drawing.Color.AliceBlue
        Me.DmsGroupControl1.Appearance.Options.UseBackColor = True
        Me.DmsGroupControl1.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.DmsGroupControl1.AppearanceCaption.ForeColor = System.Drawing.Color.White
        Me.DmsGroupControl1.AppearanceCaption.Options.UseFont = True
        Me.DmsGroupControl1.AppearanceCaption.Options.UseForeColor = True
        Me.DmsGroupControl1.Controls.Add(Me.tableMasterVehicle)
        Me.DmsGroupControl1.Controls.Add(Me.addrMaster)
        Me.DmsGroupControl1.Controls.Add(Me.txtMasterMobileNumber2)
        Me.DmsGroupControl1.Controls.Add(Me.Label14)
        Me.DmsGroupControl1.Controls.Add(Me.Label41)
        Me.DmsGroupControl1.Controls.Add(Me.txtMasterEmail2)
        Me.DmsGroupControl1.Controls.Add(Me.txtMasterMobileNumber1)
        Me.DmsGroupControl1.Controls.Add(Me.txtMasterTeleWorkNumber)
        Me.DmsGroupControl1.Controls.Add(Me.txtMasterTeleWorkCode)
        Me.DmsGroupControl1.Controls.Add(Me.txtMasterEmail1)
        Me.DmsGroupControl1.Controls.Add(Me.txtMasterFaxNumber)
        Me.DmsGroupControl1.Controls.Add(Me.txtMasterFaxCode)
        Me.DmsGroupControl1.Controls.Add(Me.txtMasterTelephoneNumber)
        Me.DmsGroupControl1.Controls.Add(Me.txtMasterTelephoneCode)
        Me.DmsGroupControl1.Controls.Add(Me.txtMasterSortName)
        Me.DmsGroupControl1.Controls.Add(Me.Label10)
        Me.DmsGroupControl1.Controls.Add(Me.Label9)
        Me.DmsGroupControl1.Controls.Add(Me.Label8)
        Me.DmsGroupControl1.Controls.Add(Me.Label7)
        Me.DmsGroupControl1.Controls.Add(Me.Label6)
        Me.DmsGroupControl1.Controls.Add(Me.Label4)
        Me.DmsGroupControl1.Controls.Add(Me.txtMasterSurname)
        Me.DmsGroupControl1.Controls.Add(Me.txtMasterFirstName)
        Me.DmsGroupControl1.Controls.Add(Me.txtMasterTitle)
        Me.DmsGroupControl1.Controls.Add(Me.lblMasterSurname)
        Me.DmsGroupControl1.Controls.Add(Me.lblMasterFirstName)
        Me.DmsGroupControl1.Controls.Add(Me.lblMasterTitle)
        Me.DmsGroupControl1.Location = New System.Drawing.Point(12, 12)
        Me.DmsGroupControl1.Name = "DmsGroupControl1"
        Me.DmsGroupControl1.Padding = New System.Windows.Forms.Padding(2)
        Me.DmsGroupControl1.Size = New System.Drawing.Size(525, 698)
        Me.DmsGroupControl1.TabIndex = 7
        Me.DmsGroupControl1.Text = "Master Customer"
        '
        'tableMasterVehicle
        '
        Me.tableMasterVehicle.AllowColumnMove = True
        Me.tableMasterVehicle.AllowSort = True
        Me.tableMasterVehicle.AllowUpdate = False
        Me.tableMasterVehicle.AllowUpdateOnBlur = False
        Me.tableMasterVehicle.AlternatingRows = False
        Me.tableMasterVehicle.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tableMasterVehicle.AutoFilter = True
        Me.tableMasterVehicle.CacheResults = False
        Me.tableMasterVehicle.CaptionHeight = 17
        Me.tableMasterVehicle.CollapseColor = System.Drawing.Color.Black
        Me.tableMasterVehicle.ComboBoxSource = Nothing
        Me.tableMasterVehicle.Cursor = System.Windows.Forms.Cursors.Default
        Me.tableMasterVehicle.DataMember = ""
        Me.tableMasterVehicle.DataSource = Nothing
        Me.tableMasterVehicle.DataView = Nothing
        Me.tableMasterVehicle.DisableDefaultRightClick = False
        clsDmsData1.NoEvents = False
        clsDmsData1.OperatingSilent = False
        clsDmsData1.SessionId = Nothing
        Me.tableMasterVehicle.DmsDataControl = clsDmsData1
        Me.tableMasterVehicle.ExpandColor = System.Drawing.Color.Black
        Me.tableMasterVehicle.ExportInProgress = False
        Me.tableMasterVehicle.FetchRowStyles = True
        Me.tableMasterVehicle.FilterBar = False
        Me.tableMasterVehicle.GroupBar = False
        Me.tableMasterVehicle.GroupByCaption = "Drag a column header here to group by that column"
        Me.tableMasterVehicle.GroupSummary = DorleVo.DmsReport.GroupFooterMode.None
        Me.tableMasterVehicle.Heading = "Report"
        Me.tableMasterVehicle.Location = New System.Drawing.Point(14, 508)
        Me.tableMasterVehicle.LookupDataSource = Nothing
        Me.tableMasterVehicle.MainViewStyle = DorleVo.DmsReport.ViewStyles.Normal
        Me.tableMasterVehicle.MarqueeStyle = Nothing
        Me.tableMasterVehicle.MultiSelect = False
        Me.tableMasterVehicle.Name = "tableMasterVehicle"
        Me.tableMasterVehicle.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.tableMasterVehicle.ScrollTrack = False
        Me.tableMasterVehicle.ShowSelectedCell = True
        Me.tableMasterVehicle.Size = New System.Drawing.Size(489, 183)
        Me.tableMasterVehicle.SourceDataView = Nothing
        Me.tableMasterVehicle.TabIndex = 74
        Me.tableMasterVehicle.ToolTipController = Nothing
        Me.tableMasterVehicle.WrapCellPointer = True
        '
        'addrMaster
        '
        Me.addrMaster.Amc = 2
        Me.addrMaster.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.addrMaster.Appearance.Options.UseFont = True
        Me.addrMaster.DmsDataControl = Nothing
        Me.addrMaster.DmsRecordName = "Master"
        Me.addrMaster.HouseNo = Nothing
        Me.addrMaster.Location = New System.Drawing.Point(14, 122)
        Me.addrMaster.Name = "addrMaster"
        Me.addrMaster.NonUK = False
        Me.addrMaster.PostCode = Nothing
        Me.addrMaster.SimplyPostCodeMessage = ""
        Me.addrMaster.Size = New System.Drawing.Size(312, 144)
        Me.addrMaster.TabIndex = 56
        Me.addrMaster.WholeAddress = Nothing
        '
        'txtMasterMobileNumber2
        '
        Me.txtMasterMobileNumber2.AIPrompt = ""
        Me.txtMasterMobileNumber2.Amc = 4
        Me.txtMasterMobileNumber2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMasterMobileNumber2.Appearance.Options.UseFont = True
        Me.txtMasterMobileNumber2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtMasterMobileNumber2.DmsDataControl = Nothing
        Me.txtMasterMobileNumber2.HintText = ""
        Me.txtMasterMobileNumber2.IsModified = False
        Me.txtMasterMobileNumber2.IsSage = False
        Me.txtMasterMobileNumber2.Location = New System.Drawing.Point(126, 478)
        Me.txtMasterMobileNumber2.MultiLine = False
        Me.txtMasterMobileNumber2.MultiLineSeperator = "ü"
        Me.txtMasterMobileNumber2.Name = "txtMasterMobileNumber2"
        Me.txtMasterMobileNumber2.Password = False
        Me.txtMasterMobileNumber2.ReadOnly = False
        Me.txtMasterMobileNumber2.RecordName = "Master"
        Me.txtMasterMobileNumber2.SelectionStart = 0
        Me.txtMasterMobileNumber2.Size = New System.Drawing.Size(200, 24)
        Me.txtMasterMobileNumber2.Svmc = 2
        Me.txtMasterMobileNumber2.TabIndex = 71
        Me.txtMasterMobileNumber2.Tag = "Mobile No"
        Me.txtMasterMobileNumber2.Type = DorleVo.DmsTextBox.DataType.AlphaNumeric
        Me.txtMasterMobileNumber2.Vmc = 5
        Me.txtMasterMobileNumber2.WordWrap = False
        '
        'Label14
        '
        Me.Label14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label14.ImageAlign = Nothing
        Me.Label14.Location = New System.Drawing.Point(21, 478)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(100, 13)
        Me.Label14.TabIndex = 73
        Me.Label14.Text = "Secondary Mobile No"
        Me.Label14.TextAlign = Nothing
        '
        'Label41
        '
        Me.Label41.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label41.ImageAlign = Nothing
        Me.Label41.Location = New System.Drawing.Point(21, 374)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(78, 13)
        Me.Label41.TabIndex = 72
        Me.Label41.Text = "Secondary Email"
        Me.Label41.TextAlign = "MiddleRight"
        '
        'txtMasterEmail2
        '
        Me.txtMasterEmail2.AIPrompt = ""
        Me.txtMasterEmail2.Amc = 4
        Me.txtMasterEmail2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMasterEmail2.Appearance.Options.UseFont = True
        Me.txtMasterEmail2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtMasterEmail2.DmsDataControl = Nothing
        Me.txtMasterEmail2.HintText = ""
        Me.txtMasterEmail2.IsModified = False
        Me.txtMasterEmail2.IsSage = False
        Me.txtMasterEmail2.Location = New System.Drawing.Point(126, 373)
        Me.txtMasterEmail2.MultiLine = False
        Me.txtMasterEmail2.MultiLineSeperator = "ü"
        Me.txtMasterEmail2.Name = "txtMasterEmail2"
        Me.txtMasterEmail2.Password = False
        Me.txtMasterEmail2.ReadOnly = False
        Me.txtMasterEmail2.RecordName = "Master"
        Me.txtMasterEmail2.SelectionStart = 0
        Me.txtMasterEmail2.Size = New System.Drawing.Size(200, 24)
        Me.txtMasterEmail2.Svmc = 2
        Me.txtMasterEmail2.TabIndex = 67
        Me.txtMasterEmail2.TabStop = False
        Me.txtMasterEmail2.Type = DorleVo.DmsTextBox.DataType.Email
        Me.txtMasterEmail2.Vmc = 3
        Me.txtMasterEmail2.WordWrap = False
        '
        'txtMasterMobileNumber1
        '
        Me.txtMasterMobileNumber1.AIPrompt = ""
        Me.txtMasterMobileNumber1.Amc = 4
        Me.txtMasterMobileNumber1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMasterMobileNumber1.Appearance.Options.UseFont = True
        Me.txtMasterMobileNumber1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtMasterMobileNumber1.DmsDataControl = Nothing
        Me.txtMasterMobileNumber1.HintText = ""
        Me.txtMasterMobileNumber1.IsModified = False
        Me.txtMasterMobileNumber1.IsSage = False
        Me.txtMasterMobileNumber1.Location = New System.Drawing.Point(126, 445)
        Me.txtMasterMobileNumber1.MultiLine = False
        Me.txtMasterMobileNumber1.MultiLineSeperator = "ü"
        Me.txtMasterMobileNumber1.Name = "txtMasterMobileNumber1"
        Me.txtMasterMobileNumber1.Password = False
        Me.txtMasterMobileNumber1.ReadOnly = False
        Me.txtMasterMobileNumber1.RecordName = "Master"
        Me.txtMasterMobileNumber1.SelectionStart = 0
        Me.txtMasterMobileNumber1.Size = New System.Drawing.Size(200, 24)
        Me.txtMasterMobileNumber1.Svmc = 1
        Me.txtMasterMobileNumber1.TabIndex = 70
        Me.txtMasterMobileNumber1.Tag = "Mobile No"
        Me.txtMasterMobileNumber1.Type = DorleVo.DmsTextBox.DataType.AlphaNumeric
        Me.txtMasterMobileNumber1.Vmc = 5
        Me.txtMasterMobileNumber1.WordWrap = False
        '
        'txtMasterTeleWorkNumber
        '
        Me.txtMasterTeleWorkNumber.AIPrompt = ""
        Me.txtMasterTeleWorkNumber.Amc = 4
        Me.txtMasterTeleWorkNumber.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMasterTeleWorkNumber.Appearance.Options.UseFont = True
        Me.txtMasterTeleWorkNumber.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtMasterTeleWorkNumber.DmsDataControl = Nothing
        Me.txtMasterTeleWorkNumber.HintText = ""
        Me.txtMasterTeleWorkNumber.IsModified = False
        Me.txtMasterTeleWorkNumber.IsSage = False
        Me.txtMasterTeleWorkNumber.Location = New System.Drawing.Point(206, 409)
        Me.txtMasterTeleWorkNumber.MultiLine = False
        Me.txtMasterTeleWorkNumber.MultiLineSeperator = "ü"
        Me.txtMasterTeleWorkNumber.Name = "txtMasterTeleWorkNumber"
        Me.txtMasterTeleWorkNumber.Password = False
        Me.txtMasterTeleWorkNumber.ReadOnly = False
        Me.txtMasterTeleWorkNumber.RecordName = "Master"
        Me.txtMasterTeleWorkNumber.SelectionStart = 0
        Me.txtMasterTeleWorkNumber.Size = New System.Drawing.Size(120, 24)
        Me.txtMasterTeleWorkNumber.Svmc = 2
        Me.txtMasterTeleWorkNumber.TabIndex = 69
        Me.txtMasterTeleWorkNumber.TabStop = False
        Me.txtMasterTeleWorkNumber.Tag = "Work Telephone"
        Me.txtMasterTeleWorkNumber.Type = DorleVo.DmsTextBox.DataType.AlphaNumeric
        Me.txtMasterTeleWorkNumber.Vmc = 4
        Me.txtMasterTeleWorkNumber.WordWrap = False
        '
        'txtMasterTeleWorkCode
        '
        Me.txtMasterTeleWorkCode.AIPrompt = ""
        Me.txtMasterTeleWorkCode.Amc = 4
        Me.txtMasterTeleWorkCode.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMasterTeleWorkCode.Appearance.Options.UseFont = True
        Me.txtMasterTeleWorkCode.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtMasterTeleWorkCode.DmsDataControl = Nothing
        Me.txtMasterTeleWorkCode.HintText = ""
        Me.txtMasterTeleWorkCode.IsModified = False
        Me.txtMasterTeleWorkCode.IsSage = False
        Me.txtMasterTeleWorkCode.Location = New System.Drawing.Point(126, 409)
        Me.txtMasterTeleWorkCode.MultiLine = False
        Me.txtMasterTeleWorkCode.MultiLineSeperator = "ü"
        Me.txtMasterTeleWorkCode.Name = "txtMasterTeleWorkCode"
        Me.txtMasterTeleWorkCode.Password = False
        Me.txtMasterTeleWorkCode.ReadOnly = False
        Me.txtMasterTeleWorkCode.RecordName = "Master"
        Me.txtMasterTeleWorkCode.SelectionStart = 0
        Me.txtMasterTeleWorkCode.Size = New System.Drawing.Size(64, 24)
        Me.txtMasterTeleWorkCode.Svmc = 1
        Me.txtMasterTeleWorkCode.TabIndex = 68
        Me.txtMasterTeleWorkCode.TabStop = False
        Me.txtMasterTeleWorkCode.Tag = "Work STD"
        Me.txtMasterTeleWorkCode.Type = DorleVo.DmsTextBox.DataType.AlphaNumeric
        Me.txtMasterTeleWorkCode.Vmc = 4
        Me.txtMasterTeleWorkCode.WordWrap = False
        '
        'txtMasterEmail1
        '
        Me.txtMasterEmail1.AIPrompt = ""
        Me.txtMasterEmail1.Amc = 4
        Me.txtMasterEmail1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMasterEmail1.Appearance.Options.UseFont = True
        Me.txtMasterEmail1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtMasterEmail1.DmsDataControl = Nothing
        Me.txtMasterEmail1.HintText = ""
        Me.txtMasterEmail1.IsModified = False
        Me.txtMasterEmail1.IsSage = False
        Me.txtMasterEmail1.Location = New System.Drawing.Point(126, 341)
        Me.txtMasterEmail1.MultiLine = False
        Me.txtMasterEmail1.MultiLineSeperator = "ü"
        Me.txtMasterEmail1.Name = "txtMasterEmail1"
        Me.txtMasterEmail1.Password = False
        Me.txtMasterEmail1.ReadOnly = False
        Me.txtMasterEmail1.RecordName = "Master"
        Me.txtMasterEmail1.SelectionStart = 0
        Me.txtMasterEmail1.Size = New System.Drawing.Size(200, 24)
        Me.txtMasterEmail1.Svmc = 1
        Me.txtMasterEmail1.TabIndex = 66
        Me.txtMasterEmail1.Tag = "Email Address"
        Me.txtMasterEmail1.Type = DorleVo.DmsTextBox.DataType.Email
        Me.txtMasterEmail1.Vmc = 3
        Me.txtMasterEmail1.WordWrap = False
        '
        'txtMasterFaxNumber
        '
        Me.txtMasterFaxNumber.AIPrompt = ""
        Me.txtMasterFaxNumber.Amc = 4
        Me.txtMasterFaxNumber.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMasterFaxNumber.Appearance.Options.UseFont = True
        Me.txtMasterFaxNumber.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtMasterFaxNumber.DmsDataControl = Nothing
        Me.txtMasterFaxNumber.HintText = ""
        Me.txtMasterFaxNumber.IsModified = False
        Me.txtMasterFaxNumber.IsSage = False
        Me.txtMasterFaxNumber.Location = New System.Drawing.Point(206, 301)
        Me.txtMasterFaxNumber.MultiLine = False
        Me.txtMasterFaxNumber.MultiLineSeperator = "ü"
        Me.txtMasterFaxNumber.Name = "txtMasterFaxNumber"
        Me.txtMasterFaxNumber.Password = False
        Me.txtMasterFaxNumber.ReadOnly = False
        Me.txtMasterFaxNumber.RecordName = "Master"
        Me.txtMasterFaxNumber.SelectionStart = 0
        Me.txtMasterFaxNumber.Size = New System.Drawing.Size(120, 24)
        Me.txtMasterFaxNumber.Svmc = 2
        Me.txtMasterFaxNumber.TabIndex = 65
        Me.txtMasterFaxNumber.TabStop = False
        Me.txtMasterFaxNumber.Tag = "Fax No"
        Me.txtMasterFaxNumber.Type = DorleVo.DmsTextBox.DataType.AlphaNumeric
        Me.txtMasterFaxNumber.Vmc = 2
        Me.txtMasterFaxNumber.WordWrap = False
        '
        'txtMasterFaxCode
        '
        Me.txtMasterFaxCode.AIPrompt = ""
        Me.txtMasterFaxCode.Amc = 4
        Me.txtMasterFaxCode.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMasterFaxCode.Appearance.Options.UseFont = True
        Me.txtMasterFaxCode.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtMasterFaxCode.DmsDataControl = Nothing
        Me.txtMasterFaxCode.HintText = ""
        Me.txtMasterFaxCode.IsModified = False
        Me.txtMasterFaxCode.IsSage = False
        Me.txtMasterFaxCode.Location = New System.Drawing.Point(126, 301)
        Me.txtMasterFaxCode.MultiLine = False
        Me.txtMasterFaxCode.MultiLineSeperator = "ü"
        Me.txtMasterFaxCode.Name = "txtMasterFaxCode"
        Me.txtMasterFaxCode.Password = False
        Me.txtMasterFaxCode.ReadOnly = False
        Me.txtMasterFaxCode.RecordName = "Master"
        Me.txtMasterFaxCode.SelectionStart = 0
        Me.txtMasterFaxCode.Size = New System.Drawing.Size(64, 24)
        Me.txtMasterFaxCode.Svmc = 1
        Me.txtMasterFaxCode.TabIndex = 64
        Me.txtMasterFaxCode.TabStop = False
        Me.txtMasterFaxCode.Tag = "Fax STD"
        Me.txtMasterFaxCode.Type = DorleVo.DmsTextBox.DataType.AlphaNumeric
        Me.txtMasterFaxCode.Vmc = 2
        Me.txtMasterFaxCode.WordWrap = False
        '
        'txtMasterTelephoneNumber
        '
        Me.txtMasterTelephoneNumber.AIPrompt = ""
        Me.txtMasterTelephoneNumber.Amc = 4
        Me.txtMasterTelephoneNumber.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMasterTelephoneNumber.Appearance.Options.UseFont = True
        Me.txtMasterTelephoneNumber.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtMasterTelephoneNumber.DmsDataControl = Nothing
        Me.txtMasterTelephoneNumber.HintText = ""
        Me.txtMasterTelephoneNumber.IsModified = False
        Me.txtMasterTelephoneNumber.IsSage = False
        Me.txtMasterTelephoneNumber.Location = New System.Drawing.Point(206, 269)
        Me.txtMasterTelephoneNumber.MultiLine = False
        Me.txtMasterTelephoneNumber.MultiLineSeperator = "ü"
        Me.txtMasterTelephoneNumber.Name = "txtMasterTelephoneNumber"
        Me.txtMasterTelephoneNumber.Password = False
        Me.txtMasterTelephoneNumber.ReadOnly = False
        Me.txtMasterTelephoneNumber.RecordName = "Master"
        Me.txtMasterTelephoneNumber.SelectionStart = 0
        Me.txtMasterTelephoneNumber.Size = New System.Drawing.Size(120, 24)
        Me.txtMasterTelephoneNumber.Svmc = 2
        Me.txtMasterTelephoneNumber.TabIndex = 63
        Me.txtMasterTelephoneNumber.Tag = "Telephone No"
        Me.txtMasterTelephoneNumber.Type = DorleVo.DmsTextBox.DataType.AlphaNumeric
        Me.txtMasterTelephoneNumber.Vmc = 1
        Me.txtMasterTelephoneNumber.WordWrap = False
        '
        'txtMasterTelephoneCode
        '
        Me.txtMasterTelephoneCode.AIPrompt = ""
        Me.txtMasterTelephoneCode.Amc = 4
        Me.txtMasterTelephoneCode.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMasterTelephoneCode.Appearance.Options.UseFont = True
        Me.txtMasterTelephoneCode.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtMasterTelephoneCode.DmsDataControl = Nothing
        Me.txtMasterTelephoneCode.HintText = ""
        Me.txtMasterTelephoneCode.IsModified = False
        Me.txtMasterTelephoneCode.IsSage = False
        Me.txtMasterTelephoneCode.Location = New System.Drawing.Point(126, 269)
        Me.txtMasterTelephoneCode.MultiLine = False
        Me.txtMasterTelephoneCode.MultiLineSeperator = "ü"
        Me.txtMasterTelephoneCode.Name = "txtMasterTelephoneCode"
        Me.txtMasterTelephoneCode.Password = False
        Me.txtMasterTelephoneCode.ReadOnly = False
        Me.txtMasterTelephoneCode.RecordName = "Master"
        Me.txtMasterTelephoneCode.SelectionStart = 0
        Me.txtMasterTelephoneCode.Size = New System.Drawing.Size(64, 24)
        Me.txtMasterTelephoneCode.Svmc = 1
        Me.txtMasterTelephoneCode.TabIndex = 62
        Me.txtMasterTelephoneCode.Tag = "Telephone STD"
        Me.txtMasterTelephoneCode.Type = DorleVo.DmsTextBox.DataType.AlphaNumeric
        Me.txtMasterTelephoneCode.Vmc = 1
        Me.txtMasterTelephoneCode.WordWrap = False
        '
        'txtMasterSortName
        '
        Me.txtMasterSortName.AIPrompt = ""
        Me.txtMasterSortName.Amc = 3
        Me.txtMasterSortName.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMasterSortName.Appearance.Options.UseFont = True
        Me.txtMasterSortName.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtMasterSortName.DmsDataControl = Nothing
        Me.txtMasterSortName.HintText = ""
        Me.txtMasterSortName.IsModified = False
        Me.txtMasterSortName.IsSage = False
        Me.txtMasterSortName.Location = New System.Drawing.Point(126, 92)
        Me.txtMasterSortName.MultiLine = False
        Me.txtMasterSortName.MultiLineSeperator = "ü"
        Me.txtMasterSortName.Name = "txtMasterSortName"
        Me.txtMasterSortName.Password = False
        Me.txtMasterSortName.ReadOnly = False
        Me.txtMasterSortName.RecordName = "Master"
        Me.txtMasterSortName.SelectionStart = 0
        Me.txtMasterSortName.Size = New System.Drawing.Size(200, 24)
        Me.txtMasterSortName.Svmc = 0
        Me.txtMasterSortName.TabIndex = 54
        Me.txtMasterSortName.TabStop = False
        Me.txtMasterSortName.Tag = "Sort Name"
        Me.txtMasterSortName.Type = DorleVo.DmsTextBox.DataType.AlphaNumeric
        Me.txtMasterSortName.Vmc = 0
        Me.txtMasterSortName.WordWrap = False
        '
        'Label10
        '
        Me.Label10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label10.ImageAlign = Nothing
        Me.Label10.Location = New System.Drawing.Point(21, 445)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(46, 13)
        Me.Label10.TabIndex = 61
        Me.Label10.Text = "Mobile No"
        Me.Label10.TextAlign = Nothing
        '
        'Label9
        '
        Me.Label9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label9.ImageAlign = Nothing
        Me.Label9.Location = New System.Drawing.Point(21, 409)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(41, 13)
        Me.Label9.TabIndex = 60
        Me.Label9.Text = "Work No"
        Me.Label9.TextAlign = Nothing
        '
        'Label8
        '
        Me.Label8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label8.ImageAlign = Nothing
        Me.Label8.Location = New System.Drawing.Point(21, 343)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(66, 13)
        Me.Label8.TabIndex = 59
        Me.Label8.Text = "Email Address"
        Me.Label8.TextAlign = Nothing
        '
        'Label7
        '
        Me.Label7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label7.ImageAlign = Nothing
        Me.Label7.Location = New System.Drawing.Point(21, 301)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(34, 13)
        Me.Label7.TabIndex = 58
        Me.Label7.Text = "Fax No"
        Me.Label7.TextAlign = Nothing
        '
        'Label6
        '
        Me.Label6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label6.ImageAlign = Nothing
        Me.Label6.Location = New System.Drawing.Point(21, 269)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(66, 13)
        Me.Label6.TabIndex = 57
        Me.Label6.Text = "Telephone No"
        Me.Label6.TextAlign = Nothing
        '
        'Label4
        '
        Me.Label4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label4.ImageAlign = Nothing
        Me.Label4.Location = New System.Drawing.Point(20, 96)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(50, 13)
        Me.Label4.TabIndex = 55
        Me.Label4.Text = "Sort Name"
        Me.Label4.TextAlign = Nothing
        '
        'txtMasterSurname
        '
        Me.txtMasterSurname.AIPrompt = ""
        Me.txtMasterSurname.Amc = 1
        Me.txtMasterSurname.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMasterSurname.Appearance.Options.UseFont = True
        Me.txtMasterSurname.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtMasterSurname.DmsDataControl = Nothing
        Me.txtMasterSurname.HintText = ""
        Me.txtMasterSurname.IsModified = False
        Me.txtMasterSurname.IsSage = False
        Me.txtMasterSurname.Location = New System.Drawing.Point(349, 60)
        Me.txtMasterSurname.MultiLine = False
        Me.txtMasterSurname.MultiLineSeperator = "ü"
        Me.txtMasterSurname.Name = "txtMasterSurname"
        Me.txtMasterSurname.Password = False
        Me.txtMasterSurname.ReadOnly = False
        Me.txtMasterSurname.RecordName = "Master"
        Me.txtMasterSurname.SelectionStart = 0
        Me.txtMasterSurname.Size = New System.Drawing.Size(154, 24)
        Me.txtMasterSurname.Svmc = 0
        Me.txtMasterSurname.TabIndex = 53
        Me.txtMasterSurname.Tag = "Surname"
        Me.txtMasterSurname.Type = DorleVo.DmsTextBox.DataType.PostCode
        Me.txtMasterSurname.Vmc = 3
        Me.txtMasterSurname.WordWrap = False
        '
        'txtMasterFirstName
        '
        Me.txtMasterFirstName.AIPrompt = ""
        Me.txtMasterFirstName.Amc = 1
        Me.txtMasterFirstName.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMasterFirstName.Appearance.Options.UseFont = True
        Me.txtMasterFirstName.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtMasterFirstName.DmsDataControl = Nothing
        Me.txtMasterFirstName.HintText = ""
        Me.txtMasterFirstName.IsModified = False
        Me.txtMasterFirstName.IsSage = False
        Me.txtMasterFirstName.Location = New System.Drawing.Point(126, 60)
        Me.txtMasterFirstName.MultiLine = False
        Me.txtMasterFirstName.MultiLineSeperator = "ü"
        Me.txtMasterFirstName.Name = "txtMasterFirstName"
        Me.txtMasterFirstName.Password = False
        Me.txtMasterFirstName.ReadOnly = False
        Me.txtMasterFirstName.RecordName = "Master"
        Me.txtMasterFirstName.SelectionStart = 0
        Me.txtMasterFirstName.Size = New System.Drawing.Size(200, 24)
        Me.txtMasterFirstName.Svmc = 0
        Me.txtMasterFirstName.TabIndex = 52
        Me.txtMasterFirstName.Tag = "First Name"
        Me.txtMasterFirstName.Type = DorleVo.DmsTextBox.DataType.Name
        Me.txtMasterFirstName.Vmc = 2
        Me.txtMasterFirstName.WordWrap = False
        '
        'txtMasterTitle
        '
        Me.txtMasterTitle.AIPrompt = ""
        Me.txtMasterTitle.Amc = 1
        Me.txtMasterTitle.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMasterTitle.Appearance.Options.UseFont = True
        Me.txtMasterTitle.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtMasterTitle.DmsDataControl = Nothing
        Me.txtMasterTitle.HintText = ""
        Me.txtMasterTitle.IsModified = False
        Me.txtMasterTitle.IsSage = False
        Me.txtMasterTitle.Location = New System.Drawing.Point(19, 60)
        Me.txtMasterTitle.MultiLine = False
        Me.txtMasterTitle.MultiLineSeperator = "ü"
        Me.txtMasterTitle.Name = "txtMasterTitle"
        Me.txtMasterTitle.Password = False
        Me.txtMasterTitle.ReadOnly = False
        Me.txtMasterTitle.RecordName = "Master"
        Me.txtMasterTitle.SelectionStart = 0
        Me.txtMasterTitle.Size = New System.Drawing.Size(82, 24)
        Me.txtMasterTitle.Svmc = 0
        Me.txtMasterTitle.TabIndex = 49
        Me.txtMasterTitle.Tag = "Title"
        Me.txtMasterTitle.Type = DorleVo.DmsTextBox.DataType.Name
        Me.txtMasterTitle.Vmc = 1
        Me.txtMasterTitle.WordWrap = False
        '
        'lblMasterSurname
        '
        Me.lblMasterSurname.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblMasterSurname.ImageAlign = Nothing
        Me.lblMasterSurname.Location = New System.Drawing.Point(351, 36)
        Me.lblMasterSurname.Name = "lblMasterSurname"
        Me.lblMasterSurname.Size = New System.Drawing.Size(42, 13)
        Me.lblMasterSurname.TabIndex = 51
        Me.lblMasterSurname.Text = "Surname"
        Me.lblMasterSurname.TextAlign = Nothing
        '
        'lblMasterFirstName
        '
        Me.lblMasterFirstName.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblMasterFirstName.ImageAlign = Nothing
        Me.lblMasterFirstName.Location = New System.Drawing.Point(126, 36)
        Me.lblMasterFirstName.Name = "lblMasterFirstName"
        Me.lblMasterFirstName.Size = New System.Drawing.Size(51, 13)
        Me.lblMasterFirstName.TabIndex = 50
        Me.lblMasterFirstName.Text = "First Name"
        Me.lblMasterFirstName.TextAlign = Nothing
        '
        'lblMasterTitle
        '
        Me.lblMasterTitle.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblMasterTitle.ImageAlign = Nothing
        Me.lblMasterTitle.Location = New System.Drawing.Point(21, 36)
        Me.lblMasterTitle.Name = "lblMasterTitle"
        Me.lblMasterTitle.Size = New System.Drawing.Size(20, 13)
        Me.lblMasterTitle.TabIndex = 48
        Me.lblMasterTitle.Text = "Title"
        Me.lblMasterTitle.TextAlign = Nothing
        '
        'DmsGroupControl2
        '
        Me.DmsGroupControl2.Appearance.BackColor = System.Drawing.Color.AliceBlue
        Me.DmsGroupControl2.Appearance.Options.UseBackColor = True
        Me.DmsGroupControl2.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.DmsGroupControl2.AppearanceCaption.ForeColor = System.Drawing.Color.White
        Me.DmsGroupControl2.AppearanceCaption.Options.UseFont = True
        Me.DmsGroupControl2.AppearanceCaption.Options.UseForeColor = True
        Me.DmsGroupControl2.Controls.Add(Me.tableSimilarVehicle)
        Me.DmsGroupControl2.Controls.Add(Me.addrSimilar)
        Me.DmsGroupControl2.Controls.Add(Me.txtSimilarMobileNumber2)
        Me.DmsGroupControl2.Controls.Add(Me.DmsLabel1)
        Me.DmsGroupControl2.Controls.Add(Me.DmsLabel2)
        Me.DmsGroupControl2.Controls.Add(Me.txtSimilarEmail2)
        Me.DmsGroupControl2.Controls.Add(Me.txtSimilarMobileNumber1)
        Me.DmsGroupControl2.Controls.Add(Me.txtSimilarTeleWorkNumber)
        Me.DmsGroupControl2.Controls.Add(Me.txtSimilarTeleWorkCode)
        Me.DmsGroupControl2.Controls.Add(Me.txtSimilarEmail1)
        Me.DmsGroupControl2.Controls.Add(Me.txtSimilarFaxNumber)
        Me.DmsGroupControl2.Controls.Add(Me.txtSimilarFaxCode)
        Me.DmsGroupControl2.Controls.Add(Me.txtSimilarTelephoneNumber)
        Me.DmsGroupControl2.Controls.Add(Me.txtSimilarTelephoneCode)
        Me.DmsGroupControl2.Controls.Add(Me.txtSimilarSortName)
        Me.DmsGroupControl2.Controls.Add(Me.DmsLabel3)
        Me.DmsGroupControl2.Controls.Add(Me.DmsLabel4)
        Me.DmsGroupControl2.Controls.Add(Me.DmsLabel5)
        Me.DmsGroupControl2.Controls.Add(Me.DmsLabel6)
        Me.DmsGroupControl2.Controls.Add(Me.DmsLabel7)
        Me.DmsGroupControl2.Controls.Add(Me.DmsLabel8)
        Me.DmsGroupControl2.Controls.Add(Me.txtSimilarSurname)
        Me.DmsGroupControl2.Controls.Add(Me.txtSimilarFirstName)
        Me.DmsGroupControl2.Controls.Add(Me.txtSimilarTitle)
        Me.DmsGroupControl2.Controls.Add(Me.DmsLabel9)
        Me.DmsGroupControl2.Controls.Add(Me.DmsLabel10)
        Me.DmsGroupControl2.Controls.Add(Me.DmsLabel11)
        Me.DmsGroupControl2.Location = New System.Drawing.Point(556, 12)
        Me.DmsGroupControl2.Name = "DmsGroupControl2"
        Me.DmsGroupControl2.Padding = New System.Windows.Forms.Padding(2)
        Me.DmsGroupControl2.Size = New System.Drawing.Size(525, 698)
        Me.DmsGroupControl2.TabIndex = 8
        Me.DmsGroupControl2.Text = "Selected Similar Customer"
        '
        'tableSimilarVehicle
        '
        Me.tableSimilarVehicle.AllowColumnMove = True
        Me.tableSimilarVehicle.AllowSort = True
        Me.tableSimilarVehicle.AllowUpdate = False
        Me.tableSimilarVehicle.AllowUpdateOnBlur = False
        Me.tableSimilarVehicle.AlternatingRows = False
        Me.tableSimilarVehicle.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tableSimilarVehicle.AutoFilter = True
        Me.tableSimilarVehicle.CacheResults = False
        Me.tableSimilarVehicle.CaptionHeight = 17
        Me.tableSimilarVehicle.CollapseColor = System.Drawing.Color.Black
        Me.tableSimilarVehicle.ComboBoxSource = Nothing
        Me.tableSimilarVehicle.Cursor = System.Windows.Forms.Cursors.Default
        Me.tableSimilarVehicle.DataMember = ""
        Me.tableSimilarVehicle.DataSource = Nothing
        Me.tableSimilarVehicle.DataView = Nothing
        Me.tableSimilarVehicle.DisableDefaultRightClick = False
        clsDmsData2.NoEvents = False
        clsDmsData2.OperatingSilent = False
        clsDmsData2.SessionId = Nothing
        Me.tableSimilarVehicle.DmsDataControl = clsDmsData2
        Me.tableSimilarVehicle.ExpandColor = System.Drawing.Color.Black
        Me.tableSimilarVehicle.ExportInProgress = False
        Me.tableSimilarVehicle.FetchRowStyles = True
        Me.tableSimilarVehicle.FilterBar = False
        Me.tableSimilarVehicle.GroupBar = False
        Me.tableSimilarVehicle.GroupByCaption = "Drag a column header here to group by that column"
        Me.tableSimilarVehicle.GroupSummary = DorleVo.DmsReport.GroupFooterMode.None
        Me.tableSimilarVehicle.Heading = "Report"
        Me.tableSimilarVehicle.Location = New System.Drawing.Point(16, 508)
        Me.tableSimilarVehicle.LookupDataSource = Nothing
        Me.tableSimilarVehicle.MainViewStyle = DorleVo.DmsReport.ViewStyles.Normal
        Me.tableSimilarVehicle.MarqueeStyle = Nothing
        Me.tableSimilarVehicle.MultiSelect = False
        Me.tableSimilarVehicle.Name = "tableSimilarVehicle"
        Me.tableSimilarVehicle.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.tableSimilarVehicle.ScrollTrack = False
        Me.tableSimilarVehicle.ShowSelectedCell = True
        Me.tableSimilarVehicle.Size = New System.Drawing.Size(489, 183)
        Me.tableSimilarVehicle.SourceDataView = Nothing
        Me.tableSimilarVehicle.TabIndex = 75
        Me.tableSimilarVehicle.ToolTipController = Nothing
        Me.tableSimilarVehicle.WrapCellPointer = True
        '
        'addrSimilar
        '
        Me.addrSimilar.Amc = 2
        Me.addrSimilar.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.addrSimilar.Appearance.Options.UseFont = True
        Me.addrSimilar.DmsDataControl = Nothing
        Me.addrSimilar.DmsRecordName = "Similar"
        Me.addrSimilar.HouseNo = Nothing
        Me.addrSimilar.Location = New System.Drawing.Point(16, 122)
        Me.addrSimilar.Name = "addrSimilar"
        Me.addrSimilar.NonUK = False
        Me.addrSimilar.PostCode = Nothing
        Me.addrSimilar.SimplyPostCodeMessage = ""
        Me.addrSimilar.Size = New System.Drawing.Size(312, 144)
        Me.addrSimilar.TabIndex = 56
        Me.addrSimilar.WholeAddress = Nothing
        '
        'txtSimilarMobileNumber2
        '
        Me.txtSimilarMobileNumber2.AIPrompt = ""
        Me.txtSimilarMobileNumber2.Amc = 4
        Me.txtSimilarMobileNumber2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSimilarMobileNumber2.Appearance.Options.UseFont = True
        Me.txtSimilarMobileNumber2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtSimilarMobileNumber2.DmsDataControl = Nothing
        Me.txtSimilarMobileNumber2.HintText = ""
        Me.txtSimilarMobileNumber2.IsModified = False
        Me.txtSimilarMobileNumber2.IsSage = False
        Me.txtSimilarMobileNumber2.Location = New System.Drawing.Point(128, 478)
        Me.txtSimilarMobileNumber2.MultiLine = False
        Me.txtSimilarMobileNumber2.MultiLineSeperator = "ü"
        Me.txtSimilarMobileNumber2.Name = "txtSimilarMobileNumber2"
        Me.txtSimilarMobileNumber2.Password = False
        Me.txtSimilarMobileNumber2.ReadOnly = True
        Me.txtSimilarMobileNumber2.RecordName = "Similar"
        Me.txtSimilarMobileNumber2.SelectionStart = 0
        Me.txtSimilarMobileNumber2.Size = New System.Drawing.Size(200, 24)
        Me.txtSimilarMobileNumber2.Svmc = 2
        Me.txtSimilarMobileNumber2.TabIndex = 71
        Me.txtSimilarMobileNumber2.Tag = "Mobile No"
        Me.txtSimilarMobileNumber2.Type = DorleVo.DmsTextBox.DataType.AlphaNumeric
        Me.txtSimilarMobileNumber2.Vmc = 5
        Me.txtSimilarMobileNumber2.WordWrap = False
        '
        'DmsLabel1
        '
        Me.DmsLabel1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel1.ImageAlign = Nothing
        Me.DmsLabel1.Location = New System.Drawing.Point(23, 478)
        Me.DmsLabel1.Name = "DmsLabel1"
        Me.DmsLabel1.Size = New System.Drawing.Size(100, 13)
        Me.DmsLabel1.TabIndex = 73
        Me.DmsLabel1.Text = "Secondary Mobile No"
        Me.DmsLabel1.TextAlign = Nothing
        '
        'DmsLabel2
        '
        Me.DmsLabel2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel2.ImageAlign = Nothing
        Me.DmsLabel2.Location = New System.Drawing.Point(23, 374)
        Me.DmsLabel2.Name = "DmsLabel2"
        Me.DmsLabel2.Size = New System.Drawing.Size(78, 13)
        Me.DmsLabel2.TabIndex = 72
        Me.DmsLabel2.Text = "Secondary Email"
        Me.DmsLabel2.TextAlign = "MiddleRight"
        '
        'txtSimilarEmail2
        '
        Me.txtSimilarEmail2.AIPrompt = ""
        Me.txtSimilarEmail2.Amc = 4
        Me.txtSimilarEmail2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSimilarEmail2.Appearance.Options.UseFont = True
        Me.txtSimilarEmail2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtSimilarEmail2.DmsDataControl = Nothing
        Me.txtSimilarEmail2.HintText = ""
        Me.txtSimilarEmail2.IsModified = False
        Me.txtSimilarEmail2.IsSage = False
        Me.txtSimilarEmail2.Location = New System.Drawing.Point(128, 373)
        Me.txtSimilarEmail2.MultiLine = False
        Me.txtSimilarEmail2.MultiLineSeperator = "ü"
        Me.txtSimilarEmail2.Name = "txtSimilarEmail2"
        Me.txtSimilarEmail2.Password = False
        Me.txtSimilarEmail2.ReadOnly = True
        Me.txtSimilarEmail2.RecordName = "Similar"
        Me.txtSimilarEmail2.SelectionStart = 0
        Me.txtSimilarEmail2.Size = New System.Drawing.Size(200, 24)
        Me.txtSimilarEmail2.Svmc = 2
        Me.txtSimilarEmail2.TabIndex = 67
        Me.txtSimilarEmail2.TabStop = False
        Me.txtSimilarEmail2.Type = DorleVo.DmsTextBox.DataType.Email
        Me.txtSimilarEmail2.Vmc = 3
        Me.txtSimilarEmail2.WordWrap = False
        '
        'txtSimilarMobileNumber1
        '
        Me.txtSimilarMobileNumber1.AIPrompt = ""
        Me.txtSimilarMobileNumber1.Amc = 4
        Me.txtSimilarMobileNumber1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSimilarMobileNumber1.Appearance.Options.UseFont = True
        Me.txtSimilarMobileNumber1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtSimilarMobileNumber1.DmsDataControl = Nothing
        Me.txtSimilarMobileNumber1.HintText = ""
        Me.txtSimilarMobileNumber1.IsModified = False
        Me.txtSimilarMobileNumber1.IsSage = False
        Me.txtSimilarMobileNumber1.Location = New System.Drawing.Point(128, 445)
        Me.txtSimilarMobileNumber1.MultiLine = False
        Me.txtSimilarMobileNumber1.MultiLineSeperator = "ü"
        Me.txtSimilarMobileNumber1.Name = "txtSimilarMobileNumber1"
        Me.txtSimilarMobileNumber1.Password = False
        Me.txtSimilarMobileNumber1.ReadOnly = True
        Me.txtSimilarMobileNumber1.RecordName = "Similar"
        Me.txtSimilarMobileNumber1.SelectionStart = 0
        Me.txtSimilarMobileNumber1.Size = New System.Drawing.Size(200, 24)
        Me.txtSimilarMobileNumber1.Svmc = 1
        Me.txtSimilarMobileNumber1.TabIndex = 70
        Me.txtSimilarMobileNumber1.Tag = "Mobile No"
        Me.txtSimilarMobileNumber1.Type = DorleVo.DmsTextBox.DataType.AlphaNumeric
        Me.txtSimilarMobileNumber1.Vmc = 5
        Me.txtSimilarMobileNumber1.WordWrap = False
        '
        'txtSimilarTeleWorkNumber
        '
        Me.txtSimilarTeleWorkNumber.AIPrompt = ""
        Me.txtSimilarTeleWorkNumber.Amc = 4
        Me.txtSimilarTeleWorkNumber.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSimilarTeleWorkNumber.Appearance.Options.UseFont = True
        Me.txtSimilarTeleWorkNumber.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtSimilarTeleWorkNumber.DmsDataControl = Nothing
        Me.txtSimilarTeleWorkNumber.HintText = ""
        Me.txtSimilarTeleWorkNumber.IsModified = False
        Me.txtSimilarTeleWorkNumber.IsSage = False
        Me.txtSimilarTeleWorkNumber.Location = New System.Drawing.Point(208, 409)
        Me.txtSimilarTeleWorkNumber.MultiLine = False
        Me.txtSimilarTeleWorkNumber.MultiLineSeperator = "ü"
        Me.txtSimilarTeleWorkNumber.Name = "txtSimilarTeleWorkNumber"
        Me.txtSimilarTeleWorkNumber.Password = False
        Me.txtSimilarTeleWorkNumber.ReadOnly = True
        Me.txtSimilarTeleWorkNumber.RecordName = "Similar"
        Me.txtSimilarTeleWorkNumber.SelectionStart = 0
        Me.txtSimilarTeleWorkNumber.Size = New System.Drawing.Size(120, 24)
        Me.txtSimilarTeleWorkNumber.Svmc = 2
        Me.txtSimilarTeleWorkNumber.TabIndex = 69
        Me.txtSimilarTeleWorkNumber.TabStop = False
        Me.txtSimilarTeleWorkNumber.Tag = "Work Telephone"
        Me.txtSimilarTeleWorkNumber.Type = DorleVo.DmsTextBox.DataType.AlphaNumeric
        Me.txtSimilarTeleWorkNumber.Vmc = 4
        Me.txtSimilarTeleWorkNumber.WordWrap = False
        '
        'txtSimilarTeleWorkCode
        '
        Me.txtSimilarTeleWorkCode.AIPrompt = ""
        Me.txtSimilarTeleWorkCode.Amc = 4
        Me.txtSimilarTeleWorkCode.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSimilarTeleWorkCode.Appearance.Options.UseFont = True
        Me.txtSimilarTeleWorkCode.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtSimilarTeleWorkCode.DmsDataControl = Nothing
        Me.txtSimilarTeleWorkCode.HintText = ""
        Me.txtSimilarTeleWorkCode.IsModified = False
        Me.txtSimilarTeleWorkCode.IsSage = False
        Me.txtSimilarTeleWorkCode.Location = New System.Drawing.Point(128, 409)
        Me.txtSimilarTeleWorkCode.MultiLine = False
        Me.txtSimilarTeleWorkCode.MultiLineSeperator = "ü"
        Me.txtSimilarTeleWorkCode.Name = "txtSimilarTeleWorkCode"
        Me.txtSimilarTeleWorkCode.Password = False
        Me.txtSimilarTeleWorkCode.ReadOnly = True
        Me.txtSimilarTeleWorkCode.RecordName = "Similar"
        Me.txtSimilarTeleWorkCode.SelectionStart = 0
        Me.txtSimilarTeleWorkCode.Size = New System.Drawing.Size(64, 24)
        Me.txtSimilarTeleWorkCode.Svmc = 1
        Me.txtSimilarTeleWorkCode.TabIndex = 68
        Me.txtSimilarTeleWorkCode.TabStop = False
        Me.txtSimilarTeleWorkCode.Tag = "Work STD"
        Me.txtSimilarTeleWorkCode.Type = DorleVo.DmsTextBox.DataType.AlphaNumeric
        Me.txtSimilarTeleWorkCode.Vmc = 4
        Me.txtSimilarTeleWorkCode.WordWrap = False
        '
        'txtSimilarEmail1
        '
        Me.txtSimilarEmail1.AIPrompt = ""
        Me.txtSimilarEmail1.Amc = 4
        Me.txtSimilarEmail1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSimilarEmail1.Appearance.Options.UseFont = True
        Me.txtSimilarEmail1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtSimilarEmail1.DmsDataControl = Nothing
        Me.txtSimilarEmail1.HintText = ""
        Me.txtSimilarEmail1.IsModified = False
        Me.txtSimilarEmail1.IsSage = False
        Me.txtSimilarEmail1.Location = New System.Drawing.Point(128, 341)
        Me.txtSimilarEmail1.MultiLine = False
        Me.txtSimilarEmail1.MultiLineSeperator = "ü"
        Me.txtSimilarEmail1.Name = "txtSimilarEmail1"
        Me.txtSimilarEmail1.Password = False
        Me.txtSimilarEmail1.ReadOnly = True
        Me.txtSimilarEmail1.RecordName = "Similar"
        Me.txtSimilarEmail1.SelectionStart = 0
        Me.txtSimilarEmail1.Size = New System.Drawing.Size(200, 24)
        Me.txtSimilarEmail1.Svmc = 1
        Me.txtSimilarEmail1.TabIndex = 66
        Me.txtSimilarEmail1.Tag = "Email Address"
        Me.txtSimilarEmail1.Type = DorleVo.DmsTextBox.DataType.Email
        Me.txtSimilarEmail1.Vmc = 3
        Me.txtSimilarEmail1.WordWrap = False
        '
        'txtSimilarFaxNumber
        '
        Me.txtSimilarFaxNumber.AIPrompt = ""
        Me.txtSimilarFaxNumber.Amc = 4
        Me.txtSimilarFaxNumber.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSimilarFaxNumber.Appearance.Options.UseFont = True
        Me.txtSimilarFaxNumber.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtSimilarFaxNumber.DmsDataControl = Nothing
        Me.txtSimilarFaxNumber.HintText = ""
        Me.txtSimilarFaxNumber.IsModified = False
        Me.txtSimilarFaxNumber.IsSage = False
        Me.txtSimilarFaxNumber.Location = New System.Drawing.Point(208, 301)
        Me.txtSimilarFaxNumber.MultiLine = False
        Me.txtSimilarFaxNumber.MultiLineSeperator = "ü"
        Me.txtSimilarFaxNumber.Name = "txtSimilarFaxNumber"
        Me.txtSimilarFaxNumber.Password = False
        Me.txtSimilarFaxNumber.ReadOnly = True
        Me.txtSimilarFaxNumber.RecordName = "Similar"
        Me.txtSimilarFaxNumber.SelectionStart = 0
        Me.txtSimilarFaxNumber.Size = New System.Drawing.Size(120, 24)
        Me.txtSimilarFaxNumber.Svmc = 2
        Me.txtSimilarFaxNumber.TabIndex = 65
        Me.txtSimilarFaxNumber.TabStop = False
        Me.txtSimilarFaxNumber.Tag = "Fax No"
        Me.txtSimilarFaxNumber.Type = DorleVo.DmsTextBox.DataType.AlphaNumeric
        Me.txtSimilarFaxNumber.Vmc = 2
        Me.txtSimilarFaxNumber.WordWrap = False
        '
        'txtSimilarFaxCode
        '
        Me.txtSimilarFaxCode.AIPrompt = ""
        Me.txtSimilarFaxCode.Amc = 4
        Me.txtSimilarFaxCode.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSimilarFaxCode.Appearance.Options.UseFont = True
        Me.txtSimilarFaxCode.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtSimilarFaxCode.DmsDataControl = Nothing
        Me.txtSimilarFaxCode.HintText = ""
        Me.txtSimilarFaxCode.IsModified = False
        Me.txtSimilarFaxCode.IsSage = False
        Me.txtSimilarFaxCode.Location = New System.Drawing.Point(128, 301)
        Me.txtSimilarFaxCode.MultiLine = False
        Me.txtSimilarFaxCode.MultiLineSeperator = "ü"
        Me.txtSimilarFaxCode.Name = "txtSimilarFaxCode"
        Me.txtSimilarFaxCode.Password = False
        Me.txtSimilarFaxCode.ReadOnly = True
        Me.txtSimilarFaxCode.RecordName = "Similar"
        Me.txtSimilarFaxCode.SelectionStart = 0
        Me.txtSimilarFaxCode.Size = New System.Drawing.Size(64, 24)
        Me.txtSimilarFaxCode.Svmc = 1
        Me.txtSimilarFaxCode.TabIndex = 64
        Me.txtSimilarFaxCode.TabStop = False
        Me.txtSimilarFaxCode.Tag = "Fax STD"
        Me.txtSimilarFaxCode.Type = DorleVo.DmsTextBox.DataType.AlphaNumeric
        Me.txtSimilarFaxCode.Vmc = 2
        Me.txtSimilarFaxCode.WordWrap = False
        '
        'txtSimilarTelephoneNumber
        '
        Me.txtSimilarTelephoneNumber.AIPrompt = ""
        Me.txtSimilarTelephoneNumber.Amc = 4
        Me.txtSimilarTelephoneNumber.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSimilarTelephoneNumber.Appearance.Options.UseFont = True
        Me.txtSimilarTelephoneNumber.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtSimilarTelephoneNumber.DmsDataControl = Nothing
        Me.txtSimilarTelephoneNumber.HintText = ""
        Me.txtSimilarTelephoneNumber.IsModified = False
        Me.txtSimilarTelephoneNumber.IsSage = False
        Me.txtSimilarTelephoneNumber.Location = New System.Drawing.Point(208, 269)
        Me.txtSimilarTelephoneNumber.MultiLine = False
        Me.txtSimilarTelephoneNumber.MultiLineSeperator = "ü"
        Me.txtSimilarTelephoneNumber.Name = "txtSimilarTelephoneNumber"
        Me.txtSimilarTelephoneNumber.Password = False
        Me.txtSimilarTelephoneNumber.ReadOnly = True
        Me.txtSimilarTelephoneNumber.RecordName = "Similar"
        Me.txtSimilarTelephoneNumber.SelectionStart = 0
        Me.txtSimilarTelephoneNumber.Size = New System.Drawing.Size(120, 24)
        Me.txtSimilarTelephoneNumber.Svmc = 2
        Me.txtSimilarTelephoneNumber.TabIndex = 63
        Me.txtSimilarTelephoneNumber.Tag = "Telephone No"
        Me.txtSimilarTelephoneNumber.Type = DorleVo.DmsTextBox.DataType.AlphaNumeric
        Me.txtSimilarTelephoneNumber.Vmc = 1
        Me.txtSimilarTelephoneNumber.WordWrap = False
        '
        'txtSimilarTelephoneCode
        '
        Me.txtSimilarTelephoneCode.AIPrompt = ""
        Me.txtSimilarTelephoneCode.Amc = 4
        Me.txtSimilarTelephoneCode.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSimilarTelephoneCode.Appearance.Options.UseFont = True
        Me.txtSimilarTelephoneCode.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtSimilarTelephoneCode.DmsDataControl = Nothing
        Me.txtSimilarTelephoneCode.HintText = ""
        Me.txtSimilarTelephoneCode.IsModified = False
        Me.txtSimilarTelephoneCode.IsSage = False
        Me.txtSimilarTelephoneCode.Location = New System.Drawing.Point(128, 269)
        Me.txtSimilarTelephoneCode.MultiLine = False
        Me.txtSimilarTelephoneCode.MultiLineSeperator = "ü"
        Me.txtSimilarTelephoneCode.Name = "txtSimilarTelephoneCode"
        Me.txtSimilarTelephoneCode.Password = False
        Me.txtSimilarTelephoneCode.ReadOnly = True
        Me.txtSimilarTelephoneCode.RecordName = "Similar"
        Me.txtSimilarTelephoneCode.SelectionStart = 0
        Me.txtSimilarTelephoneCode.Size = New System.Drawing.Size(64, 24)
        Me.txtSimilarTelephoneCode.Svmc = 1
        Me.txtSimilarTelephoneCode.TabIndex = 62
        Me.txtSimilarTelephoneCode.Tag = "Telephone STD"
        Me.txtSimilarTelephoneCode.Type = DorleVo.DmsTextBox.DataType.AlphaNumeric
        Me.txtSimilarTelephoneCode.Vmc = 1
        Me.txtSimilarTelephoneCode.WordWrap = False
        '
        'txtSimilarSortName
        '
        Me.txtSimilarSortName.AIPrompt = ""
        Me.txtSimilarSortName.Amc = 3
        Me.txtSimilarSortName.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSimilarSortName.Appearance.Options.UseFont = True
        Me.txtSimilarSortName.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtSimilarSortName.DmsDataControl = Nothing
        Me.txtSimilarSortName.HintText = ""
        Me.txtSimilarSortName.IsModified = False
        Me.txtSimilarSortName.IsSage = False
        Me.txtSimilarSortName.Location = New System.Drawing.Point(128, 92)
        Me.txtSimilarSortName.MultiLine = False
        Me.txtSimilarSortName.MultiLineSeperator = "ü"
        Me.txtSimilarSortName.Name = "txtSimilarSortName"
        Me.txtSimilarSortName.Password = False
        Me.txtSimilarSortName.ReadOnly = True
        Me.txtSimilarSortName.RecordName = "Similar"
        Me.txtSimilarSortName.SelectionStart = 0
        Me.txtSimilarSortName.Size = New System.Drawing.Size(200, 24)
        Me.txtSimilarSortName.Svmc = 0
        Me.txtSimilarSortName.TabIndex = 54
        Me.txtSimilarSortName.TabStop = False
        Me.txtSimilarSortName.Tag = "Sort Name"
        Me.txtSimilarSortName.Type = DorleVo.DmsTextBox.DataType.AlphaNumeric
        Me.txtSimilarSortName.Vmc = 0
        Me.txtSimilarSortName.WordWrap = False
        '
        'DmsLabel3
        '
        Me.DmsLabel3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel3.ImageAlign = Nothing
        Me.DmsLabel3.Location = New System.Drawing.Point(23, 445)
        Me.DmsLabel3.Name = "DmsLabel3"
        Me.DmsLabel3.Size = New System.Drawing.Size(46, 13)
        Me.DmsLabel3.TabIndex = 61
        Me.DmsLabel3.Text = "Mobile No"
        Me.DmsLabel3.TextAlign = Nothing
        '
        'DmsLabel4
        '
        Me.DmsLabel4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel4.ImageAlign = Nothing
        Me.DmsLabel4.Location = New System.Drawing.Point(23, 409)
        Me.DmsLabel4.Name = "DmsLabel4"
        Me.DmsLabel4.Size = New System.Drawing.Size(41, 13)
        Me.DmsLabel4.TabIndex = 60
        Me.DmsLabel4.Text = "Work No"
        Me.DmsLabel4.TextAlign = Nothing
        '
        'DmsLabel5
        '
        Me.DmsLabel5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel5.ImageAlign = Nothing
        Me.DmsLabel5.Location = New System.Drawing.Point(23, 343)
        Me.DmsLabel5.Name = "DmsLabel5"
        Me.DmsLabel5.Size = New System.Drawing.Size(66, 13)
        Me.DmsLabel5.TabIndex = 59
        Me.DmsLabel5.Text = "Email Address"
        Me.DmsLabel5.TextAlign = Nothing
        '
        'DmsLabel6
        '
        Me.DmsLabel6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel6.ImageAlign = Nothing
        Me.DmsLabel6.Location = New System.Drawing.Point(23, 301)
        Me.DmsLabel6.Name = "DmsLabel6"
        Me.DmsLabel6.Size = New System.Drawing.Size(34, 13)
        Me.DmsLabel6.TabIndex = 58
        Me.DmsLabel6.Text = "Fax No"
        Me.DmsLabel6.TextAlign = Nothing
        '
        'DmsLabel7
        '
        Me.DmsLabel7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel7.ImageAlign = Nothing
        Me.DmsLabel7.Location = New System.Drawing.Point(23, 269)
        Me.DmsLabel7.Name = "DmsLabel7"
        Me.DmsLabel7.Size = New System.Drawing.Size(66, 13)
        Me.DmsLabel7.TabIndex = 57
        Me.DmsLabel7.Text = "Telephone No"
        Me.DmsLabel7.TextAlign = Nothing
        '
        'DmsLabel8
        '
        Me.DmsLabel8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel8.ImageAlign = Nothing
        Me.DmsLabel8.Location = New System.Drawing.Point(22, 96)
        Me.DmsLabel8.Name = "DmsLabel8"
        Me.DmsLabel8.Size = New System.Drawing.Size(50, 13)
        Me.DmsLabel8.TabIndex = 55
        Me.DmsLabel8.Text = "Sort Name"
        Me.DmsLabel8.TextAlign = Nothing
        '
        'txtSimilarSurname
        '
        Me.txtSimilarSurname.AIPrompt = ""
        Me.txtSimilarSurname.Amc = 1
        Me.txtSimilarSurname.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSimilarSurname.Appearance.Options.UseFont = True
        Me.txtSimilarSurname.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtSimilarSurname.DmsDataControl = Nothing
        Me.txtSimilarSurname.HintText = ""
        Me.txtSimilarSurname.IsModified = False
        Me.txtSimilarSurname.IsSage = False
        Me.txtSimilarSurname.Location = New System.Drawing.Point(351, 60)
        Me.txtSimilarSurname.MultiLine = False
        Me.txtSimilarSurname.MultiLineSeperator = "ü"
        Me.txtSimilarSurname.Name = "txtSimilarSurname"
        Me.txtSimilarSurname.Password = False
        Me.txtSimilarSurname.ReadOnly = True
        Me.txtSimilarSurname.RecordName = "Similar"
        Me.txtSimilarSurname.SelectionStart = 0
        Me.txtSimilarSurname.Size = New System.Drawing.Size(154, 24)
        Me.txtSimilarSurname.Svmc = 0
        Me.txtSimilarSurname.TabIndex = 53
        Me.txtSimilarSurname.Tag = "Surname"
        Me.txtSimilarSurname.Type = DorleVo.DmsTextBox.DataType.PostCode
        Me.txtSimilarSurname.Vmc = 3
        Me.txtSimilarSurname.WordWrap = False
        '
        'txtSimilarFirstName
        '
        Me.txtSimilarFirstName.AIPrompt = ""
        Me.txtSimilarFirstName.Amc = 1
        Me.txtSimilarFirstName.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSimilarFirstName.Appearance.Options.UseFont = True
        Me.txtSimilarFirstName.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtSimilarFirstName.DmsDataControl = Nothing
        Me.txtSimilarFirstName.HintText = ""
        Me.txtSimilarFirstName.IsModified = False
        Me.txtSimilarFirstName.IsSage = False
        Me.txtSimilarFirstName.Location = New System.Drawing.Point(128, 60)
        Me.txtSimilarFirstName.MultiLine = False
        Me.txtSimilarFirstName.MultiLineSeperator = "ü"
        Me.txtSimilarFirstName.Name = "txtSimilarFirstName"
        Me.txtSimilarFirstName.Password = False
        Me.txtSimilarFirstName.ReadOnly = True
        Me.txtSimilarFirstName.RecordName = "Similar"
        Me.txtSimilarFirstName.SelectionStart = 0
        Me.txtSimilarFirstName.Size = New System.Drawing.Size(200, 24)
        Me.txtSimilarFirstName.Svmc = 0
        Me.txtSimilarFirstName.TabIndex = 52
        Me.txtSimilarFirstName.Tag = "First Name"
        Me.txtSimilarFirstName.Type = DorleVo.DmsTextBox.DataType.Name
        Me.txtSimilarFirstName.Vmc = 2
        Me.txtSimilarFirstName.WordWrap = False
        '
        'txtSimilarTitle
        '
        Me.txtSimilarTitle.AIPrompt = ""
        Me.txtSimilarTitle.Amc = 1
        Me.txtSimilarTitle.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSimilarTitle.Appearance.Options.UseFont = True
        Me.txtSimilarTitle.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtSimilarTitle.DmsDataControl = Nothing
        Me.txtSimilarTitle.HintText = ""
        Me.txtSimilarTitle.IsModified = False
        Me.txtSimilarTitle.IsSage = False
        Me.txtSimilarTitle.Location = New System.Drawing.Point(21, 60)
        Me.txtSimilarTitle.MultiLine = False
        Me.txtSimilarTitle.MultiLineSeperator = "ü"
        Me.txtSimilarTitle.Name = "txtSimilarTitle"
        Me.txtSimilarTitle.Password = False
        Me.txtSimilarTitle.ReadOnly = True
        Me.txtSimilarTitle.RecordName = "Similar"
        Me.txtSimilarTitle.SelectionStart = 0
        Me.txtSimilarTitle.Size = New System.Drawing.Size(82, 24)
        Me.txtSimilarTitle.Svmc = 0
        Me.txtSimilarTitle.TabIndex = 49
        Me.txtSimilarTitle.Tag = "Title"
        Me.txtSimilarTitle.Type = DorleVo.DmsTextBox.DataType.Name
        Me.txtSimilarTitle.Vmc = 1
        Me.txtSimilarTitle.WordWrap = False
        '
        'DmsLabel9
        '
        Me.DmsLabel9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel9.ImageAlign = Nothing
        Me.DmsLabel9.Location = New System.Drawing.Point(353, 36)
        Me.DmsLabel9.Name = "DmsLabel9"
        Me.DmsLabel9.Size = New System.Drawing.Size(42, 13)
        Me.DmsLabel9.TabIndex = 51
        Me.DmsLabel9.Text = "Surname"
        Me.DmsLabel9.TextAlign = Nothing
        '
        'DmsLabel10
        '
        Me.DmsLabel10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel10.ImageAlign = Nothing
        Me.DmsLabel10.Location = New System.Drawing.Point(128, 36)
        Me.DmsLabel10.Name = "DmsLabel10"
        Me.DmsLabel10.Size = New System.Drawing.Size(51, 13)
        Me.DmsLabel10.TabIndex = 50
        Me.DmsLabel10.Text = "First Name"
        Me.DmsLabel10.TextAlign = Nothing
        '
        'DmsLabel11
        '
        Me.DmsLabel11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel11.ImageAlign = Nothing
        Me.DmsLabel11.Location = New System.Drawing.Point(23, 36)
        Me.DmsLabel11.Name = "DmsLabel11"
        Me.DmsLabel11.Size = New System.Drawing.Size(20, 13)
        Me.DmsLabel11.TabIndex = 48
        Me.DmsLabel11.Text = "Title"
        Me.DmsLabel11.TextAlign = Nothing
        '
        'btn
        '
        Me.btn.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btn.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.btn.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btn.Appearance.Options.UseBackColor = True
        Me.btn.Appearance.Options.UseBorderColor = True
        Me.btn.Appearance.Options.UseForeColor = True
        Me.btn.Appearance.Options.UseTextOptions = True
        Me.btn.AppearanceHovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.btn.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.btn.AppearanceHovered.Options.UseBackColor = True
        Me.btn.AppearanceHovered.Options.UseForeColor = True
        Me.btn.DefaultButton = False
        Me.btn.DmsDataControl = Nothing
        Me.btn.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btn.Location = New System.Drawing.Point(48, 50)
        Me.btn.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btn.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btn.Name = "btn"
        Me.btn.Size = New System.Drawing.Size(86, 23)
        Me.btn.TabIndex = 0
        Me.btn.Text = "Finish"
        Me.btn.UseVisualStyleBackColor = False
        '
        'DmsTextBox2
        '
        Me.DmsTextBox2.AIPrompt = ""
        Me.DmsTextBox2.Amc = 1
        Me.DmsTextBox2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox2.Appearance.Options.UseFont = True
        Me.DmsTextBox2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox2.DmsDataControl = Nothing
        Me.DmsTextBox2.HintText = ""
        Me.DmsTextBox2.IsModified = False
        Me.DmsTextBox2.IsSage = False
        Me.DmsTextBox2.Location = New System.Drawing.Point(126, 60)
        Me.DmsTextBox2.MultiLine = False
        Me.DmsTextBox2.MultiLineSeperator = "ü"
        Me.DmsTextBox2.Name = "DmsTextBox2"
        Me.DmsTextBox2.Password = False
        Me.DmsTextBox2.ReadOnly = False
        Me.DmsTextBox2.RecordName = "Similar"
        Me.DmsTextBox2.SelectionStart = 0
        Me.DmsTextBox2.Size = New System.Drawing.Size(200, 24)
        Me.DmsTextBox2.Svmc = 0
        Me.DmsTextBox2.TabIndex = 52
        Me.DmsTextBox2.Tag = "First Name"
        Me.DmsTextBox2.Type = DorleVo.DmsTextBox.DataType.Name
        Me.DmsTextBox2.Vmc = 2
        Me.DmsTextBox2.WordWrap = False
        '
        'DmsTextBox4
        '
        Me.DmsTextBox4.AIPrompt = ""
        Me.DmsTextBox4.Amc = 1
        Me.DmsTextBox4.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox4.Appearance.Options.UseFont = True
        Me.DmsTextBox4.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox4.DmsDataControl = Nothing
        Me.DmsTextBox4.HintText = ""
        Me.DmsTextBox4.IsModified = False
        Me.DmsTextBox4.IsSage = False
        Me.DmsTextBox4.Location = New System.Drawing.Point(349, 60)
        Me.DmsTextBox4.MultiLine = False
        Me.DmsTextBox4.MultiLineSeperator = "ü"
        Me.DmsTextBox4.Name = "DmsTextBox4"
        Me.DmsTextBox4.Password = False
        Me.DmsTextBox4.ReadOnly = False
        Me.DmsTextBox4.RecordName = "Similar"
        Me.DmsTextBox4.SelectionStart = 0
        Me.DmsTextBox4.Size = New System.Drawing.Size(154, 24)
        Me.DmsTextBox4.Svmc = 0
        Me.DmsTextBox4.TabIndex = 53
        Me.DmsTextBox4.Tag = "Surname"
        Me.DmsTextBox4.Type = DorleVo.DmsTextBox.DataType.PostCode
        Me.DmsTextBox4.Vmc = 3
        Me.DmsTextBox4.WordWrap = False
        '
        'Label3
        '
        Me.Label3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label3.ImageAlign = Nothing
        Me.Label3.Location = New System.Drawing.Point(351, 36)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(42, 13)
        Me.Label3.TabIndex = 51
        Me.Label3.Text = "Surname"
        Me.Label3.TextAlign = Nothing
        '
        'DmsTextBox5
        '
        Me.DmsTextBox5.AIPrompt = ""
        Me.DmsTextBox5.Amc = 0
        Me.DmsTextBox5.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox5.Appearance.Options.UseFont = True
        Me.DmsTextBox5.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox5.DmsDataControl = Nothing
        Me.DmsTextBox5.HintText = ""
        Me.DmsTextBox5.IsModified = False
        Me.DmsTextBox5.IsSage = False
        Me.DmsTextBox5.Location = New System.Drawing.Point(126, 92)
        Me.DmsTextBox5.MultiLine = False
        Me.DmsTextBox5.MultiLineSeperator = "ü"
        Me.DmsTextBox5.Name = "DmsTextBox5"
        Me.DmsTextBox5.Password = False
        Me.DmsTextBox5.ReadOnly = False
        Me.DmsTextBox5.RecordName = ""
        Me.DmsTextBox5.SelectionStart = 0
        Me.DmsTextBox5.Size = New System.Drawing.Size(200, 24)
        Me.DmsTextBox5.Svmc = 0
        Me.DmsTextBox5.TabIndex = 54
        Me.DmsTextBox5.TabStop = False
        Me.DmsTextBox5.Tag = "Sort Name"
        Me.DmsTextBox5.Type = DorleVo.DmsTextBox.DataType.AlphaNumeric
        Me.DmsTextBox5.Vmc = 0
        Me.DmsTextBox5.WordWrap = False
        '
        'DmsTextBox6
        '
        Me.DmsTextBox6.AIPrompt = ""
        Me.DmsTextBox6.Amc = 4
        Me.DmsTextBox6.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox6.Appearance.Options.UseFont = True
        Me.DmsTextBox6.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox6.DmsDataControl = Nothing
        Me.DmsTextBox6.HintText = ""
        Me.DmsTextBox6.IsModified = False
        Me.DmsTextBox6.IsSage = False
        Me.DmsTextBox6.Location = New System.Drawing.Point(126, 269)
        Me.DmsTextBox6.MultiLine = False
        Me.DmsTextBox6.MultiLineSeperator = "ü"
        Me.DmsTextBox6.Name = "DmsTextBox6"
        Me.DmsTextBox6.Password = False
        Me.DmsTextBox6.ReadOnly = False
        Me.DmsTextBox6.RecordName = "Similar"
        Me.DmsTextBox6.SelectionStart = 0
        Me.DmsTextBox6.Size = New System.Drawing.Size(64, 24)
        Me.DmsTextBox6.Svmc = 1
        Me.DmsTextBox6.TabIndex = 62
        Me.DmsTextBox6.Tag = "Telephone STD"
        Me.DmsTextBox6.Type = DorleVo.DmsTextBox.DataType.AlphaNumeric
        Me.DmsTextBox6.Vmc = 1
        Me.DmsTextBox6.WordWrap = False
        '
        'DmsTextBox9
        '
        Me.DmsTextBox9.AIPrompt = ""
        Me.DmsTextBox9.Amc = 4
        Me.DmsTextBox9.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox9.Appearance.Options.UseFont = True
        Me.DmsTextBox9.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox9.DmsDataControl = Nothing
        Me.DmsTextBox9.HintText = ""
        Me.DmsTextBox9.IsModified = False
        Me.DmsTextBox9.IsSage = False
        Me.DmsTextBox9.Location = New System.Drawing.Point(206, 301)
        Me.DmsTextBox9.MultiLine = False
        Me.DmsTextBox9.MultiLineSeperator = "ü"
        Me.DmsTextBox9.Name = "DmsTextBox9"
        Me.DmsTextBox9.Password = False
        Me.DmsTextBox9.ReadOnly = False
        Me.DmsTextBox9.RecordName = "Similar"
        Me.DmsTextBox9.SelectionStart = 0
        Me.DmsTextBox9.Size = New System.Drawing.Size(120, 24)
        Me.DmsTextBox9.Svmc = 2
        Me.DmsTextBox9.TabIndex = 65
        Me.DmsTextBox9.TabStop = False
        Me.DmsTextBox9.Tag = "Fax No"
        Me.DmsTextBox9.Type = DorleVo.DmsTextBox.DataType.AlphaNumeric
        Me.DmsTextBox9.Vmc = 2
        Me.DmsTextBox9.WordWrap = False
        '
        'txtTelephoneCode
        '
        Me.txtTelephoneCode.AIPrompt = ""
        Me.txtTelephoneCode.Amc = 4
        Me.txtTelephoneCode.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTelephoneCode.Appearance.Options.UseFont = True
        Me.txtTelephoneCode.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtTelephoneCode.DmsDataControl = Nothing
        Me.txtTelephoneCode.HintText = ""
        Me.txtTelephoneCode.IsModified = False
        Me.txtTelephoneCode.IsSage = False
        Me.txtTelephoneCode.Location = New System.Drawing.Point(126, 269)
        Me.txtTelephoneCode.MultiLine = False
        Me.txtTelephoneCode.MultiLineSeperator = "ü"
        Me.txtTelephoneCode.Name = "txtTelephoneCode"
        Me.txtTelephoneCode.Password = False
        Me.txtTelephoneCode.ReadOnly = False
        Me.txtTelephoneCode.RecordName = "Similar"
        Me.txtTelephoneCode.SelectionStart = 0
        Me.txtTelephoneCode.Size = New System.Drawing.Size(64, 24)
        Me.txtTelephoneCode.Svmc = 1
        Me.txtTelephoneCode.TabIndex = 62
        Me.txtTelephoneCode.Tag = "Telephone STD"
        Me.txtTelephoneCode.Type = DorleVo.DmsTextBox.DataType.AlphaNumeric
        Me.txtTelephoneCode.Vmc = 1
        Me.txtTelephoneCode.WordWrap = False
        '
        'txtFaxCode
        '
        Me.txtFaxCode.AIPrompt = ""
        Me.txtFaxCode.Amc = 4
        Me.txtFaxCode.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFaxCode.Appearance.Options.UseFont = True
        Me.txtFaxCode.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtFaxCode.DmsDataControl = Nothing
        Me.txtFaxCode.HintText = ""
        Me.txtFaxCode.IsModified = False
        Me.txtFaxCode.IsSage = False
        Me.txtFaxCode.Location = New System.Drawing.Point(126, 301)
        Me.txtFaxCode.MultiLine = False
        Me.txtFaxCode.MultiLineSeperator = "ü"
        Me.txtFaxCode.Name = "txtFaxCode"
        Me.txtFaxCode.Password = False
        Me.txtFaxCode.ReadOnly = False
        Me.txtFaxCode.RecordName = "Similar"
        Me.txtFaxCode.SelectionStart = 0
        Me.txtFaxCode.Size = New System.Drawing.Size(64, 24)
        Me.txtFaxCode.Svmc = 1
        Me.txtFaxCode.TabIndex = 64
        Me.txtFaxCode.TabStop = False
        Me.txtFaxCode.Tag = "Fax STD"
        Me.txtFaxCode.Type = DorleVo.DmsTextBox.DataType.AlphaNumeric
        Me.txtFaxCode.Vmc = 2
        Me.txtFaxCode.WordWrap = False
        '
        'DmsTextBox10
        '
        Me.DmsTextBox10.AIPrompt = ""
        Me.DmsTextBox10.Amc = 4
        Me.DmsTextBox10.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox10.Appearance.Options.UseFont = True
        Me.DmsTextBox10.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox10.DmsDataControl = Nothing
        Me.DmsTextBox10.HintText = ""
        Me.DmsTextBox10.IsModified = False
        Me.DmsTextBox10.IsSage = False
        Me.DmsTextBox10.Location = New System.Drawing.Point(126, 341)
        Me.DmsTextBox10.MultiLine = False
        Me.DmsTextBox10.MultiLineSeperator = "ü"
        Me.DmsTextBox10.Name = "DmsTextBox10"
        Me.DmsTextBox10.Password = False
        Me.DmsTextBox10.ReadOnly = False
        Me.DmsTextBox10.RecordName = "Similar"
        Me.DmsTextBox10.SelectionStart = 0
        Me.DmsTextBox10.Size = New System.Drawing.Size(200, 24)
        Me.DmsTextBox10.Svmc = 1
        Me.DmsTextBox10.TabIndex = 66
        Me.DmsTextBox10.Tag = "Email Address"
        Me.DmsTextBox10.Type = DorleVo.DmsTextBox.DataType.Email
        Me.DmsTextBox10.Vmc = 3
        Me.DmsTextBox10.WordWrap = False
        '
        'DmsTextBox23
        '
        Me.DmsTextBox23.AIPrompt = ""
        Me.DmsTextBox23.Amc = 4
        Me.DmsTextBox23.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox23.Appearance.Options.UseFont = True
        Me.DmsTextBox23.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox23.DmsDataControl = Nothing
        Me.DmsTextBox23.HintText = ""
        Me.DmsTextBox23.IsModified = False
        Me.DmsTextBox23.IsSage = False
        Me.DmsTextBox23.Location = New System.Drawing.Point(126, 373)
        Me.DmsTextBox23.MultiLine = False
        Me.DmsTextBox23.MultiLineSeperator = "ü"
        Me.DmsTextBox23.Name = "DmsTextBox23"
        Me.DmsTextBox23.Password = False
        Me.DmsTextBox23.ReadOnly = False
        Me.DmsTextBox23.RecordName = "Similar"
        Me.DmsTextBox23.SelectionStart = 0
        Me.DmsTextBox23.Size = New System.Drawing.Size(200, 24)
        Me.DmsTextBox23.Svmc = 2
        Me.DmsTextBox23.TabIndex = 67
        Me.DmsTextBox23.TabStop = False
        Me.DmsTextBox23.Type = DorleVo.DmsTextBox.DataType.Email
        Me.DmsTextBox23.Vmc = 3
        Me.DmsTextBox23.WordWrap = False
        '
        'DmsTextBox12
        '
        Me.DmsTextBox12.AIPrompt = ""
        Me.DmsTextBox12.Amc = 4
        Me.DmsTextBox12.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox12.Appearance.Options.UseFont = True
        Me.DmsTextBox12.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox12.DmsDataControl = Nothing
        Me.DmsTextBox12.HintText = ""
        Me.DmsTextBox12.IsModified = False
        Me.DmsTextBox12.IsSage = False
        Me.DmsTextBox12.Location = New System.Drawing.Point(206, 409)
        Me.DmsTextBox12.MultiLine = False
        Me.DmsTextBox12.MultiLineSeperator = "ü"
        Me.DmsTextBox12.Name = "DmsTextBox12"
        Me.DmsTextBox12.Password = False
        Me.DmsTextBox12.ReadOnly = False
        Me.DmsTextBox12.RecordName = "Similar"
        Me.DmsTextBox12.SelectionStart = 0
        Me.DmsTextBox12.Size = New System.Drawing.Size(120, 24)
        Me.DmsTextBox12.Svmc = 2
        Me.DmsTextBox12.TabIndex = 69
        Me.DmsTextBox12.TabStop = False
        Me.DmsTextBox12.Tag = "Work Telephone"
        Me.DmsTextBox12.Type = DorleVo.DmsTextBox.DataType.AlphaNumeric
        Me.DmsTextBox12.Vmc = 4
        Me.DmsTextBox12.WordWrap = False
        '
        'txtTeleWorkNumber
        '
        Me.txtTeleWorkNumber.AIPrompt = ""
        Me.txtTeleWorkNumber.Amc = 4
        Me.txtTeleWorkNumber.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTeleWorkNumber.Appearance.Options.UseFont = True
        Me.txtTeleWorkNumber.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtTeleWorkNumber.DmsDataControl = Nothing
        Me.txtTeleWorkNumber.HintText = ""
        Me.txtTeleWorkNumber.IsModified = False
        Me.txtTeleWorkNumber.IsSage = False
        Me.txtTeleWorkNumber.Location = New System.Drawing.Point(206, 409)
        Me.txtTeleWorkNumber.MultiLine = False
        Me.txtTeleWorkNumber.MultiLineSeperator = "ü"
        Me.txtTeleWorkNumber.Name = "txtTeleWorkNumber"
        Me.txtTeleWorkNumber.Password = False
        Me.txtTeleWorkNumber.ReadOnly = False
        Me.txtTeleWorkNumber.RecordName = "Similar"
        Me.txtTeleWorkNumber.SelectionStart = 0
        Me.txtTeleWorkNumber.Size = New System.Drawing.Size(120, 24)
        Me.txtTeleWorkNumber.Svmc = 2
        Me.txtTeleWorkNumber.TabIndex = 69
        Me.txtTeleWorkNumber.TabStop = False
        Me.txtTeleWorkNumber.Tag = "Work Telephone"
        Me.txtTeleWorkNumber.Type = DorleVo.DmsTextBox.DataType.AlphaNumeric
        Me.txtTeleWorkNumber.Vmc = 4
        Me.txtTeleWorkNumber.WordWrap = False
        '
        'txtMasterMobileNumber
        '
        Me.txtMasterMobileNumber.AIPrompt = ""
        Me.txtMasterMobileNumber.Amc = 4
        Me.txtMasterMobileNumber.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMasterMobileNumber.Appearance.Options.UseFont = True
        Me.txtMasterMobileNumber.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtMasterMobileNumber.DmsDataControl = Nothing
        Me.txtMasterMobileNumber.HintText = ""
        Me.txtMasterMobileNumber.IsModified = False
        Me.txtMasterMobileNumber.IsSage = False
        Me.txtMasterMobileNumber.Location = New System.Drawing.Point(126, 445)
        Me.txtMasterMobileNumber.MultiLine = False
        Me.txtMasterMobileNumber.MultiLineSeperator = "ü"
        Me.txtMasterMobileNumber.Name = "txtMasterMobileNumber"
        Me.txtMasterMobileNumber.Password = False
        Me.txtMasterMobileNumber.ReadOnly = False
        Me.txtMasterMobileNumber.RecordName = "Similar"
        Me.txtMasterMobileNumber.SelectionStart = 0
        Me.txtMasterMobileNumber.Size = New System.Drawing.Size(200, 24)
        Me.txtMasterMobileNumber.Svmc = 1
        Me.txtMasterMobileNumber.TabIndex = 70
        Me.txtMasterMobileNumber.Tag = "Mobile No"
        Me.txtMasterMobileNumber.Type = DorleVo.DmsTextBox.DataType.AlphaNumeric
        Me.txtMasterMobileNumber.Vmc = 5
        Me.txtMasterMobileNumber.WordWrap = False
        '
        'DmsTextBox27
        '
        Me.DmsTextBox27.AIPrompt = ""
        Me.DmsTextBox27.Amc = 1
        Me.DmsTextBox27.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox27.Appearance.Options.UseFont = True
        Me.DmsTextBox27.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox27.DmsDataControl = Nothing
        Me.DmsTextBox27.HintText = ""
        Me.DmsTextBox27.IsModified = False
        Me.DmsTextBox27.IsSage = False
        Me.DmsTextBox27.Location = New System.Drawing.Point(128, 60)
        Me.DmsTextBox27.MultiLine = False
        Me.DmsTextBox27.MultiLineSeperator = "ü"
        Me.DmsTextBox27.Name = "DmsTextBox27"
        Me.DmsTextBox27.Password = False
        Me.DmsTextBox27.ReadOnly = False
        Me.DmsTextBox27.RecordName = "Similar"
        Me.DmsTextBox27.SelectionStart = 0
        Me.DmsTextBox27.Size = New System.Drawing.Size(200, 24)
        Me.DmsTextBox27.Svmc = 0
        Me.DmsTextBox27.TabIndex = 52
        Me.DmsTextBox27.Tag = "First Name"
        Me.DmsTextBox27.Type = DorleVo.DmsTextBox.DataType.Name
        Me.DmsTextBox27.Vmc = 2
        Me.DmsTextBox27.WordWrap = False
        '
        'DmsTextBox25
        '
        Me.DmsTextBox25.AIPrompt = ""
        Me.DmsTextBox25.Amc = 3
        Me.DmsTextBox25.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox25.Appearance.Options.UseFont = True
        Me.DmsTextBox25.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox25.DmsDataControl = Nothing
        Me.DmsTextBox25.HintText = ""
        Me.DmsTextBox25.IsModified = False
        Me.DmsTextBox25.IsSage = False
        Me.DmsTextBox25.Location = New System.Drawing.Point(128, 92)
        Me.DmsTextBox25.MultiLine = False
        Me.DmsTextBox25.MultiLineSeperator = "ü"
        Me.DmsTextBox25.Name = "DmsTextBox25"
        Me.DmsTextBox25.Password = False
        Me.DmsTextBox25.ReadOnly = False
        Me.DmsTextBox25.RecordName = "Similar"
        Me.DmsTextBox25.SelectionStart = 0
        Me.DmsTextBox25.Size = New System.Drawing.Size(200, 24)
        Me.DmsTextBox25.Svmc = 0
        Me.DmsTextBox25.TabIndex = 54
        Me.DmsTextBox25.TabStop = False
        Me.DmsTextBox25.Tag = "Sort Name"
        Me.DmsTextBox25.Type = DorleVo.DmsTextBox.DataType.AlphaNumeric
        Me.DmsTextBox25.Vmc = 0
        Me.DmsTextBox25.WordWrap = False
        '
        'DmsTextBox24
        '
        Me.DmsTextBox24.AIPrompt = ""
        Me.DmsTextBox24.Amc = 4
        Me.DmsTextBox24.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox24.Appearance.Options.UseFont = True
        Me.DmsTextBox24.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox24.DmsDataControl = Nothing
        Me.DmsTextBox24.HintText = ""
        Me.DmsTextBox24.IsModified = False
        Me.DmsTextBox24.IsSage = False
        Me.DmsTextBox24.Location = New System.Drawing.Point(128, 269)
        Me.DmsTextBox24.MultiLine = False
        Me.DmsTextBox24.MultiLineSeperator = "ü"
        Me.DmsTextBox24.Name = "DmsTextBox24"
        Me.DmsTextBox24.Password = False
        Me.DmsTextBox24.ReadOnly = False
        Me.DmsTextBox24.RecordName = "Similar"
        Me.DmsTextBox24.SelectionStart = 0
        Me.DmsTextBox24.Size = New System.Drawing.Size(64, 24)
        Me.DmsTextBox24.Svmc = 1
        Me.DmsTextBox24.TabIndex = 62
        Me.DmsTextBox24.Tag = "Telephone STD"
        Me.DmsTextBox24.Type = DorleVo.DmsTextBox.DataType.AlphaNumeric
        Me.DmsTextBox24.Vmc = 1
        Me.DmsTextBox24.WordWrap = False
        '
        'DmsTextBox21
        '
        Me.DmsTextBox21.AIPrompt = ""
        Me.DmsTextBox21.Amc = 4
        Me.DmsTextBox21.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox21.Appearance.Options.UseFont = True
        Me.DmsTextBox21.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox21.DmsDataControl = Nothing
        Me.DmsTextBox21.HintText = ""
        Me.DmsTextBox21.IsModified = False
        Me.DmsTextBox21.IsSage = False
        Me.DmsTextBox21.Location = New System.Drawing.Point(128, 301)
        Me.DmsTextBox21.MultiLine = False
        Me.DmsTextBox21.MultiLineSeperator = "ü"
        Me.DmsTextBox21.Name = "DmsTextBox21"
        Me.DmsTextBox21.Password = False
        Me.DmsTextBox21.ReadOnly = False
        Me.DmsTextBox21.RecordName = "Similar"
        Me.DmsTextBox21.SelectionStart = 0
        Me.DmsTextBox21.Size = New System.Drawing.Size(64, 24)
        Me.DmsTextBox21.Svmc = 1
        Me.DmsTextBox21.TabIndex = 64
        Me.DmsTextBox21.TabStop = False
        Me.DmsTextBox21.Tag = "Fax STD"
        Me.DmsTextBox21.Type = DorleVo.DmsTextBox.DataType.AlphaNumeric
        Me.DmsTextBox21.Vmc = 2
        Me.DmsTextBox21.WordWrap = False
        '
        'DmsTextBox19
        '
        Me.DmsTextBox19.AIPrompt = ""
        Me.DmsTextBox19.Amc = 4
        Me.DmsTextBox19.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox19.Appearance.Options.UseFont = True
        Me.DmsTextBox19.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox19.DmsDataControl = Nothing
        Me.DmsTextBox19.HintText = ""
        Me.DmsTextBox19.IsModified = False
        Me.DmsTextBox19.IsSage = False
        Me.DmsTextBox19.Location = New System.Drawing.Point(128, 341)
        Me.DmsTextBox19.MultiLine = False
        Me.DmsTextBox19.MultiLineSeperator = "ü"
        Me.DmsTextBox19.Name = "DmsTextBox19"
        Me.DmsTextBox19.Password = False
        Me.DmsTextBox19.ReadOnly = False
        Me.DmsTextBox19.RecordName = "Similar"
        Me.DmsTextBox19.SelectionStart = 0
        Me.DmsTextBox19.Size = New System.Drawing.Size(200, 24)
        Me.DmsTextBox19.Svmc = 1
        Me.DmsTextBox19.TabIndex = 66
        Me.DmsTextBox19.Tag = "Email Address"
        Me.DmsTextBox19.Type = DorleVo.DmsTextBox.DataType.Email
        Me.DmsTextBox19.Vmc = 3
        Me.DmsTextBox19.WordWrap = False
        '
        'DmsTextBox18
        '
        Me.DmsTextBox18.AIPrompt = ""
        Me.DmsTextBox18.Amc = 4
        Me.DmsTextBox18.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox18.Appearance.Options.UseFont = True
        Me.DmsTextBox18.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox18.DmsDataControl = Nothing
        Me.DmsTextBox18.HintText = ""
        Me.DmsTextBox18.IsModified = False
        Me.DmsTextBox18.IsSage = False
        Me.DmsTextBox18.Location = New System.Drawing.Point(128, 409)
        Me.DmsTextBox18.MultiLine = False
        Me.DmsTextBox18.MultiLineSeperator = "ü"
        Me.DmsTextBox18.Name = "DmsTextBox18"
        Me.DmsTextBox18.Password = False
        Me.DmsTextBox18.ReadOnly = False
        Me.DmsTextBox18.RecordName = "Similar"
        Me.DmsTextBox18.SelectionStart = 0
        Me.DmsTextBox18.Size = New System.Drawing.Size(64, 24)
        Me.DmsTextBox18.Svmc = 1
        Me.DmsTextBox18.TabIndex = 68
        Me.DmsTextBox18.TabStop = False
        Me.DmsTextBox18.Tag = "Work STD"
        Me.DmsTextBox18.Type = DorleVo.DmsTextBox.DataType.AlphaNumeric
        Me.DmsTextBox18.Vmc = 4
        Me.DmsTextBox18.WordWrap = False
        '
        'DmsTextBox16
        '
        Me.DmsTextBox16.AIPrompt = ""
        Me.DmsTextBox16.Amc = 4
        Me.DmsTextBox16.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox16.Appearance.Options.UseFont = True
        Me.DmsTextBox16.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox16.DmsDataControl = Nothing
        Me.DmsTextBox16.HintText = ""
        Me.DmsTextBox16.IsModified = False
        Me.DmsTextBox16.IsSage = False
        Me.DmsTextBox16.Location = New System.Drawing.Point(128, 445)
        Me.DmsTextBox16.MultiLine = False
        Me.DmsTextBox16.MultiLineSeperator = "ü"
        Me.DmsTextBox16.Name = "DmsTextBox16"
        Me.DmsTextBox16.Password = False
        Me.DmsTextBox16.ReadOnly = False
        Me.DmsTextBox16.RecordName = "Similar"
        Me.DmsTextBox16.SelectionStart = 0
        Me.DmsTextBox16.Size = New System.Drawing.Size(200, 24)
        Me.DmsTextBox16.Svmc = 1
        Me.DmsTextBox16.TabIndex = 70
        Me.DmsTextBox16.Tag = "Mobile No"
        Me.DmsTextBox16.Type = DorleVo.DmsTextBox.DataType.AlphaNumeric
        Me.DmsTextBox16.Vmc = 5
        Me.DmsTextBox16.WordWrap = False
        '
        'frmMergCustomers
        '
        Me.Appearance.BackColor = System.Drawing.Color.AliceBlue
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1382, 735)
        Me.Controls.Add(Me.DmsGroupControl2)
        Me.Controls.Add(Me.DmsGroupControl1)
        Me.Controls.Add(Me.grpActionBox)
        Me.Controls.Add(Me.tcCustTCards)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.IconOptions.Icon = CType(resources.GetObject("frmMergCustomers.IconOptions.Icon"), System.Drawing.Icon)
        Me.IconOptions.SvgImage = CType(resources.GetObject("frmMergCustomers.IconOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "frmMergCustomers"
        Me.Text = "Merg Master Customer [BR: 0 CO: ]"
        Me.Controls.SetChildIndex(Me.tcCustTCards, 0)
        Me.Controls.SetChildIndex(Me.grpActionBox, 0)
        Me.Controls.SetChildIndex(Me.DmsGroupControl1, 0)
        Me.Controls.SetChildIndex(Me.DmsGroupControl2, 0)
        CType(Me.grpActionBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpActionBox.ResumeLayout(False)
        CType(Me.DmsGroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DmsGroupControl1.ResumeLayout(False)
        Me.DmsGroupControl1.PerformLayout()
        CType(Me.DmsGroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DmsGroupControl2.ResumeLayout(False)
        Me.DmsGroupControl2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
