Imports DorleVo

Partial Class FrmPartsSales
    Inherits TalvoTia.frmDmsBase

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmPartsSales))
        Me.GroupBox1 = New DorleVo.DmsGroupControl()
        Me.btnAddFreePartVHC = New DorleVo.DmsButton()
        Me.btnCarpataPartVHC = New DorleVo.DmsButton()
        Me.DmsButton2 = New DorleVo.DmsButton()
        Me.DmsButton1 = New DorleVo.DmsButton()
        Me.btnNewPart = New DorleVo.DmsButton()
        Me.BtnGroupStock = New DorleVo.DmsButton()
        Me.BtnInvoiceNote = New DorleVo.DmsButton()
        Me.BtnAlternates = New DorleVo.DmsButton()
        Me.LblMessage = New DorleVo.DmsLabel()
        Me.DmsTextBox16 = New DorleVo.DmsTextBox()
        Me.Label24 = New DorleVo.DmsLabel()
        Me.BtnLastInvValue = New DorleVo.DmsButton()
        Me.BtnInfo = New DorleVo.DmsButton()
        Me.BtnRefresh = New DorleVo.DmsButton()
        Me.DmsTextBox11 = New DorleVo.DmsTextBox()
        Me.Label17 = New DorleVo.DmsLabel()
        Me.BtnSearch = New DorleVo.DmsButton()
        Me.TxtSurcharge = New DorleVo.DmsTextBox()
        Me.LblSurcharge = New DorleVo.DmsLabel()
        Me.BtnOrder = New DorleVo.DmsButton()
        Me.BtnQty = New DorleVo.DmsButton()
        Me.DmsTextBox4 = New DorleVo.DmsTextBox()
        Me.Label9 = New DorleVo.DmsLabel()
        Me.BtnUpdatePrice = New DorleVo.DmsButton()
        Me.DmsTextBox1 = New DorleVo.DmsTextBox()
        Me.Label8 = New DorleVo.DmsLabel()
        Me.BtnAddPart = New DorleVo.DmsButton()
        Me.Label4 = New DorleVo.DmsLabel()
        Me.TxtDescription = New DorleVo.DmsTextBox()
        Me.TxtPrice = New DorleVo.DmsTextBox()
        Me.Label3 = New DorleVo.DmsLabel()
        Me.DmsTextBox2 = New DorleVo.DmsTextBox()
        Me.Label2 = New DorleVo.DmsLabel()
        Me.TxtPartNo = New DorleVo.DmsTextBox()
        Me.Label1 = New DorleVo.DmsLabel()
        Me.RptInvoice = New DorleVo.DmsReport()
        Me.Label5 = New DorleVo.DmsLabel()
        Me.Label6 = New DorleVo.DmsLabel()
        Me.Label7 = New DorleVo.DmsLabel()
        Me.TxtGoods = New DorleVo.DmsLabel()
        Me.TxtVat = New DorleVo.DmsLabel()
        Me.TxtTotal = New DorleVo.DmsLabel()
        Me.TabControl1 = New DorleVo.NavTabControl()
        Me.TabInvoice = New DevExpress.XtraTab.XtraTabPage()
        Me.TabPartsOnJob = New DevExpress.XtraTab.XtraTabPage()
        Me.BtnExportPartsJobList = New DorleVo.DmsButton()
        Me.BtnPrintJobPartsList = New DorleVo.DmsButton()
        Me.TablePartsOnJob = New DorleVo.DmsTable()
        Me.TabJobcard = New DevExpress.XtraTab.XtraTabPage()
        Me.DmsTextBox12 = New DorleVo.DmsTextBox()
        Me.Label18 = New DorleVo.DmsLabel()
        Me.DmsTextBox7 = New DorleVo.DmsTextBox()
        Me.Label10 = New DorleVo.DmsLabel()
        Me.DmsTextBox6 = New DorleVo.DmsTextBox()
        Me.Label11 = New DorleVo.DmsLabel()
        Me.DmsTextBox5 = New DorleVo.DmsTextBox()
        Me.Label12 = New DorleVo.DmsLabel()
        Me.DmsTextBox3 = New DorleVo.DmsTextBox()
        Me.Label13 = New DorleVo.DmsLabel()
        Me.DmsTextBox8 = New DorleVo.DmsTextBox()
        Me.Label14 = New DorleVo.DmsLabel()
        Me.DmsTextBox9 = New DorleVo.DmsTextBox()
        Me.Label15 = New DorleVo.DmsLabel()
        Me.DmsTextBox10 = New DorleVo.DmsTextBox()
        Me.Label16 = New DorleVo.DmsLabel()
        Me.TabVRM = New DevExpress.XtraTab.XtraTabPage()
        Me.DmsTextBox13 = New DorleVo.DmsTextBox()
        Me.Label20 = New DorleVo.DmsLabel()
        Me.DmsTextBox14 = New DorleVo.DmsTextBox()
        Me.Label21 = New DorleVo.DmsLabel()
        Me.DmsTextBox15 = New DorleVo.DmsTextBox()
        Me.Label22 = New DorleVo.DmsLabel()
        Me.Label23 = New DorleVo.DmsLabel()
        Me.DmsModel1 = New DorleVo.DmsModel()
        Me.BtnVrmLookup = New DorleVo.DmsButton()
        Me.TxtVrmRegNo = New DorleVo.DmsTextBox()
        Me.Label19 = New DorleVo.DmsLabel()
        Me.TabKits = New DevExpress.XtraTab.XtraTabPage()
        Me.TabPickList = New DevExpress.XtraTab.XtraTabPage()
        Me.BtnPickListDelete = New DorleVo.DmsButton()
        Me.TblPickList = New DorleVo.DmsTable()
        Me.TpVhcDetails = New DevExpress.XtraTab.XtraTabPage()
        Me.RptVhcItems = New DorleVo.DmsReport()
        Me.TpVhcs = New DevExpress.XtraTab.XtraTabPage()
        Me.RptVhcJobs = New DorleVo.DmsReport()
        Me.TabServiceHistory = New DevExpress.XtraTab.XtraTabPage()
        Me.rptServiceHistory = New DorleVo.DmsReport()
        Me.RibbonControl1 = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.BtnCompleteCustomer2 = New DevExpress.XtraBars.BarButtonItem()
        Me.BtnWorkshop2 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.BtnCompleteTransfer2 = New DevExpress.XtraBars.BarButtonItem()
        Me.BtnCompleteReceipt2 = New DevExpress.XtraBars.BarButtonItem()
        Me.BtnSpecialOrder = New DevExpress.XtraBars.BarButtonItem()
        Me.BtnOrders = New DevExpress.XtraBars.BarButtonItem()
        Me.BtnVanDelivery = New DevExpress.XtraBars.BarButtonItem()
        Me.BtnCreditExchange = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.BtnCancelSale = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem3 = New DevExpress.XtraBars.BarButtonItem()
        Me.BtnLogout = New DevExpress.XtraBars.BarButtonItem()
        Me.BtnPrePickReport = New DevExpress.XtraBars.BarButtonItem()
        Me.BtnBottomLinePrice2 = New DevExpress.XtraBars.BarButtonItem()
        Me.BtnPxAwning = New DevExpress.XtraBars.BarButtonItem()
        Me.BtnSelectCustomer2 = New DevExpress.XtraBars.BarButtonItem()
        Me.BtnSelectJob2 = New DevExpress.XtraBars.BarButtonItem()
        Me.BtnQty2 = New DevExpress.XtraBars.BarButtonItem()
        Me.BtnPrice = New DevExpress.XtraBars.BarButtonItem()
        Me.BtnSearch2 = New DevExpress.XtraBars.BarButtonItem()
        Me.BtnVrmLookup2 = New DevExpress.XtraBars.BarButtonItem()
        Me.BtnPrintBarCode = New DevExpress.XtraBars.BarButtonItem()
        Me.BtnCheckGroupStock = New DevExpress.XtraBars.BarButtonItem()
        Me.BtnAddPart2 = New DevExpress.XtraBars.BarButtonItem()
        Me.BtnCarriageCharge = New DevExpress.XtraBars.BarButtonItem()
        Me.BtnMailOrder = New DevExpress.XtraBars.BarButtonItem()
        Me.BtnMailOrderProcessing = New DevExpress.XtraBars.BarButtonItem()
        Me.BtnViewOrders = New DevExpress.XtraBars.BarButtonItem()
        Me.BtnChangeBranch = New DevExpress.XtraBars.BarButtonItem()
        Me.BtnCreateQuotation = New DevExpress.XtraBars.BarButtonItem()
        Me.BntQuoteCustomer = New DevExpress.XtraBars.BarButtonItem()
        Me.BtnQuoteJob = New DevExpress.XtraBars.BarButtonItem()
        Me.BtnQuotationRetrieve = New DevExpress.XtraBars.BarButtonItem()
        Me.RetWSQ = New DevExpress.XtraBars.BarButtonItem()
        Me.CompliteWS = New DevExpress.XtraBars.BarButtonItem()
        Me.BtnSaveAndClose = New DevExpress.XtraBars.BarButtonItem()
        Me.BtnCancel = New DevExpress.XtraBars.BarButtonItem()
        Me.BtnSelectVhcJob = New DevExpress.XtraBars.BarButtonItem()
        Me.BtnCompleteVhcJob = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup6 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup4 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup7 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup5 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPage2 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup3 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup12 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup8 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup9 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup10 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup13 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup11 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPage3 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup14 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup15 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup17 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup16 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup18 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.TxtUPT = New DorleVo.DmsLabel()
        Me.LblUpt = New DorleVo.DmsLabel()
        Me.LblATV = New DorleVo.DmsLabel()
        Me.TxtATV = New DorleVo.DmsLabel()
        Me.LblNoTransactions = New DorleVo.DmsLabel()
        Me.TxtNoTrans = New DorleVo.DmsLabel()
        Me.Timer1 = New System.Timers.Timer()
        Me.LblNoOfLines = New DorleVo.DmsLabel()
        Me.LblCountOfBasketItems = New DorleVo.DmsLabel()
        Me.TmrPickListItems = New System.Windows.Forms.Timer(Me.components)
        Me.GroupBox2 = New DorleVo.DmsGroupControl()
        Me.LblTotVhcToBePriced = New DorleVo.DmsLabel()
        Me.DmsGroupControl1 = New DorleVo.DmsGroupControl()
        CType(Me.GroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.TabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabInvoice.SuspendLayout()
        Me.TabPartsOnJob.SuspendLayout()
        Me.TabJobcard.SuspendLayout()
        Me.TabVRM.SuspendLayout()
        Me.TabPickList.SuspendLayout()
        Me.TpVhcDetails.SuspendLayout()
        Me.TpVhcs.SuspendLayout()
        Me.TabServiceHistory.SuspendLayout()
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Timer1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.DmsGroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DmsGroupControl1.SuspendLayout()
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
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.GroupBox1.Appearance.Options.UseBackColor = True
        Me.GroupBox1.Controls.Add(Me.btnAddFreePartVHC)
        Me.GroupBox1.Controls.Add(Me.btnCarpataPartVHC)
        Me.GroupBox1.Controls.Add(Me.DmsButton2)
        Me.GroupBox1.Controls.Add(Me.DmsButton1)
        Me.GroupBox1.Controls.Add(Me.btnNewPart)
        Me.GroupBox1.Controls.Add(Me.BtnGroupStock)
        Me.GroupBox1.Controls.Add(Me.BtnInvoiceNote)
        Me.GroupBox1.Controls.Add(Me.BtnAlternates)
        Me.GroupBox1.Controls.Add(Me.LblMessage)
        Me.GroupBox1.Controls.Add(Me.DmsTextBox16)
        Me.GroupBox1.Controls.Add(Me.Label24)
        Me.GroupBox1.Controls.Add(Me.BtnLastInvValue)
        Me.GroupBox1.Controls.Add(Me.BtnInfo)
        Me.GroupBox1.Controls.Add(Me.BtnRefresh)
        Me.GroupBox1.Controls.Add(Me.DmsTextBox11)
        Me.GroupBox1.Controls.Add(Me.Label17)
        Me.GroupBox1.Controls.Add(Me.BtnSearch)
        Me.GroupBox1.Controls.Add(Me.TxtSurcharge)
        Me.GroupBox1.Controls.Add(Me.LblSurcharge)
        Me.GroupBox1.Controls.Add(Me.BtnOrder)
        Me.GroupBox1.Controls.Add(Me.BtnQty)
        Me.GroupBox1.Controls.Add(Me.DmsTextBox4)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.BtnUpdatePrice)
        Me.GroupBox1.Controls.Add(Me.DmsTextBox1)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.BtnAddPart)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.TxtDescription)
        Me.GroupBox1.Controls.Add(Me.TxtPrice)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.DmsTextBox2)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.TxtPartNo)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Location = New System.Drawing.Point(7, 132)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox1.Size = New System.Drawing.Size(438, 531)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.Text = "Parts Line Item"
        '
        'btnAddFreePartVHC
        '
        Me.btnAddFreePartVHC.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnAddFreePartVHC.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnAddFreePartVHC.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAddFreePartVHC.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnAddFreePartVHC.Appearance.Options.UseBackColor = True
        Me.btnAddFreePartVHC.Appearance.Options.UseFont = True
        Me.btnAddFreePartVHC.Appearance.Options.UseForeColor = True
        Me.btnAddFreePartVHC.DefaultButton = False
        Me.btnAddFreePartVHC.DmsDataControl = Nothing
        Me.btnAddFreePartVHC.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAddFreePartVHC.Location = New System.Drawing.Point(319, 437)
        Me.btnAddFreePartVHC.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnAddFreePartVHC.Name = "btnAddFreePartVHC"
        Me.btnAddFreePartVHC.Size = New System.Drawing.Size(99, 48)
        Me.btnAddFreePartVHC.TabIndex = 32
        Me.btnAddFreePartVHC.Text = "Free Type Part"
        Me.btnAddFreePartVHC.UseVisualStyleBackColor = False
        Me.btnAddFreePartVHC.Visible = False
        '
        'btnCarpataPartVHC
        '
        Me.btnCarpataPartVHC.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnCarpataPartVHC.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnCarpataPartVHC.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCarpataPartVHC.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnCarpataPartVHC.Appearance.Options.UseBackColor = True
        Me.btnCarpataPartVHC.Appearance.Options.UseFont = True
        Me.btnCarpataPartVHC.Appearance.Options.UseForeColor = True
        Me.btnCarpataPartVHC.DefaultButton = False
        Me.btnCarpataPartVHC.DmsDataControl = Nothing
        Me.btnCarpataPartVHC.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCarpataPartVHC.Location = New System.Drawing.Point(170, 437)
        Me.btnCarpataPartVHC.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnCarpataPartVHC.Name = "btnCarpataPartVHC"
        Me.btnCarpataPartVHC.Size = New System.Drawing.Size(99, 48)
        Me.btnCarpataPartVHC.TabIndex = 33
        Me.btnCarpataPartVHC.Text = "Carpata Parts"
        Me.btnCarpataPartVHC.UseVisualStyleBackColor = False
        Me.btnCarpataPartVHC.Visible = False
        '
        'DmsButton2
        '
        Me.DmsButton2.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.DmsButton2.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.DmsButton2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsButton2.Appearance.ForeColor = System.Drawing.Color.Black
        Me.DmsButton2.Appearance.Options.UseBackColor = True
        Me.DmsButton2.Appearance.Options.UseFont = True
        Me.DmsButton2.Appearance.Options.UseForeColor = True
        Me.DmsButton2.DefaultButton = False
        Me.DmsButton2.DmsDataControl = Nothing
        Me.DmsButton2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsButton2.Location = New System.Drawing.Point(20, 437)
        Me.DmsButton2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.DmsButton2.Name = "DmsButton2"
        Me.DmsButton2.Size = New System.Drawing.Size(99, 48)
        Me.DmsButton2.TabIndex = 31
        Me.DmsButton2.Text = "View/Update"
        Me.DmsButton2.UseVisualStyleBackColor = False
        Me.DmsButton2.Visible = False
        '
        'DmsButton1
        '
        Me.DmsButton1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.DmsButton1.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.DmsButton1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsButton1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.DmsButton1.Appearance.Options.UseBackColor = True
        Me.DmsButton1.Appearance.Options.UseFont = True
        Me.DmsButton1.Appearance.Options.UseForeColor = True
        Me.DmsButton1.DefaultButton = False
        Me.DmsButton1.DmsDataControl = Nothing
        Me.DmsButton1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsButton1.Location = New System.Drawing.Point(170, 372)
        Me.DmsButton1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.DmsButton1.Name = "DmsButton1"
        Me.DmsButton1.Size = New System.Drawing.Size(99, 48)
        Me.DmsButton1.TabIndex = 30
        Me.DmsButton1.Text = "Lost Sale"
        Me.DmsButton1.UseVisualStyleBackColor = False
        '
        'btnNewPart
        '
        Me.btnNewPart.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnNewPart.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnNewPart.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNewPart.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnNewPart.Appearance.Options.UseBackColor = True
        Me.btnNewPart.Appearance.Options.UseFont = True
        Me.btnNewPart.Appearance.Options.UseForeColor = True
        Me.btnNewPart.DefaultButton = False
        Me.btnNewPart.DmsDataControl = Nothing
        Me.btnNewPart.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnNewPart.Location = New System.Drawing.Point(276, 330)
        Me.btnNewPart.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnNewPart.Name = "btnNewPart"
        Me.btnNewPart.Size = New System.Drawing.Size(71, 23)
        Me.btnNewPart.TabIndex = 29
        Me.btnNewPart.Text = "New Part"
        Me.btnNewPart.UseVisualStyleBackColor = False
        Me.btnNewPart.Visible = False
        '
        'BtnGroupStock
        '
        Me.BtnGroupStock.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.BtnGroupStock.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.BtnGroupStock.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnGroupStock.Appearance.ForeColor = System.Drawing.Color.Black
        Me.BtnGroupStock.Appearance.Options.UseBackColor = True
        Me.BtnGroupStock.Appearance.Options.UseFont = True
        Me.BtnGroupStock.Appearance.Options.UseForeColor = True
        Me.BtnGroupStock.DefaultButton = False
        Me.BtnGroupStock.DmsDataControl = Nothing
        Me.BtnGroupStock.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnGroupStock.Location = New System.Drawing.Point(20, 330)
        Me.BtnGroupStock.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.BtnGroupStock.Name = "BtnGroupStock"
        Me.BtnGroupStock.Size = New System.Drawing.Size(80, 23)
        Me.BtnGroupStock.TabIndex = 27
        Me.BtnGroupStock.Text = "Group Stock"
        Me.BtnGroupStock.UseVisualStyleBackColor = False
        '
        'BtnInvoiceNote
        '
        Me.BtnInvoiceNote.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.BtnInvoiceNote.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnInvoiceNote.Appearance.ForeColor = System.Drawing.Color.Black
        Me.BtnInvoiceNote.Appearance.Options.UseBackColor = True
        Me.BtnInvoiceNote.Appearance.Options.UseFont = True
        Me.BtnInvoiceNote.Appearance.Options.UseForeColor = True
        Me.BtnInvoiceNote.DefaultButton = False
        Me.BtnInvoiceNote.DmsDataControl = Nothing
        Me.BtnInvoiceNote.Enabled = False
        Me.BtnInvoiceNote.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnInvoiceNote.Location = New System.Drawing.Point(353, 330)
        Me.BtnInvoiceNote.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.BtnInvoiceNote.Name = "BtnInvoiceNote"
        Me.BtnInvoiceNote.Size = New System.Drawing.Size(65, 23)
        Me.BtnInvoiceNote.TabIndex = 26
        Me.BtnInvoiceNote.Text = "Note"
        Me.BtnInvoiceNote.ToolTip = "Add Note to product on invoice"
        Me.BtnInvoiceNote.UseVisualStyleBackColor = False
        '
        'BtnAlternates
        '
        Me.BtnAlternates.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.BtnAlternates.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.BtnAlternates.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnAlternates.Appearance.ForeColor = System.Drawing.Color.Black
        Me.BtnAlternates.Appearance.Options.UseBackColor = True
        Me.BtnAlternates.Appearance.Options.UseFont = True
        Me.BtnAlternates.Appearance.Options.UseForeColor = True
        Me.BtnAlternates.DefaultButton = False
        Me.BtnAlternates.DmsDataControl = Nothing
        Me.BtnAlternates.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnAlternates.Location = New System.Drawing.Point(106, 330)
        Me.BtnAlternates.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.BtnAlternates.Name = "BtnAlternates"
        Me.BtnAlternates.Size = New System.Drawing.Size(80, 23)
        Me.BtnAlternates.TabIndex = 25
        Me.BtnAlternates.Text = "Alternatives"
        Me.BtnAlternates.UseVisualStyleBackColor = False
        Me.BtnAlternates.Visible = False
        '
        'LblMessage
        '
        Me.LblMessage.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LblMessage.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblMessage.Appearance.ForeColor = System.Drawing.Color.Crimson
        Me.LblMessage.Appearance.Options.UseFont = True
        Me.LblMessage.Appearance.Options.UseForeColor = True
        Me.LblMessage.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LblMessage.ImageAlign = Nothing
        Me.LblMessage.Location = New System.Drawing.Point(20, 506)
        Me.LblMessage.Name = "LblMessage"
        Me.LblMessage.Size = New System.Drawing.Size(0, 16)
        Me.LblMessage.TabIndex = 25
        Me.LblMessage.TextAlign = Nothing
        '
        'DmsTextBox16
        '
        Me.DmsTextBox16.AIPrompt = ""
        Me.DmsTextBox16.Amc = 36
        Me.DmsTextBox16.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox16.Appearance.Options.UseFont = True
        Me.DmsTextBox16.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox16.DmsDataControl = Nothing
        Me.DmsTextBox16.Enabled = False
        Me.DmsTextBox16.HintText = ""
        Me.DmsTextBox16.IsModified = False
        Me.DmsTextBox16.IsSage = False
        Me.DmsTextBox16.Location = New System.Drawing.Point(307, 253)
        Me.DmsTextBox16.MultiLine = False
        Me.DmsTextBox16.MultiLineSeperator = "ü"
        Me.DmsTextBox16.Name = "DmsTextBox16"
        Me.DmsTextBox16.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox16.Password = False
        Me.DmsTextBox16.ReadOnly = False
        Me.DmsTextBox16.RecordName = "PartDetail"
        Me.DmsTextBox16.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DmsTextBox16.SelectionStart = 0
        Me.DmsTextBox16.Size = New System.Drawing.Size(40, 24)
        Me.DmsTextBox16.Svmc = CType(0US, UShort)
        Me.DmsTextBox16.TabIndex = 24
        Me.DmsTextBox16.Type = DorleVo.DmsTextBox.DataType.INTEGER
        Me.DmsTextBox16.Vmc = CType(0US, UShort)
        Me.DmsTextBox16.WordWrap = False
        '
        'Label24
        '
        Me.Label24.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label24.ImageAlign = Nothing
        Me.Label24.Location = New System.Drawing.Point(256, 257)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(45, 13)
        Me.Label24.TabIndex = 23
        Me.Label24.Text = "On Order"
        Me.Label24.TextAlign = "MiddleLeft"
        '
        'BtnLastInvValue
        '
        Me.BtnLastInvValue.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.BtnLastInvValue.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.BtnLastInvValue.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnLastInvValue.Appearance.ForeColor = System.Drawing.Color.Black
        Me.BtnLastInvValue.Appearance.Options.UseBackColor = True
        Me.BtnLastInvValue.Appearance.Options.UseFont = True
        Me.BtnLastInvValue.Appearance.Options.UseForeColor = True
        Me.BtnLastInvValue.DefaultButton = False
        Me.BtnLastInvValue.DmsDataControl = Nothing
        Me.BtnLastInvValue.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnLastInvValue.Location = New System.Drawing.Point(192, 330)
        Me.BtnLastInvValue.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.BtnLastInvValue.Name = "BtnLastInvValue"
        Me.BtnLastInvValue.Size = New System.Drawing.Size(80, 23)
        Me.BtnLastInvValue.TabIndex = 22
        Me.BtnLastInvValue.Text = "use Last Inv."
        Me.BtnLastInvValue.UseVisualStyleBackColor = False
        Me.BtnLastInvValue.Visible = False
        '
        'BtnInfo
        '
        Me.BtnInfo.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.BtnInfo.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnInfo.Appearance.ForeColor = System.Drawing.Color.Black
        Me.BtnInfo.Appearance.Options.UseBackColor = True
        Me.BtnInfo.Appearance.Options.UseFont = True
        Me.BtnInfo.Appearance.Options.UseForeColor = True
        Me.BtnInfo.DefaultButton = False
        Me.BtnInfo.DmsDataControl = Nothing
        Me.BtnInfo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnInfo.Location = New System.Drawing.Point(329, 67)
        Me.BtnInfo.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.BtnInfo.Name = "BtnInfo"
        Me.BtnInfo.Size = New System.Drawing.Size(56, 23)
        Me.BtnInfo.TabIndex = 21
        Me.BtnInfo.Text = "Info"
        Me.BtnInfo.UseVisualStyleBackColor = False
        Me.BtnInfo.Visible = False
        '
        'BtnRefresh
        '
        Me.BtnRefresh.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.BtnRefresh.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnRefresh.Appearance.ForeColor = System.Drawing.Color.Black
        Me.BtnRefresh.Appearance.Options.UseBackColor = True
        Me.BtnRefresh.Appearance.Options.UseFont = True
        Me.BtnRefresh.Appearance.Options.UseForeColor = True
        Me.BtnRefresh.DefaultButton = False
        Me.BtnRefresh.DmsDataControl = Nothing
        Me.BtnRefresh.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnRefresh.Location = New System.Drawing.Point(172, 252)
        Me.BtnRefresh.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.BtnRefresh.Name = "BtnRefresh"
        Me.BtnRefresh.Size = New System.Drawing.Size(56, 24)
        Me.BtnRefresh.TabIndex = 20
        Me.BtnRefresh.Text = "Refresh"
        Me.BtnRefresh.UseVisualStyleBackColor = False
        '
        'DmsTextBox11
        '
        Me.DmsTextBox11.AIPrompt = ""
        Me.DmsTextBox11.Amc = 23
        Me.DmsTextBox11.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox11.Appearance.Options.UseFont = True
        Me.DmsTextBox11.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox11.DmsDataControl = Nothing
        Me.DmsTextBox11.Enabled = False
        Me.DmsTextBox11.HintText = ""
        Me.DmsTextBox11.IsModified = False
        Me.DmsTextBox11.IsSage = False
        Me.DmsTextBox11.Location = New System.Drawing.Point(114, 176)
        Me.DmsTextBox11.MultiLine = False
        Me.DmsTextBox11.MultiLineSeperator = "ü"
        Me.DmsTextBox11.Name = "DmsTextBox11"
        Me.DmsTextBox11.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox11.Password = False
        Me.DmsTextBox11.ReadOnly = False
        Me.DmsTextBox11.RecordName = "PartDetail"
        Me.DmsTextBox11.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DmsTextBox11.SelectionStart = 0
        Me.DmsTextBox11.Size = New System.Drawing.Size(40, 24)
        Me.DmsTextBox11.Svmc = CType(0US, UShort)
        Me.DmsTextBox11.TabIndex = 19
        Me.DmsTextBox11.TabStop = False
        Me.DmsTextBox11.Type = DorleVo.DmsTextBox.DataType.STANDARD
        Me.DmsTextBox11.Vmc = CType(0US, UShort)
        Me.DmsTextBox11.WordWrap = False
        '
        'Label17
        '
        Me.Label17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label17.ImageAlign = Nothing
        Me.Label17.Location = New System.Drawing.Point(34, 177)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(69, 13)
        Me.Label17.TabIndex = 18
        Me.Label17.Text = "Discount Code"
        Me.Label17.TextAlign = "MiddleLeft"
        '
        'BtnSearch
        '
        Me.BtnSearch.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.BtnSearch.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSearch.Appearance.ForeColor = System.Drawing.Color.Black
        Me.BtnSearch.Appearance.Options.UseBackColor = True
        Me.BtnSearch.Appearance.Options.UseFont = True
        Me.BtnSearch.Appearance.Options.UseForeColor = True
        Me.BtnSearch.DefaultButton = False
        Me.BtnSearch.DmsDataControl = Nothing
        Me.BtnSearch.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnSearch.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.BtnSearch.ImageOptions.SvgImage = CType(resources.GetObject("BtnSearch.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BtnSearch.ImageOptions.SvgImageSize = New System.Drawing.Size(16, 16)
        Me.BtnSearch.Location = New System.Drawing.Point(329, 31)
        Me.BtnSearch.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.BtnSearch.Name = "BtnSearch"
        Me.BtnSearch.Size = New System.Drawing.Size(45, 24)
        Me.BtnSearch.TabIndex = 17
        Me.BtnSearch.Text = "(F7)"
        Me.BtnSearch.UseVisualStyleBackColor = False
        '
        'TxtSurcharge
        '
        Me.TxtSurcharge.AIPrompt = ""
        Me.TxtSurcharge.Amc = 20
        Me.TxtSurcharge.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtSurcharge.Appearance.Options.UseFont = True
        Me.TxtSurcharge.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TxtSurcharge.DmsDataControl = Nothing
        Me.TxtSurcharge.Enabled = False
        Me.TxtSurcharge.HintText = ""
        Me.TxtSurcharge.IsModified = False
        Me.TxtSurcharge.IsSage = False
        Me.TxtSurcharge.Location = New System.Drawing.Point(320, 143)
        Me.TxtSurcharge.MultiLine = False
        Me.TxtSurcharge.MultiLineSeperator = "ü"
        Me.TxtSurcharge.Name = "TxtSurcharge"
        Me.TxtSurcharge.Padding = New System.Windows.Forms.Padding(1)
        Me.TxtSurcharge.Password = False
        Me.TxtSurcharge.ReadOnly = False
        Me.TxtSurcharge.RecordName = "PartDetail"
        Me.TxtSurcharge.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.TxtSurcharge.SelectionStart = 0
        Me.TxtSurcharge.Size = New System.Drawing.Size(96, 24)
        Me.TxtSurcharge.Svmc = CType(0US, UShort)
        Me.TxtSurcharge.TabIndex = 16
        Me.TxtSurcharge.TabStop = False
        Me.TxtSurcharge.Type = DorleVo.DmsTextBox.DataType.CURRENCY
        Me.TxtSurcharge.Visible = False
        Me.TxtSurcharge.Vmc = CType(0US, UShort)
        Me.TxtSurcharge.WordWrap = False
        '
        'LblSurcharge
        '
        Me.LblSurcharge.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LblSurcharge.ImageAlign = Nothing
        Me.LblSurcharge.Location = New System.Drawing.Point(319, 124)
        Me.LblSurcharge.Name = "LblSurcharge"
        Me.LblSurcharge.Size = New System.Drawing.Size(83, 13)
        Me.LblSurcharge.TabIndex = 15
        Me.LblSurcharge.Text = "Surcharge (each)"
        Me.LblSurcharge.TextAlign = "MiddleLeft"
        Me.LblSurcharge.Visible = False
        '
        'BtnOrder
        '
        Me.BtnOrder.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.BtnOrder.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.BtnOrder.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnOrder.Appearance.ForeColor = System.Drawing.Color.Black
        Me.BtnOrder.Appearance.Options.UseBackColor = True
        Me.BtnOrder.Appearance.Options.UseFont = True
        Me.BtnOrder.Appearance.Options.UseForeColor = True
        Me.BtnOrder.DefaultButton = False
        Me.BtnOrder.DmsDataControl = Nothing
        Me.BtnOrder.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnOrder.Location = New System.Drawing.Point(20, 372)
        Me.BtnOrder.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.BtnOrder.Name = "BtnOrder"
        Me.BtnOrder.Size = New System.Drawing.Size(99, 48)
        Me.BtnOrder.TabIndex = 14
        Me.BtnOrder.Text = "Order"
        Me.BtnOrder.UseVisualStyleBackColor = False
        '
        'BtnQty
        '
        Me.BtnQty.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.BtnQty.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnQty.Appearance.ForeColor = System.Drawing.Color.Black
        Me.BtnQty.Appearance.Options.UseBackColor = True
        Me.BtnQty.Appearance.Options.UseFont = True
        Me.BtnQty.Appearance.Options.UseForeColor = True
        Me.BtnQty.DefaultButton = False
        Me.BtnQty.DmsDataControl = Nothing
        Me.BtnQty.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnQty.ImageOptions.SvgImage = CType(resources.GetObject("BtnQty.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BtnQty.ImageOptions.SvgImageSize = New System.Drawing.Size(18, 18)
        Me.BtnQty.Location = New System.Drawing.Point(170, 106)
        Me.BtnQty.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.BtnQty.Name = "BtnQty"
        Me.BtnQty.Size = New System.Drawing.Size(41, 24)
        Me.BtnQty.TabIndex = 13
        Me.BtnQty.Text = "(F1)"
        Me.BtnQty.ToolTip = "Change Sale Quantity"
        Me.BtnQty.UseVisualStyleBackColor = False
        '
        'DmsTextBox4
        '
        Me.DmsTextBox4.AIPrompt = ""
        Me.DmsTextBox4.Amc = 7
        Me.DmsTextBox4.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox4.Appearance.Options.UseFont = True
        Me.DmsTextBox4.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox4.DmsDataControl = Nothing
        Me.DmsTextBox4.Enabled = False
        Me.DmsTextBox4.HintText = ""
        Me.DmsTextBox4.IsModified = False
        Me.DmsTextBox4.IsSage = False
        Me.DmsTextBox4.Location = New System.Drawing.Point(114, 216)
        Me.DmsTextBox4.MultiLine = False
        Me.DmsTextBox4.MultiLineSeperator = "ü"
        Me.DmsTextBox4.Name = "DmsTextBox4"
        Me.DmsTextBox4.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox4.Password = False
        Me.DmsTextBox4.ReadOnly = False
        Me.DmsTextBox4.RecordName = "PartDetail"
        Me.DmsTextBox4.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DmsTextBox4.SelectionStart = 0
        Me.DmsTextBox4.Size = New System.Drawing.Size(144, 24)
        Me.DmsTextBox4.Svmc = CType(0US, UShort)
        Me.DmsTextBox4.TabIndex = 12
        Me.DmsTextBox4.Type = DorleVo.DmsTextBox.DataType.STANDARD
        Me.DmsTextBox4.Vmc = CType(0US, UShort)
        Me.DmsTextBox4.WordWrap = False
        '
        'Label9
        '
        Me.Label9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label9.ImageAlign = Nothing
        Me.Label9.Location = New System.Drawing.Point(46, 217)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(57, 13)
        Me.Label9.TabIndex = 11
        Me.Label9.Text = "Bin Location"
        Me.Label9.TextAlign = "MiddleLeft"
        '
        'BtnUpdatePrice
        '
        Me.BtnUpdatePrice.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.BtnUpdatePrice.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.BtnUpdatePrice.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnUpdatePrice.Appearance.ForeColor = System.Drawing.Color.Black
        Me.BtnUpdatePrice.Appearance.Options.UseBackColor = True
        Me.BtnUpdatePrice.Appearance.Options.UseFont = True
        Me.BtnUpdatePrice.Appearance.Options.UseForeColor = True
        Me.BtnUpdatePrice.DefaultButton = False
        Me.BtnUpdatePrice.DmsDataControl = Nothing
        Me.BtnUpdatePrice.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnUpdatePrice.ImageOptions.SvgImage = CType(resources.GetObject("BtnUpdatePrice.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BtnUpdatePrice.ImageOptions.SvgImageSize = New System.Drawing.Size(16, 16)
        Me.BtnUpdatePrice.Location = New System.Drawing.Point(226, 141)
        Me.BtnUpdatePrice.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.BtnUpdatePrice.Name = "BtnUpdatePrice"
        Me.BtnUpdatePrice.Size = New System.Drawing.Size(44, 23)
        Me.BtnUpdatePrice.TabIndex = 10
        Me.BtnUpdatePrice.Text = "(F2)"
        Me.BtnUpdatePrice.ToolTip = "Adjust Sale Price"
        Me.BtnUpdatePrice.UseVisualStyleBackColor = False
        '
        'DmsTextBox1
        '
        Me.DmsTextBox1.AIPrompt = ""
        Me.DmsTextBox1.Amc = 11
        Me.DmsTextBox1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox1.Appearance.Options.UseFont = True
        Me.DmsTextBox1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox1.DmsDataControl = Nothing
        Me.DmsTextBox1.Enabled = False
        Me.DmsTextBox1.HintText = ""
        Me.DmsTextBox1.IsModified = False
        Me.DmsTextBox1.IsSage = False
        Me.DmsTextBox1.Location = New System.Drawing.Point(114, 254)
        Me.DmsTextBox1.MultiLine = False
        Me.DmsTextBox1.MultiLineSeperator = "ü"
        Me.DmsTextBox1.Name = "DmsTextBox1"
        Me.DmsTextBox1.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox1.Password = False
        Me.DmsTextBox1.ReadOnly = False
        Me.DmsTextBox1.RecordName = "PartDetail"
        Me.DmsTextBox1.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DmsTextBox1.SelectionStart = 0
        Me.DmsTextBox1.Size = New System.Drawing.Size(40, 24)
        Me.DmsTextBox1.Svmc = CType(0US, UShort)
        Me.DmsTextBox1.TabIndex = 9
        Me.DmsTextBox1.Type = DorleVo.DmsTextBox.DataType.STANDARD
        Me.DmsTextBox1.Vmc = CType(0US, UShort)
        Me.DmsTextBox1.WordWrap = False
        '
        'Label8
        '
        Me.Label8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label8.ImageAlign = Nothing
        Me.Label8.Location = New System.Drawing.Point(52, 254)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(51, 13)
        Me.Label8.TabIndex = 8
        Me.Label8.Text = "Free Stock"
        Me.Label8.TextAlign = "MiddleLeft"
        '
        'BtnAddPart
        '
        Me.BtnAddPart.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.BtnAddPart.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.BtnAddPart.Appearance.BorderColor = System.Drawing.Color.SeaGreen
        Me.BtnAddPart.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnAddPart.Appearance.ForeColor = System.Drawing.Color.Black

        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
    End Sub

End Class
