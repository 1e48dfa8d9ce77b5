Partial Class frmViewPart
    Inherits TalvoTia.frmDmsBase

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmViewPart))
        Me.TabControl1 = New DorleVo.NavTabControl()
        Me.tbGlobal = New DevExpress.XtraTab.XtraTabPage()
        Me.BtnClearDiscount = New DorleVo.DmsButton()
        Me.DmsCheckBox8 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox7 = New DorleVo.DmsCheckBox()
        Me.DmsTextBox4 = New DorleVo.DmsTextBox()
        Me.Label39 = New DorleVo.DmsLabel()
        Me.DmsCheckBox6 = New DorleVo.DmsCheckBox()
        Me.DmsButton1 = New DorleVo.DmsButton()
        Me.DmsLookup3 = New DorleVo.DmsLookup()
        Me.DmsLookup2 = New DorleVo.DmsLookup()
        Me.txtDiscountCode = New DorleVo.DmsLookup()
        Me.txtFranchise = New DorleVo.DmsLookup()
        Me.DmsTextBox18 = New DorleVo.DmsTextBox()
        Me.Label19 = New DorleVo.DmsLabel()
        Me.DmsTextBox17 = New DorleVo.DmsTextBox()
        Me.Label18 = New DorleVo.DmsLabel()
        Me.Label17 = New DorleVo.DmsLabel()
        Me.DmsTextBox15 = New DorleVo.DmsTextBox()
        Me.Label16 = New DorleVo.DmsLabel()
        Me.Label15 = New DorleVo.DmsLabel()
        Me.DmsTextBox13 = New DorleVo.DmsTextBox()
        Me.Label14 = New DorleVo.DmsLabel()
        Me.DmsTextBox12 = New DorleVo.DmsTextBox()
        Me.Label13 = New DorleVo.DmsLabel()
        Me.GroupBox2 = New DorleVo.DmsGroupControl()
        Me.DmsTextBox9 = New DorleVo.DmsTextBox()
        Me.Label10 = New DorleVo.DmsLabel()
        Me.DmsTextBox10 = New DorleVo.DmsTextBox()
        Me.Label11 = New DorleVo.DmsLabel()
        Me.DmsTextBox11 = New DorleVo.DmsTextBox()
        Me.Label12 = New DorleVo.DmsLabel()
        Me.GroupBox1 = New DorleVo.DmsGroupControl()
        Me.DmsTextBox8 = New DorleVo.DmsTextBox()
        Me.Label9 = New DorleVo.DmsLabel()
        Me.DmsTextBox7 = New DorleVo.DmsTextBox()
        Me.Label8 = New DorleVo.DmsLabel()
        Me.DmsTextBox6 = New DorleVo.DmsTextBox()
        Me.Label7 = New DorleVo.DmsLabel()
        Me.DmsTextBox5 = New DorleVo.DmsTextBox()
        Me.Label6 = New DorleVo.DmsLabel()
        Me.Label5 = New DorleVo.DmsLabel()
        Me.txtRetail = New DorleVo.DmsTextBox()
        Me.Label4 = New DorleVo.DmsLabel()
        Me.Label3 = New DorleVo.DmsLabel()
        Me.tbDealer = New DevExpress.XtraTab.XtraTabPage()
        Me.grpMisc = New DorleVo.DmsGroupControl()
        Me.DmsCheckBox1 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox2 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox3 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox5 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox4 = New DorleVo.DmsCheckBox()
        Me.DmsTextBox20 = New DorleVo.DmsTextBox()
        Me.DmsTextBox16 = New DorleVo.DmsTextBox()
        Me.Label43 = New DorleVo.DmsLabel()
        Me.DmsTextBox14 = New DorleVo.DmsTextBox()
        Me.Label40 = New DorleVo.DmsLabel()
        Me.grpAwning = New DorleVo.DmsGroupControl()
        Me.DmsLookup9 = New DorleVo.DmsLookup()
        Me.Label38 = New DorleVo.DmsLabel()
        Me.DmsTextBox3 = New DorleVo.DmsTextBox()
        Me.Label37 = New DorleVo.DmsLabel()
        Me.DmsLookup8 = New DorleVo.DmsLookup()
        Me.Label36 = New DorleVo.DmsLabel()
        Me.DmsTextBox1 = New DorleVo.DmsTextBox()
        Me.Label35 = New DorleVo.DmsLabel()
        Me.DmsLookup7 = New DorleVo.DmsLookup()
        Me.Label34 = New DorleVo.DmsLabel()
        Me.DmsLookup6 = New DorleVo.DmsLookup()
        Me.Label33 = New DorleVo.DmsLabel()
        Me.DmsLookup5 = New DorleVo.DmsLookup()
        Me.Label32 = New DorleVo.DmsLabel()
        Me.DmsLookup4 = New DorleVo.DmsLookup()
        Me.Label31 = New DorleVo.DmsLabel()
        Me.txtDealerGroup = New DorleVo.DmsLookup()
        Me.Label29 = New DorleVo.DmsLabel()
        Me.DmsTextBox26 = New DorleVo.DmsTextBox()
        Me.Label28 = New DorleVo.DmsLabel()
        Me.DmsTextBox25 = New DorleVo.DmsTextBox()
        Me.Label27 = New DorleVo.DmsLabel()
        Me.DmsTextBox24 = New DorleVo.DmsTextBox()
        Me.Label26 = New DorleVo.DmsLabel()
        Me.GroupBox4 = New DorleVo.DmsGroupControl()
        Me.DmsTextBox19 = New DorleVo.DmsTextBox()
        Me.Label42 = New DorleVo.DmsLabel()
        Me.Label41 = New DorleVo.DmsLabel()
        Me.DmsLookup1 = New DorleVo.DmsLookup()
        Me.Label25 = New DorleVo.DmsLabel()
        Me.GroupBox3 = New DorleVo.DmsGroupControl()
        Me.DmsAccountList3 = New DorleVo.DmsAccountList()
        Me.DmsAccountList2 = New DorleVo.DmsAccountList()
        Me.DmsAccountList1 = New DorleVo.DmsAccountList()
        Me.Label22 = New DorleVo.DmsLabel()
        Me.Label21 = New DorleVo.DmsLabel()
        Me.Label20 = New DorleVo.DmsLabel()
        Me.tbStock = New DevExpress.XtraTab.XtraTabPage()
        Me.Label44 = New DorleVo.DmsLabel()
        Me.tblOrders = New DorleVo.DmsTable()
        Me.btnPrintBarCodes = New DorleVo.DmsButton()
        Me.DmsTextBox28 = New DorleVo.DmsTextBox()
        Me.Label30 = New DorleVo.DmsLabel()
        Me.DmsTextBox23 = New DorleVo.DmsTextBox()
        Me.Label24 = New DorleVo.DmsLabel()
        Me.DmsTextBox22 = New DorleVo.DmsTextBox()
        Me.Label23 = New DorleVo.DmsLabel()
        Me.tbUserDefined = New DevExpress.XtraTab.XtraTabPage()
        Me.tabLinks = New DevExpress.XtraTab.XtraTabPage()
        Me.GroupBox6 = New DorleVo.DmsGroupControl()
        Me.btnAddAlternate = New DorleVo.DmsButton()
        Me.tblAlternates = New DorleVo.DmsTable()
        Me.GroupBox5 = New DorleVo.DmsGroupControl()
        Me.rptKits = New DorleVo.DmsReport()
        Me.btnDeleteLink = New DorleVo.DmsButton()
        Me.btnUploadFile = New DorleVo.DmsButton()
        Me.btnAddExternalLink = New DorleVo.DmsButton()
        Me.rptLinks = New DorleVo.DmsReport()
        Me.tbHistory = New DevExpress.XtraTab.XtraTabPage()
        Me.BarHistory = New DorleVo.DmsBarChart()
        Me.tbAudit = New DevExpress.XtraTab.XtraTabPage()
        Me.btnExportAudit = New DorleVo.DmsButton()
        Me.btnPrintAudit = New DorleVo.DmsButton()
        Me.rptAudit = New DorleVo.DmsReport()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.GroupControl2 = New DorleVo.DmsGroupControl()
        Me.DmsTextBox52 = New DorleVo.DmsTextBox()
        Me.DmsLabel27 = New DorleVo.DmsLabel()
        Me.DmsTextBox51 = New DorleVo.DmsTextBox()
        Me.DmsLabel26 = New DorleVo.DmsLabel()
        Me.DmsTextBox50 = New DorleVo.DmsTextBox()
        Me.DmsLabel25 = New DorleVo.DmsLabel()
        Me.DmsTextBox49 = New DorleVo.DmsTextBox()
        Me.DmsLabel24 = New DorleVo.DmsLabel()
        Me.DmsTextBox48 = New DorleVo.DmsTextBox()
        Me.DmsLabel23 = New DorleVo.DmsLabel()
        Me.DmsTextBox47 = New DorleVo.DmsTextBox()
        Me.DmsLabel22 = New DorleVo.DmsLabel()
        Me.DmsTextBox46 = New DorleVo.DmsTextBox()
        Me.DmsLabel21 = New DorleVo.DmsLabel()
        Me.DmsTextBox45 = New DorleVo.DmsTextBox()
        Me.DmsLabel20 = New DorleVo.DmsLabel()
        Me.DmsTextBox44 = New DorleVo.DmsTextBox()
        Me.DmsLabel19 = New DorleVo.DmsLabel()
        Me.DmsCheckBox9 = New DorleVo.DmsCheckBox()
        Me.DmsTextBox36 = New DorleVo.DmsTextBox()
        Me.DmsLabel11 = New DorleVo.DmsLabel()
        Me.DmsTextBox37 = New DorleVo.DmsTextBox()
        Me.DmsLabel12 = New DorleVo.DmsLabel()
        Me.DmsTextBox38 = New DorleVo.DmsTextBox()
        Me.DmsLabel13 = New DorleVo.DmsLabel()
        Me.DmsTextBox39 = New DorleVo.DmsTextBox()
        Me.DmsLabel14 = New DorleVo.DmsLabel()
        Me.DmsTextBox35 = New DorleVo.DmsTextBox()
        Me.DmsLabel10 = New DorleVo.DmsLabel()
        Me.GroupControl1 = New DorleVo.DmsGroupControl()
        Me.DmsTextBox43 = New DorleVo.DmsTextBox()
        Me.DmsLabel18 = New DorleVo.DmsLabel()
        Me.DmsTextBox42 = New DorleVo.DmsTextBox()
        Me.DmsLabel17 = New DorleVo.DmsLabel()
        Me.DmsTextBox41 = New DorleVo.DmsTextBox()
        Me.DmsLabel16 = New DorleVo.DmsLabel()
        Me.DmsTextBox40 = New DorleVo.DmsTextBox()
        Me.DmsLabel15 = New DorleVo.DmsLabel()
        Me.DmsTextBox34 = New DorleVo.DmsTextBox()
        Me.DmsLabel9 = New DorleVo.DmsLabel()
        Me.DmsTextBox33 = New DorleVo.DmsTextBox()
        Me.DmsLabel8 = New DorleVo.DmsLabel()
        Me.DmsTextBox32 = New DorleVo.DmsTextBox()
        Me.DmsLabel7 = New DorleVo.DmsLabel()
        Me.DmsLabel6 = New DorleVo.DmsLabel()
        Me.DmsTextBox31 = New DorleVo.DmsTextBox()
        Me.DmsLabel5 = New DorleVo.DmsLabel()
        Me.DmsTextBox30 = New DorleVo.DmsTextBox()
        Me.DmsLabel4 = New DorleVo.DmsLabel()
        Me.DmsTextBox29 = New DorleVo.DmsTextBox()
        Me.DmsLabel3 = New DorleVo.DmsLabel()
        Me.DmsTextBox27 = New DorleVo.DmsTextBox()
        Me.DmsLabel2 = New DorleVo.DmsLabel()
        Me.DmsTextBox21 = New DorleVo.DmsTextBox()
        Me.DmsLabel1 = New DorleVo.DmsLabel()
        Me.tbShopify = New DevExpress.XtraTab.XtraTabPage()
        Me.DmsCheckBox10 = New DorleVo.DmsCheckBox()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.DmsTxtPrice = New DorleVo.DmsTextBox()
        Me.lblPrice = New System.Windows.Forms.Label()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.txtCategory = New DorleVo.DmsLookup()
        Me.DmsLkpProductStatus = New DorleVo.DmsLookup()
        Me.dmstxtProductTags = New DorleVo.DmsTextBox()
        Me.DmstxtmDescription = New DorleVo.DmsTextBox()
        Me.txtVendor = New DorleVo.DmsTextBox()
        Me.txtProductTitle = New DorleVo.DmsTextBox()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.lblProductTitle = New System.Windows.Forms.Label()
        Me.lblCategory = New System.Windows.Forms.Label()
        Me.lblSubCategory = New System.Windows.Forms.Label()
        Me.lblDescription = New System.Windows.Forms.Label()
        Me.lblProductStatus = New System.Windows.Forms.Label()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.dmstxtImageUrl = New DorleVo.DmsTextBox()
        Me.pbImage = New System.Windows.Forms.PictureBox()
        Me.DmsImageUploadButton = New System.Windows.Forms.Button()
        Me.lblImage = New System.Windows.Forms.Label()
        Me.Label1 = New DorleVo.DmsLabel()
        Me.Label2 = New DorleVo.DmsLabel()
        Me.txtPartNo = New DorleVo.DmsTextBox()
        Me.DmsTextBox2 = New DorleVo.DmsTextBox()
        Me.btnUpdate = New DorleVo.DmsButton()
        Me.btnSearch = New DorleVo.DmsButton()
        Me.BtnClearD = New DorleVo.DmsButton()
        CType(Me.TabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.tbGlobal.SuspendLayout()
        CType(Me.DmsCheckBox8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.GroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.tbDealer.SuspendLayout()
        CType(Me.grpMisc, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpMisc.SuspendLayout()
        CType(Me.DmsCheckBox1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpAwning, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpAwning.SuspendLayout()
        CType(Me.GroupBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        CType(Me.GroupBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.tbStock.SuspendLayout()
        Me.tabLinks.SuspendLayout()
        CType(Me.GroupBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox6.SuspendLayout()
        CType(Me.GroupBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox5.SuspendLayout()
        Me.tbHistory.SuspendLayout()
        Me.tbAudit.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.DmsCheckBox9.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        Me.tbShopify.SuspendLayout()
        CType(Me.DmsCheckBox10.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        CType(Me.pbImage, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.TabControl1.Location = New System.Drawing.Point(6, 94)
        Me.TabControl1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.TabControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedTabPage = Me.tbGlobal
        Me.TabControl1.Size = New System.Drawing.Size(1332, 603)
        Me.TabControl1.TabIndex = 1
        Me.TabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tbGlobal, Me.tbDealer, Me.tbStock, Me.tbUserDefined, Me.tabLinks, Me.tbHistory, Me.tbAudit, Me.XtraTabPage1, Me.tbShopify})
        '
        'tbGlobal
        '
        Me.tbGlobal.Appearance.PageClient.BackColor = System.Drawing.Color.White
        Me.tbGlobal.Appearance.PageClient.Options.UseBackColor = True
        Me.tbGlobal.Controls.Add(Me.BtnClearDiscount)
        Me.tbGlobal.Controls.Add(Me.DmsCheckBox8)
        Me.tbGlobal.Controls.Add(Me.DmsCheckBox7)
        Me.tbGlobal.Controls.Add(Me.DmsTextBox4)
        Me.tbGlobal.Controls.Add(Me.Label39)
        Me.tbGlobal.Controls.Add(Me.DmsCheckBox6)
        Me.tbGlobal.Controls.Add(Me.DmsButton1)
        Me.tbGlobal.Controls.Add(Me.DmsLookup3)
        Me.tbGlobal.Controls.Add(Me.DmsLookup2)
        Me.tbGlobal.Controls.Add(Me.txtDiscountCode)
        Me.tbGlobal.Controls.Add(Me.txtFranchise)
        Me.tbGlobal.Controls.Add(Me.DmsTextBox18)
        Me.tbGlobal.Controls.Add(Me.Label19)
        Me.tbGlobal.Controls.Add(Me.DmsTextBox17)
        Me.tbGlobal.Controls.Add(Me.Label18)
        Me.tbGlobal.Controls.Add(Me.Label17)
        Me.tbGlobal.Controls.Add(Me.DmsTextBox15)
        Me.tbGlobal.Controls.Add(Me.Label16)
        Me.tbGlobal.Controls.Add(Me.Label15)
        Me.tbGlobal.Controls.Add(Me.DmsTextBox13)
        Me.tbGlobal.Controls.Add(Me.Label14)
        Me.tbGlobal.Controls.Add(Me.DmsTextBox12)
        Me.tbGlobal.Controls.Add(Me.Label13)
        Me.tbGlobal.Controls.Add(Me.GroupBox2)
        Me.tbGlobal.Controls.Add(Me.GroupBox1)
        Me.tbGlobal.Controls.Add(Me.Label5)
        Me.tbGlobal.Controls.Add(Me.txtRetail)
        Me.tbGlobal.Controls.Add(Me.Label4)
        Me.tbGlobal.Controls.Add(Me.Label3)
        Me.tbGlobal.Name = "tbGlobal"
        Me.tbGlobal.Size = New System.Drawing.Size(1328, 562)
        Me.tbGlobal.Text = "Global"
        '
        'BtnClearDiscount
        '
        Me.BtnClearDiscount.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.BtnClearDiscount.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.BtnClearDiscount.Appearance.ForeColor = System.Drawing.Color.Black
        Me.BtnClearDiscount.Appearance.Options.UseBackColor = True
        Me.BtnClearDiscount.Appearance.Options.UseBorderColor = True
        Me.BtnClearDiscount.Appearance.Options.UseForeColor = True
        Me.BtnClearDiscount.Appearance.Options.UseTextOptions = True
        Me.BtnClearDiscount.AppearanceHovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.BtnClearDiscount.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.BtnClearDiscount.AppearanceHovered.Options.UseBackColor = True
        Me.BtnClearDiscount.AppearanceHovered.Options.UseForeColor = True
        Me.BtnClearDiscount.DefaultButton = False
        Me.BtnClearDiscount.DmsDataControl = Nothing
        Me.BtnClearDiscount.Location = New System.Drawing.Point(406, 48)
        Me.BtnClearDiscount.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.BtnClearDiscount.Name = "BtnClearDiscount"
        Me.BtnClearDiscount.Size = New System.Drawing.Size(43, 24)
        Me.BtnClearDiscount.TabIndex = 34
        Me.BtnClearDiscount.Text = "Clear"
        Me.BtnClearDiscount.UseVisualStyleBackColor = False
        '
        'DmsCheckBox8
        '
        Me.DmsCheckBox8.Amc = 92
        Me.DmsCheckBox8.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox8.DmsDataControl = Nothing
        Me.DmsCheckBox8.enabled = True
        Me.DmsCheckBox8.FlatStyle = "Flat"
        Me.DmsCheckBox8.Location = New System.Drawing.Point(248, 144)
        Me.DmsCheckBox8.Name = "DmsCheckBox8"
        Me.DmsCheckBox8.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox8.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox8.Properties.Caption = "Allow fractional quantities ?"
        Me.DmsCheckBox8.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox8.RecordName = "Part"
        Me.DmsCheckBox8.Size = New System.Drawing.Size(232, 19)
        Me.DmsCheckBox8.Svmc = 0
        Me.DmsCheckBox8.TabIndex = 33
        Me.DmsCheckBox8.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DmsCheckBox8.TextImageRelation = Nothing
        Me.DmsCheckBox8.UseVisualStyleBackColor = False
        Me.DmsCheckBox8.Vmc = 0
        '
        'DmsCheckBox7
        '
        Me.DmsCheckBox7.Amc = 84
        Me.DmsCheckBox7.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.DmsCheckBox7.DmsDataControl = Nothing
        Me.DmsCheckBox7.enabled = True
        Me.DmsCheckBox7.FlatStyle = "Flat"
        Me.DmsCheckBox7.Location = New System.Drawing.Point(416, 352)
        Me.DmsCheckBox7.Name = "DmsCheckBox7"
        Me.DmsCheckBox7.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox7.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox7.Properties.Caption = "Print Bar Code on Goods Ins?"
        Me.DmsCheckBox7.RecordName = "Part"
        Me.DmsCheckBox7.Size = New System.Drawing.Size(192, 19)
        Me.DmsCheckBox7.Svmc = 0
        Me.DmsCheckBox7.TabIndex = 32
        Me.DmsCheckBox7.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DmsCheckBox7.TextImageRelation = Nothing
        Me.DmsCheckBox7.UseVisualStyleBackColor = False
        Me.DmsCheckBox7.Vmc = 0
        '
        'DmsTextBox4
        '
        Me.DmsTextBox4.AIPrompt = ""
        Me.DmsTextBox4.Amc = 83
        Me.DmsTextBox4.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox4.Appearance.Options.UseFont = True
        Me.DmsTextBox4.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox4.DmsDataControl = Nothing
        Me.DmsTextBox4.HintText = ""
        Me.DmsTextBox4.IsModified = False
        Me.DmsTextBox4.IsSage = False
        Me.DmsTextBox4.Location = New System.Drawing.Point(120, 352)
        Me.DmsTextBox4.MultiLine = False
        Me.DmsTextBox4.MultiLineSeperator = "ü"
        Me.DmsTextBox4.Name = "DmsTextBox4"
        Me.DmsTextBox4.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox4.Password = False
        Me.DmsTextBox4.ReadOnly = False
        Me.DmsTextBox4.RecordName = "Part"
        Me.DmsTextBox4.SelectionStart = 0
        Me.DmsTextBox4.Size = New System.Drawing.Size(272, 24)
        Me.DmsTextBox4.Svmc = 0
        Me.DmsTextBox4.TabIndex = 31
        Me.DmsTextBox4.Type = DorleVo.DmsTextBox.DataType.alphanumeric
        Me.DmsTextBox4.Vmc = 0
        Me.DmsTextBox4.WordWrap = False
        '
        'Label39
        '
        Me.Label39.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label39.ImageAlign = Nothing
        Me.Label39.Location = New System.Drawing.Point(16, 352)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(60, 13)
        Me.Label39.TabIndex = 30
        Me.Label39.Text = "Bar Code No"
        Me.Label39.TextAlign = Nothing
        '
        'DmsCheckBox6
        '
        Me.DmsCheckBox6.Amc = 71
        Me.DmsCheckBox6.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.DmsCheckBox6.DmsDataControl = Nothing
        Me.DmsCheckBox6.enabled = True
        Me.DmsCheckBox6.FlatStyle = "Flat"
        Me.DmsCheckBox6.Location = New System.Drawing.Point(328, 312)
        Me.DmsCheckBox6.Name = "DmsCheckBox6"
        Me.DmsCheckBox6.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox6.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox6.Properties.Caption = "Part has ""Sell By"" Date ?"
        Me.DmsCheckBox6.RecordName = "Part"
        Me.DmsCheckBox6.Size = New System.Drawing.Size(192, 19)
        Me.DmsCheckBox6.Svmc = 0
        Me.DmsCheckBox6.TabIndex = 29
        Me.DmsCheckBox6.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DmsCheckBox6.TextImageRelation = Nothing
        Me.DmsCheckBox6.UseVisualStyleBackColor = False
        Me.DmsCheckBox6.Vmc = 1
        '
        'DmsButton1
        '
        Me.DmsButton1.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.DmsButton1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsButton1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.DmsButton1.Appearance.Options.UseBackColor = True
        Me.DmsButton1.Appearance.Options.UseFont = True
        Me.DmsButton1.Appearance.Options.UseForeColor = True
        Me.DmsButton1.DefaultButton = False
        Me.DmsButton1.DmsDataControl = Nothing
        Me.DmsButton1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsButton1.Location = New System.Drawing.Point(632, 416)
        Me.DmsButton1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.DmsButton1.Name = "DmsButton1"
        Me.DmsButton1.Size = New System.Drawing.Size(75, 23)
        Me.DmsButton1.TabIndex = 28
        Me.DmsButton1.Text = "Supercede"
        Me.DmsButton1.UseVisualStyleBackColor = False
        '
        'DmsLookup3
        '
        Me.DmsLookup3.AllowCreate = True
        Me.DmsLookup3.Amc = 16
        Me.DmsLookup3.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup3.Appearance.Options.UseFont = True
        Me.DmsLookup3.CacheResults = False
        Me.DmsLookup3.DefaultValue = ""
        Me.DmsLookup3.Description = Nothing
        Me.DmsLookup3.DmsDataControl = Nothing
        Me.DmsLookup3.DmsRecordName = "Part"
        Me.DmsLookup3.IsCompany = False
        Me.DmsLookup3.Location = New System.Drawing.Point(120, 384)
        Me.DmsLookup3.LookupAmc = "1"
        Me.DmsLookup3.LookupData = ""
        Me.DmsLookup3.LookupFileName = "PROFILE.TABLES"
        Me.DmsLookup3.LookupItemName = "PARTS.GROUPS"
        Me.DmsLookup3.Name = "DmsLookup3"
        Me.DmsLookup3.Size = New System.Drawing.Size(320, 24)
        Me.DmsLookup3.Svmc = 0
        Me.DmsLookup3.TabIndex = 27
        Me.DmsLookup3.Value = Nothing
        Me.DmsLookup3.Vmc = 0
        '
        'DmsLookup2
        '
        Me.DmsLookup2.AllowCreate = False
        Me.DmsLookup2.Amc = 21
        Me.DmsLookup2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup2.Appearance.Options.UseFont = True
        Me.DmsLookup2.CacheResults = False
        Me.DmsLookup2.DefaultValue = "1"
        Me.DmsLookup2.Description = Nothing
        Me.DmsLookup2.DmsDataControl = Nothing
        Me.DmsLookup2.DmsRecordName = "Part"
        Me.DmsLookup2.IsCompany = True
        Me.DmsLookup2.Location = New System.Drawing.Point(120, 112)
        Me.DmsLookup2.LookupAmc = "1"
        Me.DmsLookup2.LookupData = ""
        Me.DmsLookup2.LookupFileName = "PARAMETERS"
        Me.DmsLookup2.LookupItemName = "VAT.RATES"
        Me.DmsLookup2.Name = "DmsLookup2"
        Me.DmsLookup2.Size = New System.Drawing.Size(176, 24)
        Me.DmsLookup2.Svmc = 0
        Me.DmsLookup2.TabIndex = 26
        Me.DmsLookup2.Value = Nothing
        Me.DmsLookup2.Vmc = 0
        '
        'txtDiscountCode
        '
        Me.txtDiscountCode.AllowCreate = False
        Me.txtDiscountCode.Amc = 7
        Me.txtDiscountCode.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDiscountCode.Appearance.Options.UseFont = True
        Me.txtDiscountCode.CacheResults = False
        Me.txtDiscountCode.DefaultValue = Nothing
        Me.txtDiscountCode.Description = Nothing
        Me.txtDiscountCode.DmsDataControl = Nothing
        Me.txtDiscountCode.DmsRecordName = "Part"
        Me.txtDiscountCode.IsCompany = False
        Me.txtDiscountCode.Location = New System.Drawing.Point(312, 48)
        Me.txtDiscountCode.LookupAmc = "1"
        Me.txtDiscountCode.LookupData = ""
        Me.txtDiscountCode.LookupFileName = "PROFILE.TABLES"
        Me.txtDiscountCode.LookupItemName = Nothing
        Me.txtDiscountCode.Name = "txtDiscountCode"
        Me.txtDiscountCode.Size = New System.Drawing.Size(88, 24)
        Me.txtDiscountCode.Svmc = 0
        Me.txtDiscountCode.TabIndex = 25
        Me.txtDiscountCode.Value = Nothing
        Me.txtDiscountCode.Vmc = 0
        '
        'txtFranchise
        '
        Me.txtFranchise.AllowCreate = True
        Me.txtFranchise.Amc = 4
        Me.txtFranchise.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFranchise.Appearance.Options.UseFont = True
        Me.txtFranchise.CacheResults = False
        Me.txtFranchise.DefaultValue = "1"
        Me.txtFranchise.Description = Nothing
        Me.txtFranchise.DmsDataControl = Nothing
        Me.txtFranchise.DmsRecordName = "Part"
        Me.txtFranchise.IsCompany = False
        Me.txtFranchise.Location = New System.Drawing.Point(120, 16)
        Me.txtFranchise.LookupAmc = "1"
        Me.txtFranchise.LookupData = ""
        Me.txtFranchise.LookupFileName = "PROFILE.TABLES"
        Me.txtFranchise.LookupItemName = "FRANCHISE"
        Me.txtFranchise.Name = "txtFranchise"
        Me.txtFranchise.Size = New System.Drawing.Size(280, 24)
        Me.txtFranchise.Svmc = 0
        Me.txtFranchise.TabIndex = 24
        Me.txtFranchise.Value = Nothing
        Me.txtFranchise.Vmc = 0
        '
        'DmsTextBox18
        '
        Me.DmsTextBox18.AIPrompt = ""
        Me.DmsTextBox18.Amc = 23
        Me.DmsTextBox18.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox18.Appearance.Options.UseFont = True
        Me.DmsTextBox18.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox18.DmsDataControl = Nothing
        Me.DmsTextBox18.Enabled = False
        Me.DmsTextBox18.HintText = ""
        Me.DmsTextBox18.IsModified = False
        Me.DmsTextBox18.IsSage = False
        Me.DmsTextBox18.Location = New System.Drawing.Point(440, 416)
        Me.DmsTextBox18.MultiLine = False
        Me.DmsTextBox18.MultiLineSeperator = "ü"
        Me.DmsTextBox18.Name = "DmsTextBox18"
        Me.DmsTextBox18.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox18.Password = False
        Me.DmsTextBox18.ReadOnly = False
        Me.DmsTextBox18.RecordName = "Part"
        Me.DmsTextBox18.SelectionStart = 0
        Me.DmsTextBox18.Size = New System.Drawing.Size(168, 24)
        Me.DmsTextBox18.Svmc = 0
        Me.DmsTextBox18.TabIndex = 23
        Me.DmsTextBox18.Type = DorleVo.DmsTextBox.DataType.alphanumeric
        Me.DmsTextBox18.Vmc = 0
        Me.DmsTextBox18.WordWrap = False
        '
        'Label19
        '
        Me.Label19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label19.ImageAlign = Nothing
        Me.Label19.Location = New System.Drawing.Point(344, 416)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(72, 13)
        Me.Label19.TabIndex = 22
        Me.Label19.Text = "Superceded To"
        Me.Label19.TextAlign = Nothing
        '
        'DmsTextBox17
        '
        Me.DmsTextBox17.AIPrompt = ""
        Me.DmsTextBox17.Amc = 24
        Me.DmsTextBox17.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox17.Appearance.Options.UseFont = True
        Me.DmsTextBox17.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox17.DmsDataControl = Nothing
        Me.DmsTextBox17.HintText = ""
        Me.DmsTextBox17.IsModified = False
        Me.DmsTextBox17.IsSage = False
        Me.DmsTextBox17.Location = New System.Drawing.Point(120, 416)
        Me.DmsTextBox17.MultiLine = False
        Me.DmsTextBox17.MultiLineSeperator = "ü"
        Me.DmsTextBox17.Name = "DmsTextBox17"
        Me.DmsTextBox17.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox17.Password = False
        Me.DmsTextBox17.ReadOnly = False
        Me.DmsTextBox17.RecordName = "Part"
        Me.DmsTextBox17.SelectionStart = 0
        Me.DmsTextBox17.Size = New System.Drawing.Size(168, 24)
        Me.DmsTextBox17.Svmc = 0
        Me.DmsTextBox17.TabIndex = 21
        Me.DmsTextBox17.Type = DorleVo.DmsTextBox.DataType.alphanumeric
        Me.DmsTextBox17.Vmc = 0
        Me.DmsTextBox17.WordWrap = False
        '
        'Label18
        '
        Me.Label18.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label18.ImageAlign = Nothing
        Me.Label18.Location = New System.Drawing.Point(16, 416)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(84, 13)
        Me.Label18.TabIndex = 20
        Me.Label18.Text = "Superceded From"
        Me.Label18.TextAlign = Nothing
        '
        'Label17
        '
        Me.Label17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label17.ImageAlign = Nothing
        Me.Label17.Location = New System.Drawing.Point(16, 112)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(45, 13)
        Me.Label17.TabIndex = 18
        Me.Label17.Text = "VAT Rate"
        Me.Label17.TextAlign = Nothing
        '
        'DmsTextBox15
        '
        Me.DmsTextBox15.AIPrompt = ""
        Me.DmsTextBox15.Amc = 20
        Me.DmsTextBox15.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox15.Appearance.Options.UseFont = True
        Me.DmsTextBox15.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox15.DmsDataControl = Nothing
        Me.DmsTextBox15.HintText = ""
        Me.DmsTextBox15.IsModified = False
        Me.DmsTextBox15.IsSage = False
        Me.DmsTextBox15.Location = New System.Drawing.Point(120, 144)
        Me.DmsTextBox15.MultiLine = False
        Me.DmsTextBox15.MultiLineSeperator = "ü"
        Me.DmsTextBox15.Name = "DmsTextBox15"
        Me.DmsTextBox15.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox15.Password = False
        Me.DmsTextBox15.ReadOnly = False
        Me.DmsTextBox15.RecordName = "Part"
        Me.DmsTextBox15.SelectionStart = 0
        Me.DmsTextBox15.Size = New System.Drawing.Size(48, 24)
        Me.DmsTextBox15.Svmc = 0
        Me.DmsTextBox15.TabIndex = 17
        Me.DmsTextBox15.Type = DorleVo.DmsTextBox.DataType.numeric
        Me.DmsTextBox15.Vmc = 0
        Me.DmsTextBox15.WordWrap = False
        '
        'Label16
        '
        Me.Label16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label16.ImageAlign = Nothing
        Me.Label16.Location = New System.Drawing.Point(16, 144)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(44, 13)
        Me.Label16.TabIndex = 16
        Me.Label16.Text = "Pack Size"
        Me.Label16.TextAlign = Nothing
        '
        'Label15
        '
        Me.Label15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label15.ImageAlign = Nothing
        Me.Label15.Location = New System.Drawing.Point(16, 384)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(29, 13)
        Me.Label15.TabIndex = 14
        Me.Label15.Text = "Group"
        Me.Label15.TextAlign = Nothing
        '
        'DmsTextBox13
        '
        Me.DmsTextBox13.AIPrompt = ""
        Me.DmsTextBox13.Amc = 19
        Me.DmsTextBox13.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox13.Appearance.Options.UseFont = True
        Me.DmsTextBox13.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox13.DmsDataControl = Nothing
        Me.DmsTextBox13.HintText = ""
        Me.DmsTextBox13.IsModified = False
        Me.DmsTextBox13.IsSage = False
        Me.DmsTextBox13.Location = New System.Drawing.Point(312, 80)
        Me.DmsTextBox13.MultiLine = False
        Me.DmsTextBox13.MultiLineSeperator = "ü"
        Me.DmsTextBox13.Name = "DmsTextBox13"
        Me.DmsTextBox13.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox13.Password = False
        Me.DmsTextBox13.ReadOnly = False
        Me.DmsTextBox13.RecordName = "Part"
        Me.DmsTextBox13.SelectionStart = 0
        Me.DmsTextBox13.Size = New System.Drawing.Size(72, 24)
        Me.DmsTextBox13.Svmc = 0
        Me.DmsTextBox13.TabIndex = 13
        Me.DmsTextBox13.Type = DorleVo.DmsTextBox.DataType.decimals
        Me.DmsTextBox13.Vmc = 0
        Me.DmsTextBox13.WordWrap = False
        '
        'Label14
        '
        Me.Label14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label14.ImageAlign = Nothing
        Me.Label14.Location = New System.Drawing.Point(227, 80)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(32, 13)
        Me.Label14.TabIndex = 12
        Me.Label14.Text = "S/Cost"
        Me.Label14.TextAlign = Nothing
        '
        'DmsTextBox12
        '
        Me.DmsTextBox12.AIPrompt = ""
        Me.DmsTextBox12.Amc = 18
        Me.DmsTextBox12.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox12.Appearance.Options.UseFont = True
        Me.DmsTextBox12.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox12.DmsDataControl = Nothing
        Me.DmsTextBox12.HintText = ""
        Me.DmsTextBox12.IsModified = False
        Me.DmsTextBox12.IsSage = False
        Me.DmsTextBox12.Location = New System.Drawing.Point(120, 80)
        Me.DmsTextBox12.MultiLine = False
        Me.DmsTextBox12.MultiLineSeperator = "ü"
        Me.DmsTextBox12.Name = "DmsTextBox12"
        Me.DmsTextBox12.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox12.Password = False
        Me.DmsTextBox12.ReadOnly = False
        Me.DmsTextBox12.RecordName = "Part"
        Me.DmsTextBox12.SelectionStart = 0
        Me.DmsTextBox12.Size = New System.Drawing.Size(72, 24)
        Me.DmsTextBox12.Svmc = 0
        Me.DmsTextBox12.TabIndex = 11
        Me.DmsTextBox12.Type = DorleVo.DmsTextBox.DataType.decimals
        Me.DmsTextBox12.Vmc = 0
        Me.DmsTextBox12.WordWrap = False
        '
        'Label13
        '
        Me.Label13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label13.ImageAlign = Nothing
        Me.Label13.Location = New System.Drawing.Point(16, 80)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(49, 13)
        Me.Label13.TabIndex = 10
        Me.Label13.Text = "Surcharge"
        Me.Label13.TextAlign = Nothing
        '
        'GroupBox2
        '
        Me.GroupBox2.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.GroupBox2.Appearance.Options.UseBackColor = True
        Me.GroupBox2.Controls.Add(Me.DmsTextBox9)
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Controls.Add(Me.DmsTextBox10)
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Controls.Add(Me.DmsTextBox11)
        Me.GroupBox2.Controls.Add(Me.Label12)
        Me.GroupBox2.Location = New System.Drawing.Point(328, 176)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox2.Size = New System.Drawing.Size(248, 128)
        Me.GroupBox2.TabIndex = 9
        Me.GroupBox2.Text = "Purchasing Details"
        '
        'DmsTextBox9
        '
        Me.DmsTextBox9.AIPrompt = ""
        Me.DmsTextBox9.Amc = 14
        Me.DmsTextBox9.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox9.Appearance.Options.UseFont = True
        Me.DmsTextBox9.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox9.DmsDataControl = Nothing
        Me.DmsTextBox9.HintText = ""
        Me.DmsTextBox9.IsModified = False
        Me.DmsTextBox9.IsSage = False
        Me.DmsTextBox9.Location = New System.Drawing.Point(104, 61)
        Me.DmsTextBox9.MultiLine = False
        Me.DmsTextBox9.MultiLineSeperator = "ü"
        Me.DmsTextBox9.Name = "DmsTextBox9"
        Me.DmsTextBox9.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox9.Password = False
        Me.DmsTextBox9.ReadOnly = False
        Me.DmsTextBox9.RecordName = "Part"
        Me.DmsTextBox9.SelectionStart = 0
        Me.DmsTextBox9.Size = New System.Drawing.Size(72, 24)
        Me.DmsTextBox9.Svmc = 0
        Me.DmsTextBox9.TabIndex = 19
        Me.DmsTextBox9.Type = DorleVo.DmsTextBox.DataType.decimals
        Me.DmsTextBox9.Vmc = 0
        Me.DmsTextBox9.WordWrap = False
        '
        'Label10
        '
        Me.Label10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label10.ImageAlign = Nothing
        Me.Label10.Location = New System.Drawing.Point(16, 93)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(49, 13)
        Me.Label10.TabIndex = 18
        Me.Label10.Text = "Local Cost"
        Me.Label10.TextAlign = Nothing
        '
        'DmsTextBox10
        '
        Me.DmsTextBox10.AIPrompt = ""
        Me.DmsTextBox10.Amc = 15
        Me.DmsTextBox10.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox10.Appearance.Options.UseFont = True
        Me.DmsTextBox10.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox10.DmsDataControl = Nothing
        Me.DmsTextBox10.HintText = ""
        Me.DmsTextBox10.IsModified = False
        Me.DmsTextBox10.IsSage = False
        Me.DmsTextBox10.Location = New System.Drawing.Point(104, 93)
        Me.DmsTextBox10.MultiLine = False
        Me.DmsTextBox10.MultiLineSeperator = "ü"
        Me.DmsTextBox10.Name = "DmsTextBox10"
        Me.DmsTextBox10.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox10.Password = False
        Me.DmsTextBox10.ReadOnly = False
        Me.DmsTextBox10.RecordName = "Part"
        Me.DmsTextBox10.SelectionStart = 0
        Me.DmsTextBox10.Size = New System.Drawing.Size(72, 24)
        Me.DmsTextBox10.Svmc = 0
        Me.DmsTextBox10.TabIndex = 17
        Me.DmsTextBox10.Type = DorleVo.DmsTextBox.DataType.decimals
        Me.DmsTextBox10.Vmc = 0
        Me.DmsTextBox10.WordWrap = False
        '
        'Label11
        '
        Me.Label11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label11.ImageAlign = Nothing
        Me.Label11.Location = New System.Drawing.Point(16, 61)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(24, 13)
        Me.Label11.TabIndex = 16
        Me.Label11.Text = "VOR "
        Me.Label11.TextAlign = Nothing
        '
        'DmsTextBox11
        '
        Me.DmsTextBox11.AIPrompt = ""
        Me.DmsTextBox11.Amc = 13
        Me.DmsTextBox11.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox11.Appearance.Options.UseFont = True
        Me.DmsTextBox11.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox11.DmsDataControl = Nothing
        Me.DmsTextBox11.HintText = ""
        Me.DmsTextBox11.IsModified = False
        Me.DmsTextBox11.IsSage = False
        Me.DmsTextBox11.Location = New System.Drawing.Point(104, 29)
        Me.DmsTextBox11.MultiLine = False
        Me.DmsTextBox11.MultiLineSeperator = "ü"
        Me.DmsTextBox11.Name = "DmsTextBox11"
        Me.DmsTextBox11.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox11.Password = False
        Me.DmsTextBox11.ReadOnly = False
        Me.DmsTextBox11.RecordName = "Part"
        Me.DmsTextBox11.SelectionStart = 0
        Me.DmsTextBox11.Size = New System.Drawing.Size(72, 24)
        Me.DmsTextBox11.Svmc = 0
        Me.DmsTextBox11.TabIndex = 15
        Me.DmsTextBox11.Type = DorleVo.DmsTextBox.DataType.decimals
        Me.DmsTextBox11.Vmc = 0
        Me.DmsTextBox11.WordWrap = False
        '
        'Label12
        '
        Me.Label12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label12.ImageAlign = Nothing
        Me.Label12.Location = New System.Drawing.Point(16, 29)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(57, 13)
        Me.Label12.TabIndex = 14
        Me.Label12.Text = "Stock Order"
        Me.Label12.TextAlign = Nothing
        '
        'GroupBox1
        '
        Me.GroupBox1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.GroupBox1.Appearance.Options.UseBackColor = True
        Me.GroupBox1.Controls.Add(Me.DmsTextBox8)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.DmsTextBox7)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.DmsTextBox6)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.DmsTextBox5)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Location = New System.Drawing.Point(16, 176)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox1.Size = New System.Drawing.Size(296, 152)
        Me.GroupBox1.TabIndex = 8
        Me.GroupBox1.Text = "Sale Prices"
        '
        'DmsTextBox8
        '
        Me.DmsTextBox8.AIPrompt = ""
        Me.DmsTextBox8.Amc = 10
        Me.DmsTextBox8.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox8.Appearance.Options.UseFont = True
        Me.DmsTextBox8.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox8.DmsDataControl = Nothing
        Me.DmsTextBox8.HintText = ""
        Me.DmsTextBox8.IsModified = False
        Me.DmsTextBox8.IsSage = False
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
    End Sub '  InitializeComponent

End Class
