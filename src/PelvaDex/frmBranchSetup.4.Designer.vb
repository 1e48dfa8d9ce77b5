Partial Class frmBranchSetup
    Inherits TalvoTia.frmDmsBase

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmBranchSetup))
        Dim clsDmsData1 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Me.RibbonControl1 = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.btnClose = New DevExpress.XtraBars.BarButtonItem()
        Me.btnSave = New DevExpress.XtraBars.BarButtonItem()
        Me.SkinRibbonGalleryBarItem1 = New DevExpress.XtraBars.SkinRibbonGalleryBarItem()
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup3 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RepositoryItemColorEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemColorEdit()
        Me.Label1 = New DorleVo.DmsLabel()
        Me.tabMAC = New DorleVo.NavTabControl()
        Me.tabGeneral = New DevExpress.XtraTab.XtraTabPage()
        Me.DmsLabel14 = New DorleVo.DmsLabel()
        Me.ColorEdit1 = New DevExpress.XtraEditors.ColorEdit()
        Me.QualaVelType1 = New DorleVo.QualaVelType()
        Me.pnlTheme = New DevExpress.XtraEditors.PanelControl()
        Me.luTheme = New DorleVo.DmsLookup()
        Me.Label34 = New DorleVo.DmsLabel()
        Me.btnUpdate = New DorleVo.DmsButton()
        Me.btnNewCompany = New DorleVo.DmsButton()
        Me.DmsTextBox18 = New DorleVo.DmsTextBox()
        Me.Label27 = New DorleVo.DmsLabel()
        Me.txtCompanyNo = New DorleVo.LookupCompanyNumber()
        Me.Label5 = New DorleVo.DmsLabel()
        Me.DmsTextBox2 = New DorleVo.DmsTextBox()
        Me.Label4 = New DorleVo.DmsLabel()
        Me.Label3 = New DorleVo.DmsLabel()
        Me.DmsAddress1 = New DorleVo.DmsAddress()
        Me.DmsTextBox1 = New DorleVo.DmsTextBox()
        Me.Label2 = New DorleVo.DmsLabel()
        Me.tabParts = New DevExpress.XtraTab.XtraTabPage()
        Me.btnAddDrivers = New DorleVo.DmsButton()
        Me.rptVanDrivers = New DorleVo.DmsReport()
        Me.lblVanDrivers = New DorleVo.DmsLabel()
        Me.DmsLabel8 = New DorleVo.DmsLabel()
        Me.DmsAccountList1 = New DorleVo.DmsAccountList()
        Me.DmsCheckBox2 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox1 = New DorleVo.DmsCheckBox()
        Me.txtIntVorPercent = New DorleVo.DmsTextBox()
        Me.txtIntStockPercent = New DorleVo.DmsTextBox()
        Me.lblIntTransferVorPercent = New DorleVo.DmsLabel()
        Me.lblIntStockPercent = New DorleVo.DmsLabel()
        Me.DmsLookup5 = New DorleVo.DmsLookup()
        Me.Label23 = New DorleVo.DmsLabel()
        Me.DmsLookup4 = New DorleVo.DmsLookup()
        Me.Label22 = New DorleVo.DmsLabel()
        Me.tabSales = New DevExpress.XtraTab.XtraTabPage()
        Me.tabSalesSettings = New DorleVo.NavTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.DmsCheckBox12 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox11 = New DorleVo.DmsCheckBox()
        Me.DmsLookup3 = New DorleVo.DmsLookup()
        Me.Label12 = New DorleVo.DmsLabel()
        Me.DmsTextBox25 = New DorleVo.DmsTextBox()
        Me.DmsTextBox19 = New DorleVo.DmsTextBox()
        Me.DmsLabel1 = New DorleVo.DmsLabel()
        Me.Label29 = New DorleVo.DmsLabel()
        Me.Label26 = New DorleVo.DmsLabel()
        Me.DmsLookup6 = New DorleVo.DmsLookup()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.GrpSalesNotification = New DorleVo.DmsGroupControl()
        Me.DmsTextBox31 = New DorleVo.DmsTextBox()
        Me.DmsLabel16 = New DorleVo.DmsLabel()
        Me.DmsLabel17 = New DorleVo.DmsLabel()
        Me.ChkSalesNotification = New DorleVo.DmsCheckBox()
        Me.GroupControl3 = New DorleVo.DmsGroupControl()
        Me.DmsCheckBox10 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox9 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox8 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox7 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox6 = New DorleVo.DmsCheckBox()
        Me.GroupBox2 = New DorleVo.DmsGroupControl()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.DmsTextBox23 = New DorleVo.DmsTextBox()
        Me.Label33 = New DorleVo.DmsLabel()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.DmsTextBox21 = New DorleVo.DmsTextBox()
        Me.Label31 = New DorleVo.DmsLabel()
        Me.DmsBranchList1 = New DorleVo.DmsBranchList()
        Me.DeliveryColour6 = New System.Windows.Forms.TextBox()
        Me.DeliveryColour5 = New System.Windows.Forms.TextBox()
        Me.DeliveryColour4 = New System.Windows.Forms.TextBox()
        Me.DeliveryColour3 = New System.Windows.Forms.TextBox()
        Me.DeliveryColour2 = New System.Windows.Forms.TextBox()
        Me.DeliveryColour1 = New System.Windows.Forms.TextBox()
        Me.Label20 = New DorleVo.DmsLabel()
        Me.Label19 = New DorleVo.DmsLabel()
        Me.DmsTextBox9 = New DorleVo.DmsTextBox()
        Me.DmsTextBox10 = New DorleVo.DmsTextBox()
        Me.DmsTextBox11 = New DorleVo.DmsTextBox()
        Me.DmsTextBox12 = New DorleVo.DmsTextBox()
        Me.DmsTextBox13 = New DorleVo.DmsTextBox()
        Me.DmsTextBox14 = New DorleVo.DmsTextBox()
        Me.Label13 = New DorleVo.DmsLabel()
        Me.Label14 = New DorleVo.DmsLabel()
        Me.Label15 = New DorleVo.DmsLabel()
        Me.Label16 = New DorleVo.DmsLabel()
        Me.Label17 = New DorleVo.DmsLabel()
        Me.Label18 = New DorleVo.DmsLabel()
        Me.Label28 = New DorleVo.DmsLabel()
        Me.GroupBox3 = New DorleVo.DmsGroupControl()
        Me.tblInterBranchDelivery = New DorleVo.DmsTable()
        Me.GroupBox1 = New DorleVo.DmsGroupControl()
        Me.DmsTextBox22 = New DorleVo.DmsTextBox()
        Me.Label32 = New DorleVo.DmsLabel()
        Me.DmsTextBox20 = New DorleVo.DmsTextBox()
        Me.Label30 = New DorleVo.DmsLabel()
        Me.DmsTextBox8 = New DorleVo.DmsTextBox()
        Me.DmsTextBox7 = New DorleVo.DmsTextBox()
        Me.DmsTextBox6 = New DorleVo.DmsTextBox()
        Me.DmsTextBox5 = New DorleVo.DmsTextBox()
        Me.DmsTextBox4 = New DorleVo.DmsTextBox()
        Me.DmsTextBox3 = New DorleVo.DmsTextBox()
        Me.Label11 = New DorleVo.DmsLabel()
        Me.Label10 = New DorleVo.DmsLabel()
        Me.Label9 = New DorleVo.DmsLabel()
        Me.Label8 = New DorleVo.DmsLabel()
        Me.Label7 = New DorleVo.DmsLabel()
        Me.Label6 = New DorleVo.DmsLabel()
        Me.tbPageCollector = New DevExpress.XtraTab.XtraTabPage()
        Me.GroupControl2 = New DorleVo.DmsGroupControl()
        Me.txtPortNo = New DorleVo.DmsTextBox()
        Me.DmsLabel6 = New DorleVo.DmsLabel()
        Me.btnSaveMonitoredAccSettings = New DorleVo.DmsButton()
        Me.tblMonitoredAccounts = New DorleVo.DmsTable()
        Me.btnAddMonitoredAccount = New DorleVo.DmsButton()
        Me.txtServerName = New DorleVo.DmsTextBox()
        Me.txtUserName = New DorleVo.DmsTextBox()
        Me.DmsLabel5 = New DorleVo.DmsLabel()
        Me.txtPassword = New DorleVo.DmsTextBox()
        Me.txtProtocol = New DorleVo.DmsLookup()
        Me.chkSsl = New DorleVo.DmsCheckBox()
        Me.DmsLabel2 = New DorleVo.DmsLabel()
        Me.DmsLabel4 = New DorleVo.DmsLabel()
        Me.DmsLabel3 = New DorleVo.DmsLabel()
        Me.GroupControl1 = New DorleVo.DmsGroupControl()
        Me.txtRedirect = New DorleVo.DmsTextBox()
        Me.DmsLabel7 = New DorleVo.DmsLabel()
        Me.btnDeleteEnquirySetting = New DorleVo.DmsButton()
        Me.btnCreateEnquirySetting = New DorleVo.DmsButton()
        Me.rptEnquiryManagement = New DorleVo.DmsReport()
        Me.tabHouseCharges = New DevExpress.XtraTab.XtraTabPage()
        Me.rptSalesCtegories = New DorleVo.DmsReport()
        Me.lblCategories = New DorleVo.DmsLabel()
        Me.txtUsedCharge = New DorleVo.DmsTextBox()
        Me.txtNewCharge = New DorleVo.DmsTextBox()
        Me.lblUsedCharge = New DorleVo.DmsLabel()
        Me.lblNewCharge = New DorleVo.DmsLabel()
        Me.btnAddMakeCharge = New DorleVo.DmsButton()
        Me.lblMakeCharges = New DorleVo.DmsLabel()
        Me.rptMakeCharges = New DorleVo.DmsReport()
        Me.tabOther = New DevExpress.XtraTab.XtraTabPage()
        Me.DmsTextBox17 = New DorleVo.DmsTextBox()
        Me.Label25 = New DorleVo.DmsLabel()
        Me.DmsTextBox16 = New DorleVo.DmsTextBox()
        Me.Label24 = New DorleVo.DmsLabel()
        Me.DmsTextBox15 = New DorleVo.DmsTextBox()
        Me.Label21 = New DorleVo.DmsLabel()
        Me.tabWorkshop = New DevExpress.XtraTab.XtraTabPage()
        Me.GroupControl7 = New DorleVo.DmsGroupControl()
        Me.DmsLabel13 = New DorleVo.DmsLabel()
        Me.DmsTextBox30 = New DorleVo.DmsTextBox()
        Me.DmsButton2 = New DorleVo.DmsButton()
        Me.DmsButton1 = New DorleVo.DmsButton()
        Me.DmsReport1 = New DorleVo.DmsReport()
        Me.GroupControl6 = New DorleVo.DmsGroupControl()
        Me.Makes_ListBox = New System.Windows.Forms.CheckedListBox()
        Me.add_makes_Checkbox = New DorleVo.DmsCheckBox()
        Me.GrpAutoVhcSettings = New DorleVo.DmsGroupControl()
        Me.DmsLabel12 = New DorleVo.DmsLabel()
        Me.DmsTextBox29 = New DorleVo.DmsTextBox()
        Me.DmsLabel11 = New DorleVo.DmsLabel()
        Me.DmsTextBox28 = New DorleVo.DmsTextBox()
        Me.DmsLabel10 = New DorleVo.DmsLabel()
        Me.DmsTextBox27 = New DorleVo.DmsTextBox()
        Me.DmsLabel9 = New DorleVo.DmsLabel()
        Me.DmsTextBox26 = New DorleVo.DmsTextBox()
        Me.GroupControl5 = New DorleVo.DmsGroupControl()
        Me.cbNoFitPlates = New DorleVo.DmsCheckBox()
        Me.DmsLabel15 = New DorleVo.DmsLabel()
        Me.CbxDefaultSkill = New System.Windows.Forms.ComboBox()
        Me.DmsCheckBox14 = New DorleVo.DmsCheckBox()
        Me.lblDefStartTime = New DorleVo.DmsLabel()
        Me.txtDefStartTime = New DorleVo.DmsTextBox()
        Me.DmsCheckBox13 = New DorleVo.DmsCheckBox()
        Me.Label35 = New DorleVo.DmsLabel()
        Me.DmsTextBox24 = New DorleVo.DmsTextBox()
        Me.GroupControl4 = New DorleVo.DmsGroupControl()
        Me.DmsCheckBox5 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox3 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox4 = New DorleVo.DmsCheckBox()
        Me.XtraTabPage3 = New DevExpress.XtraTab.XtraTabPage()
        Me.tabctrlMAC = New DorleVo.NavTabControl()
        Me.tabMACEmail = New DevExpress.XtraTab.XtraTabPage()
        Me.tblEmailFields = New DorleVo.DmsTable()
        Me.btnMACSaveEMail = New DorleVo.DmsButton()
        Me.DmsHTMLEmail1 = New DorleVo.DmsHTMLEmail()
        Me.tabMACSms = New DevExpress.XtraTab.XtraTabPage()
        Me.DmsLabel18 = New DorleVo.DmsLabel()
        Me.AppointmentLabelEdit1 = New DevExpress.XtraScheduler.UI.AppointmentLabelEdit()
        Me.txtMacSms = New DorleVo.DmsTextBox()
        Me.tblSmsFields = New DorleVo.DmsTable()
        Me.tabMACSettings = New DevExpress.XtraTab.XtraTabPage()
        Me.DmsCheckBox15 = New DorleVo.DmsCheckBox()
        Me.txtMACNavAPIKey = New DorleVo.DmsTextBox()
        Me.lblMACNavApiKey = New DorleVo.DmsLabel()
        Me.btnSaveMACSettings = New DorleVo.DmsButton()
        Me.DmsLookup2 = New DorleVo.DmsLookup()
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog()
        Me.btnCreate = New DorleVo.DmsButton()
        Me.Dmws1 = New JalriTo.com.cfhdocmail.DMWS()
        Me.FormAssistant1 = New DevExpress.XtraBars.FormAssistant()
        Me.DmsTextBox32 = New DorleVo.DmsTextBox()
        Me.btnSaveMacSms = New DorleVo.DmsButton()
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemColorEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tabMAC, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabMAC.SuspendLayout()
        Me.tabGeneral.SuspendLayout()
        CType(Me.ColorEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnlTheme, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabParts.SuspendLayout()
        CType(Me.DmsCheckBox2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabSales.SuspendLayout()
        CType(Me.tabSalesSettings, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabSalesSettings.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        CType(Me.DmsCheckBox12.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox11.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage2.SuspendLayout()
        CType(Me.GrpSalesNotification, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GrpSalesNotification.SuspendLayout()
        CType(Me.ChkSalesNotification.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.DmsCheckBox10.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox9.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.GroupBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.GroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.tbPageCollector.SuspendLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.chkSsl.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        Me.tabHouseCharges.SuspendLayout()
        Me.tabOther.SuspendLayout()
        Me.tabWorkshop.SuspendLayout()
        CType(Me.GroupControl7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl7.SuspendLayout()
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl6.SuspendLayout()
        CType(Me.add_makes_Checkbox.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GrpAutoVhcSettings, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GrpAutoVhcSettings.SuspendLayout()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl5.SuspendLayout()
        CType(Me.cbNoFitPlates.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox14.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox13.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl4.SuspendLayout()
        CType(Me.DmsCheckBox5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage3.SuspendLayout()
        CType(Me.tabctrlMAC, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabctrlMAC.SuspendLayout()
        Me.tabMACEmail.SuspendLayout()
        Me.tabMACSms.SuspendLayout()
        CType(Me.AppointmentLabelEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabMACSettings.SuspendLayout()
        CType(Me.DmsCheckBox15.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'RibbonControl1
        '
        Me.RibbonControl1.ExpandCollapseItem.Id = 0
        Me.RibbonControl1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl1.ExpandCollapseItem, Me.btnClose, Me.btnSave, Me.SkinRibbonGalleryBarItem1})
        Me.RibbonControl1.LargeImages = Me.imgIcons
        Me.RibbonControl1.Location = New System.Drawing.Point(5, 0)
        Me.RibbonControl1.MaxItemId = 9
        Me.RibbonControl1.Name = "RibbonControl1"
        Me.RibbonControl1.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage1})
        Me.RibbonControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemColorEdit1})
        Me.RibbonControl1.ShowApplicationButton = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonControl1.ShowPageHeadersMode = DevExpress.XtraBars.Ribbon.ShowPageHeadersMode.Hide
        Me.RibbonControl1.Size = New System.Drawing.Size(1345, 114)
        Me.RibbonControl1.ToolbarLocation = DevExpress.XtraBars.Ribbon.RibbonQuickAccessToolbarLocation.Hidden
        '
        'btnClose
        '
        Me.btnClose.Caption = "Close"
        Me.btnClose.CausesValidation = True
        Me.btnClose.Id = 0
        Me.btnClose.ImageOptions.Image = CType(resources.GetObject("btnClose.ImageOptions.Image"), System.Drawing.Image)
        Me.btnClose.ImageOptions.LargeImage = CType(resources.GetObject("btnClose.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnClose.ImageOptions.LargeImageIndex = 0
        Me.btnClose.Name = "btnClose"
        '
        'btnSave
        '
        Me.btnSave.Caption = "Save + Close"
        Me.btnSave.CausesValidation = True
        Me.btnSave.Id = 1
        Me.btnSave.ImageOptions.Image = CType(resources.GetObject("btnSave.ImageOptions.Image"), System.Drawing.Image)
        Me.btnSave.ImageOptions.LargeImage = CType(resources.GetObject("btnSave.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnSave.ImageOptions.LargeImageIndex = 6
        Me.btnSave.Name = "btnSave"
        '
        'SkinRibbonGalleryBarItem1
        '
        Me.SkinRibbonGalleryBarItem1.Caption = "SkinRibbonGalleryBarItem1"
        Me.SkinRibbonGalleryBarItem1.CausesValidation = True
        Me.SkinRibbonGalleryBarItem1.Id = 4
        Me.SkinRibbonGalleryBarItem1.Name = "SkinRibbonGalleryBarItem1"
        '
        'RibbonPage1
        '
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup1, Me.RibbonPageGroup3})
        Me.RibbonPage1.Name = "RibbonPage1"
        Me.RibbonPage1.Text = "RibbonPage1"
        '
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnSave)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnClose)
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        Me.RibbonPageGroup1.Text = "Branch Setup"
        '
        'RibbonPageGroup3
        '
        Me.RibbonPageGroup3.ItemLinks.Add(Me.SkinRibbonGalleryBarItem1)
        Me.RibbonPageGroup3.Name = "RibbonPageGroup3"
        Me.RibbonPageGroup3.Text = "RibbonPageGroup3"
        Me.RibbonPageGroup3.Visible = False
        '
        'RepositoryItemColorEdit1
        '
        Me.RepositoryItemColorEdit1.AutoHeight = False
        Me.RepositoryItemColorEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemColorEdit1.Name = "RepositoryItemColorEdit1"
        '
        'Label1
        '
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.ImageAlign = Nothing
        Me.Label1.Location = New System.Drawing.Point(26, 108)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(49, 13)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Branch No"
        Me.Label1.TextAlign = Nothing
        '
        'tabMAC
        '
        Me.tabMAC.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tabMAC.AppearancePage.Header.Font = New System.Drawing.Font("Segoe UI", 15.0!)
        Me.tabMAC.AppearancePage.Header.Options.UseFont = True
        Me.tabMAC.AppearancePage.HeaderActive.Font = New System.Drawing.Font("Segoe UI", 15.0!)
        Me.tabMAC.AppearancePage.HeaderActive.Options.UseFont = True
        Me.tabMAC.Location = New System.Drawing.Point(10, 138)
        Me.tabMAC.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.tabMAC.LookAndFeel.UseDefaultLookAndFeel = False
        Me.tabMAC.Name = "tabMAC"
        Me.tabMAC.SelectedTabPage = Me.tabGeneral
        Me.tabMAC.Size = New System.Drawing.Size(1328, 549)
        Me.tabMAC.TabIndex = 5
        Me.tabMAC.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tabGeneral, Me.tabParts, Me.tabSales, Me.tabOther, Me.tabWorkshop, Me.XtraTabPage3})
        '
        'tabGeneral
        '
        Me.tabGeneral.Appearance.PageClient.BackColor = System.Drawing.Color.White
        Me.tabGeneral.Appearance.PageClient.Options.UseBackColor = True
        Me.tabGeneral.Controls.Add(Me.DmsLabel14)
        Me.tabGeneral.Controls.Add(Me.ColorEdit1)
        Me.tabGeneral.Controls.Add(Me.QualaVelType1)
        Me.tabGeneral.Controls.Add(Me.pnlTheme)
        Me.tabGeneral.Controls.Add(Me.luTheme)
        Me.tabGeneral.Controls.Add(Me.Label34)
        Me.tabGeneral.Controls.Add(Me.btnUpdate)
        Me.tabGeneral.Controls.Add(Me.btnNewCompany)
        Me.tabGeneral.Controls.Add(Me.DmsTextBox18)
        Me.tabGeneral.Controls.Add(Me.Label27)
        Me.tabGeneral.Controls.Add(Me.txtCompanyNo)
        Me.tabGeneral.Controls.Add(Me.Label5)
        Me.tabGeneral.Controls.Add(Me.DmsTextBox2)
        Me.tabGeneral.Controls.Add(Me.Label4)
        Me.tabGeneral.Controls.Add(Me.Label3)
        Me.tabGeneral.Controls.Add(Me.DmsAddress1)
        Me.tabGeneral.Controls.Add(Me.DmsTextBox1)
        Me.tabGeneral.Controls.Add(Me.Label2)
        Me.tabGeneral.Name = "tabGeneral"
        Me.tabGeneral.Size = New System.Drawing.Size(1324, 508)
        Me.tabGeneral.Text = "General Details"
        '
        'DmsLabel14
        '
        Me.DmsLabel14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel14.ImageAlign = Nothing
        Me.DmsLabel14.Location = New System.Drawing.Point(18, 367)
        Me.DmsLabel14.Name = "DmsLabel14"
        Me.DmsLabel14.Size = New System.Drawing.Size(90, 13)
        Me.DmsLabel14.TabIndex = 17
        Me.DmsLabel14.Text = "Branch Title Colour"
        Me.DmsLabel14.TextAlign = Nothing
        '
        'ColorEdit1
        '
        Me.ColorEdit1.EditValue = System.Drawing.Color.Empty
        Me.ColorEdit1.Location = New System.Drawing.Point(137, 360)
        Me.ColorEdit1.MenuManager = Me.RibbonControl1
        Me.ColorEdit1.Name = "ColorEdit1"
        Me.ColorEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ColorEdit1.Size = New System.Drawing.Size(100, 20)
        Me.ColorEdit1.TabIndex = 7
        '
        'QualaVelType1
        '
        Me.QualaVelType1.allowAll = False
        Me.QualaVelType1.Amc = 4
        Me.QualaVelType1.BackColor = System.Drawing.Color.Transparent
        Me.QualaVelType1.DefaultValue = "0"
        Me.QualaVelType1.DmsDataControl = Nothing
        Me.QualaVelType1.DmsRecordName = "Branch"
        Me.QualaVelType1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QualaVelType1.Location = New System.Drawing.Point(137, 231)
        Me.QualaVelType1.Name = "QualaVelType1"
        Me.QualaVelType1.Size = New System.Drawing.Size(273, 24)
        Me.QualaVelType1.Svmc = 0
        Me.QualaVelType1.TabIndex = 16
        Me.QualaVelType1.Vmc = 0
        '
        'pnlTheme
        '
        Me.pnlTheme.Location = New System.Drawing.Point(517, 329)
        Me.pnlTheme.Name = "pnlTheme"
        Me.pnlTheme.Size = New System.Drawing.Size(200, 32)
        Me.pnlTheme.TabIndex = 11
        Me.pnlTheme.Visible = False
        '
        'luTheme
        '
        Me.luTheme.AllowCreate = False
        Me.luTheme.Amc = 1
        Me.luTheme.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.luTheme.Appearance.Options.UseFont = True
        Me.luTheme.CacheResults = False
        Me.luTheme.DefaultValue = Nothing
        Me.luTheme.Description = New String() {"Default", "Aqua", "Bisque", "Ivory", "Light Blue", "Light Coral", "Light Cyan", "Light Yellow", "Pale Green", "Peach", "Powder Blue", "Wheat", "Plum", "Misty Rose"}
        Me.luTheme.DmsDataControl = Nothing
        Me.luTheme.DmsRecordName = "colourtheme"
        Me.luTheme.IsCompany = False
        Me.luTheme.Location = New System.Drawing.Point(136, 330)
        Me.luTheme.LookupAmc = "0"
        Me.luTheme.LookupData = ""
        Me.luTheme.LookupFileName = "PROFILE.TABLES"
        Me.luTheme.LookupItemName = Nothing
        Me.luTheme.Name = "luTheme"
        Me.luTheme.Size = New System.Drawing.Size(342, 24)
        Me.luTheme.Svmc = 0
        Me.luTheme.TabIndex = 10
        Me.luTheme.Value = New String() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13"}
        Me.luTheme.Visible = False
        Me.luTheme.Vmc = 0
        '
        'Label34
        '
        Me.Label34.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label34.ImageAlign = Nothing
        Me.Label34.Location = New System.Drawing.Point(21, 332)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(102, 13)
        Me.Label34.TabIndex = 15
        Me.Label34.Text = "Branch Colour Theme"
        Me.Label34.TextAlign = Nothing
        Me.Label34.Visible = False
        '
        'btnUpdate
        '
        Me.btnUpdate.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnUpdate.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnUpdate.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnUpdate.Appearance.Options.UseBackColor = True
        Me.btnUpdate.Appearance.Options.UseFont = True
        Me.btnUpdate.Appearance.Options.UseForeColor = True
        Me.btnUpdate.DefaultButton = False
        Me.btnUpdate.DmsDataControl = Nothing
        Me.btnUpdate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnUpdate.Location = New System.Drawing.Point(536, 262)
        Me.btnUpdate.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnUpdate.Name = "btnUpdate"
        Me.btnUpdate.Size = New System.Drawing.Size(75, 23)
        Me.btnUpdate.TabIndex = 8
        Me.btnUpdate.Text = "Update"
        Me.btnUpdate.UseVisualStyleBackColor = False
        '
        'btnNewCompany
        '
        Me.btnNewCompany.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnNewCompany.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNewCompany.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnNewCompany.Appearance.Options.UseBackColor = True
        Me.btnNewCompany.Appearance.Options.UseFont = True
        Me.btnNewCompany.Appearance.Options.UseForeColor = True
        Me.btnNewCompany.DefaultButton = False
        Me.btnNewCompany.DmsDataControl = Nothing
        Me.btnNewCompany.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnNewCompany.Location = New System.Drawing.Point(448, 262)
        Me.btnNewCompany.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnNewCompany.Name = "btnNewCompany"
        Me.btnNewCompany.Size = New System.Drawing.Size(75, 23)
        Me.btnNewCompany.TabIndex = 7
        Me.btnNewCompany.Text = "New"
        Me.btnNewCompany.UseVisualStyleBackColor = False
        '
        'DmsTextBox18
        '
        Me.DmsTextBox18.AIPrompt = ""
        Me.DmsTextBox18.Amc = 16
        Me.DmsTextBox18.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox18.Appearance.Options.UseFont = True
        Me.DmsTextBox18.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox18.DmsDataControl = Nothing
        Me.DmsTextBox18.HintText = ""
        Me.DmsTextBox18.IsModified = False
        Me.DmsTextBox18.IsSage = False
        Me.DmsTextBox18.Location = New System.Drawing.Point(136, 296)
        Me.DmsTextBox18.MultiLine = False
        Me.DmsTextBox18.MultiLineSeperator = "ü"
        Me.DmsTextBox18.Name = "DmsTextBox18"
        Me.DmsTextBox18.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox18.Password = False
        Me.DmsTextBox18.ReadOnly = False
        Me.DmsTextBox18.RecordName = "Branch"
        Me.DmsTextBox18.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DmsTextBox18.SelectionStart = 0
        Me.DmsTextBox18.Size = New System.Drawing.Size(136, 24)
        Me.DmsTextBox18.Svmc = 0
        Me.DmsTextBox18.TabIndex = 9
        Me.DmsTextBox18.Type = DorleVo.DmsTextBox.DataType.Normal
        Me.DmsTextBox18.Vmc = 0
        Me.DmsTextBox18.WordWrap = False
        '
        'Label27
        '
        Me.Label27.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label27.ImageAlign = Nothing
        Me.Label27.Location = New System.Drawing.Point(21, 301)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(50, 13)
        Me.Label27.TabIndex = 11
        Me.Label27.Text = "SMS Name"
        Me.Label27.TextAlign = Nothing
        '
        'txtCompanyNo
        '
        Me.txtCompanyNo.AllowCreate = False
        Me.txtCompanyNo.Amc = 6
        Me.txtCompanyNo.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCompanyNo.Appearance.Options.UseFont = True
        Me.txtCompanyNo.CacheResults = False
        Me.txtCompanyNo.DefaultValue = "1"
        Me.txtCompanyNo.Description = Nothing
        Me.txtCompanyNo.DmsDataControl = Nothing
        Me.txtCompanyNo.DmsRecordName = "Branch"
        Me.txtCompanyNo.IsCompany = False
        Me.txtCompanyNo.Location = New System.Drawing.Point(136, 262)
        Me.txtCompanyNo.LookupAmc = "1"
        Me.txtCompanyNo.LookupData = ""
        Me.txtCompanyNo.LookupFileName = "PARAMETERS"
        Me.txtCompanyNo.LookupItemName = "COMPANY.LIST"
        Me.txtCompanyNo.Name = "txtCompanyNo"
        Me.txtCompanyNo.Size = New System.Drawing.Size(304, 24)
        Me.txtCompanyNo.Svmc = 0
        Me.txtCompanyNo.TabIndex = 6
        Me.txtCompanyNo.Value = Nothing
        Me.txtCompanyNo.Vmc = 0
        '
        'Label5
        '
        Me.Label5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label5.ImageAlign = Nothing
        Me.Label5.Location = New System.Drawing.Point(21, 266)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(61, 13)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "Company No"
        Me.Label5.TextAlign = Nothing
        '
        'DmsTextBox2
        '
        Me.DmsTextBox2.AIPrompt = ""
        Me.DmsTextBox2.Amc = 5
        Me.DmsTextBox2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox2.Appearance.Options.UseFont = True
        Me.DmsTextBox2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox2.DmsDataControl = Nothing
        Me.DmsTextBox2.HintText = ""
        Me.DmsTextBox2.IsModified = False
        Me.DmsTextBox2.IsSage = False
        Me.DmsTextBox2.Location = New System.Drawing.Point(136, 196)
        Me.DmsTextBox2.MultiLine = False
        Me.DmsTextBox2.MultiLineSeperator = "ü"
        Me.DmsTextBox2.Name = "DmsTextBox2"
        Me.DmsTextBox2.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox2.Password = False
        Me.DmsTextBox2.ReadOnly = False
        Me.DmsTextBox2.RecordName = "Branch"
        Me.DmsTextBox2.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DmsTextBox2.SelectionStart = 0
        Me.DmsTextBox2.Size = New System.Drawing.Size(312, 24)
        Me.DmsTextBox2.Svmc = 0
        Me.DmsTextBox2.TabIndex = 4
        Me.DmsTextBox2.Type = DorleVo.DmsTextBox.DataType.Normal
        Me.DmsTextBox2.Vmc = 0
        Me.DmsTextBox2.WordWrap = False
        '
        'Label4
        '
        Me.Label4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label4.ImageAlign = Nothing
        Me.Label4.Location = New System.Drawing.Point(21, 199)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(99, 13)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "Location Short Name"
        Me.Label4.TextAlign = Nothing
        '
        'Label3
        '
        Me.Label3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label3.ImageAlign = Nothing
        Me.Label3.Location = New System.Drawing.Point(21, 233)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(98, 13)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Default Vehicle Type"
        Me.Label3.TextAlign = Nothing
        '
        'DmsAddress1
        '
        Me.DmsAddress1.Amc = 3
        Me.DmsAddress1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsAddress1.Appearance.Options.UseFont = True
        Me.DmsAddress1.DmsDataControl = Nothing
        Me.DmsAddress1.DmsRecordName = "Branch"
        Me.DmsAddress1.HouseNo = Nothing
        Me.DmsAddress1.Location = New System.Drawing.Point(16, 46)
        Me.DmsAddress1.Name = "DmsAddress1"
        Me.DmsAddress1.NonUK = False
        Me.DmsAddress1.PostCode = Nothing
        Me.DmsAddress1.SimplyPostCodeMessage = ""
        Me.DmsAddress1.Size = New System.Drawing.Size(320, 144)
        Me.DmsAddress1.TabIndex = 3
        Me.DmsAddress1.Tag = "Address"
        Me.DmsAddress1.WholeAddress = Nothing
        '
        'DmsTextBox1
        '
        Me.DmsTextBox1.AIPrompt = ""
        Me.DmsTextBox1.Amc = 2
        Me.DmsTextBox1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox1.Appearance.Options.UseFont = True
        Me.DmsTextBox1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox1.DmsDataControl = Nothing
        Me.DmsTextBox1.HintText = ""
        Me.DmsTextBox1.IsModified = False
        Me.DmsTextBox1.IsSage = False
        Me.DmsTextBox1.Location = New System.Drawing.Point(136, 17)
        Me.DmsTextBox1.MultiLine = False
        Me.DmsTextBox1.MultiLineSeperator = "ü"
        Me.DmsTextBox1.Name = "DmsTextBox1"
        Me.DmsTextBox1.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox1.Password = False
        Me.DmsTextBox1.ReadOnly = False
        Me.DmsTextBox1.RecordName = "Branch"
        Me.DmsTextBox1.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DmsTextBox1.SelectionStart = 0
        Me.DmsTextBox1.Size = New System.Drawing.Size(312, 24)
        Me.DmsTextBox1.Svmc = 0
        Me.DmsTextBox1.TabIndex = 2
        Me.DmsTextBox1.Type = DorleVo.DmsTextBox.DataType.Normal
        Me.DmsTextBox1.Vmc = 0
        Me.DmsTextBox1.WordWrap = False
        '
        'Label2
        '
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label2.ImageAlign = Nothing
        Me.Label2.Location = New System.Drawing.Point(21, 18)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(63, 13)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Branch Name"
        Me.Label2.TextAlign = Nothing
        '
        'tabParts
        '
        Me.tabParts.Appearance.PageClient.BackColor = System.Drawing.Color.White
        Me.tabParts.Appearance.PageClient.Options.UseBackColor = True
        Me.tabParts.Controls.Add(Me.btnAddDrivers)
        Me.tabParts.Controls.Add(Me.rptVanDrivers)
        Me.tabParts.Controls.Add(Me.lblVanDrivers)
        Me.tabParts.Controls.Add(Me.DmsLabel8)
        Me.tabParts.Controls.Add(Me.DmsAccountList1)
        Me.tabParts.Controls.Add(Me.DmsCheckBox2)
        Me.tabParts.Controls.Add(Me.DmsCheckBox1)
        Me.tabParts.Controls.Add(Me.txtIntVorPercent)
        Me.tabParts.Controls.Add(Me.txtIntStockPercent)
        Me.tabParts.Controls.Add(Me.lblIntTransferVorPercent)
        Me.tabParts.Controls.Add(Me.lblIntStockPercent)
        Me.tabParts.Controls.Add(Me.DmsLookup5)
        Me.tabParts.Controls.Add(Me.Label23)
        Me.tabParts.Controls.Add(Me.DmsLookup4)
        Me.tabParts.Controls.Add(Me.Label22)
        Me.tabParts.Name = "tabParts"
        Me.tabParts.Size = New System.Drawing.Size(1324, 508)
        Me.tabParts.Text = "Parts"
        '
        'btnAddDrivers
        '
        Me.btnAddDrivers.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnAddDrivers.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnAddDrivers.Appearance.Options.UseBackColor = True
        Me.btnAddDrivers.Appearance.Options.UseForeColor = True
        Me.btnAddDrivers.DefaultButton = False
        Me.btnAddDrivers.DmsDataControl = Nothing
        Me.btnAddDrivers.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAddDrivers.Location = New System.Drawing.Point(425, 250)
        Me.btnAddDrivers.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnAddDrivers.Name = "btnAddDrivers"
        Me.btnAddDrivers.Size = New System.Drawing.Size(75, 23)
        Me.btnAddDrivers.TabIndex = 22
        Me.btnAddDrivers.Text = "Add Driver"
        Me.btnAddDrivers.UseVisualStyleBackColor = False
        '
        'rptVanDrivers
        '
        Me.rptVanDrivers.AllowColumnMove = True
        Me.rptVanDrivers.AllowSort = True
        Me.rptVanDrivers.AllowUpdate = False
        Me.rptVanDrivers.AllowUpdateOnBlur = False
        Me.rptVanDrivers.AlternatingRows = False
        Me.rptVanDrivers.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.rptVanDrivers.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rptVanDrivers.Appearance.Options.UseBorderColor = True
        Me.rptVanDrivers.Appearance.Options.UseFont = True
        Me.rptVanDrivers.AutoFilter = True
        Me.rptVanDrivers.CacheResults = False
        Me.rptVanDrivers.CaptionHeight = 0
        Me.rptVanDrivers.CollapseColor = System.Drawing.Color.Empty
        Me.rptVanDrivers.ComboBoxSource = Nothing
        Me.rptVanDrivers.Cursor = System.Windows.Forms.Cursors.Default
        Me.rptVanDrivers.DataMember = ""
        Me.rptVanDrivers.DataSource = Nothing
        Me.rptVanDrivers.DataView = Nothing
        Me.rptVanDrivers.DisableDefaultRightClick = False
        clsDmsData1.NoEvents = False
        clsDmsData1.OperatingSilent = False
        clsDmsData1.SessionId = Nothing
        Me.rptVanDrivers.DmsDataControl = clsDmsData1
        Me.rptVanDrivers.ExpandColor = System.Drawing.Color.Empty
        Me.rptVanDrivers.ExportInProgress = False
        Me.rptVanDrivers.FetchRowStyles = False
        Me.rptVanDrivers.FilterBar = False
        Me.rptVanDrivers.GroupBar = False
        Me.rptVanDrivers.GroupByCaption = Nothing
        Me.rptVanDrivers.GroupSummary = DorleVo.DmsReport.GroupFooterMode.VisibleIfExpanded
        Me.rptVanDrivers.Heading = Nothing
        Me.rptVanDrivers.Location = New System.Drawing.Point(15, 250)
        Me.rptVanDrivers.LookupDataSource = Nothing
        Me.rptVanDrivers.MainViewStyle = DorleVo.DmsReport.ViewStyles.Grid
        Me.rptVanDrivers.MarqueeStyle = Nothing
        Me.rptVanDrivers.MultiSelect = False
        Me.rptVanDrivers.Name = "rptVanDrivers"
        Me.rptVanDrivers.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.rptVanDrivers.ScrollTrack = False
        Me.rptVanDrivers.ShowSelectedCell = True
        Me.rptVanDrivers.Size = New System.Drawing.Size(400, 200)
        Me.rptVanDrivers.SourceDataView = Nothing
        Me.rptVanDrivers.TabIndex = 21
        Me.rptVanDrivers.TimeAwareColouring = False
        Me.rptVanDrivers.ToolTipController = Nothing
        Me.rptVanDrivers.WrapCellPointer = False
        '
        'lblVanDrivers
        '
        Me.lblVanDrivers.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblVanDrivers.ImageAlign = Nothing
        Me.lblVanDrivers.Location = New System.Drawing.Point(15, 230)
        Me.lblVanDrivers.Name = "lblVanDrivers"
        Me.lblVanDrivers.Size = New System.Drawing.Size(55, 13)
        Me.lblVanDrivers.TabIndex = 20
        Me.lblVanDrivers.Text = "Van Drivers"
        Me.lblVanDrivers.TextAlign = Nothing
        '
        'DmsLabel8
        '
        Me.DmsLabel8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel8.ImageAlign = Nothing
        Me.DmsLabel8.Location = New System.Drawing.Point(15, 182)
        Me.DmsLabel8.Name = "DmsLabel8"
        Me.DmsLabel8.Size = New System.Drawing.Size(116, 13)
        Me.DmsLabel8.TabIndex = 19
        Me.DmsLabel8.Text = "Supplier for Import Duty"
        Me.DmsLabel8.TextAlign = Nothing
        '
        'DmsAccountList1
        '
        Me.DmsAccountList1.AllCompanies = False
        Me.DmsAccountList1.Amc = 29
        Me.DmsAccountList1.DepartmentUsage = "ALL"
        Me.DmsAccountList1.DmsDataControl = Nothing
        Me.DmsAccountList1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsAccountList1.Location = New System.Drawing.Point(193, 182)
        Me.DmsAccountList1.MinimumSize = New System.Drawing.Size(228, 0)
        Me.DmsAccountList1.Name = "DmsAccountList1"
        Me.DmsAccountList1.RecordName = "Branch"
        Me.DmsAccountList1.Size = New System.Drawing.Size(325, 24)
        Me.DmsAccountList1.Svmc = 0
        Me.DmsAccountList1.TabIndex = 18
        Me.DmsAccountList1.Type = DorleVo.DmsAccountList.AccountType.All
        Me.DmsAccountList1.Vmc = 0
        '
        'DmsCheckBox2
        '
        Me.DmsCheckBox2.Amc = 20
        Me.DmsCheckBox2.CheckAlign = DevExpress.Utils.HorzAlignment.[Near]
        Me.DmsCheckBox2.DmsDataControl = Nothing
        Me.DmsCheckBox2.enabled = True
        Me.DmsCheckBox2.FlatStyle = Nothing
        Me.DmsCheckBox2.Location = New System.Drawing.Point(33, 130)
        Me.DmsCheckBox2.Name = "DmsCheckBox2"
        Me.DmsCheckBox2.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox2.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox2.Properties.Caption = "Parts Transfers without Authorisation (this is system-wide)"
        Me.DmsCheckBox2.RecordName = "Branch"
        Me.DmsCheckBox2.Size = New System.Drawing.Size(296, 19)
        Me.DmsCheckBox2.Svmc = 0
        Me.DmsCheckBox2.TabIndex = 17
        Me.DmsCheckBox2.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DmsCheckBox2.TextImageRelation = Nothing
        Me.DmsCheckBox2.UseVisualStyleBackColor = False
        Me.DmsCheckBox2.Vmc = 0
        '
        'DmsCheckBox1
        '
        Me.DmsCheckBox1.Amc = 18
        Me.DmsCheckBox1.CheckAlign = DevExpress.Utils.HorzAlignment.[Near]
        Me.DmsCheckBox1.DmsDataControl = Nothing
        Me.DmsCheckBox1.enabled = True
        Me.DmsCheckBox1.FlatStyle = Nothing
        Me.DmsCheckBox1.Location = New System.Drawing.Point(33, 105)
        Me.DmsCheckBox1.Name = "DmsCheckBox1"
        Me.DmsCheckBox1.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox1.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox1.Properties.Caption = "Switch off Daily Stock Check for this branch"
        Me.DmsCheckBox1.RecordName = "Branch"
        Me.DmsCheckBox1.Size = New System.Drawing.Size(296, 19)
        Me.DmsCheckBox1.Svmc = 0
        Me.DmsCheckBox1.TabIndex = 16
        Me.DmsCheckBox1.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DmsCheckBox1.TextImageRelation = Nothing
        Me.DmsCheckBox1.UseVisualStyleBackColor = False
        Me.DmsCheckBox1.Vmc = 0
        '
        'txtIntVorPercent
        '
        Me.txtIntVorPercent.AIPrompt = ""
        Me.txtIntVorPercent.Amc = 13
        Me.txtIntVorPercent.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtIntVorPercent.Appearance.Options.UseFont = True
        Me.txtIntVorPercent.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink

        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()

    End Sub

End Class
