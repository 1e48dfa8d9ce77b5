Partial Class frmEnquiry
    Inherits TalvoTia.frmDmsBase

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmEnquiry))
        Dim SuperToolTip1 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem1 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem1 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip2 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem2 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem2 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip3 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem3 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem3 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip4 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem4 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem4 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip5 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem5 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem5 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip6 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem6 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem6 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip7 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem7 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem7 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim clsDmsData1 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Label1 = New DorleVo.DmsLabel()
        txtEnquiryNo = New DorleVo.DmsTextBox()
        DmsTextBox2 = New DorleVo.DmsTextBox()
        Label2 = New DorleVo.DmsLabel()
        DmsTextBox3 = New DorleVo.DmsTextBox()
        Label3 = New DorleVo.DmsLabel()
        Label4 = New DorleVo.DmsLabel()
        LkpEnquirySource = New DorleVo.DmsLookup()
        dmsTxtReef = New DorleVo.DmsTextBox()
        lblReef = New DorleVo.DmsLabel()
        Label22 = New DorleVo.DmsLabel()
        btnChangeSalesman = New DorleVo.DmsButton()
        LkpEnquiryType = New DorleVo.DmsLookup()
        Label24 = New DorleVo.DmsLabel()
        LkpEnquirySubSource = New DorleVo.DmsLookup()
        Label23 = New DorleVo.DmsLabel()
        DmsLookup6 = New DorleVo.DmsLookup()
        txtSalesman = New DorleVo.DmsTextBox()
        Label6 = New DorleVo.DmsLabel()
        btnContact = New DevExpress.XtraBars.BarButtonItem()
        btnCloseLog = New DevExpress.XtraBars.BarButtonItem()
        btnQuotation = New DevExpress.XtraBars.BarButtonItem()
        btnExit = New DevExpress.XtraBars.BarButtonItem()
        btnViewCustomer2 = New DevExpress.XtraBars.BarButtonItem()
        btnCancel = New DevExpress.XtraBars.BarButtonItem()
        btnDemandsandNeeds = New DevExpress.XtraBars.BarButtonItem()
        RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        TabControl2 = New DorleVo.NavTabControl()
        tbHistory = New DevExpress.XtraTab.XtraTabPage()
        RptHistory = New DorleVo.DmsReport()
        DmsButton1 = New DorleVo.DmsButton()
        tabVehicleRequired = New DevExpress.XtraTab.XtraTabPage()
        LkpRequiredWarranty = New DorleVo.DmsLookup()
        LblRequiredWarranty = New DorleVo.DmsLabel()
        LkpVehicleType1 = New DorleVo.DmsLookup()
        LkpHpiCheck = New DorleVo.DmsLookup()
        LblHpiCheck = New DorleVo.DmsLabel()
        DmsTextBox26 = New DorleVo.DmsTextBox()
        DmsTextBox25 = New DorleVo.DmsTextBox()
        Label44 = New DorleVo.DmsLabel()
        Label43 = New DorleVo.DmsLabel()
        DmsTextBox24 = New DorleVo.DmsTextBox()
        dmsBtnVehicleRequiredImages = New DorleVo.DmsButton()
        Label17 = New DorleVo.DmsLabel()
        btnPriceList = New DorleVo.DmsButton()
        btnSearchstock = New DorleVo.DmsButton()
        DmsTextBox10 = New DorleVo.DmsTextBox()
        Label15 = New DorleVo.DmsLabel()
        DmsTextBox14 = New DorleVo.DmsTextBox()
        Label21 = New DorleVo.DmsLabel()
        Label11 = New DorleVo.DmsLabel()
        DmsLookup3 = New DorleVo.DmsLookup()
        Label13 = New DorleVo.DmsLabel()
        DmsModel1 = New DorleVo.DmsModel()
        Label12 = New DorleVo.DmsLabel()
        tabInformation = New DevExpress.XtraTab.XtraTabPage()
        cbMotability = New DorleVo.DmsCheckBox()
        DmsTextBox19 = New DorleVo.DmsTextBox()
        Label36 = New DorleVo.DmsLabel()
        DmsTextBox13 = New DorleVo.DmsTextBox()
        Label35 = New DorleVo.DmsLabel()
        DmsTextBox12 = New DorleVo.DmsTextBox()
        DmsTextBox11 = New DorleVo.DmsTextBox()
        DmsTextBox9 = New DorleVo.DmsTextBox()
        Label20 = New DorleVo.DmsLabel()
        Label19 = New DorleVo.DmsLabel()
        Label18 = New DorleVo.DmsLabel()
        tabPx = New DevExpress.XtraTab.XtraTabPage()
        TabPartEx = New DorleVo.NavTabControl()
        TabPage2 = New DevExpress.XtraTab.XtraTabPage()
        DmsTextBox38 = New DorleVo.DmsTextBox()
        LkpVehicleType2 = New DorleVo.DmsLookup()
        DmsButton3 = New DorleVo.DmsButton()
        DmsTextBox18 = New DorleVo.DmsTextBox()
        lblBoatName = New DorleVo.DmsLabel()
        txtVatStatus2 = New DorleVo.DmsLookup()
        dmsTxtBoatName = New DorleVo.DmsTextBox()
        Label999 = New DorleVo.DmsLabel()
        DmsTextBox5 = New DorleVo.DmsTextBox()
        DmsCheckBox1 = New DorleVo.DmsCheckBox()
        btnAppraisal = New DorleVo.DmsButton()
        Label16 = New DorleVo.DmsLabel()
        btnHpiLookup = New DorleVo.DmsButton()
        Label27 = New DorleVo.DmsLabel()
        dmsBtnMultiPxView = New DorleVo.DmsButton()
        Label31 = New DorleVo.DmsLabel()
        dmsBtnAddnlPxs = New DorleVo.DmsButton()
        DmsModel2 = New DorleVo.DmsModel()
        Label25 = New DorleVo.DmsLabel()
        Label26 = New DorleVo.DmsLabel()
        TabPage3 = New DevExpress.XtraTab.XtraTabPage()
        GroupBox3 = New DorleVo.DmsGroupControl()
        Label42 = New DorleVo.DmsLabel()
        lblTotRefurb = New DorleVo.DmsLabel()
        DmsTextBox22 = New DorleVo.DmsTextBox()
        DmsTextBox21 = New DorleVo.DmsTextBox()
        DmsTextBox20 = New DorleVo.DmsTextBox()
        Label38 = New DorleVo.DmsLabel()
        Label39 = New DorleVo.DmsLabel()
        Label40 = New DorleVo.DmsLabel()
        Label28 = New DorleVo.DmsLabel()
        Label14 = New DorleVo.DmsLabel()
        txtSettlement = New DorleVo.DmsTextBox()
        lblInternal = New DorleVo.DmsLabel()
        txtCustomerPrice = New DorleVo.DmsTextBox()
        lblMech = New DorleVo.DmsLabel()
        Label34 = New DorleVo.DmsLabel()
        lblPaint = New DorleVo.DmsLabel()
        txtSiv = New DorleVo.DmsTextBox()
        Label29 = New DorleVo.DmsLabel()
        Label33 = New DorleVo.DmsLabel()
        txtRefurbCost = New DorleVo.DmsTextBox()
        Label30 = New DorleVo.DmsLabel()
        Label32 = New DorleVo.DmsLabel()
        DmsTextBox16 = New DorleVo.DmsTextBox()
        DmsTextBox17 = New DorleVo.DmsTextBox()
        DmsTextBox15 = New DorleVo.DmsTextBox()
        TabPage4 = New DevExpress.XtraTab.XtraTabPage()
        txtUnderWritten = New DorleVo.DmsTextBox()
        tabCallHistory = New DevExpress.XtraTab.XtraTabPage()
        RptCallHistory = New DorleVo.DmsReport()
        tbpFinance = New DevExpress.XtraTab.XtraTabPage()
        btnCompliance = New DorleVo.DmsButton()
        DmsCheckBox2 = New DorleVo.DmsCheckBox()
        DmsTextBox42 = New DorleVo.DmsTextBox()
        DmsTextBox43 = New DorleVo.DmsTextBox()
        DmsTextBox44 = New DorleVo.DmsTextBox()
        DmsLabel16 = New DorleVo.DmsLabel()
        DmsLabel17 = New DorleVo.DmsLabel()
        DmsLabel18 = New DorleVo.DmsLabel()
        DmsTextBox37 = New DorleVo.DmsTextBox()
        DmsLabel11 = New DorleVo.DmsLabel()
        DmsTextBox39 = New DorleVo.DmsTextBox()
        DmsTextBox40 = New DorleVo.DmsTextBox()
        DmsTextBox41 = New DorleVo.DmsTextBox()
        DmsLabel13 = New DorleVo.DmsLabel()
        DmsLabel14 = New DorleVo.DmsLabel()
        DmsLabel15 = New DorleVo.DmsLabel()
        DmsTextBox30 = New DorleVo.DmsTextBox()
        DmsTextBox33 = New DorleVo.DmsTextBox()
        DmsLabel4 = New DorleVo.DmsLabel()
        DmsLabel7 = New DorleVo.DmsLabel()
        DmsTextBox34 = New DorleVo.DmsTextBox()
        DmsTextBox35 = New DorleVo.DmsTextBox()
        DmsTextBox36 = New DorleVo.DmsTextBox()
        DmsLabel8 = New DorleVo.DmsLabel()
        DmsLabel9 = New DorleVo.DmsLabel()
        DmsLabel10 = New DorleVo.DmsLabel()
        DmsTextBox31 = New DorleVo.DmsTextBox()
        DmsTextBox32 = New DorleVo.DmsTextBox()
        DmsLabel5 = New DorleVo.DmsLabel()
        DmsLabel6 = New DorleVo.DmsLabel()
        DmsTextBox29 = New DorleVo.DmsTextBox()
        DmsTextBox28 = New DorleVo.DmsTextBox()
        DmsTextBox1 = New DorleVo.DmsTextBox()
        DmsLabel1 = New DorleVo.DmsLabel()
        DmsLabel2 = New DorleVo.DmsLabel()
        DmsLabel3 = New DorleVo.DmsLabel()
        pnlPxQuick = New DevExpress.XtraEditors.PanelControl()
        btnViewCustomer = New DorleVo.DmsButton()
        DmsTextBox8 = New DorleVo.DmsTextBox()
        DmsTextBox7 = New DorleVo.DmsTextBox()
        DmsTextBox6 = New DorleVo.DmsTextBox()
        DmsLookup2 = New DorleVo.DmsLookup()
        DmsTextBox4 = New DorleVo.DmsTextBox()
        btnSendSms = New DorleVo.DmsButton()
        DmsGdpr1 = New DorleVo.DmsGdpr()
        Label41 = New DorleVo.DmsLabel()
        DmsButton2 = New DorleVo.DmsButton()
        DmsTextBox23 = New DorleVo.DmsTextBox()
        Label10 = New DorleVo.DmsLabel()
        Label7 = New DorleVo.DmsLabel()
        Label9 = New DorleVo.DmsLabel()
        Label8 = New DorleVo.DmsLabel()
        Label5 = New DorleVo.DmsLabel()
        RibbonControl2 = New DevExpress.XtraBars.Ribbon.RibbonControl()
        btnRecordContact2 = New DevExpress.XtraBars.BarButtonItem()
        BtnQuote = New DevExpress.XtraBars.BarButtonItem()
        btnDemandsNeeds2 = New DevExpress.XtraBars.BarButtonItem()
        btnCustomer2 = New DevExpress.XtraBars.BarButtonItem()
        btnCloseLog2 = New DevExpress.XtraBars.BarButtonItem()
        btnCancel2 = New DevExpress.XtraBars.BarButtonItem()
        btnClose = New DevExpress.XtraBars.BarButtonItem()
        btnRecordTestDrive = New DevExpress.XtraBars.BarButtonItem()
        btnSendEmail = New DevExpress.XtraBars.BarButtonItem()
        btnViewVehicle = New DevExpress.XtraBars.BarButtonItem()
        BtnCIS = New DevExpress.XtraBars.BarButtonItem()
        BtnSubmitProposal = New DevExpress.XtraBars.BarButtonItem()
        btnRecommandation = New DevExpress.XtraBars.BarButtonItem()
        RibbonPage2 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        RibbonPageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        RibbonPageGroup5 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        RibbonPageGroup3 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        RibbonPageGroup4 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        GroupControl1 = New DorleVo.DmsGroupControl()
        GroupControl2 = New DorleVo.DmsGroupControl()
        GroupControl3 = New DorleVo.DmsGroupControl()
        DmsTextBox27 = New DorleVo.DmsTextBox()
        GroupControl4 = New DorleVo.DmsGroupControl()
        DmsCheckBox3 = New DorleVo.DmsCheckBox()
        DmsCheckBox4 = New DorleVo.DmsCheckBox()
        DmsCheckBox5 = New DorleVo.DmsCheckBox()
        DmsTextBox45 = New DorleVo.DmsTextBox()
        DmsLabel12 = New DorleVo.DmsLabel()
        CType(TabControl2, ComponentModel.ISupportInitialize).BeginInit()
        TabControl2.SuspendLayout()
        tbHistory.SuspendLayout()
        tabVehicleRequired.SuspendLayout()
        tabInformation.SuspendLayout()
        CType(cbMotability.Properties, ComponentModel.ISupportInitialize).BeginInit()
        tabPx.SuspendLayout()
        CType(TabPartEx, ComponentModel.ISupportInitialize).BeginInit()
        TabPartEx.SuspendLayout()
        TabPage2.SuspendLayout()
        CType(DmsCheckBox1.Properties, ComponentModel.ISupportInitialize).BeginInit()
        TabPage3.SuspendLayout()
        CType(GroupBox3, ComponentModel.ISupportInitialize).BeginInit()
        GroupBox3.SuspendLayout()
        TabPage4.SuspendLayout()
        tabCallHistory.SuspendLayout()
        tbpFinance.SuspendLayout()
        CType(DmsCheckBox2.Properties, ComponentModel.ISupportInitialize).BeginInit()
        CType(pnlPxQuick, ComponentModel.ISupportInitialize).BeginInit()
        CType(RibbonControl2, ComponentModel.ISupportInitialize).BeginInit()
        CType(GroupControl1, ComponentModel.ISupportInitialize).BeginInit()
        GroupControl1.SuspendLayout()
        CType(GroupControl2, ComponentModel.ISupportInitialize).BeginInit()
        GroupControl2.SuspendLayout()
        CType(GroupControl3, ComponentModel.ISupportInitialize).BeginInit()
        GroupControl3.SuspendLayout()
        CType(GroupControl4, ComponentModel.ISupportInitialize).BeginInit()
        GroupControl4.SuspendLayout()
        CType(DmsCheckBox3.Properties, ComponentModel.ISupportInitialize).BeginInit()
        CType(DmsCheckBox4.Properties, ComponentModel.ISupportInitialize).BeginInit()
        CType(DmsCheckBox5.Properties, ComponentModel.ISupportInitialize).BeginInit()
        SuspendLayout()
        ' 
        ' StatusBar1
        ' 
        StatusBar1.Location = New Point(42, 667)
        StatusBar1.Size = New Size(134, 0)
        ' 
        ' imgIcons
        ' 
        imgIcons.ImageStream = CType(resources.GetObject("imgIcons.ImageStream"), ImageListStreamer)
        imgIcons.Images.SetKeyName(0, "")
        imgIcons.Images.SetKeyName(1, "")
        imgIcons.Images.SetKeyName(2, "")
        imgIcons.Images.SetKeyName(3, "")
        imgIcons.Images.SetKeyName(4, "")
        imgIcons.Images.SetKeyName(5, "")
        imgIcons.Images.SetKeyName(6, "")
        imgIcons.Images.SetKeyName(7, "")
        imgIcons.Images.SetKeyName(8, "")
        imgIcons.Images.SetKeyName(9, "")
        imgIcons.Images.SetKeyName(10, "")
        imgIcons.Images.SetKeyName(11, "")
        imgIcons.Images.SetKeyName(12, "")
        imgIcons.Images.SetKeyName(13, "")
        imgIcons.Images.SetKeyName(14, "")
        imgIcons.Images.SetKeyName(15, "")
        imgIcons.Images.SetKeyName(16, "")
        imgIcons.Images.SetKeyName(17, "")
        imgIcons.Images.SetKeyName(18, "")
        imgIcons.Images.SetKeyName(19, "")
        imgIcons.Images.SetKeyName(20, "")
        imgIcons.Images.SetKeyName(21, "")
        imgIcons.Images.SetKeyName(22, "")
        ' 
        ' Label1
        ' 
        Label1.FlatStyle = FlatStyle.Flat
        Label1.ImageAlign = Nothing
        Label1.Location = New Point(49, 29)
        Label1.Name = "Label1"
        Label1.Size = New Size(52, 13)
        Label1.TabIndex = 1
        Label1.Text = "Enquiry No"
        Label1.TextAlign = "MiddleRight"
        ' 
        ' txtEnquiryNo
        ' 
        txtEnquiryNo.Amc = 1
        txtEnquiryNo.Appearance.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        txtEnquiryNo.Appearance.Options.UseFont = True
        txtEnquiryNo.AutoSizeMode = AutoSizeMode.GrowAndShrink
        txtEnquiryNo.DmsDataControl = Nothing
        txtEnquiryNo.Enabled = False
        txtEnquiryNo.IsModified = False
        txtEnquiryNo.IsSage = False
        txtEnquiryNo.Location = New Point(119, 26)
        txtEnquiryNo.MultiLine = False
        txtEnquiryNo.MultiLineSeperator = "ü"
        txtEnquiryNo.Name = "txtEnquiryNo"
        txtEnquiryNo.Password = False
        txtEnquiryNo.RecordName = "EnquiryRef"
        txtEnquiryNo.SelectionStart = 0
        txtEnquiryNo.Size = New Size(95, 24)
        txtEnquiryNo.Svmc = 0
        txtEnquiryNo.TabIndex = 1
        txtEnquiryNo.Type = DorleVo.DmsTextBox.DataType.Alpha
        txtEnquiryNo.Vmc = 0
        ' 
        ' DmsTextBox2
        ' 
        DmsTextBox2.Amc = 7
        DmsTextBox2.Appearance.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        DmsTextBox2.Appearance.Options.UseFont = True
        DmsTextBox2.AutoSizeMode = AutoSizeMode.GrowAndShrink
        DmsTextBox2.DmsDataControl = Nothing
        DmsTextBox2.IsModified = False
        DmsTextBox2.IsSage = False
        DmsTextBox2.Location = New Point(585, 30)
        DmsTextBox2.MultiLine = False
        DmsTextBox2.MultiLineSeperator = "ü"
        DmsTextBox2.Name = "DmsTextBox2"
        DmsTextBox2.Password = False
        DmsTextBox2.RecordName = "Enquiry"
        DmsTextBox2.SelectionStart = 0
        DmsTextBox2.Size = New Size(104, 23)
        DmsTextBox2.Svmc = 0
        DmsTextBox2.TabIndex = 3
        DmsTextBox2.Type = DorleVo.DmsTextBox.DataType.Alpha
        DmsTextBox2.Vmc = 0
        ' 
        ' Label2
        ' 
        Label2.FlatStyle = FlatStyle.Flat
        Label2.ImageAlign = Nothing
        Label2.Location = New Point(477, 34)
        Label2.Name = "Label2"
        Label2.Size = New Size(91, 13)
        Label2.TabIndex = 3
        Label2.Text = "Internal Reference"
        Label2.TextAlign = "MiddleRight"
        ' 
        ' DmsTextBox3
        ' 
        DmsTextBox3.Amc = 3
        DmsTextBox3.Appearance.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        DmsTextBox3.Appearance.Options.UseFont = True
        DmsTextBox3.AutoSizeMode = AutoSizeMode.GrowAndShrink
        DmsTextBox3.DmsDataControl = Nothing
        DmsTextBox3.Enabled = False
        DmsTextBox3.IsModified = False
        DmsTextBox3.IsSage = False
        DmsTextBox3.Location = New Point(120, 82)
        DmsTextBox3.MultiLine = False
        DmsTextBox3.MultiLineSeperator = "ü"
        DmsTextBox3.Name = "DmsTextBox3"
        DmsTextBox3.Password = False
        DmsTextBox3.RecordName = "Enquiry"
        DmsTextBox3.SelectionStart = 0
        DmsTextBox3.Size = New Size(94, 24)
        DmsTextBox3.Svmc = 0
        DmsTextBox3.TabIndex = 2
        DmsTextBox3.Type = DorleVo.DmsTextBox.DataType.Uk_Date
        DmsTextBox3.Vmc = 0
        ' 
        ' Label3
        ' 
        Label3.FlatStyle = FlatStyle.Flat
        Label3.ImageAlign = Nothing
        Label3.Location = New Point(36, 83)
        Label3.Name = "Label3"
        Label3.Size = New Size(65, 13)
        Label3.TabIndex = 5
        Label3.Text = "Date Created"
        Label3.TextAlign = "MiddleRight"
        ' 
        ' Label4
        ' 
        Label4.FlatStyle = FlatStyle.Flat
        Label4.ImageAlign = Nothing
        Label4.Location = New Point(814, 63)
        Label4.Name = "Label4"
        Label4.Size = New Size(72, 13)
        Label4.TabIndex = 7
        Label4.Text = "Enquiry Source"
        Label4.TextAlign = "MiddleRight"
        ' 
        ' LkpEnquirySource
        ' 
        LkpEnquirySource.AllowCreate = False
        LkpEnquirySource.Amc = 4
        LkpEnquirySource.Appearance.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        LkpEnquirySource.Appearance.Options.UseFont = True
        LkpEnquirySource.DefaultValue = ""
        LkpEnquirySource.Description = Nothing
        LkpEnquirySource.DmsDataControl = Nothing
        LkpEnquirySource.DmsRecordName = "Enquiry"
        LkpEnquirySource.IsCompany = False
        LkpEnquirySource.Location = New Point(908, 57)
        LkpEnquirySource.LookupAmc = "1"
        LkpEnquirySource.LookupFileName = ""
        LkpEnquirySource.LookupItemName = ""
        LkpEnquirySource.Name = "LkpEnquirySource"
        LkpEnquirySource.Size = New Size(144, 27)
        LkpEnquirySource.Svmc = 0
        LkpEnquirySource.TabIndex = 8
        LkpEnquirySource.Value = Nothing
        LkpEnquirySource.Vmc = 1
        ' 
        ' dmsTxtReef
        ' 
        dmsTxtReef.Amc = 96
        dmsTxtReef.Appearance.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        dmsTxtReef.Appearance.Options.UseFont = True
        dmsTxtReef.AutoSizeMode = AutoSizeMode.GrowAndShrink
        dmsTxtReef.DmsDataControl = Nothing
        dmsTxtReef.Enabled = False
        dmsTxtReef.IsModified = False
        dmsTxtReef.IsSage = False
        dmsTxtReef.Location = New Point(585, 84)
        dmsTxtReef.MultiLine = False
        dmsTxtReef.MultiLineSeperator = "ü"
        dmsTxtReef.Name = "dmsTxtReef"
        dmsTxtReef.Password = False
        dmsTxtReef.RecordName = "Enquiry"
        dmsTxtReef.SelectionStart = 0
        dmsTxtReef.Size = New Size(104, 24)
        dmsTxtReef.Svmc = 0
        dmsTxtReef.TabIndex = 18
        dmsTxtReef.TabStop = False
        dmsTxtReef.Type = DorleVo.DmsTextBox.DataType.Alpha
        dmsTxtReef.Visible = False
        dmsTxtReef.Vmc = 0
        ' 
        ' lblReef
        ' 
        lblReef.FlatStyle = FlatStyle.Flat
        lblReef.ImageAlign = Nothing
        lblReef.Location = New Point(531, 89)
        lblReef.Name = "lblReef"
        lblReef.Size = New Size(37, 13)
        lblReef.TabIndex = 17
        lblReef.Text = "Reef ID"
        lblReef.TextAlign = "MiddleRight"
        lblReef.Visible = False
        ' 
        ' Label22
        ' 
        Label22.FlatStyle = FlatStyle.Flat
        Label22.ImageAlign = Nothing
        Label22.Location = New Point(493, 62)
        Label22.Name = "Label22"
        Label22.Size = New Size(75, 13)
        Label22.TabIndex = 16
        Label22.Text = "Source of Entry"
        Label22.TextAlign = "MiddleRight"
        ' 
        ' btnChangeSalesman
        ' 
        btnChangeSalesman.Appearance.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        btnChangeSalesman.Appearance.Options.UseFont = True
        btnChangeSalesman.Appearance.Options.UseForeColor = True
        btnChangeSalesman.DefaultButton = False
        btnChangeSalesman.FlatStyle = FlatStyle.Flat
        btnChangeSalesman.Location = New Point(332, 54)
        btnChangeSalesman.Name = "btnChangeSalesman"
        btnChangeSalesman.Size = New Size(80, 24)
        btnChangeSalesman.TabIndex = 6
        btnChangeSalesman.Text = "Change"
        btnChangeSalesman.UseVisualStyleBackColor = False
        ' 
        ' LkpEnquiryType
        ' 
        LkpEnquiryType.AllowCreate = False
        LkpEnquiryType.Amc = 4
        LkpEnquiryType.Appearance.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        LkpEnquiryType.Appearance.Options.UseFont = True
        LkpEnquiryType.DefaultValue = ""
        LkpEnquiryType.Description = Nothing
        LkpEnquiryType.DmsDataControl = Nothing
        LkpEnquiryType.DmsRecordName = "Enquiry"
        LkpEnquiryType.IsCompany = False
        LkpEnquiryType.Location = New Point(908, 29)
        LkpEnquiryType.LookupAmc = "1"
        LkpEnquiryType.LookupFileName = ""
        LkpEnquiryType.LookupItemName = ""
        LkpEnquiryType.Name = "LkpEnquiryType"
        LkpEnquiryType.Size = New Size(144, 24)
        LkpEnquiryType.Svmc = 0
        LkpEnquiryType.TabIndex = 4
        LkpEnquiryType.Value = Nothing
        LkpEnquiryType.Vmc = 3
        ' 
        ' Label24
        ' 
        Label24.FlatStyle = FlatStyle.Flat
        Label24.ImageAlign = Nothing
        Label24.Location = New Point(823, 34)
        Label24.Name = "Label24"
        Label24.Size = New Size(63, 13)
        Label24.TabIndex = 15
        Label24.Text = "Enquiry Type"
        Label24.TextAlign = "MiddleRight"
        ' 
        ' LkpEnquirySubSource
        ' 
        LkpEnquirySubSource.AllowCreate = False
        LkpEnquirySubSource.Amc = 4
        LkpEnquirySubSource.Appearance.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        LkpEnquirySubSource.Appearance.Options.UseFont = True
        LkpEnquirySubSource.DefaultValue = ""
        LkpEnquirySubSource.Description = Nothing
        LkpEnquirySubSource.DmsDataControl = Nothing
        LkpEnquirySubSource.DmsRecordName = "Enquiry"
        LkpEnquirySubSource.Enabled = False
        LkpEnquirySubSource.IsCompany = False
        LkpEnquirySubSource.Location = New Point(908, 85)
        LkpEnquirySubSource.LookupAmc = "1"
        LkpEnquirySubSource.LookupFileName = ""
        LkpEnquirySubSource.LookupItemName = ""
        LkpEnquirySubSource.Name = "LkpEnquirySubSource"
        LkpEnquirySubSource.Size = New Size(144, 25)
        LkpEnquirySubSource.Svmc = 0
        LkpEnquirySubSource.TabIndex = 9
        LkpEnquirySubSource.Value = Nothing
        LkpEnquirySubSource.Vmc = 2
        ' 
        ' Label23
        ' 
        Label23.FlatStyle = FlatStyle.Flat
        Label23.ImageAlign = Nothing
        Label23.Location = New Point(832, 90)
        Label23.Name = "Label23"
        Label23.Size = New Size(54, 13)
        Label23.TabIndex = 13
        Label23.Text = "Sub Source"
        Label23.TextAlign = "MiddleRight"
        ' 
        ' DmsLookup6
        ' 
        DmsLookup6.AllowCreate = False
        DmsLookup6.Amc = 45
        DmsLookup6.Appearance.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        DmsLookup6.Appearance.Options.UseFont = True
        DmsLookup6.DefaultValue = "1"
        DmsLookup6.Description = New String() {"Sales Entered", "Web Imported Enquiry", "Franchise Central Lead"}
        DmsLookup6.DmsDataControl = Nothing
        DmsLookup6.DmsRecordName = "Enquiry"
        DmsLookup6.IsCompany = False
        DmsLookup6.Location = New Point(585, 56)
        DmsLookup6.LookupAmc = "1"
        DmsLookup6.LookupFileName = "PROFILE.TABLES"
        DmsLookup6.LookupItemName = "ENQUIRY.ORIGINS"
        DmsLookup6.Name = "DmsLookup6"
        DmsLookup6.Size = New Size(104, 24)
        DmsLookup6.Svmc = 0
        DmsLookup6.TabIndex = 7
        DmsLookup6.Value = New String() {"1", "2", "3"}
        DmsLookup6.Vmc = 0
        ' 
        ' txtSalesman
        ' 
        txtSalesman.Amc = 1
        txtSalesman.Appearance.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        txtSalesman.Appearance.Options.UseFont = True
        txtSalesman.AutoSizeMode = AutoSizeMode.GrowAndShrink
        txtSalesman.DmsDataControl = Nothing
        txtSalesman.Enabled = False
        txtSalesman.IsModified = False
        txtSalesman.IsSage = False
        txtSalesman.Location = New Point(119, 54)
        txtSalesman.MultiLine = False
        txtSalesman.MultiLineSeperator = "ü"
        txtSalesman.Name = "txtSalesman"
        txtSalesman.Password = False
        txtSalesman.RecordName = "Salesman"
        txtSalesman.SelectionStart = 0
        txtSalesman.Size = New Size(200, 24)
        txtSalesman.Svmc = 0
        txtSalesman.TabIndex = 5
        txtSalesman.TabStop = False
        txtSalesman.Type = DorleVo.DmsTextBox.DataType.Alpha
        txtSalesman.Vmc = 0
        ' 
        ' Label6
        ' 
        Label6.FlatStyle = FlatStyle.Flat
        Label6.ImageAlign = Nothing
        Label6.Location = New Point(40, 56)
        Label6.Name = "Label6"
        Label6.Size = New Size(61, 13)
        Label6.TabIndex = 9
        Label6.Text = "Sales Person"
        Label6.TextAlign = "MiddleRight"
        ' 
        ' btnContact
        ' 
        btnContact.Caption = "Record Contact"
        btnContact.Id = 0
        btnContact.ImageOptions.LargeImageIndex = 1
        btnContact.Name = "btnContact"
        ToolTipTitleItem1.Text = "Record Contact with Customer"
        ToolTipItem1.LeftIndent = 6
        ToolTipItem1.Text = "This option will allow the details of a contact with a customer to be entered against the Enquiry.  An Enquiry cannot be saved without at least one contact being entered"
        SuperToolTip1.Items.Add(ToolTipTitleItem1)
        SuperToolTip1.Items.Add(ToolTipItem1)
        btnContact.SuperTip = SuperToolTip1
        ' 
        ' btnCloseLog
        ' 
        btnCloseLog.Caption = "Close Log"
        btnCloseLog.Id = 1
        btnCloseLog.ImageOptions.LargeImageIndex = 21
        btnCloseLog.Name = "btnCloseLog"
        ToolTipTitleItem2.Text = "Close an Enquiry Log "
        ToolTipItem2.LeftIndent = 6
        ToolTipItem2.Text = "This option allows an Enquiry to be formally closed - ie when a Sale has been made or is Lost."
        SuperToolTip2.Items.Add(ToolTipTitleItem2)
        SuperToolTip2.Items.Add(ToolTipItem2)
        btnCloseLog.SuperTip = SuperToolTip2
        ' 
        ' btnQuotation
        ' 
        btnQuotation.Caption = "Quotation"
        btnQuotation.Id = 2
        btnQuotation.ImageOptions.LargeImageIndex = 8
        btnQuotation.Name = "btnQuotation"
        ToolTipTitleItem3.Text = "Quotation / Order"
        ToolTipItem3.LeftIndent = 6
        ToolTipItem3.Text = "Generates a Sales Quotation and allows an Order to be raised."
        SuperToolTip3.Items.Add(ToolTipTitleItem3)
        SuperToolTip3.Items.Add(ToolTipItem3)
        btnQuotation.SuperTip = SuperToolTip3
        ' 
        ' btnExit
        ' 
        btnExit.Caption = "Close"
        btnExit.Id = 3
        btnExit.ImageOptions.LargeImageIndex = 0
        btnExit.Name = "btnExit"
        ToolTipTitleItem4.Text = "Close"
        ToolTipItem4.LeftIndent = 6
        ToolTipItem4.Text = "Saves and Exits the Enquiry Log"
        SuperToolTip4.Items.Add(ToolTipTitleItem4)
        SuperToolTip4.Items.Add(ToolTipItem4)
        btnExit.SuperTip = SuperToolTip4
        ' 
        ' btnViewCustomer2
        ' 
        btnViewCustomer2.Caption = "Customer Details"
        btnViewCustomer2.Id = 4
        btnViewCustomer2.ImageOptions.DisabledLargeImageIndex = 13
        btnViewCustomer2.ImageOptions.LargeImageIndex = 5
        btnViewCustomer2.Name = "btnViewCustomer2"
        ToolTipTitleItem5.Text = "View Customer Details"
        ToolTipItem5.LeftIndent = 6
        ToolTipItem5.Text = "Displays and allows the Customer Details to be modified."
        SuperToolTip5.Items.Add(ToolTipTitleItem5)
        SuperToolTip5.Items.Add(ToolTipItem5)
        btnViewCustomer2.SuperTip = SuperToolTip5
        ' 
        ' btnCancel
        ' 
        btnCancel.Caption = "Cancel"
        btnCancel.Description = "Cancel Updates"
        btnCancel.Id = 5
        btnCancel.ImageOptions.LargeImageIndex = 2
        btnCancel.Name = "btnCancel"
        ToolTipTitleItem6.Text = "Cancel"
        ToolTipItem6.LeftIndent = 6
        ToolTipItem6.Text = "This option Cancels all updates made and exits the enquiry"
        SuperToolTip6.Items.Add(ToolTipTitleItem6)
        SuperToolTip6.Items.Add(ToolTipItem6)
        btnCancel.SuperTip = SuperToolTip6
        ' 
        ' btnDemandsandNeeds
        ' 
        btnDemandsandNeeds.Caption = "Demands & Needs"
        btnDemandsandNeeds.Id = 6
        btnDemandsandNeeds.ImageOptions.LargeImageIndex = 15
        btnDemandsandNeeds.Name = "btnDemandsandNeeds"
        ToolTipTitleItem7.Text = "Demands and Needs"
        ToolTipItem7.LeftIndent = 6
        ToolTipItem7.Text = "Prints Demands and Needs Statement"
        SuperToolTip7.Items.Add(ToolTipTitleItem7)
        SuperToolTip7.Items.Add(ToolTipItem7)
        btnDemandsandNeeds.SuperTip = SuperToolTip7
        ' 
        ' RibbonPage1
        ' 
        RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {RibbonPageGroup1})
        RibbonPage1.Name = "RibbonPage1"
        RibbonPage1.Text = "RibbonPage1"
        ' 
        ' RibbonPageGroup1
        ' 
        RibbonPageGroup1.Name = "RibbonPageGroup1"
        ' 
        ' TabControl2
        ' 
        TabControl2.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        TabControl2.Location = New Point(9, 467)
        TabControl2.Name = "TabControl2"
        TabControl2.SelectedTabPage = tbHistory
        TabControl2.Size = New Size(1332, 220)
        TabControl2.TabIndex = 28
        TabControl2.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {tbHistory, tabVehicleRequired, tabInformation, tabPx, tabCallHistory, tbpFinance})
        ' 
        ' tbHistory
        ' 
        tbHistory.Controls.Add(RptHistory)
        tbHistory.Controls.Add(DmsButton1)
        tbHistory.Name = "tbHistory"
        tbHistory.Size = New Size(1330, 195)
        tbHistory.Text = "History "
        ' 
        ' RptHistory
        ' 
        RptHistory.AllowColumnMove = True
        RptHistory.AllowSort = True
        RptHistory.AllowUpdate = False
        RptHistory.AllowUpdateOnBlur = False
        RptHistory.AlternatingRows = False
        RptHistory.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        RptHistory.Appearance.BorderColor = Color.Transparent
        RptHistory.Appearance.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        RptHistory.Appearance.Options.UseBorderColor = True
        RptHistory.Appearance.Options.UseFont = True
        RptHistory.AutoFilter = True
        RptHistory.CaptionHeight = 0
        RptHistory.CollapseColor = Color.Empty
        RptHistory.ComboBoxSource = Nothing
        RptHistory.Cursor = Cursors.Default
        RptHistory.DataMember = ""
        RptHistory.DataSource = Nothing
        RptHistory.DataView = Nothing
        clsDmsData1.NoEvents = False
        clsDmsData1.OperatingSilent = False
        clsDmsData1.SessionId = ""
        RptHistory.DmsDataControl = clsDmsData1
        RptHistory.ExpandColor = Color.Empty
        RptHistory.ExportInProgress = False
        RptHistory.FetchRowStyles = False
        RptHistory.FilterBar = False
        RptHistory.GroupBar = False
        RptHistory.GroupByCaption = Nothing
        RptHistory.GroupSummary = DorleVo.DmsReport.GroupFooterMode.tbbSummary
        RptHistory.Heading = Nothing
        RptHistory.Location = New Point(9, 9)
        RptHistory.LookupDataSource = Nothing
        RptHistory.MainViewStyle = DorleVo.DmsReport.ViewStyles.enGridView
        RptHistory.MarqueeStyle = Nothing
        RptHistory.MultiSelect = False
        RptHistory.Name = "RptHistory"
        RptHistory.ReportFont = New Font("Tahoma", 8.25F)
        RptHistory.ScrollTrack = False
        RptHistory.ShowSelectedCell = True
        RptHistory.Size = New Size(1312, 146)
        RptHistory.SourceDataView = Nothing
        RptHistory.TabIndex = 58
        RptHistory.ToolTipController = Nothing
        RptHistory.WrapCellPointer = False
        ' 
        ' DmsButton1
        ' 
        DmsButton1.Anchor = AnchorStyles.Bottom Or AnchorStyles.Right
        DmsButton1.Appearance.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        DmsButton1.Appearance.Options.UseFont = True
        DmsButton1.Appearance.Options.UseForeColor = True
        DmsButton1.DefaultButton = False
        DmsButton1.FlatStyle = FlatStyle.Flat
        DmsButton1.Location = New Point(1241, 163)
        DmsButton1.Name = "DmsButton1"
        DmsButton1.Size = New Size(80, 24)
        DmsButton1.TabIndex = 57
        DmsButton1.Text = "Detailed"
        DmsButton1.UseVisualStyleBackColor = False
        ' 
        ' tabVehicleRequired
        ' 
        tabVehicleRequired.Controls.Add(LkpRequiredWarranty)
        tabVehicleRequired.Controls.Add(LblRequiredWarranty)
        tabVehicleRequired.Controls.Add(LkpVehicleType1)
        tabVehicleRequired.Controls.Add(LkpHpiCheck)
        tabVehicleRequired.Controls.Add(LblHpiCheck)
        tabVehicleRequired.Controls.Add(DmsTextBox26)
        tabVehicleRequired.Controls.Add(DmsTextBox25)
        tabVehicleRequired.Controls.Add(Label44)
        tabVehicleRequired.Controls.Add(Label43)
        tabVehicleRequired.Controls.Add(DmsTextBox24)
        tabVehicleRequired.Controls.Add(dmsBtnVehicleRequiredImages)
        tabVehicleRequired.Controls.Add(Label17)
        tabVehicleRequired.Controls.Add(btnPriceList)
        tabVehicleRequired.Controls.Add(btnSearchstock)
        tabVehicleRequired.Controls.Add(DmsTextBox10)
        tabVehicleRequired.Controls.Add(Label15)
        tabVehicleRequired.Controls.Add(DmsTextBox14)
        tabVehicleRequired.Controls.Add(Label21)
        tabVehicleRequired.Controls.Add(Label11)
        tabVehicleRequired.Controls.Add(DmsLookup3)
        tabVehicleRequired.Controls.Add(Label13)
        tabVehicleRequired.Controls.Add(DmsModel1)
        tabVehicleRequired.Controls.Add(Label12)
        tabVehicleRequired.Name = "tabVehicleRequired"
        tabVehicleRequired.Size = New Size(1330, 195)
        tabVehicleRequired.Text = "Vehicle Required"
        ' 
        ' LkpRequiredWarranty
        ' 
        LkpRequiredWarranty.AllowCreate = False
        LkpRequiredWarranty.Amc = 132
        LkpRequiredWarranty.Appearance.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        LkpRequiredWarranty.Appearance.Options.UseFont = True
        LkpRequiredWarranty.DefaultValue = "3"
        LkpRequiredWarranty.Description = New String() {"Extended", "Network Q", "Not Applicable"}
        LkpRequiredWarranty.DmsDataControl = Nothing
        LkpRequiredWarranty.DmsRecordName = "Enquiry"
        LkpRequiredWarranty.IsCompany = False
        LkpRequiredWarranty.Location = New Point(779, 78)
        LkpRequiredWarranty.LookupAmc = "0"
        LkpRequiredWarranty.LookupFileName = ""
        LkpRequiredWarranty.LookupItemName = Nothing
        LkpRequiredWarranty.Name = "LkpRequiredWarranty"
        LkpRequiredWarranty.Size = New Size(131, 24)
        LkpRequiredWarranty.Svmc = 0
        LkpRequiredWarranty.TabIndex = 140
        LkpRequiredWarranty.Value = New String() {"1", "2", "3"}
        LkpRequiredWarranty.Visible = False
        LkpRequiredWarranty.Vmc = 0
        ' 
        ' LblRequiredWarranty
        ' 
        LblRequiredWarranty.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        LblRequiredWarranty.FlatStyle = FlatStyle.Flat
        LblRequiredWarranty.ImageAlign = Nothing
        LblRequiredWarranty.Location = New Point(709, 76)
        LblRequiredWarranty.Name = "LblRequiredWarranty"
        LblRequiredWarranty.Size = New Size(64, 26)
        LblRequiredWarranty.TabIndex = 139
        LblRequiredWarranty.Text = "Required Warranty"
        LblRequiredWarranty.TextAlign = "MiddleLeft"
        LblRequiredWarranty.Visible = False
        ' 
        ' LkpVehicleType1
        ' 
        LkpVehicleType1.AllowCreate = False
        LkpVehicleType1.Amc = 10
        LkpVehicleType1.Appearance.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        LkpVehicleType1.Appearance.Options.UseFont = True
        LkpVehicleType1.DefaultValue = ""
        LkpVehicleType1.Description = Nothing
        LkpVehicleType1.DmsDataControl = Nothing
        LkpVehicleType1.DmsRecordName = "Enquiry"
        LkpVehicleType1.IsCompany = False
        LkpVehicleType1.Location = New Point(118, 16)
        LkpVehicleType1.LookupAmc = "1"
        LkpVehicleType1.LookupFileName = ""
        LkpVehicleType1.LookupItemName = ""
        LkpVehicleType1.Name = "LkpVehicleType1"
        LkpVehicleType1.Size = New Size(192, 24)
        LkpVehicleType1.Svmc = 0
        LkpVehicleType1.TabIndex = 138
        LkpVehicleType1.Value = Nothing
        LkpVehicleType1.Vmc = 1
        ' 
        ' LkpHpiCheck
        ' 
        LkpHpiCheck.AllowCreate = False
        LkpHpiCheck.Amc = 127
        LkpHpiCheck.Appearance.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        LkpHpiCheck.Appearance.Options.UseFont = True
        LkpHpiCheck.DefaultValue = "0"
        LkpHpiCheck.Description = New String() {"Not Applicable", "Clear", "Not Clear"}
        LkpHpiCheck.DmsDataControl = Nothing
        LkpHpiCheck.DmsRecordName = "Enquiry"
        LkpHpiCheck.IsCompany = False
        LkpHpiCheck.Location = New Point(779, 108)
        LkpHpiCheck.LookupAmc = "0"
        LkpHpiCheck.LookupFileName = ""
        LkpHpiCheck.LookupItemName = Nothing
        LkpHpiCheck.Name = "LkpHpiCheck"
        LkpHpiCheck.Size = New Size(131, 24)
        LkpHpiCheck.Svmc = 0
        LkpHpiCheck.TabIndex = 137
        LkpHpiCheck.Value = New String() {"0", "1", "2"}
        LkpHpiCheck.Visible = False
        LkpHpiCheck.Vmc = 0
        ' 
        ' LblHpiCheck
        ' 
        LblHpiCheck.FlatStyle = FlatStyle.Flat
        LblHpiCheck.ImageAlign = Nothing
        LblHpiCheck.Location = New Point(709, 111)
        LblHpiCheck.Name = "LblHpiCheck"
        LblHpiCheck.Size = New Size(47, 13)
        LblHpiCheck.TabIndex = 136
        LblHpiCheck.Text = "Hpi Check"
        LblHpiCheck.TextAlign = "MiddleLeft"
        LblHpiCheck.Visible = False
        ' 
        ' DmsTextBox26
        ' 
        DmsTextBox26.Amc = 21
        DmsTextBox26.Appearance.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        DmsTextBox26.Appearance.Options.UseFont = True
        DmsTextBox26.AutoSizeMode = AutoSizeMode.GrowAndShrink
        DmsTextBox26.DmsDataControl = Nothing
        DmsTextBox26.Enabled = False
        DmsTextBox26.IsModified = False
        DmsTextBox26.IsSage = False
        DmsTextBox26.Location = New Point(442, 78)
        DmsTextBox26.MultiLine = False
        DmsTextBox26.MultiLineSeperator = "ü"
        DmsTextBox26.Name = "DmsTextBox26"
        DmsTextBox26.Password = False
        DmsTextBox26.RecordName = "Enquiry"
        DmsTextBox26.SelectionStart = 0
        DmsTextBox26.Size = New Size(111, 24)
        DmsTextBox26.Svmc = 0
        DmsTextBox26.TabIndex = 133
        DmsTextBox26.Type = DorleVo.DmsTextBox.DataType.Alpha
        DmsTextBox26.Vmc = 0
        ' 
        ' DmsTextBox25
        ' 
        DmsTextBox25.Amc = 15
        DmsTextBox25.Appearance.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        DmsTextBox25.Appearance.Options.UseFont = True
        DmsTextBox25.AutoSizeMode = AutoSizeMode.GrowAndShrink
        DmsTextBox25.DmsDataControl = Nothing
        DmsTextBox25.Enabled = False
        DmsTextBox25.IsModified = False
        DmsTextBox25.IsSage = False
        DmsTextBox25.Location = New Point(779, 48)
        DmsTextBox25.MultiLine = False
        DmsTextBox25.MultiLineSeperator = "ü"
        DmsTextBox25.Name = "DmsTextBox25"
        DmsTextBox25.Password = False
        DmsTextBox25.RecordName = "Enquiry"
        DmsTextBox25.SelectionStart = 0
        DmsTextBox25.Size = New Size(131, 24)
        DmsTextBox25.Svmc = 0
        DmsTextBox25.TabIndex = 131
        DmsTextBox25.Type = DorleVo.DmsTextBox.DataType.Alpha
        DmsTextBox25.Vmc = 0
        ' 
        ' Label44
        ' 
        Label44.FlatStyle = FlatStyle.Flat
        Label44.ImageAlign = Nothing
        Label44.Location = New Point(709, 52)
        Label44.Name = "Label44"
        Label44.Size = New Size(35, 13)
        Label44.TabIndex = 132
        Label44.Text = "Reg No"
        Label44.TextAlign = "MiddleRight"
        ' 
        ' Label43
        ' 
        Label43.FlatStyle = FlatStyle.Flat
        Label43.ImageAlign = Nothing
        Label43.Location = New Point(375, 112)
        Label43.Name = "Label43"
        Label43.Size = New Size(52, 13)
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
    End Sub

End Class
