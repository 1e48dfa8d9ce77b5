Partial Class frmPostVehiclePurchaseInvoice
    Inherits TalvoTia.frmDmsBase

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPostVehiclePurchaseInvoice))
        Dim TileItemElement1 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement2 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim clsDmsData1 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Dim clsDmsData2 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Me.TileItem1 = New DevExpress.XtraEditors.TileItem()
        Me.TileItem2 = New DevExpress.XtraEditors.TileItem()
        Me.TileGroup2 = New DevExpress.XtraEditors.TileGroup()
        Me.navSelectVehicle = New DevExpress.XtraBars.Navigation.NavigationPane()
        Me.NavigationPage1 = New DevExpress.XtraBars.Navigation.NavigationPage()
        Me.DmsCheckBox3 = New DorleVo.DmsCheckBox()
        Me.txtStockNo = New DorleVo.DmsTextBox()
        Me.DmsLabel3 = New DorleVo.DmsLabel()
        Me.btnSearchStock = New DorleVo.DmsButton()
        Me.DmsCheckBox2 = New DorleVo.DmsCheckBox()
        Me.DmsReport1 = New DorleVo.DmsReport()
        Me.DmsTextBox5 = New DorleVo.DmsTextBox()
        Me.DmsLabel5 = New DorleVo.DmsLabel()
        Me.DmsTextBox27 = New DorleVo.DmsTextBox()
        Me.DmsTextBox28 = New DorleVo.DmsTextBox()
        Me.DmsLabel8 = New DorleVo.DmsLabel()
        Me.DmsTextBox29 = New DorleVo.DmsTextBox()
        Me.DmsLabel9 = New DorleVo.DmsLabel()
        Me.DmsLabel10 = New DorleVo.DmsLabel()
        Me.btnReset = New DorleVo.DmsButton()
        Me.DmsLabel11 = New DorleVo.DmsLabel()
        Me.DmsLabel12 = New DorleVo.DmsLabel()
        Me.DmsTextBox32 = New DorleVo.DmsTextBox()
        Me.DmsCheckBox1 = New DorleVo.DmsCheckBox()
        Me.DmsLabel14 = New DorleVo.DmsLabel()
        Me.DmsTextBox34 = New DorleVo.DmsTextBox()
        Me.DmsTextBox35 = New DorleVo.DmsTextBox()
        Me.DmsLabel16 = New DorleVo.DmsLabel()
        Me.DmsTextBox36 = New DorleVo.DmsTextBox()
        Me.NavigationPage2 = New DevExpress.XtraBars.Navigation.NavigationPage()
        Me.btnAllocate = New DorleVo.DmsButton()
        Me.DmsTextBox3 = New DorleVo.DmsTextBox()
        Me.DmsLabel2 = New DorleVo.DmsLabel()
        Me.lblClosedDeal = New DorleVo.DmsLabel()
        Me.btnLookup = New DorleVo.DmsButton()
        Me.txtPaymentDueDate = New DorleVo.DmsTextBox()
        Me.lblPaymentDueDate = New DorleVo.DmsLabel()
        Me.lblInvoiceNote = New DorleVo.DmsLabel()
        Me.DmsTextBox6 = New DorleVo.DmsTextBox()
        Me.Label8 = New DorleVo.DmsLabel()
        Me.DmsLookup1 = New DorleVo.DmsLookup()
        Me.Label7 = New DorleVo.DmsLabel()
        Me.txtVat = New DorleVo.DmsTextBox()
        Me.Label6 = New DorleVo.DmsLabel()
        Me.DmsTextBox4 = New DorleVo.DmsTextBox()
        Me.Label5 = New DorleVo.DmsLabel()
        Me.txtDate = New DorleVo.DmsTextBox()
        Me.Label4 = New DorleVo.DmsLabel()
        Me.DmsTextBox2 = New DorleVo.DmsTextBox()
        Me.Label3 = New DorleVo.DmsLabel()
        Me.txtInvNo = New DorleVo.DmsTextBox()
        Me.Label2 = New DorleVo.DmsLabel()
        Me.DmsAccountList1 = New DorleVo.DmsAccountList()
        Me.Label1 = New DorleVo.DmsLabel()
        Me.NavigationPage3 = New DevExpress.XtraBars.Navigation.NavigationPage()
        Me.DmsTextBox30 = New DorleVo.DmsTextBox()
        Me.DmsLabel4 = New DorleVo.DmsLabel()
        Me.btnCancel = New DorleVo.DmsButton()
        Me.btnPost = New DorleVo.DmsButton()
        Me.XtraTabControl1 = New DorleVo.NavTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.Label34 = New DorleVo.DmsLabel()
        Me.txtNargin = New DorleVo.DmsLookup()
        Me.lblMargin = New DorleVo.DmsLabel()
        Me.btnAutoAllocateVehicle = New DorleVo.DmsButton()
        Me.rptVehicle = New DorleVo.DmsReport()
        Me.DmsTextBox1 = New DorleVo.DmsTextBox()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.txtOptToPost = New DorleVo.DmsTextBox()
        Me.Label30 = New DorleVo.DmsLabel()
        Me.Label31 = New DorleVo.DmsLabel()
        Me.txtOptPostToDate = New DorleVo.DmsTextBox()
        Me.Label32 = New DorleVo.DmsLabel()
        Me.txtOptEstCost = New DorleVo.DmsTextBox()
        Me.Label33 = New DorleVo.DmsLabel()
        Me.txtOptionDesc = New DorleVo.DmsTextBox()
        Me.tblOptions = New DorleVo.DmsTable()
        Me.XtraTabPage3 = New DevExpress.XtraTab.XtraTabPage()
        Me.DmsTextBox11 = New DorleVo.DmsTextBox()
        Me.Label14 = New DorleVo.DmsLabel()
        Me.DmsTextBox10 = New DorleVo.DmsTextBox()
        Me.Label13 = New DorleVo.DmsLabel()
        Me.Label12 = New DorleVo.DmsLabel()
        Me.DmsTextBox9 = New DorleVo.DmsTextBox()
        Me.Label11 = New DorleVo.DmsLabel()
        Me.DmsTextBox8 = New DorleVo.DmsTextBox()
        Me.Label10 = New DorleVo.DmsLabel()
        Me.DmsTextBox7 = New DorleVo.DmsTextBox()
        Me.XtraTabPage4 = New DevExpress.XtraTab.XtraTabPage()
        Me.DmsTextBox16 = New DorleVo.DmsTextBox()
        Me.Label19 = New DorleVo.DmsLabel()
        Me.DmsTextBox15 = New DorleVo.DmsTextBox()
        Me.Label18 = New DorleVo.DmsLabel()
        Me.DmsTextBox14 = New DorleVo.DmsTextBox()
        Me.Label17 = New DorleVo.DmsLabel()
        Me.DmsTextBox13 = New DorleVo.DmsTextBox()
        Me.Label16 = New DorleVo.DmsLabel()
        Me.DmsTextBox12 = New DorleVo.DmsTextBox()
        Me.Label15 = New DorleVo.DmsLabel()
        Me.XtraTabPage5 = New DevExpress.XtraTab.XtraTabPage()
        Me.DmsTextBox18 = New DorleVo.DmsTextBox()
        Me.DmsTextBox17 = New DorleVo.DmsTextBox()
        Me.Label21 = New DorleVo.DmsLabel()
        Me.Label20 = New DorleVo.DmsLabel()
        Me.XtraTabPage6 = New DevExpress.XtraTab.XtraTabPage()
        Me.DmsTextBox19 = New DorleVo.DmsTextBox()
        Me.DmsTextBox20 = New DorleVo.DmsTextBox()
        Me.Label22 = New DorleVo.DmsLabel()
        Me.Label23 = New DorleVo.DmsLabel()
        Me.XtraTabPage7 = New DevExpress.XtraTab.XtraTabPage()
        Me.DmsTextBox21 = New DorleVo.DmsTextBox()
        Me.Label25 = New DorleVo.DmsLabel()
        Me.DmsTextBox22 = New DorleVo.DmsTextBox()
        Me.Label24 = New DorleVo.DmsLabel()
        Me.XtraTabPage8 = New DevExpress.XtraTab.XtraTabPage()
        Me.DmsLookup2 = New DorleVo.DmsLookup()
        Me.DmsLabel1 = New DorleVo.DmsLabel()
        Me.DmsTextBox23 = New DorleVo.DmsTextBox()
        Me.DmsTextBox24 = New DorleVo.DmsTextBox()
        Me.Label26 = New DorleVo.DmsLabel()
        Me.Label27 = New DorleVo.DmsLabel()
        Me.XtraTabPage9 = New DevExpress.XtraTab.XtraTabPage()
        Me.DmsTextBox25 = New DorleVo.DmsTextBox()
        Me.DmsTextBox26 = New DorleVo.DmsTextBox()
        Me.Label28 = New DorleVo.DmsLabel()
        Me.Label29 = New DorleVo.DmsLabel()
        CType(Me.navSelectVehicle, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.navSelectVehicle.SuspendLayout()
        Me.NavigationPage1.SuspendLayout()
        CType(Me.DmsCheckBox3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NavigationPage2.SuspendLayout()
        Me.NavigationPage3.SuspendLayout()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        Me.XtraTabPage2.SuspendLayout()
        Me.XtraTabPage3.SuspendLayout()
        Me.XtraTabPage4.SuspendLayout()
        Me.XtraTabPage5.SuspendLayout()
        Me.XtraTabPage6.SuspendLayout()
        Me.XtraTabPage7.SuspendLayout()
        Me.XtraTabPage8.SuspendLayout()
        Me.XtraTabPage9.SuspendLayout()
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
        'TileItem1
        '
        Me.TileItem1.AppearanceItem.Hovered.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TileItem1.AppearanceItem.Hovered.Options.UseFont = True
        Me.TileItem1.AppearanceItem.Normal.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TileItem1.AppearanceItem.Normal.Options.UseFont = True
        Me.TileItem1.AppearanceItem.Pressed.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TileItem1.AppearanceItem.Pressed.Options.UseFont = True
        Me.TileItem1.AppearanceItem.Selected.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TileItem1.AppearanceItem.Selected.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TileItem1.AppearanceItem.Selected.Options.UseBackColor = True
        Me.TileItem1.AppearanceItem.Selected.Options.UseFont = True
        TileItemElement1.Appearance.Hovered.Font = New System.Drawing.Font("Segoe UI", 5.25!)
        TileItemElement1.Appearance.Hovered.Options.UseFont = True
        TileItemElement1.Appearance.Hovered.Options.UseTextOptions = True
        TileItemElement1.Appearance.Hovered.TextOptions.Trimming = DevExpress.Utils.Trimming.EllipsisCharacter
        TileItemElement1.Appearance.Hovered.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        TileItemElement1.Appearance.Normal.Font = New System.Drawing.Font("Segoe UI", 5.25!)
        TileItemElement1.Appearance.Normal.Options.UseFont = True
        TileItemElement1.Appearance.Normal.Options.UseTextOptions = True
        TileItemElement1.Appearance.Normal.TextOptions.Trimming = DevExpress.Utils.Trimming.EllipsisCharacter
        TileItemElement1.Appearance.Normal.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        TileItemElement1.Appearance.Selected.Font = New System.Drawing.Font("Segoe UI", 5.25!)
        TileItemElement1.Appearance.Selected.Options.UseFont = True
        TileItemElement1.Appearance.Selected.Options.UseTextOptions = True
        TileItemElement1.Appearance.Selected.TextOptions.Trimming = DevExpress.Utils.Trimming.EllipsisCharacter
        TileItemElement1.Appearance.Selected.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        TileItemElement1.ImageOptions.ImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.Manual
        TileItemElement1.ImageOptions.ImageLocation = New System.Drawing.Point(-5, -4)
        TileItemElement1.MaxWidth = 0
        TileItemElement1.Text = "Vehicle"
        TileItemElement1.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileItemElement1.TextLocation = New System.Drawing.Point(-3, 3)
        Me.TileItem1.Elements.Add(TileItemElement1)
        Me.TileItem1.Id = 0
        Me.TileItem1.ItemSize = DevExpress.XtraEditors.TileItemSize.Wide
        Me.TileItem1.Name = "TileItem1"
        '
        'TileItem2
        '
        Me.TileItem2.AppearanceItem.Hovered.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TileItem2.AppearanceItem.Hovered.Options.UseFont = True
        Me.TileItem2.AppearanceItem.Normal.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TileItem2.AppearanceItem.Normal.Options.UseFont = True
        Me.TileItem2.AppearanceItem.Pressed.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TileItem2.AppearanceItem.Pressed.Options.UseFont = True
        Me.TileItem2.AppearanceItem.Selected.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TileItem2.AppearanceItem.Selected.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TileItem2.AppearanceItem.Selected.Options.UseBackColor = True
        Me.TileItem2.AppearanceItem.Selected.Options.UseFont = True
        TileItemElement2.Appearance.Hovered.Font = New System.Drawing.Font("Segoe UI", 5.25!)
        TileItemElement2.Appearance.Hovered.Options.UseFont = True
        TileItemElement2.Appearance.Hovered.Options.UseTextOptions = True
        TileItemElement2.Appearance.Hovered.TextOptions.Trimming = DevExpress.Utils.Trimming.EllipsisCharacter
        TileItemElement2.Appearance.Hovered.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        TileItemElement2.Appearance.Normal.Font = New System.Drawing.Font("Segoe UI", 5.25!)
        TileItemElement2.Appearance.Normal.Options.UseFont = True
        TileItemElement2.Appearance.Normal.Options.UseTextOptions = True
        TileItemElement2.Appearance.Normal.TextOptions.Trimming = DevExpress.Utils.Trimming.EllipsisCharacter
        TileItemElement2.Appearance.Normal.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        TileItemElement2.Appearance.Selected.Font = New System.Drawing.Font("Segoe UI", 5.25!)
        TileItemElement2.Appearance.Selected.Options.UseFont = True
        TileItemElement2.Appearance.Selected.Options.UseTextOptions = True
        TileItemElement2.Appearance.Selected.TextOptions.Trimming = DevExpress.Utils.Trimming.EllipsisCharacter
        TileItemElement2.Appearance.Selected.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        TileItemElement2.ImageOptions.ImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.Manual
        TileItemElement2.ImageOptions.ImageLocation = New System.Drawing.Point(-5, -4)
        TileItemElement2.MaxWidth = 0
        TileItemElement2.Text = "Vehicle"
        TileItemElement2.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileItemElement2.TextLocation = New System.Drawing.Point(-3, 3)
        Me.TileItem2.Elements.Add(TileItemElement2)
        Me.TileItem2.Id = 0
        Me.TileItem2.ItemSize = DevExpress.XtraEditors.TileItemSize.Wide
        Me.TileItem2.Name = "TileItem2"
        '
        'TileGroup2
        '
        Me.TileGroup2.Name = "TileGroup2"
        '
        'navSelectVehicle
        '
        Me.navSelectVehicle.Controls.Add(Me.NavigationPage1)
        Me.navSelectVehicle.Controls.Add(Me.NavigationPage2)
        Me.navSelectVehicle.Controls.Add(Me.NavigationPage3)
        Me.navSelectVehicle.Dock = System.Windows.Forms.DockStyle.Fill
        Me.navSelectVehicle.ItemOrientation = System.Windows.Forms.Orientation.Vertical
        Me.navSelectVehicle.Location = New System.Drawing.Point(5, 0)
        Me.navSelectVehicle.Name = "navSelectVehicle"
        Me.navSelectVehicle.PageProperties.AllowHtmlDraw = False
        Me.navSelectVehicle.PageProperties.ShowCollapseButton = False
        Me.navSelectVehicle.PageProperties.ShowExpandButton = False
        Me.navSelectVehicle.Pages.AddRange(New DevExpress.XtraBars.Navigation.NavigationPageBase() {Me.NavigationPage1, Me.NavigationPage2, Me.NavigationPage3})
        Me.navSelectVehicle.RegularSize = New System.Drawing.Size(648, 871)
        Me.navSelectVehicle.SelectedPage = Me.NavigationPage2
        Me.navSelectVehicle.Size = New System.Drawing.Size(648, 871)
        Me.navSelectVehicle.TabIndex = 50
        '
        'NavigationPage1
        '
        Me.NavigationPage1.Caption = "Vehicle"
        Me.NavigationPage1.Controls.Add(Me.DmsCheckBox3)
        Me.NavigationPage1.Controls.Add(Me.txtStockNo)
        Me.NavigationPage1.Controls.Add(Me.DmsLabel3)
        Me.NavigationPage1.Controls.Add(Me.btnSearchStock)
        Me.NavigationPage1.Controls.Add(Me.DmsCheckBox2)
        Me.NavigationPage1.Controls.Add(Me.DmsReport1)
        Me.NavigationPage1.Controls.Add(Me.DmsTextBox5)
        Me.NavigationPage1.Controls.Add(Me.DmsLabel5)
        Me.NavigationPage1.Controls.Add(Me.DmsTextBox27)
        Me.NavigationPage1.Controls.Add(Me.DmsTextBox28)
        Me.NavigationPage1.Controls.Add(Me.DmsLabel8)
        Me.NavigationPage1.Controls.Add(Me.DmsTextBox29)
        Me.NavigationPage1.Controls.Add(Me.DmsLabel9)
        Me.NavigationPage1.Controls.Add(Me.DmsLabel10)
        Me.NavigationPage1.Controls.Add(Me.btnReset)
        Me.NavigationPage1.Controls.Add(Me.DmsLabel11)
        Me.NavigationPage1.Controls.Add(Me.DmsLabel12)
        Me.NavigationPage1.Controls.Add(Me.DmsTextBox32)
        Me.NavigationPage1.Controls.Add(Me.DmsCheckBox1)
        Me.NavigationPage1.Controls.Add(Me.DmsLabel14)
        Me.NavigationPage1.Controls.Add(Me.DmsTextBox34)
        Me.NavigationPage1.Controls.Add(Me.DmsTextBox35)
        Me.NavigationPage1.Controls.Add(Me.DmsLabel16)
        Me.NavigationPage1.Controls.Add(Me.DmsTextBox36)
        Me.NavigationPage1.Name = "NavigationPage1"
        Me.NavigationPage1.Size = New System.Drawing.Size(592, 807)
        '
        'DmsCheckBox3
        '
        Me.DmsCheckBox3.Amc = 5
        Me.DmsCheckBox3.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.DmsCheckBox3.DmsDataControl = Nothing
        Me.DmsCheckBox3.enabled = True
        Me.DmsCheckBox3.FlatStyle = Nothing
        Me.DmsCheckBox3.Location = New System.Drawing.Point(250, 206)
        Me.DmsCheckBox3.Name = "DmsCheckBox3"
        Me.DmsCheckBox3.Properties.Appearance.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox3.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox3.Properties.Caption = "Unsold Only"
        Me.DmsCheckBox3.RecordName = "SearchData"
        Me.DmsCheckBox3.Size = New System.Drawing.Size(104, 19)
        Me.DmsCheckBox3.Svmc = 0
        Me.DmsCheckBox3.TabIndex = 69
        Me.DmsCheckBox3.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DmsCheckBox3.TextImageRelation = Nothing
        Me.DmsCheckBox3.UseVisualStyleBackColor = False
        Me.DmsCheckBox3.Vmc = 1
        '
        'txtStockNo
        '
        Me.txtStockNo.AIPrompt = ""
        Me.txtStockNo.Amc = 7
        Me.txtStockNo.Appearance.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtStockNo.Appearance.Options.UseFont = True
        Me.txtStockNo.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtStockNo.DmsDataControl = Nothing
        Me.txtStockNo.HintText = ""
        Me.txtStockNo.IsModified = False
        Me.txtStockNo.IsSage = False
        Me.txtStockNo.Location = New System.Drawing.Point(125, 19)
        Me.txtStockNo.MultiLine = False
        Me.txtStockNo.MultiLineSeperator = "ü"
        Me.txtStockNo.Name = "txtStockNo"
        Me.txtStockNo.Password = False
        Me.txtStockNo.ReadOnly = False
        Me.txtStockNo.RecordName = "SearchData"
        Me.txtStockNo.SelectionStart = 0
        Me.txtStockNo.Size = New System.Drawing.Size(94, 22)
        Me.txtStockNo.Svmc = 0
        Me.txtStockNo.TabIndex = 34
        Me.txtStockNo.Type = DorleVo.DmsTextBox.DataType.Varchar
        Me.txtStockNo.Vmc = 0
        Me.txtStockNo.WordWrap = False
        '
        'DmsLabel3
        '
        Me.DmsLabel3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel3.ImageAlign = Nothing
        Me.DmsLabel3.Location = New System.Drawing.Point(37, 19)
        Me.DmsLabel3.Name = "DmsLabel3"
        Me.DmsLabel3.Size = New System.Drawing.Size(42, 13)
        Me.DmsLabel3.TabIndex = 40
        Me.DmsLabel3.Text = "Stock No"
        Me.DmsLabel3.TextAlign = Nothing
        '
        'btnSearchStock
        '
        Me.btnSearchStock.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSearchStock.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnSearchStock.Appearance.BorderColor = System.Drawing.Color.SeaGreen
        Me.btnSearchStock.Appearance.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSearchStock.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnSearchStock.Appearance.Options.UseBackColor = True
        Me.btnSearchStock.Appearance.Options.UseBorderColor = True
        Me.btnSearchStock.Appearance.Options.UseFont = True
        Me.btnSearchStock.Appearance.Options.UseForeColor = True
        Me.btnSearchStock.AppearanceHovered.BackColor = System.Drawing.Color.SeaGreen
        Me.btnSearchStock.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.btnSearchStock.AppearanceHovered.Options.UseBackColor = True
        Me.btnSearchStock.AppearanceHovered.Options.UseForeColor = True
        Me.btnSearchStock.DefaultButton = True
        Me.btnSearchStock.DmsDataControl = Nothing
        Me.btnSearchStock.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSearchStock.ImageOptions.SvgImage = CType(resources.GetObject("btnSearchStock.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnSearchStock.Location = New System.Drawing.Point(430, 194)
        Me.btnSearchStock.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnSearchStock.Name = "btnSearchStock"
        Me.btnSearchStock.Size = New System.Drawing.Size(140, 43)
        Me.btnSearchStock.TabIndex = 61
        Me.btnSearchStock.Text = "Search Stock"
        Me.btnSearchStock.UseVisualStyleBackColor = False
        '
        'DmsCheckBox2
        '
        Me.DmsCheckBox2.Amc = 26
        Me.DmsCheckBox2.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.DmsCheckBox2.DmsDataControl = Nothing
        Me.DmsCheckBox2.enabled = True
        Me.DmsCheckBox2.FlatStyle = Nothing
        Me.DmsCheckBox2.Location = New System.Drawing.Point(140, 206)
        Me.DmsCheckBox2.Name = "DmsCheckBox2"
        Me.DmsCheckBox2.Properties.Appearance.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox2.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox2.Properties.Caption = "Group Search"
        Me.DmsCheckBox2.RecordName = "SearchData"
        Me.DmsCheckBox2.Size = New System.Drawing.Size(104, 19)
        Me.DmsCheckBox2.Svmc = 0
        Me.DmsCheckBox2.TabIndex = 58
        Me.DmsCheckBox2.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DmsCheckBox2.TextImageRelation = Nothing
        Me.DmsCheckBox2.UseVisualStyleBackColor = False
        Me.DmsCheckBox2.Vmc = 0
        '
        'DmsReport1
        '
        Me.DmsReport1.AllowColumnMove = False
        Me.DmsReport1.AllowSort = True
        Me.DmsReport1.AllowUpdate = False
        Me.DmsReport1.AllowUpdateOnBlur = False
        Me.DmsReport1.AlternatingRows = True
        Me.DmsReport1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DmsReport1.Appearance.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsReport1.Appearance.Options.UseFont = True
        Me.DmsReport1.AutoFilter = True
        Me.DmsReport1.CaptionHeight = 17
        Me.DmsReport1.CollapseColor = System.Drawing.Color.Black
        Me.DmsReport1.ComboBoxSource = Nothing
        Me.DmsReport1.Cursor = System.Windows.Forms.Cursors.Default
        Me.DmsReport1.DataMember = ""
        Me.DmsReport1.DataSource = Nothing
        Me.DmsReport1.DataView = Nothing
        clsDmsData1.NoEvents = False
        clsDmsData1.OperatingSilent = False
        clsDmsData1.SessionId = Nothing
        Me.DmsReport1.DmsDataControl = clsDmsData1
        Me.DmsReport1.ExpandColor = System.Drawing.Color.Black
        Me.DmsReport1.ExportInProgress = False
        Me.DmsReport1.FetchRowStyles = True
        Me.DmsReport1.FilterBar = False
        Me.DmsReport1.GroupBar = False
        Me.DmsReport1.GroupByCaption = "Drag a column header here to group by that column"
        Me.DmsReport1.GroupSummary = DorleVo.DmsReport.GroupFooterMode.GroupTop
        Me.DmsReport1.Heading = "Report"
        Me.DmsReport1.Location = New System.Drawing.Point(24, 244)
        Me.DmsReport1.LookupDataSource = Nothing
        Me.DmsReport1.MainViewStyle = DorleVo.DmsReport.ViewStyles.GridView
        Me.DmsReport1.MarqueeStyle = Nothing
        Me.DmsReport1.MultiSelect = False
        Me.DmsReport1.Name = "DmsReport1"
        Me.DmsReport1.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.DmsReport1.ScrollTrack = False
        Me.DmsReport1.ShowSelectedCell = True
        Me.DmsReport1.Size = New System.Drawing.Size(546, 547)
        Me.DmsReport1.SourceDataView = Nothing
        Me.DmsReport1.TabIndex = 63
        Me.DmsReport1.ToolTipController = Nothing
        Me.DmsReport1.WrapCellPointer = True
        '
        'DmsTextBox5
        '
        Me.DmsTextBox5.AIPrompt = ""
        Me.DmsTextBox5.Amc = 19
        Me.DmsTextBox5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DmsTextBox5.Appearance.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox5.Appearance.Options.UseFont = True
        Me.DmsTextBox5.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox5.DmsDataControl = Nothing
        Me.DmsTextBox5.HintText = ""
        Me.DmsTextBox5.IsModified = False
        Me.DmsTextBox5.IsSage = False
        Me.DmsTextBox5.Location = New System.Drawing.Point(125, 159)
        Me.DmsTextBox5.MaximumSize = New System.Drawing.Size(281, 22)
        Me.DmsTextBox5.MultiLine = False
        Me.DmsTextBox5.MultiLineSeperator = "ü"
        Me.DmsTextBox5.Name = "DmsTextBox5"
        Me.DmsTextBox5.Password = False
        Me.DmsTextBox5.ReadOnly = False
        Me.DmsTextBox5.RecordName = "SearchData"
        Me.DmsTextBox5.SelectionStart = 0
        Me.DmsTextBox5.Size = New System.Drawing.Size(281, 22)
        Me.DmsTextBox5.Svmc = 0
        Me.DmsTextBox5.TabIndex = 42
        Me.DmsTextBox5.Type = DorleVo.DmsTextBox.DataType.Varchar
        Me.DmsTextBox5.Vmc = 0
        Me.DmsTextBox5.WordWrap = False
        '
        'DmsLabel5
        '
        Me.DmsLabel5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel5.ImageAlign = Nothing
        Me.DmsLabel5.Location = New System.Drawing.Point(37, 48)
        Me.DmsLabel5.Name = "DmsLabel5"
        Me.DmsLabel5.Size = New System.Drawing.Size(35, 13)
        Me.DmsLabel5.TabIndex = 44
        Me.DmsLabel5.Text = "Reg No"
        Me.DmsLabel5.TextAlign = Nothing
        '
        'DmsTextBox27
        '
        Me.DmsTextBox27.AIPrompt = ""
        Me.DmsTextBox27.Amc = 16
        Me.DmsTextBox27.Appearance.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox27.Appearance.Options.UseFont = True
        Me.DmsTextBox27.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox27.DmsDataControl = Nothing
        Me.DmsTextBox27.HintText = ""
        Me.DmsTextBox27.IsModified = False
        Me.DmsTextBox27.IsSage = False
        Me.DmsTextBox27.Location = New System.Drawing.Point(618, 131)
        Me.DmsTextBox27.MultiLine = False
        Me.DmsTextBox27.MultiLineSeperator = "ü"
        Me.DmsTextBox27.Name = "DmsTextBox27"
        Me.DmsTextBox27.Password = False
        Me.DmsTextBox27.ReadOnly = False
        Me.DmsTextBox27.RecordName = "SearchData"
        Me.DmsTextBox27.SelectionStart = 0
        Me.DmsTextBox27.Size = New System.Drawing.Size(96, 22)
        Me.DmsTextBox27.Svmc = 0
        Me.DmsTextBox27.TabIndex = 52
        Me.DmsTextBox27.Type = DorleVo.DmsTextBox.DataType.So_Date
        Me.DmsTextBox27.Vmc = 0
        Me.DmsTextBox27.WordWrap = False
        '
        'DmsTextBox28
        '
        Me.DmsTextBox28.AIPrompt = ""
        Me.DmsTextBox28.Amc = 21
        Me.DmsTextBox28.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DmsTextBox28.Appearance.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox28.Appearance.Options.UseFont = True
        Me.DmsTextBox28.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox28.DmsDataControl = Nothing
        Me.DmsTextBox28.HintText = ""
        Me.DmsTextBox28.IsModified = False
        Me.DmsTextBox28.IsSage = False
        Me.DmsTextBox28.Location = New System.Drawing.Point(125, 131)
        Me.DmsTextBox28.MaximumSize = New System.Drawing.Size(281, 22)
        Me.DmsTextBox28.MultiLine = False
        Me.DmsTextBox28.MultiLineSeperator = "ü"
        Me.DmsTextBox28.Name = "DmsTextBox28"
        Me.DmsTextBox28.Password = False
        Me.DmsTextBox28.ReadOnly = False
        Me.DmsTextBox28.RecordName = "SearchData"
        Me.DmsTextBox28.SelectionStart = 0
        Me.DmsTextBox28.Size = New System.Drawing.Size(281, 22)
        Me.DmsTextBox28.Svmc = 0
        Me.DmsTextBox28.TabIndex = 41
        Me.DmsTextBox28.Type = DorleVo.DmsTextBox.DataType.Varchar
        Me.DmsTextBox28.Vmc = 0
        Me.DmsTextBox28.WordWrap = False
        '
        'DmsLabel8
        '
        Me.DmsLabel8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel8.ImageAlign = Nothing
        Me.DmsLabel8.Location = New System.Drawing.Point(37, 164)
        Me.DmsLabel8.Name = "DmsLabel8"
        Me.DmsLabel8.Size = New System.Drawing.Size(76, 13)
        Me.DmsLabel8.TabIndex = 68
        Me.DmsLabel8.Text = "Customer Name"
        Me.DmsLabel8.TextAlign = Nothing
        '
        'DmsTextBox29
        '
        Me.DmsTextBox29.AIPrompt = ""
        Me.DmsTextBox29.Amc = 8
        Me.DmsTextBox29.Appearance.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox29.Appearance.Options.UseFont = True
        Me.DmsTextBox29.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox29.DmsDataControl = Nothing
        Me.DmsTextBox29.HintText = ""
        Me.DmsTextBox29.IsModified = False
        Me.DmsTextBox29.IsSage = False
        Me.DmsTextBox29.Location = New System.Drawing.Point(125, 47)
        Me.DmsTextBox29.MultiLine = False
        Me.DmsTextBox29.MultiLineSeperator = "ü"
        Me.DmsTextBox29.Name = "DmsTextBox29"
        Me.DmsTextBox29.Password = False
        Me.DmsTextBox29.ReadOnly = False
        Me.DmsTextBox29.RecordName = "SearchData"
        Me.DmsTextBox29.SelectionStart = 0
        Me.DmsTextBox29.Size = New System.Drawing.Size(94, 22)
        Me.DmsTextBox29.Svmc = 0
        Me.DmsTextBox29.TabIndex = 36
        Me.DmsTextBox29.Type = DorleVo.DmsTextBox.DataType.Varchar
        Me.DmsTextBox29.Vmc = 0
        Me.DmsTextBox29.WordWrap = False
        '
        'DmsLabel9
        '
        Me.DmsLabel9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel9.ImageAlign = Nothing
        Me.DmsLabel9.Location = New System.Drawing.Point(600, 135)
        Me.DmsLabel9.Name = "DmsLabel9"
        Me.DmsLabel9.Size = New System.Drawing.Size(10, 13)
        Me.DmsLabel9.TabIndex = 65
        Me.DmsLabel9.Text = "to"
        Me.DmsLabel9.TextAlign = Nothing
        '
        'DmsLabel10
        '
        Me.DmsLabel10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel10.ImageAlign = Nothing
        Me.DmsLabel10.Location = New System.Drawing.Point(37, 135)
        Me.DmsLabel10.Name = "DmsLabel10"
        Me.DmsLabel10.Size = New System.Drawing.Size(70, 13)
        Me.DmsLabel10.TabIndex = 53
        Me.DmsLabel10.Text = "Our Order Ref"
        Me.DmsLabel10.TextAlign = Nothing
        '
        'btnReset
        '
        Me.btnReset.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnReset.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnReset.Appearance.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnReset.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnReset.Appearance.Options.UseBackColor = True
        Me.btnReset.Appearance.Options.UseFont = True
        Me.btnReset.Appearance.Options.UseForeColor = True
        Me.btnReset.DefaultButton = False
        Me.btnReset.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnReset.DmsDataControl = Nothing
        Me.btnReset.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnReset.ImageOptions.SvgImage = CType(resources.GetObject("btnReset.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnReset.Location = New System.Drawing.Point(430, 135)
        Me.btnReset.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnReset.Name = "btnReset"
        Me.btnReset.Size = New System.Drawing.Size(140, 46)
        Me.btnReset.TabIndex = 60
        Me.btnReset.Text = "Reset"
        Me.btnReset.UseVisualStyleBackColor = False
        '
        'DmsLabel11
        '
        Me.DmsLabel11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel11.ImageAlign = Nothing
        Me.DmsLabel11.Location = New System.Drawing.Point(37, 77)
        Me.DmsLabel11.Name = "DmsLabel11"
        Me.DmsLabel11.Size = New System.Drawing.Size(52, 13)
        Me.DmsLabel11.TabIndex = 46
        Me.DmsLabel11.Text = "Chassis No"
        Me.DmsLabel11.TextAlign = Nothing
        '
        'DmsLabel12
        '
        Me.DmsLabel12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel12.ImageAlign = Nothing
        Me.DmsLabel12.Location = New System.Drawing.Point(600, 106)
        Me.DmsLabel12.Name = "DmsLabel12"
        Me.DmsLabel12.Size = New System.Drawing.Size(10, 13)
        Me.DmsLabel12.TabIndex = 62
        Me.DmsLabel12.Text = "to"
        Me.DmsLabel12.TextAlign = Nothing
        '
        'DmsTextBox32
        '
        Me.DmsTextBox32.AIPrompt = ""
        Me.DmsTextBox32.Amc = 12
        Me.DmsTextBox32.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DmsTextBox32.Appearance.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox32.Appearance.Options.UseFont = True
        Me.DmsTextBox32.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox32.DmsDataControl = Nothing
        Me.DmsTextBox32.HintText = ""
        Me.DmsTextBox32.IsModified = False
        Me.DmsTextBox32.IsSage = False
        Me.DmsTextBox32.Location = New System.Drawing.Point(125, 103)
        Me.DmsTextBox32.MaximumSize = New System.Drawing.Size(281, 22)
        Me.DmsTextBox32.MultiLine = False
        Me.DmsTextBox32.MultiLineSeperator = "ü"
        Me.DmsTextBox32.Name = "DmsTextBox32"
        Me.DmsTextBox32.Password = False
        Me.DmsTextBox32.ReadOnly = False
        Me.DmsTextBox32.RecordName = "SearchData"
        Me.DmsTextBox32.SelectionStart = 0
        Me.DmsTextBox32.Size = New System.Drawing.Size(281, 22)
        Me.DmsTextBox32.Svmc = 0
        Me.DmsTextBox32.TabIndex = 39
        Me.DmsTextBox32.Type = DorleVo.DmsTextBox.DataType.Varchar
        Me.DmsTextBox32.Vmc = 0
        Me.DmsTextBox32.WordWrap = False
        '
        'DmsCheckBox1
        '
        Me.DmsCheckBox1.Amc = 20
        Me.DmsCheckBox1.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.DmsCheckBox1.DmsDataControl = Nothing
        Me.DmsCheckBox1.enabled = True
        Me.DmsCheckBox1.FlatStyle = Nothing
        Me.DmsCheckBox1.Location = New System.Drawing.Point(40, 206)
        Me.DmsCheckBox1.Name = "DmsCheckBox1"
        Me.DmsCheckBox1.Properties.Appearance.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox1.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox1.Properties.Caption = "Closed Deals"
        Me.DmsCheckBox1.RecordName = "SearchData"
        Me.DmsCheckBox1.Size = New System.Drawing.Size(104, 19)
        Me.DmsCheckBox1.Svmc = 0
        Me.DmsCheckBox1.TabIndex = 56
        Me.DmsCheckBox1.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DmsCheckBox1.TextImageRelation = Nothing
        Me.DmsCheckBox1.UseVisualStyleBackColor = False
        Me.DmsCheckBox1.Vmc = 0
        '
        'DmsLabel14
        '
        Me.DmsLabel14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel14.ImageAlign = Nothing
        Me.DmsLabel14.Location = New System.Drawing.Point(600, 164)
        Me.DmsLabel14.Name = "DmsLabel14"
        Me.DmsLabel14.Size = New System.Drawing.Size(10, 13)
        Me.DmsLabel14.TabIndex = 67
        Me.DmsLabel14.Text = "to"
        Me.DmsLabel14.TextAlign = Nothing
        '
        'DmsTextBox34
        '
        Me.DmsTextBox34.AIPrompt = ""
        Me.DmsTextBox34.Amc = 14
        Me.DmsTextBox34.Appearance.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox34.Appearance.Options.UseFont = True
        Me.DmsTextBox34.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox34.DmsDataControl = Nothing
        Me.DmsTextBox34.HintText = ""
        Me.DmsTextBox34.IsModified = False
        Me.DmsTextBox34.IsSage = False
        Me.DmsTextBox34.Location = New System.Drawing.Point(618, 103)
        Me.DmsTextBox34.MultiLine = False
        Me.DmsTextBox34.MultiLineSeperator = "ü"
        Me.DmsTextBox34.Name = "DmsTextBox34"
        Me.DmsTextBox34.Password = False
        Me.DmsTextBox34.ReadOnly = False
        Me.DmsTextBox34.RecordName = "SearchData"
        Me.DmsTextBox34.SelectionStart = 0
        Me.DmsTextBox34.Size = New System.Drawing.Size(96, 22)
        Me.DmsTextBox34.Svmc = 0
        Me.DmsTextBox34.TabIndex = 49
        Me.DmsTextBox34.Type = DorleVo.DmsTextBox.DataType.So_Date
        Me.DmsTextBox34.Vmc = 0
        Me.DmsTextBox34.WordWrap = False
        '
        'DmsTextBox35
        '
        Me.DmsTextBox35.AIPrompt = ""
        Me.DmsTextBox35.Amc = 9
        Me.DmsTextBox35.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DmsTextBox35.Appearance.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox35.Appearance.Options.UseFont = True
        Me.DmsTextBox35.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox35.DmsDataControl = Nothing
        Me.DmsTextBox35.HintText = ""
        Me.DmsTextBox35.IsModified = False
        Me.DmsTextBox35.IsSage = False
        Me.DmsTextBox35.Location = New System.Drawing.Point(125, 75)
        Me.DmsTextBox35.MaximumSize = New System.Drawing.Size(281, 22)
        Me.DmsTextBox35.MultiLine = False
        Me.DmsTextBox35.MultiLineSeperator = "ü"
        Me.DmsTextBox35.Name = "DmsTextBox35"
        Me.DmsTextBox35.Password = False
        Me.DmsTextBox35.ReadOnly = False
        Me.DmsTextBox35.RecordName = "SearchData"
        Me.DmsTextBox35.SelectionStart = 0
        Me.DmsTextBox35.Size = New System.Drawing.Size(281, 22)
        Me.DmsTextBox35.Svmc = 0
        Me.DmsTextBox35.TabIndex = 37
        Me.DmsTextBox35.Type = DorleVo.DmsTextBox.DataType.Varchar
        Me.DmsTextBox35.Vmc = 0
        Me.DmsTextBox35.WordWrap = False
        '
        'DmsLabel16
        '
        Me.DmsLabel16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel16.ImageAlign = Nothing
        Me.DmsLabel16.Location = New System.Drawing.Point(37, 106)
        Me.DmsLabel16.Name = "DmsLabel16"
        Me.DmsLabel16.Size = New System.Drawing.Size(64, 13)
        Me.DmsLabel16.TabIndex = 50
        Me.DmsLabel16.Text = "Suppliers Ref"
        Me.DmsLabel16.TextAlign = Nothing
        '
        'DmsTextBox36
        '
        Me.DmsTextBox36.AIPrompt = ""
        Me.DmsTextBox36.Amc = 18
        Me.DmsTextBox36.Appearance.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox36.Appearance.Options.UseFont = True
        Me.DmsTextBox36.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox36.DmsDataControl = Nothing
        Me.DmsTextBox36.HintText = ""
        Me.DmsTextBox36.IsModified = False
        Me.DmsTextBox36.IsSage = False
        Me.DmsTextBox36.Location = New System.Drawing.Point(618, 159)
        Me.DmsTextBox36.MultiLine = False
        Me.DmsTextBox36.MultiLineSeperator = "ü"
        Me.DmsTextBox36.Name = "DmsTextBox36"
        Me.DmsTextBox36.Password = False
        Me.DmsTextBox36.ReadOnly = False
        Me.DmsTextBox36.RecordName = "SearchData"
        Me.DmsTextBox36.SelectionStart = 0
        Me.DmsTextBox36.Size = New System.Drawing.Size(96, 22)
        Me.DmsTextBox36.Svmc = 0
        Me.DmsTextBox36.TabIndex = 55
        Me.DmsTextBox36.Type = DorleVo.DmsTextBox.DataType.So_Date
        Me.DmsTextBox36.Vmc = 0
        Me.DmsTextBox36.WordWrap = False
        '
        'NavigationPage2
        '
        Me.NavigationPage2.Caption = "Posting"
        Me.NavigationPage2.Controls.Add(Me.btnAllocate)
        Me.NavigationPage2.Controls.Add(Me.DmsTextBox3)
        Me.NavigationPage2.Controls.Add(Me.DmsLabel2)
        Me.NavigationPage2.Controls.Add(Me.lblClosedDeal)
        Me.NavigationPage2.Controls.Add(Me.btnLookup)
        Me.NavigationPage2.Controls.Add(Me.txtPaymentDueDate)
        Me.NavigationPage2.Controls.Add(Me.lblPaymentDueDate)
        Me.NavigationPage2.Controls.Add(Me.lblInvoiceNote)
        Me.NavigationPage2.Controls.Add(Me.DmsTextBox6)
        Me.NavigationPage2.Controls.Add(Me.Label8)
        Me.NavigationPage2.Controls.Add(Me.DmsLookup1)
        Me.NavigationPage2.Controls.Add(Me.Label7)
        Me.NavigationPage2.Controls.Add(Me.txtVat)
        Me.NavigationPage2.Controls.Add(Me.Label6)
        Me.NavigationPage2.Controls.Add(Me.DmsTextBox4)
        Me.NavigationPage2.Controls.Add(Me.Label5)
        Me.NavigationPage2.Controls.Add(Me.txtDate)
        Me.NavigationPage2.Controls.Add(Me.Label4)
        Me.NavigationPage2.Controls.Add(Me.DmsTextBox2)
        Me.NavigationPage2.Controls.Add(Me.Label3)
        Me.NavigationPage2.Controls.Add(Me.txtInvNo)
        Me.NavigationPage2.Controls.Add(Me.Label2)
        Me.NavigationPage2.Controls.Add(Me.DmsAccountList1)
        Me.NavigationPage2.Controls.Add(Me.Label1)
        Me.NavigationPage2.Name = "NavigationPage2"
        Me.NavigationPage2.Size = New System.Drawing.Size(607, 826)
        '
        'btnAllocate
        '
        Me.btnAllocate.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnAllocate.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnAllocate.Appearance.Options.UseBackColor = True
        Me.btnAllocate.Appearance.Options.UseForeColor = True
        Me.btnAllocate.DefaultButton = False
        Me.btnAllocate.DmsDataControl = Nothing
        Me.btnAllocate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAllocate.ImageOptions.SvgImage = CType(resources.GetObject("btnAllocate.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnAllocate.Location = New System.Drawing.Point(367, 303)
        Me.btnAllocate.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnAllocate.Name = "btnAllocate"
        Me.btnAllocate.Size = New System.Drawing.Size(184, 77)
        Me.btnAllocate.TabIndex = 73
        Me.btnAllocate.Text = "Allocate"
        Me.btnAllocate.UseVisualStyleBackColor = False
        '
        'DmsTextBox3
        '
        Me.DmsTextBox3.AIPrompt = ""
        Me.DmsTextBox3.Amc = 1
        Me.DmsTextBox3.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox3.Appearance.Options.UseFont = True
        Me.DmsTextBox3.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox3.DmsDataControl = Nothing
        Me.DmsTextBox3.Enabled = False
        Me.DmsTextBox3.HintText = ""
        Me.DmsTextBox3.IsModified = False
        Me.DmsTextBox3.IsSage = False
        Me.DmsTextBox3.Location = New System.Drawing.Point(142, -25)
        Me.DmsTextBox3.MultiLine = False
        Me.DmsTextBox3.MultiLineSeperator = "ü"
        Me.DmsTextBox3.Name = "DmsTextBox3"
        Me.DmsTextBox3.Password = False
        Me.DmsTextBox3.ReadOnly = False
        Me.DmsTextBox3.RecordName = "StocckNo"
        Me.DmsTextBox3.SelectionStart = 0
        Me.DmsTextBox3.Size = New System.Drawing.Size(136, 25)
        Me.DmsTextBox3.Svmc = 0
        Me.DmsTextBox3.TabIndex = 72
        Me.DmsTextBox3.Type = DorleVo.DmsTextBox.DataType.Varchar
        Me.DmsTextBox3.Vmc = 0
        Me.DmsTextBox3.WordWrap = False
        '
        'DmsLabel2
        '
        Me.DmsLabel2.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLabel2.Appearance.Options.UseFont = True
        Me.DmsLabel2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel2.ImageAlign = Nothing
        Me.DmsLabel2.Location = New System.Drawing.Point(38, -25)
        Me.DmsLabel2.Name = "DmsLabel2"
        Me.DmsLabel2.Size = New System.Drawing.Size(48, 15)
        Me.DmsLabel2.TabIndex = 71
        Me.DmsLabel2.Text = "Stock No"
        Me.DmsLabel2.TextAlign = Nothing
        '
        'lblClosedDeal
        '
        Me.lblClosedDeal.Appearance.ForeColor = System.Drawing.Color.Red
        Me.lblClosedDeal.Appearance.Options.UseForeColor = True
        Me.lblClosedDeal.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblClosedDeal.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblClosedDeal.ImageAlign = Nothing
        Me.lblClosedDeal.Location = New System.Drawing.Point(211, 197)
        Me.lblClosedDeal.Name = "lblClosedDeal"
        Me.lblClosedDeal.Size = New System.Drawing.Size(340, 13)
        Me.lblClosedDeal.TabIndex = 70
        Me.lblClosedDeal.Text = "Closed Deal - Vehicle will be re-opened and re-closed as at invoice date"
        Me.lblClosedDeal.TextAlign = Nothing
        Me.lblClosedDeal.Visible = False
        '
        'btnLookup
        '
        Me.btnLookup.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnLookup.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLookup.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnLookup.Appearance.Options.UseBackColor = True
        Me.btnLookup.Appearance.Options.UseFont = True
        Me.btnLookup.Appearance.Options.UseForeColor = True
        Me.btnLookup.DefaultButton = False
        Me.btnLookup.DmsDataControl = Nothing
        Me.btnLookup.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnLookup.Location = New System.Drawing.Point(259, 48)
        Me.btnLookup.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnLookup.Name = "btnLookup"
        Me.btnLookup.Size = New System.Drawing.Size(64, 24)
        Me.btnLookup.TabIndex = 69
        Me.btnLookup.Text = "Lookup"
        Me.btnLookup.UseVisualStyleBackColor = False
        '
        'txtPaymentDueDate
        '
        Me.txtPaymentDueDate.AIPrompt = ""
        Me.txtPaymentDueDate.Amc = 15
        Me.txtPaymentDueDate.Appearance.Font = New System.Drawing.Font("Segoe UI", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPaymentDueDate.Appearance.Options.UseFont = True
        Me.txtPaymentDueDate.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtPaymentDueDate.DmsDataControl = Nothing
        Me.txtPaymentDueDate.HintText = ""
        Me.txtPaymentDueDate.IsModified = False
        Me.txtPaymentDueDate.IsSage = False
        Me.txtPaymentDueDate.Location = New System.Drawing.Point(382, 116)
        Me.txtPaymentDueDate.MultiLine = False
        Me.txtPaymentDueDate.MultiLineSeperator = "ü"
        Me.txtPaymentDueDate.Name = "txtPaymentDueDate"
        Me.txtPaymentDueDate.Password = False
        Me.txtPaymentDueDate.ReadOnly = False
        Me.txtPaymentDueDate.RecordName = "Data"
        Me.txtPaymentDueDate.SelectionStart = 0
        Me.txtPaymentDueDate.Size = New System.Drawing.Size(112, 26)
        Me.txtPaymentDueDate.Svmc = 0
        Me.txtPaymentDueDate.TabIndex = 68
        Me.txtPaymentDueDate.Type = DorleVo.DmsTextBox.DataType.Date_Time
        Me.txtPaymentDueDate.Visible = False
        Me.txtPaymentDueDate.Vmc = 0
        Me.txtPaymentDueDate.WordWrap = False
        '
        'lblPaymentDueDate
        '
        Me.lblPaymentDueDate.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPaymentDueDate.Appearance.Options.UseFont = True
        Me.lblPaymentDueDate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblPaymentDueDate.ImageAlign = Nothing
        Me.lblPaymentDueDate.Location = New System.Drawing.Point(265, 116)
        Me.lblPaymentDueDate.Name = "lblPaymentDueDate"
        Me.lblPaymentDueDate.Size = New System.Drawing.Size(98, 15)
        Me.lblPaymentDueDate.TabIndex = 67
        Me.lblPaymentDueDate.Text = "Payment Due Date"
        Me.lblPaymentDueDate.TextAlign = Nothing
        Me.lblPaymentDueDate.Visible = False
        '
        'lblInvoiceNote
        '
        Me.lblInvoiceNote.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInvoiceNote.Appearance.Options.UseFont = True
        Me.lblInvoiceNote.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblInvoiceNote.ImageAlign = Nothing
        Me.lblInvoiceNote.Location = New System.Drawing.Point(211, 150)
        Me.lblInvoiceNote.Name = "lblInvoiceNote"
        Me.lblInvoiceNote.Size = New System.Drawing.Size(93, 15)
        Me.lblInvoiceNote.TabIndex = 66
        Me.lblInvoiceNote.Text = "(excluding V.A.T.)"
        Me.lblInvoiceNote.TextAlign = Nothing
        '
        'DmsTextBox6
        '
        Me.DmsTextBox6.AIPrompt = ""
        Me.DmsTextBox6.Amc = 9
        Me.DmsTextBox6.Appearance.Font = New System.Drawing.Font("Segoe UI", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox6.Appearance.Options.UseFont = True
        Me.DmsTextBox6.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox6.DmsDataControl = Nothing
        Me.DmsTextBox6.HintText = ""
        Me.DmsTextBox6.IsModified = False
        Me.DmsTextBox6.IsSage = False
        Me.DmsTextBox6.Location = New System.Drawing.Point(107, 263)
        Me.DmsTextBox6.MultiLine = False
        Me.DmsTextBox6.MultiLineSeperator = "ü"
        Me.DmsTextBox6.Name = "DmsTextBox6"
        Me.DmsTextBox6.Password = False
        Me.DmsTextBox6.ReadOnly = False
        Me.DmsTextBox6.RecordName = "Data"
        Me.DmsTextBox6.SelectionStart = 0
        Me.DmsTextBox6.Size = New System.Drawing.Size(248, 25)
        Me.DmsTextBox6.Svmc = 0
        Me.DmsTextBox6.TabIndex = 65
        Me.DmsTextBox6.Type = DorleVo.DmsTextBox.DataType.Varchar
        Me.DmsTextBox6.Vmc = 0
        Me.DmsTextBox6.WordWrap = False
        '
        'Label8
        '
        Me.Label8.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Appearance.Options.UseFont = True
        Me.Label8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label8.ImageAlign = Nothing
        Me.Label8.Location = New System.Drawing.Point(3, 263)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(26, 15)
        Me.Label8.TabIndex = 64
        Me.Label8.Text = "Note"
        Me.Label8.TextAlign = Nothing
        '
        'DmsLookup1
        '
        Me.DmsLookup1.AllowCreate = False
        Me.DmsLookup1.Amc = 8
        Me.DmsLookup1.Appearance.Font = New System.Drawing.Font("Segoe UI", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup1.Appearance.Options.UseFont = True
        Me.DmsLookup1.DefaultValue = "0"
        Me.DmsLookup1.Description = New String() {"No", "Yes"}
        Me.DmsLookup1.DmsDataControl = Nothing
        Me.DmsLookup1.DmsRecordName = "Data"
        Me.DmsLookup1.IsCompany = False
        Me.DmsLookup1.Location = New System.Drawing.Point(107, 218)
        Me.DmsLookup1.LookupAmc = "0"
        Me.DmsLookup1.LookupData = ""
        Me.DmsLookup1.LookupFileName = "PROFILE.TABLES"
        Me.DmsLookup1.LookupItemName = Nothing
        Me.DmsLookup1.Name = "DmsLookup1"
        Me.DmsLookup1.Size = New System.Drawing.Size(80, 39)
        Me.DmsLookup1.Svmc = 0
        Me.DmsLookup1.TabIndex = 63
        Me.DmsLookup1.Value = New String() {"0", "1"}
        Me.DmsLookup1.Vmc = 0
        '
        'Label7
        '
        Me.Label7.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Appearance.Options.UseFont = True
        Me.Label7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label7.ImageAlign = Nothing
        Me.Label7.Location = New System.Drawing.Point(3, 218)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(81, 15)
        Me.Label7.TabIndex = 62
        Me.Label7.Text = "Hold Payment?"
        Me.Label7.TextAlign = Nothing
        '
        'txtVat
        '
        Me.txtVat.AIPrompt = ""
        Me.txtVat.Amc = 7
        Me.txtVat.Appearance.Font = New System.Drawing.Font("Segoe UI", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVat.Appearance.Options.UseFont = True
        Me.txtVat.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtVat.DmsDataControl = Nothing
        Me.txtVat.Enabled = False
        Me.txtVat.HintText = ""
        Me.txtVat.IsModified = False
        Me.txtVat.IsSage = False
        Me.txtVat.Location = New System.Drawing.Point(107, 184)
        Me.txtVat.MultiLine = False
        Me.txtVat.MultiLineSeperator = "ü"
        Me.txtVat.Name = "txtVat"
        Me.txtVat.Password = False
        Me.txtVat.ReadOnly = False
        Me.txtVat.RecordName = "Data"
        Me.txtVat.SelectionStart = 0
        Me.txtVat.Size = New System.Drawing.Size(88, 26)
        Me.txtVat.Svmc = 0
        Me.txtVat.TabIndex = 61
        Me.txtVat.Type = DorleVo.DmsTextBox.DataType.Currency
        Me.txtVat.Vmc = 0
        Me.txtVat.WordWrap = False
        '
        'Label6
        '
        Me.Label6.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Appearance.Options.UseFont = True
        Me.Label6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label6.ImageAlign = Nothing
        Me.Label6.Location = New System.Drawing.Point(3, 184)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(22, 15)
        Me.Label6.TabIndex = 60
        Me.Label6.Text = "VAT"
        Me.Label6.TextAlign = Nothing
        '
        'DmsTextBox4
        '
        Me.DmsTextBox4.AIPrompt = ""
        Me.DmsTextBox4.Amc = 6
        Me.DmsTextBox4.Appearance.Font = New System.Drawing.Font("Segoe UI", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox4.Appearance.Options.UseFont = True
        Me.DmsTextBox4.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox4.DmsDataControl = Nothing
        Me.DmsTextBox4.HintText = ""
        Me.DmsTextBox4.IsModified = False
        Me.DmsTextBox4.IsSage = False
        Me.DmsTextBox4.Location = New System.Drawing.Point(107, 150)
        Me.DmsTextBox4.MultiLine = False
        Me.DmsTextBox4.MultiLineSeperator = "ü"
        Me.DmsTextBox4.Name = "DmsTextBox4"
        Me.DmsTextBox4.Password = False
        Me.DmsTextBox4.ReadOnly = False
        Me.DmsTextBox4.RecordName = "Data"
        Me.DmsTextBox4.SelectionStart = 0
        Me.DmsTextBox4.Size = New System.Drawing.Size(88, 26)
        Me.DmsTextBox4.Svmc = 0
        Me.DmsTextBox4.TabIndex = 59
        Me.DmsTextBox4.Type = DorleVo.DmsTextBox.DataType.Currency
        Me.DmsTextBox4.Vmc = 0
        Me.DmsTextBox4.WordWrap = False
        '
        'Label5
        '
        Me.Label5.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Appearance.Options.UseFont = True
        Me.Label5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label5.ImageAlign = Nothing
        Me.Label5.Location = New System.Drawing.Point(3, 150)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(48, 15)
        Me.Label5.TabIndex = 58
        Me.Label5.Text = "Inv Value"
        Me.Label5.TextAlign = Nothing
        '
        'txtDate
        '
        Me.txtDate.AIPrompt = ""
        Me.txtDate.Amc = 5
        Me.txtDate.Appearance.Font = New System.Drawing.Font("Segoe UI", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDate.Appearance.Options.UseFont = True
        Me.txtDate.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtDate.DmsDataControl = Nothing
        Me.txtDate.HintText = ""
        Me.txtDate.IsModified = False
        Me.txtDate.IsSage = False
        Me.txtDate.Location = New System.Drawing.Point(107, 116)
        Me.txtDate.MultiLine = False
        Me.txtDate.MultiLineSeperator = "ü"
        Me.txtDate.Name = "txtDate"
        Me.txtDate.Password = False
        Me.txtDate.ReadOnly = False
        Me.txtDate.RecordName = "Data"
        Me.txtDate.SelectionStart = 0
        Me.txtDate.Size = New System.Drawing.Size(112, 26)
        Me.txtDate.Svmc = 0
        Me.txtDate.TabIndex = 57
        Me.txtDate.Type = DorleVo.DmsTextBox.DataType.Date_Time
        Me.txtDate.Vmc = 0
        Me.txtDate.WordWrap = False
        '
        'Label4
        '
        Me.Label4.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Appearance.Options.UseFont = True
        Me.Label4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label4.ImageAlign = Nothing
        Me.Label4.Location = New System.Drawing.Point(3, 116)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(24, 15)
        Me.Label4.TabIndex = 56
        Me.Label4.Text = "Date"
        Me.Label4.TextAlign = Nothing
        '
        'DmsTextBox2
        '
        Me.DmsTextBox2.AIPrompt = ""
        Me.DmsTextBox2.Amc = 4
        Me.DmsTextBox2.Appearance.Font = New System.Drawing.Font("Segoe UI", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox2.Appearance.Options.UseFont = True
        Me.DmsTextBox2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox2.DmsDataControl = Nothing
        Me.DmsTextBox2.HintText = ""
        Me.DmsTextBox2.IsModified = False
        Me.DmsTextBox2.IsSage = False
        Me.DmsTextBox2.Location = New System.Drawing.Point(107, 82)
        Me.DmsTextBox2.MultiLine = False
        Me.DmsTextBox2.MultiLineSeperator = "ü"
        Me.DmsTextBox2.Name = "DmsTextBox2"
        Me.DmsTextBox2.Password = False
        Me.DmsTextBox2.ReadOnly = False
        Me.DmsTextBox2.RecordName = "Data"
        Me.DmsTextBox2.SelectionStart = 0
        Me.DmsTextBox2.Size = New System.Drawing.Size(136, 25)
        Me.DmsTextBox2.Svmc = 0
        Me.DmsTextBox2.TabIndex = 55
        Me.DmsTextBox2.Type = DorleVo.DmsTextBox.DataType.Varchar
        Me.DmsTextBox2.Vmc = 0
        Me.DmsTextBox2.WordWrap = False
        '
        'Label3
        '
        Me.Label3.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Appearance.Options.UseFont = True
        Me.Label3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label3.ImageAlign = Nothing
        Me.Label3.Location = New System.Drawing.Point(3, 82)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(91, 15)
        Me.Label3.TabIndex = 54
        Me.Label3.Text = "Delivery Note Ref"
        Me.Label3.TextAlign = Nothing
        '
        'txtInvNo
        '
        Me.txtInvNo.AIPrompt = ""
        Me.txtInvNo.Amc = 3
        Me.txtInvNo.Appearance.Font = New System.Drawing.Font("Segoe UI", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtInvNo.Appearance.Options.UseFont = True
        Me.txtInvNo.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtInvNo.DmsDataControl = Nothing
        Me.txtInvNo.HintText = ""
        Me.txtInvNo.IsModified = False
        Me.txtInvNo.IsSage = False
        Me.txtInvNo.Location = New System.Drawing.Point(107, 48)
        Me.txtInvNo.MultiLine = False
        Me.txtInvNo.MultiLineSeperator = "ü"
        Me.txtInvNo.Name = "txtInvNo"
        Me.txtInvNo.Password = False
        Me.txtInvNo.ReadOnly = False
        Me.txtInvNo.RecordName = "Data"
        Me.txtInvNo.SelectionStart = 0
        Me.txtInvNo.Size = New System.Drawing.Size(136, 25)
        Me.txtInvNo.Svmc = 0
        Me.txtInvNo.TabIndex = 53
        Me.txtInvNo.Type = DorleVo.DmsTextBox.DataType.Varchar
        Me.txtInvNo.Vmc = 0
        Me.txtInvNo.WordWrap = False
        '
        'Label2
        '
        Me.Label2.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Appearance.Options.UseFont = True
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label2.ImageAlign = Nothing
        Me.Label2.Location = New System.Drawing.Point(3, 48)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(57, 15)
        Me.Label2.TabIndex = 52
        Me.Label2.Text = "Invoice No"
        Me.Label2.TextAlign = Nothing
        '
        'DmsAccountList1
        '
        Me.DmsAccountList1.AllCompanies = False
        Me.DmsAccountList1.Amc = 2
        Me.DmsAccountList1.DepartmentUsage = "ALL"
        Me.DmsAccountList1.DmsDataControl = Nothing
        Me.DmsAccountList1.Font = New System.Drawing.Font("Segoe UI", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsAccountList1.Location = New System.Drawing.Point(107, 14)
        Me.DmsAccountList1.MinimumSize = New System.Drawing.Size(228, 0)
        Me.DmsAccountList1.Name = "DmsAccountList1"
        Me.DmsAccountList1.RecordName = "Data"
        Me.DmsAccountList1.Size = New System.Drawing.Size(312, 25)
        Me.DmsAccountList1.Svmc = 0
        Me.DmsAccountList1.TabIndex = 51
        Me.DmsAccountList1.Type = DorleVo.DmsAccountList.AccountType.SuppliersCode
        Me.DmsAccountList1.Vmc = 0
        '
        'Label1
        '
        Me.Label1.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Appearance.Options.UseFont = True
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.ImageAlign = Nothing
        Me.Label1.Location = New System.Drawing.Point(3, 14)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(43, 15)
        Me.Label1.TabIndex = 50
        Me.Label1.Text = "Supplier"
        Me.Label1.TextAlign = Nothing
        '
        'NavigationPage3
        '
        Me.NavigationPage3.Caption = "Allocate"
        Me.NavigationPage3.Controls.Add(Me.DmsTextBox30)
        Me.NavigationPage3.Controls.Add(Me.DmsLabel4)
        Me.NavigationPage3.Controls.Add(Me.btnCancel)
        Me.NavigationPage3.Controls.Add(Me.btnPost)
        Me.NavigationPage3.Controls.Add(Me.XtraTabControl1)
        Me.NavigationPage3.Name = "NavigationPage3"
        Me.NavigationPage3.Size = New System.Drawing.Size(593, 807)
        '
        'DmsTextBox30
        '
        Me.DmsTextBox30.AIPrompt = ""
        Me.DmsTextBox30.Amc = 1
        Me.DmsTextBox30.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox30.DmsDataControl = Nothing
        Me.DmsTextBox30.Enabled = False
        Me.DmsTextBox30.HintText = ""
        Me.DmsTextBox30.IsModified = False
        Me.DmsTextBox30.IsSage = False
        Me.DmsTextBox30.Location = New System.Drawing.Point(107, 421)
        Me.DmsTextBox30.MultiLine = False
        Me.DmsTextBox30.MultiLineSeperator = "ü"
        Me.DmsTextBox30.Name = "DmsTextBox30"
        Me.DmsTextBox30.Password = False
        Me.DmsTextBox30.ReadOnly = False
        Me.DmsTextBox30.RecordName = "ToAllocate"
        Me.DmsTextBox30.SelectionStart = 0
        Me.DmsTextBox30.Size = New System.Drawing.Size(138, 26)
        Me.DmsTextBox30.Svmc = 0
        Me.DmsTextBox30.TabIndex = 80
        Me.DmsTextBox30.Type = DorleVo.DmsTextBox.DataType.Currency
        Me.DmsTextBox30.Vmc = 0
        Me.DmsTextBox30.WordWrap = False
        '
        'DmsLabel4
        '
        Me.DmsLabel4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel4.ImageAlign = Nothing
        Me.DmsLabel4.Location = New System.Drawing.Point(17, 421)
        Me.DmsLabel4.Name = "DmsLabel4"
        Me.DmsLabel4.Size = New System.Drawing.Size(53, 13)
        Me.DmsLabel4.TabIndex = 79
        Me.DmsLabel4.Text = "To Allocate"
        Me.DmsLabel4.TextAlign = Nothing
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnCancel.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancel.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnCancel.Appearance.Options.UseBackColor = True
        Me.btnCancel.Appearance.Options.UseFont = True
        Me.btnCancel.Appearance.Options.UseForeColor = True
        Me.btnCancel.DefaultButton = False
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.DmsDataControl = Nothing
        Me.btnCancel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCancel.ImageOptions.SvgImage = CType(resources.GetObject("btnCancel.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnCancel.Location = New System.Drawing.Point(388, 740)
        Me.btnCancel.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(92, 48)
        Me.btnCancel.TabIndex = 78
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'btnPost
        '
        Me.btnPost.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPost.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnPost.Appearance.BorderColor = System.Drawing.Color.SeaGreen
        Me.btnPost.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPost.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnPost.Appearance.Options.UseBackColor = True
        Me.btnPost.Appearance.Options.UseBorderColor = True
        Me.btnPost.Appearance.Options.UseFont = True
        Me.btnPost.Appearance.Options.UseForeColor = True
        Me.btnPost.AppearanceHovered.BackColor = System.Drawing.Color.SeaGreen
        Me.btnPost.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.btnPost.AppearanceHovered.Options.UseBackColor = True
        Me.btnPost.AppearanceHovered.Options.UseForeColor = True
        Me.btnPost.DefaultButton = True
        Me.btnPost.DmsDataControl = Nothing
        Me.btnPost.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPost.ImageOptions.SvgImage = CType(resources.GetObject("btnPost.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnPost.Location = New System.Drawing.Point(486, 740)
        Me.btnPost.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnPost.Name = "btnPost"
        Me.btnPost.Size = New System.Drawing.Size(90, 48)
        Me.btnPost.TabIndex = 77
        Me.btnPost.Text = "Post"
        Me.btnPost.UseVisualStyleBackColor = False
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XtraTabControl1.Appearance.Options.UseFont = True
        Me.XtraTabControl1.Appearance.Options.UseTextOptions = True
        Me.XtraTabControl1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.XtraTabControl1.AppearancePage.Header.BackColor = System.Drawing.Color.RoyalBlue
        Me.XtraTabControl1.AppearancePage.Header.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.XtraTabControl1.AppearancePage.Header.BorderColor = System.Drawing.Color.Red
        Me.XtraTabControl1.AppearancePage.Header.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XtraTabControl1.AppearancePage.Header.Options.UseBackColor = True
        Me.XtraTabControl1.AppearancePage.Header.Options.UseBorderColor = True
        Me.XtraTabControl1.AppearancePage.Header.Options.UseFont = True
        Me.XtraTabControl1.AppearancePage.HeaderActive.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.XtraTabControl1.AppearancePage.HeaderActive.Options.UseBackColor = True
        Me.XtraTabControl1.HeaderAutoFill = DevExpress.Utils.DefaultBoolean.[True]
        Me.XtraTabControl1.HeaderLocation = DevExpress.XtraTab.TabHeaderLocation.Top
        Me.XtraTabControl1.HeaderOrientation = DevExpress.XtraTab.TabOrientation.Horizontal
        Me.XtraTabControl1.Location = New System.Drawing.Point(3, 3)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.ShowTabHeader = DevExpress.Utils.DefaultBoolean.[True]
        Me.XtraTabControl1.Size = New System.Drawing.Size(586, 387)
        Me.XtraTabControl1.TabIndex = 76
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2, Me.XtraTabPage3, Me.XtraTabPage4, Me.XtraTabPage5, Me.XtraTabPage6, Me.XtraTabPage7, Me.XtraTabPage8, Me.XtraTabPage9})
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.Label34)
        Me.XtraTabPage1.Controls.Add(Me.txtNargin)
        Me.XtraTabPage1.Controls.Add(Me.lblMargin)
        Me.XtraTabPage1.Controls.Add(Me.btnAutoAllocateVehicle)
        Me.XtraTabPage1.Controls.Add(Me.rptVehicle)
        Me.XtraTabPage1.Controls.Add(Me.DmsTextBox1)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(478, 381)
        Me.XtraTabPage1.Text = "Vehicle"
        '
        'Label34
        '
        Me.Label34.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label34.ImageAlign = Nothing
        Me.Label34.Location = New System.Drawing.Point(15, 199)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(82, 13)
        Me.Label34.TabIndex = 47
        Me.Label34.Text = "Chassis/Serial No"
        Me.Label34.TextAlign = Nothing
        '
        'txtNargin
        '
        Me.txtNargin.AllowCreate = False
        Me.txtNargin.Amc = 93
        Me.txtNargin.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNargin.Appearance.Options.UseFont = True
        Me.txtNargin.DefaultValue = Nothing
        Me.txtNargin.Description = New String() {"Qualifying", "Margin"}
        Me.txtNargin.DmsDataControl = Nothing
        Me.txtNargin.DmsRecordName = "Vehicle"
        Me.txtNargin.Enabled = False
        Me.txtNargin.IsCompany = False
        Me.txtNargin.Location = New System.Drawing.Point(127, 248)
        Me.txtNargin.LookupAmc = "0"
        Me.txtNargin.LookupData = ""
        Me.txtNargin.LookupFileName = "PROFILE.TABLES"
        Me.txtNargin.LookupItemName = Nothing
        Me.txtNargin.Name = "txtNargin"
        Me.txtNargin.Size = New System.Drawing.Size(192, 35)
        Me.txtNargin.Svmc = 0
        Me.txtNargin.TabIndex = 45
        Me.txtNargin.Value = New String() {"0", "1"}
        Me.txtNargin.Vmc = 0
        '
        'lblMargin
        '
        Me.lblMargin.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblMargin.ImageAlign = Nothing
        Me.lblMargin.Location = New System.Drawing.Point(15, 256)
        Me.lblMargin.Name = "lblMargin"
        Me.lblMargin.Size = New System.Drawing.Size(60, 13)
        Me.lblMargin.TabIndex = 44
        Me.lblMargin.Text = "Vehicle Type"
        Me.lblMargin.TextAlign = Nothing
        '
        'btnAutoAllocateVehicle
        '
        Me.btnAutoAllocateVehicle.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnAutoAllocateVehicle.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAutoAllocateVehicle.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnAutoAllocateVehicle.Appearance.Options.UseBackColor = True
        Me.btnAutoAllocateVehicle.Appearance.Options.UseFont = True
        Me.btnAutoAllocateVehicle.Appearance.Options.UseForeColor = True
        Me.btnAutoAllocateVehicle.DefaultButton = False
        Me.btnAutoAllocateVehicle.DmsDataControl = Nothing
        Me.btnAutoAllocateVehicle.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAutoAllocateVehicle.ImageOptions.SvgImage = CType(resources.GetObject("btnAutoAllocateVehicle.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnAutoAllocateVehicle.Location = New System.Drawing.Point(353, 243)
        Me.btnAutoAllocateVehicle.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnAutoAllocateVehicle.Name = "btnAutoAllocateVehicle"
        Me.btnAutoAllocateVehicle.Size = New System.Drawing.Size(119, 36)
        Me.btnAutoAllocateVehicle.TabIndex = 42
        Me.btnAutoAllocateVehicle.Text = "Auto Allocate"
        Me.btnAutoAllocateVehicle.UseVisualStyleBackColor = False
        '
        'rptVehicle
        '
        Me.rptVehicle.AllowColumnMove = False
        Me.rptVehicle.AllowSort = True
        Me.rptVehicle.AllowUpdate = True
        Me.rptVehicle.AllowUpdateOnBlur = False
        Me.rptVehicle.AlternatingRows = False
        Me.rptVehicle.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rptVehicle.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rptVehicle.Appearance.Options.UseFont = True
        Me.rptVehicle.AutoFilter = True
        Me.rptVehicle.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.rptVehicle.CaptionHeight = 17
        Me.rptVehicle.CollapseColor = System.Drawing.Color.Black
        Me.rptVehicle.ComboBoxSource = Nothing
        Me.rptVehicle.Cursor = System.Windows.Forms.Cursors.Default
        Me.rptVehicle.DataMember = ""
        Me.rptVehicle.DataSource = Nothing
        Me.rptVehicle.DataView = Nothing
        clsDmsData2.NoEvents = False
        clsDmsData2.OperatingSilent = False
        clsDmsData2.SessionId = Nothing
        Me.rptVehicle.DmsDataControl = clsDmsData2
        Me.rptVehicle.ExpandColor = System.Drawing.Color.Black
        Me.rptVehicle.ExportInProgress = False
        Me.rptVehicle.FetchRowStyles = True
        Me.rptVehicle.FilterBar = False
        Me.rptVehicle.GroupBar = False
        Me.rptVehicle.GroupByCaption = "Drag a column header here to group by that column"
        Me.rptVehicle.GroupSummary = DorleVo.DmsReport.GroupFooterMode.GroupTop
        Me.rptVehicle.Heading = "Report"
        Me.rptVehicle.Location = New System.Drawing.Point(15, 25)
        Me.rptVehicle.LookupDataSource = Nothing
        Me.rptVehicle.MainViewStyle = DorleVo.DmsReport.ViewStyles.GridView
        Me.rptVehicle.MarqueeStyle = Nothing
        Me.rptVehicle.MultiSelect = False
        Me.rptVehicle.Name = "rptVehicle"
        Me.rptVehicle.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.rptVehicle.ScrollTrack = False
        Me.rptVehicle.ShowSelectedCell = True
        Me.rptVehicle.Size = New System.Drawing.Size(450, 153)
        Me.rptVehicle.SourceDataView = Nothing
        Me.rptVehicle.TabIndex = 41
        Me.rptVehicle.ToolTipController = Nothing
        Me.rptVehicle.WrapCellPointer = True
        '
        'DmsTextBox1
        '
        Me.DmsTextBox1.AIPrompt = ""
        Me.DmsTextBox1.Amc = 23
        Me.DmsTextBox1.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox1.Appearance.Options.UseFont = True
        Me.DmsTextBox1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox1.DmsDataControl = Nothing
        Me.DmsTextBox1.HintText = ""
        Me.DmsTextBox1.IsModified = False
        Me.DmsTextBox1.IsSage = False
        Me.DmsTextBox1.Location = New System.Drawing.Point(127, 199)
        Me.DmsTextBox1.MultiLine = False
        Me.DmsTextBox1.MultiLineSeperator = "ü"
        Me.DmsTextBox1.Name = "DmsTextBox1"
        Me.DmsTextBox1.Password = False
        Me.DmsTextBox1.ReadOnly = False
        Me.DmsTextBox1.RecordName = "Data"
        Me.DmsTextBox1.SelectionStart = 0
        Me.DmsTextBox1.Size = New System.Drawing.Size(248, 25)
        Me.DmsTextBox1.Svmc = 0
        Me.DmsTextBox1.TabIndex = 48
        Me.DmsTextBox1.Type = DorleVo.DmsTextBox.DataType.Varchar
        Me.DmsTextBox1.Vmc = 0
        Me.DmsTextBox1.WordWrap = False
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.txtOptToPost)
        Me.XtraTabPage2.Controls.Add(Me.Label30)
        Me.XtraTabPage2.Controls.Add(Me.Label31)
        Me.XtraTabPage2.Controls.Add(Me.txtOptPostToDate)
        Me.XtraTabPage2.Controls.Add(Me.Label32)
        Me.XtraTabPage2.Controls.Add(Me.txtOptEstCost)
        Me.XtraTabPage2.Controls.Add(Me.Label33)
        Me.XtraTabPage2.Controls.Add(Me.txtOptionDesc)
        Me.XtraTabPage2.Controls.Add(Me.tblOptions)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(478, 381)
        Me.XtraTabPage2.Text = "Dealer Options"
        '
        'txtOptToPost
        '
        Me.txtOptToPost.AIPrompt = ""
        Me.txtOptToPost.Amc = 11
        Me.txtOptToPost.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOptToPost.Appearance.Options.UseFont = True
        Me.txtOptToPost.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtOptToPost.DmsDataControl = Nothing
        Me.txtOptToPost.HintText = ""
        Me.txtOptToPost.IsModified = False
        Me.txtOptToPost.IsSage = False
        Me.txtOptToPost.Location = New System.Drawing.Point(293, 133)
        Me.txtOptToPost.MultiLine = False
        Me.txtOptToPost.MultiLineSeperator = "ü"
        Me.txtOptToPost.Name = "txtOptToPost"
        Me.txtOptToPost.Password = False
        Me.txtOptToPost.ReadOnly = False
        Me.txtOptToPost.RecordName = "Data"
        Me.txtOptToPost.SelectionStart = 0
        Me.txtOptToPost.Size = New System.Drawing.Size(88, 26)
        Me.txtOptToPost.Svmc = 1
        Me.txtOptToPost.TabIndex = 24
        Me.txtOptToPost.Type = DorleVo.DmsTextBox.DataType.Currency
        Me.txtOptToPost.Vmc = 2
        Me.txtOptToPost.WordWrap = False
        '
        'Label30
        '
        Me.Label30.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label30.ImageAlign = Nothing
        Me.Label30.Location = New System.Drawing.Point(187, 133)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(36, 13)
        Me.Label30.TabIndex = 23
        Me.Label30.Text = "To Post"
        Me.Label30.TextAlign = Nothing
        '
        'Label31
        '
        Me.Label31.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label31.ImageAlign = Nothing
        Me.Label31.Location = New System.Drawing.Point(187, 99)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(72, 13)
        Me.Label31.TabIndex = 22
        Me.Label31.Text = "Posted to Date"
        Me.Label31.TextAlign = Nothing
        '
        'txtOptPostToDate
        '
        Me.txtOptPostToDate.AIPrompt = ""
        Me.txtOptPostToDate.Amc = 62
        Me.txtOptPostToDate.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOptPostToDate.Appearance.Options.UseFont = True
        Me.txtOptPostToDate.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtOptPostToDate.DmsDataControl = Nothing
        Me.txtOptPostToDate.Enabled = False
        Me.txtOptPostToDate.HintText = ""
        Me.txtOptPostToDate.IsModified = False
        Me.txtOptPostToDate.IsSage = False
        Me.txtOptPostToDate.Location = New System.Drawing.Point(293, 95)
        Me.txtOptPostToDate.MultiLine = False
        Me.txtOptPostToDate.MultiLineSeperator = "ü"
        Me.txtOptPostToDate.Name = "txtOptPostToDate"
        Me.txtOptPostToDate.Password = False
        Me.txtOptPostToDate.ReadOnly = False
        Me.txtOptPostToDate.RecordName = "Vehicle"
        Me.txtOptPostToDate.SelectionStart = 0
        Me.txtOptPostToDate.Size = New System.Drawing.Size(88, 26)
        Me.txtOptPostToDate.Svmc = 0
        Me.txtOptPostToDate.TabIndex = 21
        Me.txtOptPostToDate.Type = DorleVo.DmsTextBox.DataType.Currency
        Me.txtOptPostToDate.Vmc = 1
        Me.txtOptPostToDate.WordWrap = False
        '
        'Label32
        '
        Me.Label32.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label32.ImageAlign = Nothing
        Me.Label32.Location = New System.Drawing.Point(187, 65)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(72, 13)
        Me.Label32.TabIndex = 20
        Me.Label32.Text = "Estimated Cost"
        Me.Label32.TextAlign = Nothing
        '
        'txtOptEstCost
        '
        Me.txtOptEstCost.AIPrompt = ""
        Me.txtOptEstCost.Amc = 61
        Me.txtOptEstCost.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOptEstCost.Appearance.Options.UseFont = True
        Me.txtOptEstCost.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtOptEstCost.DmsDataControl = Nothing
        Me.txtOptEstCost.Enabled = False
        Me.txtOptEstCost.HintText = ""
        Me.txtOptEstCost.IsModified = False
        Me.txtOptEstCost.IsSage = False
        Me.txtOptEstCost.Location = New System.Drawing.Point(293, 63)
        Me.txtOptEstCost.MultiLine = False
        Me.txtOptEstCost.MultiLineSeperator = "ü"
        Me.txtOptEstCost.Name = "txtOptEstCost"
        Me.txtOptEstCost.Password = False
        Me.txtOptEstCost.ReadOnly = False
        Me.txtOptEstCost.RecordName = "Vehicle"
        Me.txtOptEstCost.SelectionStart = 0
        Me.txtOptEstCost.Size = New System.Drawing.Size(88, 26)
        Me.txtOptEstCost.Svmc = 0
        Me.txtOptEstCost.TabIndex = 19
        Me.txtOptEstCost.Type = DorleVo.DmsTextBox.DataType.Currency
        Me.txtOptEstCost.Vmc = 1
        Me.txtOptEstCost.WordWrap = False
        '
        'Label33
        '
        Me.Label33.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label33.ImageAlign = Nothing
        Me.Label33.Location = New System.Drawing.Point(187, 31)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(88, 13)
        Me.Label33.TabIndex = 18
        Me.Label33.Text = "Option Description"
        Me.Label33.TextAlign = Nothing
        '
        'txtOptionDesc
        '
        Me.txtOptionDesc.AIPrompt = ""
        Me.txtOptionDesc.Amc = 60
        Me.txtOptionDesc.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOptionDesc.Appearance.Options.UseFont = True
        Me.txtOptionDesc.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtOptionDesc.DmsDataControl = Nothing
        Me.txtOptionDesc.Enabled = False
        Me.txtOptionDesc.HintText = ""
        Me.txtOptionDesc.IsModified = False
        Me.txtOptionDesc.IsSage = False
        Me.txtOptionDesc.Location = New System.Drawing.Point(293, 31)
        Me.txtOptionDesc.MultiLine = False
        Me.txtOptionDesc.MultiLineSeperator = "ü"
        Me.txtOptionDesc.Name = "txtOptionDesc"
        Me.txtOptionDesc.Password = False
        Me.txtOptionDesc.ReadOnly = False
        Me.txtOptionDesc.RecordName = "Vehicle"
        Me.txtOptionDesc.SelectionStart = 0
        Me.txtOptionDesc.Size = New System.Drawing.Size(158, 26)
        Me.txtOptionDesc.Svmc = 0
        Me.txtOptionDesc.TabIndex = 17
        Me.txtOptionDesc.Type = DorleVo.DmsTextBox.DataType.Varchar
        Me.txtOptionDesc.Vmc = 1
        Me.txtOptionDesc.WordWrap = False
        '
        'tblOptions
        '
        Me.tblOptions.AllowManualSort = False
        Me.tblOptions.AllowMultiSelect = False
        Me.tblOptions.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblOptions.Appearance.Options.UseFont = True
        Me.tblOptions.Backcolor = System.Drawing.Color.Empty
        Me.tblOptions.Checked = False
        Me.tblOptions.Cols = 0
        Me.tblOptions.ColumnAutoSize = True
        Me.tblOptions.DmsDataControl = Nothing
        Me.tblOptions.Location = New System.Drawing.Point(19, 22)
        Me.tblOptions.Name = "tblOptions"
        Me.tblOptions.NoRefresh = False
        Me.tblOptions.Size = New System.Drawing.Size(160, 197)
        Me.tblOptions.TabIndex = 16
        Me.tblOptions.TableStyle = DorleVo.DmsTable.Style.FullRowSelect
        '
        'XtraTabPage3
        '
        Me.XtraTabPage3.Controls.Add(Me.DmsTextBox11)
        Me.XtraTabPage3.Controls.Add(Me.Label14)
        Me.XtraTabPage3.Controls.Add(Me.DmsTextBox10)
        Me.XtraTabPage3.Controls.Add(Me.Label13)
        Me.XtraTabPage3.Controls.Add(Me.Label12)
        Me.XtraTabPage3.Controls.Add(Me.DmsTextBox9)
        Me.XtraTabPage3.Controls.Add(Me.Label11)
        Me.XtraTabPage3.Controls.Add(Me.DmsTextBox8)
        Me.XtraTabPage3.Controls.Add(Me.Label10)
        Me.XtraTabPage3.Controls.Add(Me.DmsTextBox7)
        Me.XtraTabPage3.Name = "XtraTabPage3"
        Me.XtraTabPage3.Size = New System.Drawing.Size(478, 381)
        Me.XtraTabPage3.Text = "Warranty"
        '
        'DmsTextBox11
        '
        Me.DmsTextBox11.AIPrompt = ""
        Me.DmsTextBox11.Amc = 18
        Me.DmsTextBox11.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox11.Appearance.Options.UseFont = True
        Me.DmsTextBox11.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox11.DmsDataControl = Nothing
        Me.DmsTextBox11.HintText = ""
        Me.DmsTextBox11.IsModified = False
        Me.DmsTextBox11.IsSage = False
        Me.DmsTextBox11.Location = New System.Drawing.Point(168, 163)
        Me.DmsTextBox11.MultiLine = False
        Me.DmsTextBox11.MultiLineSeperator = "ü"
        Me.DmsTextBox11.Name = "DmsTextBox11"
        Me.DmsTextBox11.Password = False
        Me.DmsTextBox11.ReadOnly = False
        Me.DmsTextBox11.RecordName = "Data"
        Me.DmsTextBox11.SelectionStart = 0
        Me.DmsTextBox11.Size = New System.Drawing.Size(208, 26)
        Me.DmsTextBox11.Svmc = 0
        Me.DmsTextBox11.TabIndex = 19
        Me.DmsTextBox11.Type = DorleVo.DmsTextBox.DataType.Varchar
        Me.DmsTextBox11.Vmc = 3
        Me.DmsTextBox11.WordWrap = False
        '
        'Label14
        '
        Me.Label14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label14.ImageAlign = Nothing
        Me.Label14.Location = New System.Drawing.Point(32, 163)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(43, 13)
        Me.Label14.TabIndex = 18
        Me.Label14.Text = "Policy No"
        Me.Label14.TextAlign = Nothing
        '
        'DmsTextBox10
        '
        Me.DmsTextBox10.AIPrompt = ""
        Me.DmsTextBox10.Amc = 11
        Me.DmsTextBox10.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox10.Appearance.Options.UseFont = True
        Me.DmsTextBox10.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox10.DmsDataControl = Nothing
        Me.DmsTextBox10.HintText = ""
        Me.DmsTextBox10.IsModified = False
        Me.DmsTextBox10.IsSage = False
        Me.DmsTextBox10.Location = New System.Drawing.Point(168, 129)
        Me.DmsTextBox10.MultiLine = False
        Me.DmsTextBox10.MultiLineSeperator = "ü"
        Me.DmsTextBox10.Name = "DmsTextBox10"
        Me.DmsTextBox10.Password = False
        Me.DmsTextBox10.ReadOnly = False
        Me.DmsTextBox10.RecordName = "Data"
        Me.DmsTextBox10.SelectionStart = 0
        Me.DmsTextBox10.Size = New System.Drawing.Size(88, 26)
        Me.DmsTextBox10.Svmc = 0
        Me.DmsTextBox10.TabIndex = 17
        Me.DmsTextBox10.Type = DorleVo.DmsTextBox.DataType.Currency
        Me.DmsTextBox10.Vmc = 3
        Me.DmsTextBox10.WordWrap = False
        '
        'Label13
        '
        Me.Label13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label13.ImageAlign = Nothing
        Me.Label13.Location = New System.Drawing.Point(32, 129)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(36, 13)
        Me.Label13.TabIndex = 16
        Me.Label13.Text = "To Post"
        Me.Label13.TextAlign = Nothing
        '
        'Label12
        '
        Me.Label12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label12.ImageAlign = Nothing
        Me.Label12.Location = New System.Drawing.Point(32, 95)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(72, 13)
        Me.Label12.TabIndex = 15
        Me.Label12.Text = "Posted to Date"
        Me.Label12.TextAlign = Nothing
        '
        'DmsTextBox9
        '
        Me.DmsTextBox9.AIPrompt = ""
        Me.DmsTextBox9.Amc = 68
        Me.DmsTextBox9.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox9.Appearance.Options.UseFont = True
        Me.DmsTextBox9.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox9.DmsDataControl = Nothing
        Me.DmsTextBox9.Enabled = False
        Me.DmsTextBox9.HintText = ""
        Me.DmsTextBox9.IsModified = False
        Me.DmsTextBox9.IsSage = False
        Me.DmsTextBox9.Location = New System.Drawing.Point(168, 95)
        Me.DmsTextBox9.MultiLine = False
        Me.DmsTextBox9.MultiLineSeperator = "ü"
        Me.DmsTextBox9.Name = "DmsTextBox9"
        Me.DmsTextBox9.Password = False
        Me.DmsTextBox9.ReadOnly = False
        Me.DmsTextBox9.RecordName = "Vehicle"
        Me.DmsTextBox9.SelectionStart = 0
        Me.DmsTextBox9.Size = New System.Drawing.Size(88, 26)
        Me.DmsTextBox9.Svmc = 0
        Me.DmsTextBox9.TabIndex = 14
        Me.DmsTextBox9.Type = DorleVo.DmsTextBox.DataType.Currency
        Me.DmsTextBox9.Vmc = 0
        Me.DmsTextBox9.WordWrap = False
        '
        'Label11
        '
        Me.Label11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label11.ImageAlign = Nothing
        Me.Label11.Location = New System.Drawing.Point(32, 61)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(72, 13)
        Me.Label11.TabIndex = 13
        Me.Label11.Text = "Estimated Cost"
        Me.Label11.TextAlign = Nothing
        '
        'DmsTextBox8
        '
        Me.DmsTextBox8.AIPrompt = ""
        Me.DmsTextBox8.Amc = 67
        Me.DmsTextBox8.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox8.Appearance.Options.UseFont = True
        Me.DmsTextBox8.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox8.DmsDataControl = Nothing
        Me.DmsTextBox8.Enabled = False
        Me.DmsTextBox8.HintText = ""
        Me.DmsTextBox8.IsModified = False
        Me.DmsTextBox8.IsSage = False
        Me.DmsTextBox8.Location = New System.Drawing.Point(168, 61)
        Me.DmsTextBox8.MultiLine = False
        Me.DmsTextBox8.MultiLineSeperator = "ü"
        Me.DmsTextBox8.Name = "DmsTextBox8"
        Me.DmsTextBox8.Password = False
        Me.DmsTextBox8.ReadOnly = False
        Me.DmsTextBox8.RecordName = "Vehicle"
        Me.DmsTextBox8.SelectionStart = 0
        Me.DmsTextBox8.Size = New System.Drawing.Size(88, 25)
        Me.DmsTextBox8.Svmc = 0
        Me.DmsTextBox8.TabIndex = 12
        Me.DmsTextBox8.Type = DorleVo.DmsTextBox.DataType.Currency
        Me.DmsTextBox8.Vmc = 0
        Me.DmsTextBox8.WordWrap = False
        '
        'Label10
        '
        Me.Label10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label10.ImageAlign = Nothing
        Me.Label10.Location = New System.Drawing.Point(32, 27)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(102, 13)
        Me.Label10.TabIndex = 11
        Me.Label10.Text = "Warranty Description"
        Me.Label10.TextAlign = Nothing
        '
        'DmsTextBox7
        '
        Me.DmsTextBox7.AIPrompt = ""
        Me.DmsTextBox7.Amc = 66
        Me.DmsTextBox7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DmsTextBox7.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox7.Appearance.Options.UseFont = True
        Me.DmsTextBox7.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox7.DmsDataControl = Nothing
        Me.DmsTextBox7.Enabled = False
        Me.DmsTextBox7.HintText = ""
        Me.DmsTextBox7.IsModified = False
        Me.DmsTextBox7.IsSage = False
        Me.DmsTextBox7.Location = New System.Drawing.Point(168, 27)
        Me.DmsTextBox7.MultiLine = False
        Me.DmsTextBox7.MultiLineSeperator = "ü"
        Me.DmsTextBox7.Name = "DmsTextBox7"
        Me.DmsTextBox7.Password = False
        Me.DmsTextBox7.ReadOnly = False
        Me.DmsTextBox7.RecordName = "Vehicle"
        Me.DmsTextBox7.SelectionStart = 0
        Me.DmsTextBox7.Size = New System.Drawing.Size(295, 25)
        Me.DmsTextBox7.Svmc = 0
        Me.DmsTextBox7.TabIndex = 10
        Me.DmsTextBox7.Type = DorleVo.DmsTextBox.DataType.Varchar
        Me.DmsTextBox7.Vmc = 0
        Me.DmsTextBox7.WordWrap = False
        '
        'XtraTabPage4
        '
        Me.XtraTabPage4.Controls.Add(Me.DmsTextBox16)
        Me.XtraTabPage4.Controls.Add(Me.Label19)
        Me.XtraTabPage4.Controls.Add(Me.DmsTextBox15)
        Me.XtraTabPage4.Controls.Add(Me.Label18)
        Me.XtraTabPage4.Controls.Add(Me.DmsTextBox14)
        Me.XtraTabPage4.Controls.Add(Me.Label17)
        Me.XtraTabPage4.Controls.Add(Me.DmsTextBox13)
        Me.XtraTabPage4.Controls.Add(Me.Label16)
        Me.XtraTabPage4.Controls.Add(Me.DmsTextBox12)
        Me.XtraTabPage4.Controls.Add(Me.Label15)
        Me.XtraTabPage4.Name = "XtraTabPage4"
        Me.XtraTabPage4.Size = New System.Drawing.Size(478, 381)
        Me.XtraTabPage4.Text = "Road Fund Tax"
        '
        'DmsTextBox16
        '
        Me.DmsTextBox16.AIPrompt = ""
        Me.DmsTextBox16.Amc = 19
        Me.DmsTextBox16.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox16.Appearance.Options.UseFont = True
        Me.DmsTextBox16.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox16.DmsDataControl = Nothing
        Me.DmsTextBox16.HintText = ""
        Me.DmsTextBox16.IsModified = False
        Me.DmsTextBox16.IsSage = False
        Me.DmsTextBox16.Location = New System.Drawing.Point(159, 167)
        Me.DmsTextBox16.MultiLine = False
        Me.DmsTextBox16.MultiLineSeperator = "ü"
        Me.DmsTextBox16.Name = "DmsTextBox16"
        Me.DmsTextBox16.Password = False
        Me.DmsTextBox16.ReadOnly = False
        Me.DmsTextBox16.RecordName = "Data"
        Me.DmsTextBox16.SelectionStart = 0
        Me.DmsTextBox16.Size = New System.Drawing.Size(112, 26)
        Me.DmsTextBox16.Svmc = 0
        Me.DmsTextBox16.TabIndex = 19
        Me.DmsTextBox16.Type = DorleVo.DmsTextBox.DataType.So_Date
        Me.DmsTextBox16.Vmc = 4
        Me.DmsTextBox16.WordWrap = False
        '
        'Label19
        '
        Me.Label19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label19.ImageAlign = Nothing
        Me.Label19.Location = New System.Drawing.Point(31, 167)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(84, 13)
        Me.Label19.TabIndex = 18
        Me.Label19.Text = "Registration Date"
        Me.Label19.TextAlign = Nothing
        '
        'DmsTextBox15
        '
        Me.DmsTextBox15.AIPrompt = ""
        Me.DmsTextBox15.Amc = 11
        Me.DmsTextBox15.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox15.Appearance.Options.UseFont = True
        Me.DmsTextBox15.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox15.DmsDataControl = Nothing
        Me.DmsTextBox15.HintText = ""
        Me.DmsTextBox15.IsModified = False
        Me.DmsTextBox15.IsSage = False
        Me.DmsTextBox15.Location = New System.Drawing.Point(159, 133)
        Me.DmsTextBox15.MultiLine = False
        Me.DmsTextBox15.MultiLineSeperator = "ü"
        Me.DmsTextBox15.Name = "DmsTextBox15"
        Me.DmsTextBox15.Password = False
        Me.DmsTextBox15.ReadOnly = False
        Me.DmsTextBox15.RecordName = "Data"
        Me.DmsTextBox15.SelectionStart = 0
        Me.DmsTextBox15.Size = New System.Drawing.Size(88, 26)
        Me.DmsTextBox15.Svmc = 0
        Me.DmsTextBox15.TabIndex = 17
        Me.DmsTextBox15.Type = DorleVo.DmsTextBox.DataType.Currency
        Me.DmsTextBox15.Vmc = 4
        Me.DmsTextBox15.WordWrap = False
        '
        'Label18
        '
        Me.Label18.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label18.ImageAlign = Nothing
        Me.Label18.Location = New System.Drawing.Point(31, 133)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(36, 13)
        Me.Label18.TabIndex = 16
        Me.Label18.Text = "To Post"
        Me.Label18.TextAlign = Nothing
        '
        'DmsTextBox14
        '
        Me.DmsTextBox14.AIPrompt = ""
        Me.DmsTextBox14.Amc = 65
        Me.DmsTextBox14.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox14.Appearance.Options.UseFont = True
        Me.DmsTextBox14.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox14.DmsDataControl = Nothing
        Me.DmsTextBox14.Enabled = False
        Me.DmsTextBox14.HintText = ""
        Me.DmsTextBox14.IsModified = False
        Me.DmsTextBox14.IsSage = False
        Me.DmsTextBox14.Location = New System.Drawing.Point(159, 99)
        Me.DmsTextBox14.MultiLine = False
        Me.DmsTextBox14.MultiLineSeperator = "ü"
        Me.DmsTextBox14.Name = "DmsTextBox14"
        Me.DmsTextBox14.Password = False
        Me.DmsTextBox14.ReadOnly = False
        Me.DmsTextBox14.RecordName = "Vehicle"
        Me.DmsTextBox14.SelectionStart = 0
        Me.DmsTextBox14.Size = New System.Drawing.Size(88, 26)
        Me.DmsTextBox14.Svmc = 0
        Me.DmsTextBox14.TabIndex = 15
        Me.DmsTextBox14.Type = DorleVo.DmsTextBox.DataType.Currency
        Me.DmsTextBox14.Vmc = 0
        Me.DmsTextBox14.WordWrap = False
        '
        'Label17
        '
        Me.Label17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label17.ImageAlign = Nothing
        Me.Label17.Location = New System.Drawing.Point(31, 99)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(74, 13)
        Me.Label17.TabIndex = 14
        Me.Label17.Text = "Posted To Date"
        Me.Label17.TextAlign = Nothing
        '
        'DmsTextBox13
        '
        Me.DmsTextBox13.AIPrompt = ""
        Me.DmsTextBox13.Amc = 64
        Me.DmsTextBox13.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox13.Appearance.Options.UseFont = True
        Me.DmsTextBox13.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox13.DmsDataControl = Nothing
        Me.DmsTextBox13.Enabled = False
        Me.DmsTextBox13.HintText = ""
        Me.DmsTextBox13.IsModified = False
        Me.DmsTextBox13.IsSage = False
        Me.DmsTextBox13.Location = New System.Drawing.Point(159, 65)
        Me.DmsTextBox13.MultiLine = False
        Me.DmsTextBox13.MultiLineSeperator = "ü"
        Me.DmsTextBox13.Name = "DmsTextBox13"
        Me.DmsTextBox13.Password = False
        Me.DmsTextBox13.ReadOnly = False
        Me.DmsTextBox13.RecordName = "Vehicle"
        Me.DmsTextBox13.SelectionStart = 0
        Me.DmsTextBox13.Size = New System.Drawing.Size(88, 26)
        Me.DmsTextBox13.Svmc = 0
        Me.DmsTextBox13.TabIndex = 13
        Me.DmsTextBox13.Type = DorleVo.DmsTextBox.DataType.Currency
        Me.DmsTextBox13.Vmc = 0
        Me.DmsTextBox13.WordWrap = False
        '
        'Label16
        '
        Me.Label16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label16.ImageAlign = Nothing
        Me.Label16.Location = New System.Drawing.Point(31, 65)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(70, 13)
        Me.Label16.TabIndex = 12
        Me.Label16.Text = "Expected Cost"
        Me.Label16.TextAlign = Nothing
        '
        'DmsTextBox12
        '
        Me.DmsTextBox12.AIPrompt = ""
        Me.DmsTextBox12.Amc = 63
        Me.DmsTextBox12.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox12.Appearance.Options.UseFont = True
        Me.DmsTextBox12.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox12.DmsDataControl = Nothing
        Me.DmsTextBox12.Enabled = False
        Me.DmsTextBox12.HintText = ""
        Me.DmsTextBox12.IsModified = False
        Me.DmsTextBox12.IsSage = False
        Me.DmsTextBox12.Location = New System.Drawing.Point(159, 31)
        Me.DmsTextBox12.MultiLine = False
        Me.DmsTextBox12.MultiLineSeperator = "ü"
        Me.DmsTextBox12.Name = "DmsTextBox12"
        Me.DmsTextBox12.Password = False
        Me.DmsTextBox12.ReadOnly = False
        Me.DmsTextBox12.RecordName = "Vehicle"
        Me.DmsTextBox12.SelectionStart = 0
        Me.DmsTextBox12.Size = New System.Drawing.Size(208, 26)
        Me.DmsTextBox12.Svmc = 0
        Me.DmsTextBox12.TabIndex = 11
        Me.DmsTextBox12.Type = DorleVo.DmsTextBox.DataType.Varchar
        Me.DmsTextBox12.Vmc = 0
        Me.DmsTextBox12.WordWrap = False
        '
        'Label15
        '
        Me.Label15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label15.ImageAlign = Nothing
        Me.Label15.Location = New System.Drawing.Point(31, 31)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(93, 13)
        Me.Label15.TabIndex = 10
        Me.Label15.Text = "Road Fund Licence "
        Me.Label15.TextAlign = Nothing
        '
        'XtraTabPage5
        '
        Me.XtraTabPage5.Controls.Add(Me.DmsTextBox18)
        Me.XtraTabPage5.Controls.Add(Me.DmsTextBox17)
        Me.XtraTabPage5.Controls.Add(Me.Label21)
        Me.XtraTabPage5.Controls.Add(Me.Label20)
        Me.XtraTabPage5.Name = "XtraTabPage5"
        Me.XtraTabPage5.Size = New System.Drawing.Size(478, 381)
        Me.XtraTabPage5.Text = "No Plates"
        '
        'DmsTextBox18
        '
        Me.DmsTextBox18.AIPrompt = ""
        Me.DmsTextBox18.Amc = 11
        Me.DmsTextBox18.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox18.Appearance.Options.UseFont = True
        Me.DmsTextBox18.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox18.DmsDataControl = Nothing
        Me.DmsTextBox18.HintText = ""
        Me.DmsTextBox18.IsModified = False
        Me.DmsTextBox18.IsSage = False
        Me.DmsTextBox18.Location = New System.Drawing.Point(154, 70)
        Me.DmsTextBox18.MultiLine = False
        Me.DmsTextBox18.MultiLineSeperator = "ü"
        Me.DmsTextBox18.Name = "DmsTextBox18"
        Me.DmsTextBox18.Password = False
        Me.DmsTextBox18.ReadOnly = False
        Me.DmsTextBox18.RecordName = "Data"
        Me.DmsTextBox18.SelectionStart = 0
        Me.DmsTextBox18.Size = New System.Drawing.Size(96, 26)
        Me.DmsTextBox18.Svmc = 0
        Me.DmsTextBox18.TabIndex = 7
        Me.DmsTextBox18.Type = DorleVo.DmsTextBox.DataType.Currency
        Me.DmsTextBox18.Vmc = 5
        Me.DmsTextBox18.WordWrap = False
        '
        'DmsTextBox17
        '
        Me.DmsTextBox17.AIPrompt = ""
        Me.DmsTextBox17.Amc = 69
        Me.DmsTextBox17.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox17.Appearance.Options.UseFont = True
        Me.DmsTextBox17.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox17.DmsDataControl = Nothing
        Me.DmsTextBox17.Enabled = False
        Me.DmsTextBox17.HintText = ""
        Me.DmsTextBox17.IsModified = False
        Me.DmsTextBox17.IsSage = False
        Me.DmsTextBox17.Location = New System.Drawing.Point(154, 36)
        Me.DmsTextBox17.MultiLine = False
        Me.DmsTextBox17.MultiLineSeperator = "ü"
        Me.DmsTextBox17.Name = "DmsTextBox17"
        Me.DmsTextBox17.Password = False
        Me.DmsTextBox17.ReadOnly = False
        Me.DmsTextBox17.RecordName = "Vehicle"
        Me.DmsTextBox17.SelectionStart = 0
        Me.DmsTextBox17.Size = New System.Drawing.Size(96, 26)
        Me.DmsTextBox17.Svmc = 0
        Me.DmsTextBox17.TabIndex = 6
        Me.DmsTextBox17.Type = DorleVo.DmsTextBox.DataType.Currency
        Me.DmsTextBox17.Vmc = 0
        Me.DmsTextBox17.WordWrap = False
        '
        'Label21
        '
        Me.Label21.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label21.ImageAlign = Nothing
        Me.Label21.Location = New System.Drawing.Point(26, 70)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(36, 13)
        Me.Label21.TabIndex = 5
        Me.Label21.Text = "To Post"
        Me.Label21.TextAlign = Nothing
        '
        'Label20
        '
        Me.Label20.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label20.ImageAlign = Nothing
        Me.Label20.Location = New System.Drawing.Point(26, 36)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(74, 13)
        Me.Label20.TabIndex = 4
        Me.Label20.Text = "Posted To Date"
        Me.Label20.TextAlign = Nothing
        '
        'XtraTabPage6
        '
        Me.XtraTabPage6.Controls.Add(Me.DmsTextBox19)
        Me.XtraTabPage6.Controls.Add(Me.DmsTextBox20)
        Me.XtraTabPage6.Controls.Add(Me.Label22)
        Me.XtraTabPage6.Controls.Add(Me.Label23)
        Me.XtraTabPage6.Name = "XtraTabPage6"
        Me.XtraTabPage6.Size = New System.Drawing.Size(478, 381)
        Me.XtraTabPage6.Text = "Fuel"
        '
        'DmsTextBox19
        '
        Me.DmsTextBox19.AIPrompt = ""
        Me.DmsTextBox19.Amc = 11
        Me.DmsTextBox19.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox19.Appearance.Options.UseFont = True
        Me.DmsTextBox19.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox19.DmsDataControl = Nothing
        Me.DmsTextBox19.HintText = ""
        Me.DmsTextBox19.IsModified = False
        Me.DmsTextBox19.IsSage = False
        Me.DmsTextBox19.Location = New System.Drawing.Point(154, 57)
        Me.DmsTextBox19.MultiLine = False
        Me.DmsTextBox19.MultiLineSeperator = "ü"
        Me.DmsTextBox19.Name = "DmsTextBox19"
        Me.DmsTextBox19.Password = False
        Me.DmsTextBox19.ReadOnly = False
        Me.DmsTextBox19.RecordName = "Data"
        Me.DmsTextBox19.SelectionStart = 0
        Me.DmsTextBox19.Size = New System.Drawing.Size(96, 25)
        Me.DmsTextBox19.Svmc = 0
        Me.DmsTextBox19.TabIndex = 11
        Me.DmsTextBox19.Type = DorleVo.DmsTextBox.DataType.Currency
        Me.DmsTextBox19.Vmc = 6
        Me.DmsTextBox19.WordWrap = False
        '
        'DmsTextBox20
        '
        Me.DmsTextBox20.AIPrompt = ""
        Me.DmsTextBox20.Amc = 70
        Me.DmsTextBox20.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox20.Appearance.Options.UseFont = True
        Me.DmsTextBox20.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox20.DmsDataControl = Nothing
        Me.DmsTextBox20.Enabled = False
        Me.DmsTextBox20.HintText = ""
        Me.DmsTextBox20.IsModified = False
        Me.DmsTextBox20.IsSage = False
        Me.DmsTextBox20.Location = New System.Drawing.Point(154, 22)
        Me.DmsTextBox20.MultiLine = False
        Me.DmsTextBox20.MultiLineSeperator = "ü"
        Me.DmsTextBox20.Name = "DmsTextBox20"
        Me.DmsTextBox20.Password = False
        Me.DmsTextBox20.ReadOnly = False
        Me.DmsTextBox20.RecordName = "Vehicle"
        Me.DmsTextBox20.SelectionStart = 0
        Me.DmsTextBox20.Size = New System.Drawing.Size(96, 26)
        Me.DmsTextBox20.Svmc = 0
        Me.DmsTextBox20.TabIndex = 10
        Me.DmsTextBox20.Type = DorleVo.DmsTextBox.DataType.Currency
        Me.DmsTextBox20.Vmc = 0
        Me.DmsTextBox20.WordWrap = False
        '
        'Label22
        '
        Me.Label22.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label22.ImageAlign = Nothing
        Me.Label22.Location = New System.Drawing.Point(26, 57)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(36, 13)
        Me.Label22.TabIndex = 9
        Me.Label22.Text = "To Post"
        Me.Label22.TextAlign = Nothing
        '
        'Label23
        '
        Me.Label23.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label23.ImageAlign = Nothing
        Me.Label23.Location = New System.Drawing.Point(26, 22)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(74, 13)
        Me.Label23.TabIndex = 8
        Me.Label23.Text = "Posted To Date"
        Me.Label23.TextAlign = Nothing
        '
        'XtraTabPage7
        '
        Me.XtraTabPage7.Controls.Add(Me.DmsTextBox21)
        Me.XtraTabPage7.Controls.Add(Me.Label25)
        Me.XtraTabPage7.Controls.Add(Me.DmsTextBox22)
        Me.XtraTabPage7.Controls.Add(Me.Label24)
        Me.XtraTabPage7.Name = "XtraTabPage7"
        Me.XtraTabPage7.Size = New System.Drawing.Size(478, 381)
        Me.XtraTabPage7.Text = "Sundry Costs"
        '
        'DmsTextBox21
        '
        Me.DmsTextBox21.AIPrompt = ""
        Me.DmsTextBox21.Amc = 11
        Me.DmsTextBox21.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox21.Appearance.Options.UseFont = True
        Me.DmsTextBox21.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox21.DmsDataControl = Nothing
        Me.DmsTextBox21.HintText = ""
        Me.DmsTextBox21.IsModified = False
        Me.DmsTextBox21.IsSage = False
        Me.DmsTextBox21.Location = New System.Drawing.Point(154, 62)
        Me.DmsTextBox21.MultiLine = False
        Me.DmsTextBox21.MultiLineSeperator = "ü"
        Me.DmsTextBox21.Name = "DmsTextBox21"
        Me.DmsTextBox21.Password = False
        Me.DmsTextBox21.ReadOnly = False
        Me.DmsTextBox21.RecordName = "Data"
        Me.DmsTextBox21.SelectionStart = 0
        Me.DmsTextBox21.Size = New System.Drawing.Size(96, 25)
        Me.DmsTextBox21.Svmc = 0
        Me.DmsTextBox21.TabIndex = 19
        Me.DmsTextBox21.Type = DorleVo.DmsTextBox.DataType.Currency
        Me.DmsTextBox21.Vmc = 7
        Me.DmsTextBox21.WordWrap = False
        '
        'Label25
        '
        Me.Label25.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label25.ImageAlign = Nothing
        Me.Label25.Location = New System.Drawing.Point(26, 28)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(74, 13)
        Me.Label25.TabIndex = 16
        Me.Label25.Text = "Posted To Date"
        Me.Label25.TextAlign = Nothing
        '
        'DmsTextBox22
        '
        Me.DmsTextBox22.AIPrompt = ""
        Me.DmsTextBox22.Amc = 71
        Me.DmsTextBox22.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox22.Appearance.Options.UseFont = True
        Me.DmsTextBox22.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox22.DmsDataControl = Nothing
        Me.DmsTextBox22.Enabled = False
        Me.DmsTextBox22.HintText = ""
        Me.DmsTextBox22.IsModified = False
        Me.DmsTextBox22.IsSage = False
        Me.DmsTextBox22.Location = New System.Drawing.Point(154, 28)
        Me.DmsTextBox22.MultiLine = False
        Me.DmsTextBox22.MultiLineSeperator = "ü"
        Me.DmsTextBox22.Name = "DmsTextBox22"
        Me.DmsTextBox22.Password = False
        Me.DmsTextBox22.ReadOnly = False
        Me.DmsTextBox22.RecordName = "Vehicle"
        Me.DmsTextBox22.SelectionStart = 0
        Me.DmsTextBox22.Size = New System.Drawing.Size(96, 25)
        Me.DmsTextBox22.Svmc = 0
        Me.DmsTextBox22.TabIndex = 18
        Me.DmsTextBox22.Type = DorleVo.DmsTextBox.DataType.Currency
        Me.DmsTextBox22.Vmc = 0
        Me.DmsTextBox22.WordWrap = False
        '
        'Label24
        '
        Me.Label24.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label24.ImageAlign = Nothing
        Me.Label24.Location = New System.Drawing.Point(26, 62)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(36, 13)
        Me.Label24.TabIndex = 17
        Me.Label24.Text = "To Post"
        Me.Label24.TextAlign = Nothing
        '
        'XtraTabPage8
        '
        Me.XtraTabPage8.Controls.Add(Me.DmsLookup2)
        Me.XtraTabPage8.Controls.Add(Me.DmsLabel1)
        Me.XtraTabPage8.Controls.Add(Me.DmsTextBox23)
        Me.XtraTabPage8.Controls.Add(Me.DmsTextBox24)
        Me.XtraTabPage8.Controls.Add(Me.Label26)
        Me.XtraTabPage8.Controls.Add(Me.Label27)
        Me.XtraTabPage8.Name = "XtraTabPage8"
        Me.XtraTabPage8.Size = New System.Drawing.Size(478, 381)
        Me.XtraTabPage8.Text = "Prep/Cleaning"
        '
        'DmsLookup2
        '
        Me.DmsLookup2.AllowCreate = True
        Me.DmsLookup2.Amc = 25
        Me.DmsLookup2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DmsLookup2.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup2.Appearance.Options.UseFont = True
        Me.DmsLookup2.DefaultValue = "1"
        Me.DmsLookup2.Description = Nothing
        Me.DmsLookup2.DmsDataControl = Nothing
        Me.DmsLookup2.DmsRecordName = "Data"
        Me.DmsLookup2.IsCompany = False
        Me.DmsLookup2.Location = New System.Drawing.Point(120, 95)
        Me.DmsLookup2.LookupAmc = "1"
        Me.DmsLookup2.LookupData = ""
        Me.DmsLookup2.LookupFileName = "PROFILE.TABLES"
        Me.DmsLookup2.LookupItemName = "PURCHASE.ORDER.CATEGORY"
        Me.DmsLookup2.Name = "DmsLookup2"
        Me.DmsLookup2.Size = New System.Drawing.Size(317, 32)
        Me.DmsLookup2.Svmc = 0
        Me.DmsLookup2.TabIndex = 23
        Me.DmsLookup2.Value = Nothing
        Me.DmsLookup2.Vmc = 0
        '
        'DmsLabel1
        '
        Me.DmsLabel1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel1.ImageAlign = Nothing
        Me.DmsLabel1.Location = New System.Drawing.Point(20, 97)
        Me.DmsLabel1.Name = "DmsLabel1"
        Me.DmsLabel1.Size = New System.Drawing.Size(45, 13)
        Me.DmsLabel1.TabIndex = 22
        Me.DmsLabel1.Text = "Category"
        Me.DmsLabel1.TextAlign = Nothing
        '
        'DmsTextBox23
        '
        Me.DmsTextBox23.AIPrompt = ""
        Me.DmsTextBox23.Amc = 11
        Me.DmsTextBox23.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox23.Appearance.Options.UseFont = True
        Me.DmsTextBox23.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox23.DmsDataControl = Nothing
        Me.DmsTextBox23.HintText = ""
        Me.DmsTextBox23.IsModified = False
        Me.DmsTextBox23.IsSage = False
        Me.DmsTextBox23.Location = New System.Drawing.Point(120, 63)
        Me.DmsTextBox23.MultiLine = False
        Me.DmsTextBox23.MultiLineSeperator = "ü"
        Me.DmsTextBox23.Name = "DmsTextBox23"
        Me.DmsTextBox23.Password = False
        Me.DmsTextBox23.ReadOnly = False
        Me.DmsTextBox23.RecordName = "Data"
        Me.DmsTextBox23.SelectionStart = 0
        Me.DmsTextBox23.Size = New System.Drawing.Size(96, 26)
        Me.DmsTextBox23.Svmc = 0
        Me.DmsTextBox23.TabIndex = 21
        Me.DmsTextBox23.Type = DorleVo.DmsTextBox.DataType.Currency
        Me.DmsTextBox23.Vmc = 8
        Me.DmsTextBox23.WordWrap = False
        '
        'DmsTextBox24
        '
        Me.DmsTextBox24.AIPrompt = ""
        Me.DmsTextBox24.Amc = 72
        Me.DmsTextBox24.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox24.Appearance.Options.UseFont = True
        Me.DmsTextBox24.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox24.DmsDataControl = Nothing
        Me.DmsTextBox24.Enabled = False
        Me.DmsTextBox24.HintText = ""
        Me.DmsTextBox24.IsModified = False
        Me.DmsTextBox24.IsSage = False
        Me.DmsTextBox24.Location = New System.Drawing.Point(120, 31)
        Me.DmsTextBox24.MultiLine = False
        Me.DmsTextBox24.MultiLineSeperator = "ü"
        Me.DmsTextBox24.Name = "DmsTextBox24"
        Me.DmsTextBox24.Password = False
        Me.DmsTextBox24.ReadOnly = False
        Me.DmsTextBox24.RecordName = "Vehicle"
        Me.DmsTextBox24.SelectionStart = 0
        Me.DmsTextBox24.Size = New System.Drawing.Size(96, 26)
        Me.DmsTextBox24.Svmc = 0
        Me.DmsTextBox24.TabIndex = 20
        Me.DmsTextBox24.Type = DorleVo.DmsTextBox.DataType.Currency
        Me.DmsTextBox24.Vmc = 0
        Me.DmsTextBox24.WordWrap = False
        '
        'Label26
        '
        Me.Label26.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label26.ImageAlign = Nothing
        Me.Label26.Location = New System.Drawing.Point(20, 65)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(36, 13)
        Me.Label26.TabIndex = 19
        Me.Label26.Text = "To Post"
        Me.Label26.TextAlign = Nothing
        '
        'Label27
        '
        Me.Label27.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label27.ImageAlign = Nothing
        Me.Label27.Location = New System.Drawing.Point(20, 31)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(74, 13)
        Me.Label27.TabIndex = 18
        Me.Label27.Text = "Posted To Date"
        Me.Label27.TextAlign = Nothing
        '
        'XtraTabPage9
        '
        Me.XtraTabPage9.Controls.Add(Me.DmsTextBox25)
        Me.XtraTabPage9.Controls.Add(Me.DmsTextBox26)
        Me.XtraTabPage9.Controls.Add(Me.Label28)
        Me.XtraTabPage9.Controls.Add(Me.Label29)
        Me.XtraTabPage9.Name = "XtraTabPage9"
        Me.XtraTabPage9.Size = New System.Drawing.Size(478, 381)
        Me.XtraTabPage9.Text = "PDI Cost"
        '
        'DmsTextBox25
        '
        Me.DmsTextBox25.AIPrompt = ""
        Me.DmsTextBox25.Amc = 11
        Me.DmsTextBox25.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox25.Appearance.Options.UseFont = True
        Me.DmsTextBox25.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox25.DmsDataControl = Nothing
        Me.DmsTextBox25.HintText = ""
        Me.DmsTextBox25.IsModified = False
        Me.DmsTextBox25.IsSage = False
        Me.DmsTextBox25.Location = New System.Drawing.Point(168, 69)
        Me.DmsTextBox25.MultiLine = False
        Me.DmsTextBox25.MultiLineSeperator = "ü"
        Me.DmsTextBox25.Name = "DmsTextBox25"
        Me.DmsTextBox25.Password = False
        Me.DmsTextBox25.ReadOnly = False
        Me.DmsTextBox25.RecordName = "Data"
        Me.DmsTextBox25.SelectionStart = 0
        Me.DmsTextBox25.Size = New System.Drawing.Size(96, 26)
        Me.DmsTextBox25.Svmc = 0
        Me.DmsTextBox25.TabIndex = 19
        Me.DmsTextBox25.Type = DorleVo.DmsTextBox.DataType.Currency
        Me.DmsTextBox25.Vmc = 9
        Me.DmsTextBox25.WordWrap = False
        '
        'DmsTextBox26
        '
        Me.DmsTextBox26.AIPrompt = ""
        Me.DmsTextBox26.Amc = 73
        Me.DmsTextBox26.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox26.Appearance.Options.UseFont = True
        Me.DmsTextBox26.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox26.DmsDataControl = Nothing
        Me.DmsTextBox26.Enabled = False
        Me.DmsTextBox26.HintText = ""
        Me.DmsTextBox26.IsModified = False
        Me.DmsTextBox26.IsSage = False
        Me.DmsTextBox26.Location = New System.Drawing.Point(168, 35)
        Me.DmsTextBox26.MultiLine = False
        Me.DmsTextBox26.MultiLineSeperator = "ü"
        Me.DmsTextBox26.Name = "DmsTextBox26"
        Me.DmsTextBox26.Password = False
        Me.DmsTextBox26.ReadOnly = False
        Me.DmsTextBox26.RecordName = "Vehicle"
        Me.DmsTextBox26.SelectionStart = 0
        Me.DmsTextBox26.Size = New System.Drawing.Size(96, 26)
        Me.DmsTextBox26.Svmc = 0
        Me.DmsTextBox26.TabIndex = 18
        Me.DmsTextBox26.Type = DorleVo.DmsTextBox.DataType.Currency
        Me.DmsTextBox26.Vmc = 0
        Me.DmsTextBox26.WordWrap = False
        '
        'Label28
        '
        Me.Label28.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label28.ImageAlign = Nothing
        Me.Label28.Location = New System.Drawing.Point(40, 69)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(36, 13)
        Me.Label28.TabIndex = 17
        Me.Label28.Text = "To Post"
        Me.Label28.TextAlign = Nothing
        '
        'Label29
        '
        Me.Label29.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label29.ImageAlign = Nothing
        Me.Label29.Location = New System.Drawing.Point(40, 35)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(74, 13)
        Me.Label29.TabIndex = 16
        Me.Label29.Text = "Posted To Date"
        Me.Label29.TextAlign = Nothing
        '
        'frmPostVehiclePurchaseInvoice
        '
        Me.Appearance.BackColor = System.Drawing.Color.AliceBlue
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 16)
        Me.ClientSize = New System.Drawing.Size(653, 871)
        Me.Controls.Add(Me.navSelectVehicle)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.IconOptions.Icon = CType(resources.GetObject("frmPostVehiclePurchaseInvoice.IconOptions.Icon"), System.Drawing.Icon)
        Me.IconOptions.SvgImage = CType(resources.GetObject("frmPostVehiclePurchaseInvoice.IconOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "frmPostVehiclePurchaseInvoice"
        Me.Text = "Post Vehicle Purchase Invoice [BR: 0 CO: ]"
        Me.Controls.SetChildIndex(Me.navSelectVehicle, 0)
        CType(Me.navSelectVehicle, System.ComponentModel.ISupportInitialize).EndInit()
        Me.navSelectVehicle.ResumeLayout(False)
        Me.NavigationPage1.ResumeLayout(False)
        Me.NavigationPage1.PerformLayout()
        CType(Me.DmsCheckBox3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NavigationPage2.ResumeLayout(False)
        Me.NavigationPage2.PerformLayout()
        Me.NavigationPage3.ResumeLayout(False)
        Me.NavigationPage3.PerformLayout()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        Me.XtraTabPage1.PerformLayout()
        Me.XtraTabPage2.ResumeLayout(False)
        Me.XtraTabPage2.PerformLayout()
        Me.XtraTabPage3.ResumeLayout(False)
        Me.XtraTabPage3.PerformLayout()
        Me.XtraTabPage4.ResumeLayout(False)
        Me.XtraTabPage4.PerformLayout()
        Me.XtraTabPage5.ResumeLayout(False)
        Me.XtraTabPage5.PerformLayout()
        Me.XtraTabPage6.ResumeLayout(False)
        Me.XtraTabPage6.PerformLayout()
        Me.XtraTabPage7.ResumeLayout(False)
        Me.XtraTabPage7.PerformLayout()
        Me.XtraTabPage8.ResumeLayout(False)
        Me.XtraTabPage8.PerformLayout()
        Me.XtraTabPage9.ResumeLayout(False)
        Me.XtraTabPage9.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
