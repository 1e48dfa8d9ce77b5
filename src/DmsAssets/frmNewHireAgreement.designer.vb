Partial Class frmNewHireAgreement
    Inherits TalvoTia.frmDmsBase

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmNewHireAgreement))
        Dim DmsData1 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Me.RibbonControl1 = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.btnConfirmBooking = New DevExpress.XtraBars.BarButtonItem()
        Me.btnBookOutVehicle = New DevExpress.XtraBars.BarButtonItem()
        Me.btnCloseAgreement = New DevExpress.XtraBars.BarButtonItem()
        Me.btnPrintAgreement = New DevExpress.XtraBars.BarButtonItem()
        Me.btnCancel = New DevExpress.XtraBars.BarButtonItem()
        Me.btnCancelAppointment = New DevExpress.XtraBars.BarButtonItem()
        Me.btnClose = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPage2 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup3 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup4 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.TabControl1 = New DorleVo.NavTabControl()
        Me.tabCustomer = New DevExpress.XtraTab.XtraTabPage()
        Me.GroupBox4 = New DorleVo.DmsGroupControl()
        Me.DmsTextBox9 = New DorleVo.DmsTextBox()
        Me.Label56 = New DorleVo.DmsLabel()
        Me.btnAddAdditional = New DorleVo.DmsButton()
        Me.btnCalculate = New DorleVo.DmsButton()
        Me.tblCharges = New DorleVo.DmsTable()
        Me.GroupBox2 = New DorleVo.DmsGroupControl()
        Me.DmsTextBox11 = New DorleVo.DmsTextBox()
        Me.Label59 = New DorleVo.DmsLabel()
        Me.DmsTextBox6 = New DorleVo.DmsTextBox()
        Me.Label58 = New DorleVo.DmsLabel()
        Me.DmsTextBox33 = New DorleVo.DmsTextBox()
        Me.DmsTextBox32 = New DorleVo.DmsTextBox()
        Me.DmsTextBox31 = New DorleVo.DmsTextBox()
        Me.DmsTextBox30 = New DorleVo.DmsTextBox()
        Me.DmsTextBox29 = New DorleVo.DmsTextBox()
        Me.DmsTextBox28 = New DorleVo.DmsTextBox()
        Me.DmsTextBox27 = New DorleVo.DmsTextBox()
        Me.Label46 = New DorleVo.DmsLabel()
        Me.Label44 = New DorleVo.DmsLabel()
        Me.Label43 = New DorleVo.DmsLabel()
        Me.Label42 = New DorleVo.DmsLabel()
        Me.Label41 = New DorleVo.DmsLabel()
        Me.Label40 = New DorleVo.DmsLabel()
        Me.txtDeposit = New DorleVo.DmsTextBox()
        Me.Label32 = New DorleVo.DmsLabel()
        Me.Label45 = New DorleVo.DmsLabel()
        Me.DmsTextBox21 = New DorleVo.DmsTextBox()
        Me.DmsTextBox20 = New DorleVo.DmsTextBox()
        Me.DmsTextBox19 = New DorleVo.DmsTextBox()
        Me.Label31 = New DorleVo.DmsLabel()
        Me.Label30 = New DorleVo.DmsLabel()
        Me.Label29 = New DorleVo.DmsLabel()
        Me.DmsTextBox22 = New DorleVo.DmsTextBox()
        Me.Label52 = New DorleVo.DmsLabel()
        Me.DmsAddress2 = New DorleVo.DmsAddress()
        Me.DmsTextBox5 = New DorleVo.DmsTextBox()
        Me.DmsTextBox4 = New DorleVo.DmsTextBox()
        Me.DmsTextBox3 = New DorleVo.DmsTextBox()
        Me.Label51 = New DorleVo.DmsLabel()
        Me.Label50 = New DorleVo.DmsLabel()
        Me.Label49 = New DorleVo.DmsLabel()
        Me.tabDrivers = New DevExpress.XtraTab.XtraTabPage()
        Me.txtHeathIssueDeclare = New DorleVo.DmsTextBox()
        Me.chkHealthIssueDeclare = New DorleVo.DmsCheckBox()
        Me.DmsLabel2 = New DorleVo.DmsLabel()
        Me.btnAddAccidents = New DorleVo.DmsButton()
        Me.tblAccidents = New DorleVo.DmsTable()
        Me.btnRemoveDriver = New DorleVo.DmsButton()
        Me.btnSearchLicence = New DorleVo.DmsButton()
        Me.btnUseHirer = New DorleVo.DmsButton()
        Me.lblDriverNo = New DorleVo.DmsLabel()
        Me.btnNextDriver = New DorleVo.DmsButton()
        Me.btnPrevDriver = New DorleVo.DmsButton()
        Me.txtDriverNotes = New DorleVo.DmsTextBox()
        Me.Label24 = New DorleVo.DmsLabel()
        Me.txtDriverOccupation = New DorleVo.DmsTextBox()
        Me.Label23 = New DorleVo.DmsLabel()
        Me.txtDriverEmployer = New DorleVo.DmsTextBox()
        Me.Label22 = New DorleVo.DmsLabel()
        Me.txtDriverTelMobile = New DorleVo.DmsTextBox()
        Me.Label21 = New DorleVo.DmsLabel()
        Me.txtDriverTelWork = New DorleVo.DmsTextBox()
        Me.Label20 = New DorleVo.DmsLabel()
        Me.txtDriverTelHome = New DorleVo.DmsTextBox()
        Me.Label19 = New DorleVo.DmsLabel()
        Me.txtDriverAddress = New DorleVo.DmsAddress()
        Me.txtDriverName = New DorleVo.DmsTextBox()
        Me.Label18 = New DorleVo.DmsLabel()
        Me.btnAdd = New DorleVo.DmsButton()
        Me.Label17 = New DorleVo.DmsLabel()
        Me.tblOffences = New DorleVo.DmsTable()
        Me.txtDriverInsuranceRefused = New DorleVo.DmsCheckBox()
        Me.txtDriverFutureHires = New DorleVo.DmsCheckBox()
        Me.txtDriverGroups = New DorleVo.DmsTextBox()
        Me.txtDriverHeld = New DorleVo.DmsTextBox()
        Me.txtDriverDateofBirth = New DorleVo.DmsTextBox()
        Me.txtDriverValidTo = New DorleVo.DmsTextBox()
        Me.txtDriverValidFrom = New DorleVo.DmsTextBox()
        Me.txtDriverNo = New DorleVo.DmsTextBox()
        Me.Label16 = New DorleVo.DmsLabel()
        Me.txtDriverAccidents = New DorleVo.DmsCheckBox()
        Me.txtDriverClean = New DorleVo.DmsCheckBox()
        Me.Label15 = New DorleVo.DmsLabel()
        Me.Label14 = New DorleVo.DmsLabel()
        Me.Label13 = New DorleVo.DmsLabel()
        Me.Label12 = New DorleVo.DmsLabel()
        Me.Label11 = New DorleVo.DmsLabel()
        Me.tabInsurance = New DevExpress.XtraTab.XtraTabPage()
        Me.pnlInsurance = New DevExpress.XtraEditors.PanelControl()
        Me.DmsTextBox18 = New DorleVo.DmsTextBox()
        Me.DmsTextBox17 = New DorleVo.DmsTextBox()
        Me.DmsTextBox16 = New DorleVo.DmsTextBox()
        Me.DmsTextBox15 = New DorleVo.DmsTextBox()
        Me.Label28 = New DorleVo.DmsLabel()
        Me.Label27 = New DorleVo.DmsLabel()
        Me.Label26 = New DorleVo.DmsLabel()
        Me.Label25 = New DorleVo.DmsLabel()
        Me.btnSearchInsurance = New DorleVo.DmsButton()
        Me.tabPayments = New DevExpress.XtraTab.XtraTabPage()
        Me.DmsTextBox10 = New DorleVo.DmsTextBox()
        Me.Label57 = New DorleVo.DmsLabel()
        Me.DmsTextBox34 = New DorleVo.DmsTextBox()
        Me.Label53 = New DorleVo.DmsLabel()
        Me.GroupBox3 = New DorleVo.DmsGroupControl()
        Me.tblInvoices = New DorleVo.DmsTable()
        Me.DmsTextBox26 = New DorleVo.DmsTextBox()
        Me.Label39 = New DorleVo.DmsLabel()
        Me.DmsTextBox25 = New DorleVo.DmsTextBox()
        Me.Label38 = New DorleVo.DmsLabel()
        Me.DmsTextBox24 = New DorleVo.DmsTextBox()
        Me.Label37 = New DorleVo.DmsLabel()
        Me.btnPayment = New DorleVo.DmsButton()
        Me.tblPayments = New DorleVo.DmsTable()
        Me.tabNotes = New DevExpress.XtraTab.XtraTabPage()
        Me.DmsTextBox23 = New DorleVo.DmsTextBox()
        Me.tabHistory = New DevExpress.XtraTab.XtraTabPage()
        Me.rptHistory = New DorleVo.DmsReport()
        Me.btnHistoryPrint = New DorleVo.DmsButton()
        Me.GroupBox1 = New DorleVo.DmsGroupControl()
        Me.btnCash = New DorleVo.DmsButton()
        Me.lblAccountMessage = New DorleVo.DmsLabel()
        Me.DmsAccountList1 = New DorleVo.DmsAccountList()
        Me.Label55 = New DorleVo.DmsLabel()
        Me.DmsCheckBox1 = New DorleVo.DmsCheckBox()
        Me.btnViewAvailability = New DorleVo.DmsButton()
        Me.DmsTextBox35 = New DorleVo.DmsTextBox()
        Me.Label54 = New DorleVo.DmsLabel()
        Me.DmsTextBox2 = New DorleVo.DmsTextBox()
        Me.Label48 = New DorleVo.DmsLabel()
        Me.DmsBranchList1 = New DorleVo.DmsBranchList()
        Me.Label47 = New DorleVo.DmsLabel()
        Me.txtFuelIn = New DorleVo.DmsLookup()
        Me.txtFuelOut = New DorleVo.DmsLookup()
        Me.Label35 = New DorleVo.DmsLabel()
        Me.Label36 = New DorleVo.DmsLabel()
        Me.txtMilesIn = New DorleVo.DmsTextBox()
        Me.Label34 = New DorleVo.DmsLabel()
        Me.txtMilesOut = New DorleVo.DmsTextBox()
        Me.Label33 = New DorleVo.DmsLabel()
        Me.btnCustomerSearch = New DorleVo.DmsButton()
        Me.DmsTextBox8 = New DorleVo.DmsTextBox()
        Me.Label10 = New DorleVo.DmsLabel()
        Me.DmsTextBox7 = New DorleVo.DmsTextBox()
        Me.btnSearchVehicle = New DorleVo.DmsButton()
        Me.txtRegNo = New DorleVo.DmsTextBox()
        Me.txtVehicleGroup = New DorleVo.DmsLookup()
        Me.txtPlanCode = New DorleVo.DmsLookup()
        Me.txtTimeTo = New DorleVo.DmsTextBox()
        Me.txtTimeFrom = New DorleVo.DmsTextBox()
        Me.txtDateTo = New DorleVo.DmsTextBox()
        Me.txtDateFrom = New DorleVo.DmsTextBox()
        Me.DmsTextBox1 = New DorleVo.DmsTextBox()
        Me.Label9 = New DorleVo.DmsLabel()
        Me.Label8 = New DorleVo.DmsLabel()
        Me.Label7 = New DorleVo.DmsLabel()
        Me.Label6 = New DorleVo.DmsLabel()
        Me.Label5 = New DorleVo.DmsLabel()
        Me.Label4 = New DorleVo.DmsLabel()
        Me.Label3 = New DorleVo.DmsLabel()
        Me.Label2 = New DorleVo.DmsLabel()
        Me.Label1 = New DorleVo.DmsLabel()
        Me.DmsCheckBox2 = New DorleVo.DmsCheckBox()
        Me.GroupControl1 = New DorleVo.DmsGroupControl()
        Me.txtStatus = New DorleVo.DmsTextBox()
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.tabCustomer.SuspendLayout()
        CType(Me.GroupBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        CType(Me.GroupBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.tabDrivers.SuspendLayout()
        CType(Me.chkHealthIssueDeclare.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDriverInsuranceRefused.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDriverFutureHires.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDriverAccidents.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDriverClean.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabInsurance.SuspendLayout()
        CType(Me.pnlInsurance, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlInsurance.SuspendLayout()
        Me.tabPayments.SuspendLayout()
        CType(Me.GroupBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.tabNotes.SuspendLayout()
        Me.tabHistory.SuspendLayout()
        CType(Me.GroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.DmsCheckBox1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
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
        Me.RibbonControl1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl1.ExpandCollapseItem, Me.RibbonControl1.SearchEditItem, Me.btnConfirmBooking, Me.btnBookOutVehicle, Me.btnCloseAgreement, Me.btnPrintAgreement, Me.btnCancel, Me.btnCancelAppointment, Me.btnClose})
        Me.RibbonControl1.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl1.MaxItemId = 8
        Me.RibbonControl1.Name = "RibbonControl1"
        Me.RibbonControl1.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage2})
        Me.RibbonControl1.ShowApplicationButton = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonControl1.ShowDisplayOptionsMenuButton = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonControl1.ShowExpandCollapseButton = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonControl1.ShowPageHeadersInFormCaption = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonControl1.ShowPageHeadersMode = DevExpress.XtraBars.Ribbon.ShowPageHeadersMode.Show
        Me.RibbonControl1.ShowQatLocationSelector = False
        Me.RibbonControl1.ShowToolbarCustomizeItem = False
        Me.RibbonControl1.Size = New System.Drawing.Size(1350, 124)
        Me.RibbonControl1.Toolbar.ShowCustomizeItem = False
        '
        'btnConfirmBooking
        '
        Me.btnConfirmBooking.Caption = "Confirm Booking"
        Me.btnConfirmBooking.CausesValidation = True
        Me.btnConfirmBooking.Id = 1
        Me.btnConfirmBooking.ImageOptions.DisabledImageIndex = 7
        Me.btnConfirmBooking.ImageOptions.DisabledLargeImageIndex = 7
        Me.btnConfirmBooking.ImageOptions.Image = CType(resources.GetObject("btnConfirmBooking.ImageOptions.Image"), System.Drawing.Image)
        Me.btnConfirmBooking.ImageOptions.LargeImage = CType(resources.GetObject("btnConfirmBooking.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnConfirmBooking.ImageOptions.LargeImageIndex = 7
        Me.btnConfirmBooking.Name = "btnConfirmBooking"
        '
        'btnBookOutVehicle
        '
        Me.btnBookOutVehicle.Caption = "Hire"
        Me.btnBookOutVehicle.CausesValidation = True
        Me.btnBookOutVehicle.Id = 2
        Me.btnBookOutVehicle.ImageOptions.Image = CType(resources.GetObject("btnBookOutVehicle.ImageOptions.Image"), System.Drawing.Image)
        Me.btnBookOutVehicle.ImageOptions.LargeImage = CType(resources.GetObject("btnBookOutVehicle.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnBookOutVehicle.Name = "btnBookOutVehicle"
        '
        'btnCloseAgreement
        '
        Me.btnCloseAgreement.Caption = "Invoice"
        Me.btnCloseAgreement.CausesValidation = True
        Me.btnCloseAgreement.Id = 3
        Me.btnCloseAgreement.ImageOptions.Image = CType(resources.GetObject("btnCloseAgreement.ImageOptions.Image"), System.Drawing.Image)
        Me.btnCloseAgreement.ImageOptions.LargeImage = CType(resources.GetObject("btnCloseAgreement.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnCloseAgreement.Name = "btnCloseAgreement"
        '
        'btnPrintAgreement
        '
        Me.btnPrintAgreement.Caption = "Print Agreement"
        Me.btnPrintAgreement.CausesValidation = True
        Me.btnPrintAgreement.Id = 4
        Me.btnPrintAgreement.ImageOptions.Image = CType(resources.GetObject("btnPrintAgreement.ImageOptions.Image"), System.Drawing.Image)
        Me.btnPrintAgreement.ImageOptions.LargeImage = CType(resources.GetObject("btnPrintAgreement.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnPrintAgreement.Name = "btnPrintAgreement"
        '
        'btnCancel
        '
        Me.btnCancel.Caption = "Cancel"
        Me.btnCancel.CausesValidation = True
        Me.btnCancel.Id = 5
        Me.btnCancel.ImageOptions.Image = CType(resources.GetObject("btnCancel.ImageOptions.Image"), System.Drawing.Image)
        Me.btnCancel.ImageOptions.LargeImage = CType(resources.GetObject("btnCancel.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnCancel.Name = "btnCancel"
        '
        'btnCancelAppointment
        '
        Me.btnCancelAppointment.Caption = "Cancel Appointment"
        Me.btnCancelAppointment.CausesValidation = True
        Me.btnCancelAppointment.Id = 6
        Me.btnCancelAppointment.ImageOptions.Image = CType(resources.GetObject("btnCancelAppointment.ImageOptions.Image"), System.Drawing.Image)
        Me.btnCancelAppointment.ImageOptions.LargeImage = CType(resources.GetObject("btnCancelAppointment.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnCancelAppointment.Name = "btnCancelAppointment"
        '
        'btnClose
        '
        Me.btnClose.Caption = "Close"
        Me.btnClose.CausesValidation = True
        Me.btnClose.Id = 7
        Me.btnClose.ImageOptions.Image = CType(resources.GetObject("btnClose.ImageOptions.Image"), System.Drawing.Image)
        Me.btnClose.ImageOptions.LargeImage = CType(resources.GetObject("btnClose.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnClose.Name = "btnClose"
        '
        'RibbonPage2
        '
        Me.RibbonPage2.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup3, Me.RibbonPageGroup4})
        Me.RibbonPage2.Name = "RibbonPage2"
        '
        'RibbonPageGroup3
        '
        Me.RibbonPageGroup3.ItemLinks.Add(Me.btnConfirmBooking)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.btnBookOutVehicle)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.btnCloseAgreement)
        Me.RibbonPageGroup3.Name = "RibbonPageGroup3"
        Me.RibbonPageGroup3.Text = "Hire"
        '
        'RibbonPageGroup4
        '
        Me.RibbonPageGroup4.ItemLinks.Add(Me.btnPrintAgreement)
        Me.RibbonPageGroup4.ItemLinks.Add(Me.btnCancel)
        Me.RibbonPageGroup4.ItemLinks.Add(Me.btnCancelAppointment)
        Me.RibbonPageGroup4.ItemLinks.Add(Me.btnClose)
        Me.RibbonPageGroup4.Name = "RibbonPageGroup4"
        Me.RibbonPageGroup4.Text = "Actions"
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Location = New System.Drawing.Point(9, 371)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedTabPage = Me.tabCustomer
        Me.TabControl1.Size = New System.Drawing.Size(1332, 346)
        Me.TabControl1.TabIndex = 6
        Me.TabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tabCustomer, Me.tabDrivers, Me.tabInsurance, Me.tabPayments, Me.tabNotes, Me.tabHistory})
        '
        'tabCustomer
        '
        Me.tabCustomer.Controls.Add(Me.GroupBox4)
        Me.tabCustomer.Controls.Add(Me.GroupBox2)
        Me.tabCustomer.Controls.Add(Me.DmsTextBox21)
        Me.tabCustomer.Controls.Add(Me.DmsTextBox20)
        Me.tabCustomer.Controls.Add(Me.DmsTextBox19)
        Me.tabCustomer.Controls.Add(Me.Label31)
        Me.tabCustomer.Controls.Add(Me.Label30)
        Me.tabCustomer.Controls.Add(Me.Label29)
        Me.tabCustomer.Controls.Add(Me.DmsTextBox22)
        Me.tabCustomer.Controls.Add(Me.Label52)
        Me.tabCustomer.Controls.Add(Me.DmsAddress2)
        Me.tabCustomer.Controls.Add(Me.DmsTextBox5)
        Me.tabCustomer.Controls.Add(Me.DmsTextBox4)
        Me.tabCustomer.Controls.Add(Me.DmsTextBox3)
        Me.tabCustomer.Controls.Add(Me.Label51)
        Me.tabCustomer.Controls.Add(Me.Label50)
        Me.tabCustomer.Controls.Add(Me.Label49)
        Me.tabCustomer.Name = "tabCustomer"
        Me.tabCustomer.Size = New System.Drawing.Size(1330, 321)
        Me.tabCustomer.Text = "Summary"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.DmsTextBox9)
        Me.GroupBox4.Controls.Add(Me.Label56)
        Me.GroupBox4.Controls.Add(Me.btnAddAdditional)
        Me.GroupBox4.Controls.Add(Me.btnCalculate)
        Me.GroupBox4.Controls.Add(Me.tblCharges)
        Me.GroupBox4.Location = New System.Drawing.Point(408, 97)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(622, 143)
        Me.GroupBox4.TabIndex = 21
        Me.GroupBox4.Text = "Charges"
        '
        'DmsTextBox9
        '
        Me.DmsTextBox9.Amc = 63
        Me.DmsTextBox9.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.DmsTextBox9.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox9.Appearance.Options.UseFont = True
        Me.DmsTextBox9.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox9.DmsDataControl = Nothing
        Me.DmsTextBox9.IsModified = False
        Me.DmsTextBox9.IsSage = False
        Me.DmsTextBox9.Location = New System.Drawing.Point(88, 111)
        Me.DmsTextBox9.MultiLine = False
        Me.DmsTextBox9.MultiLineSeperator = "ü"
        Me.DmsTextBox9.Name = "DmsTextBox9"
        Me.DmsTextBox9.Password = False
        Me.DmsTextBox9.RecordName = "Hire"
        Me.DmsTextBox9.SelectionStart = 0
        Me.DmsTextBox9.Size = New System.Drawing.Size(56, 24)
        Me.DmsTextBox9.Svmc = 0
        Me.DmsTextBox9.TabIndex = 25
        Me.DmsTextBox9.Type = DorleVo.DmsTextBox.DataType.IntegerNumber
        Me.DmsTextBox9.Vmc = 23
        '
        'Label56
        '
        Me.Label56.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label56.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label56.ImageAlign = Nothing
        Me.Label56.Location = New System.Drawing.Point(16, 114)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(55, 13)
        Me.Label56.TabIndex = 24
        Me.Label56.Text = "% Discount"
        Me.Label56.TextAlign = Nothing
        '
        'btnAddAdditional
        '
        Me.btnAddAdditional.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAddAdditional.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAddAdditional.Appearance.Options.UseFont = True
        Me.btnAddAdditional.DefaultButton = False
        Me.btnAddAdditional.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAddAdditional.Location = New System.Drawing.Point(443, 107)
        Me.btnAddAdditional.Name = "btnAddAdditional"
        Me.btnAddAdditional.Size = New System.Drawing.Size(72, 24)
        Me.btnAddAdditional.TabIndex = 23
        Me.btnAddAdditional.Text = "Add"
        Me.btnAddAdditional.UseVisualStyleBackColor = False
        '
        'btnCalculate
        '
        Me.btnCalculate.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCalculate.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCalculate.Appearance.Options.UseFont = True
        Me.btnCalculate.DefaultButton = True
        Me.btnCalculate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCalculate.Location = New System.Drawing.Point(539, 107)
        Me.btnCalculate.Name = "btnCalculate"
        Me.btnCalculate.Size = New System.Drawing.Size(72, 24)
        Me.btnCalculate.TabIndex = 22
        Me.btnCalculate.Text = "Calculate"
        Me.btnCalculate.UseVisualStyleBackColor = False
        '
        'tblCharges
        '
        Me.tblCharges.AllowManualSort = False
        Me.tblCharges.AllowMultiSelect = False
        Me.tblCharges.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.tblCharges.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblCharges.Appearance.Options.UseFont = True
        Me.tblCharges.Backcolor = System.Drawing.Color.Empty
        Me.tblCharges.Checked = False
        Me.tblCharges.Cols = 0
        Me.tblCharges.ColumnAutoSize = True
        Me.tblCharges.DmsDataControl = Nothing
        Me.tblCharges.Location = New System.Drawing.Point(6, 21)
        Me.tblCharges.Name = "tblCharges"
        Me.tblCharges.NoRefresh = False
        Me.tblCharges.Size = New System.Drawing.Size(608, 76)
        Me.tblCharges.TabIndex = 21
        Me.tblCharges.TableStyle = DorleVo.DmsTable.Style.DefaultSingleSelect
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.DmsTextBox11)
        Me.GroupBox2.Controls.Add(Me.Label59)
        Me.GroupBox2.Controls.Add(Me.DmsTextBox6)
        Me.GroupBox2.Controls.Add(Me.Label58)
        Me.GroupBox2.Controls.Add(Me.DmsTextBox33)
        Me.GroupBox2.Controls.Add(Me.DmsTextBox32)
        Me.GroupBox2.Controls.Add(Me.DmsTextBox31)
        Me.GroupBox2.Controls.Add(Me.DmsTextBox30)
        Me.GroupBox2.Controls.Add(Me.DmsTextBox29)
        Me.GroupBox2.Controls.Add(Me.DmsTextBox28)
        Me.GroupBox2.Controls.Add(Me.DmsTextBox27)
        Me.GroupBox2.Controls.Add(Me.Label46)
        Me.GroupBox2.Controls.Add(Me.Label44)
        Me.GroupBox2.Controls.Add(Me.Label43)
        Me.GroupBox2.Controls.Add(Me.Label42)
        Me.GroupBox2.Controls.Add(Me.Label41)
        Me.GroupBox2.Controls.Add(Me.Label40)
        Me.GroupBox2.Controls.Add(Me.txtDeposit)
        Me.GroupBox2.Controls.Add(Me.Label32)
        Me.GroupBox2.Controls.Add(Me.Label45)
        Me.GroupBox2.Location = New System.Drawing.Point(408, 9)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(622, 80)
        Me.GroupBox2.TabIndex = 19
        Me.GroupBox2.Text = "Tariff"
        '
        'DmsTextBox11
        '
        Me.DmsTextBox11.Amc = 63
        Me.DmsTextBox11.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox11.Appearance.Options.UseFont = True
        Me.DmsTextBox11.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox11.DmsDataControl = Nothing
        Me.DmsTextBox11.IsModified = False
        Me.DmsTextBox11.IsSage = False
        Me.DmsTextBox11.Location = New System.Drawing.Point(291, 27)
        Me.DmsTextBox11.MultiLine = False
        Me.DmsTextBox11.MultiLineSeperator = "ü"
        Me.DmsTextBox11.Name = "DmsTextBox11"
        Me.DmsTextBox11.Password = False
        Me.DmsTextBox11.RecordName = "Hire"
        Me.DmsTextBox11.SelectionStart = 0
        Me.DmsTextBox11.Size = New System.Drawing.Size(40, 24)
        Me.DmsTextBox11.Svmc = 0
        Me.DmsTextBox11.TabIndex = 22
        Me.DmsTextBox11.Type = DorleVo.DmsTextBox.DataType.IntegerNumber
        Me.DmsTextBox11.Vmc = 9
        '
        'Label59
        '
        Me.Label59.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label59.ImageAlign = Nothing
        Me.Label59.Location = New System.Drawing.Point(251, 27)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(32, 13)
        Me.Label59.TabIndex = 21
        Me.Label59.Text = "W/end"
        Me.Label59.TextAlign = Nothing
        '
        'DmsTextBox6
        '
        Me.DmsTextBox6.Amc = 63
        Me.DmsTextBox6.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox6.Appearance.Options.UseFont = True
        Me.DmsTextBox6.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox6.DmsDataControl = Nothing
        Me.DmsTextBox6.IsModified = False
        Me.DmsTextBox6.IsSage = False
        Me.DmsTextBox6.Location = New System.Drawing.Point(64, 51)
        Me.DmsTextBox6.MultiLine = False
        Me.DmsTextBox6.MultiLineSeperator = "ü"
        Me.DmsTextBox6.Name = "DmsTextBox6"
        Me.DmsTextBox6.Password = False
        Me.DmsTextBox6.RecordName = "Hire"
        Me.DmsTextBox6.SelectionStart = 0
        Me.DmsTextBox6.Size = New System.Drawing.Size(40, 24)
        Me.DmsTextBox6.Svmc = 0
        Me.DmsTextBox6.TabIndex = 20
        Me.DmsTextBox6.Type = DorleVo.DmsTextBox.DataType.IntegerNumber
        Me.DmsTextBox6.Vmc = 13
        '
        'Label58
        '
        Me.Label58.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label58.ImageAlign = Nothing
        Me.Label58.Location = New System.Drawing.Point(8, 53)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(52, 13)
        Me.Label58.TabIndex = 19
        Me.Label58.Text = "Extra Hour"
        Me.Label58.TextAlign = Nothing
        '
        'DmsTextBox33
        '
        Me.DmsTextBox33.Amc = 63
        Me.DmsTextBox33.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox33.Appearance.Options.UseFont = True
        Me.DmsTextBox33.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox33.DmsDataControl = Nothing
        Me.DmsTextBox33.IsModified = False
        Me.DmsTextBox33.IsSage = False
        Me.DmsTextBox33.Location = New System.Drawing.Point(431, 51)
        Me.DmsTextBox33.MultiLine = False
        Me.DmsTextBox33.MultiLineSeperator = "ü"
        Me.DmsTextBox33.Name = "DmsTextBox33"
        Me.DmsTextBox33.Password = False
        Me.DmsTextBox33.RecordName = "Hire"
        Me.DmsTextBox33.SelectionStart = 0
        Me.DmsTextBox33.Size = New System.Drawing.Size(40, 24)
        Me.DmsTextBox33.Svmc = 0
        Me.DmsTextBox33.TabIndex = 16
        Me.DmsTextBox33.Type = DorleVo.DmsTextBox.DataType.IntegerNumber
        Me.DmsTextBox33.Vmc = 5
        '
        'DmsTextBox32
        '
        Me.DmsTextBox32.Amc = 63
        Me.DmsTextBox32.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox32.Appearance.Options.UseFont = True
        Me.DmsTextBox32.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox32.DmsDataControl = Nothing
        Me.DmsTextBox32.IsModified = False
        Me.DmsTextBox32.IsSage = False
        Me.DmsTextBox32.Location = New System.Drawing.Point(291, 51)
        Me.DmsTextBox32.MultiLine = False
        Me.DmsTextBox32.MultiLineSeperator = "ü"
        Me.DmsTextBox32.Name = "DmsTextBox32"
        Me.DmsTextBox32.Password = False
        Me.DmsTextBox32.RecordName = "Hire"
        Me.DmsTextBox32.SelectionStart = 0
        Me.DmsTextBox32.Size = New System.Drawing.Size(40, 24)
        Me.DmsTextBox32.Svmc = 0
        Me.DmsTextBox32.TabIndex = 15
        Me.DmsTextBox32.Type = DorleVo.DmsTextBox.DataType.IntegerNumber
        Me.DmsTextBox32.Vmc = 6
        '
        'DmsTextBox31
        '
        Me.DmsTextBox31.Amc = 63
        Me.DmsTextBox31.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox31.Appearance.Options.UseFont = True
        Me.DmsTextBox31.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox31.DmsDataControl = Nothing
        Me.DmsTextBox31.IsModified = False
        Me.DmsTextBox31.IsSage = False
        Me.DmsTextBox31.Location = New System.Drawing.Point(188, 51)
        Me.DmsTextBox31.MultiLine = False
        Me.DmsTextBox31.MultiLineSeperator = "ü"
        Me.DmsTextBox31.Name = "DmsTextBox31"
        Me.DmsTextBox31.Password = False
        Me.DmsTextBox31.RecordName = "Hire"
        Me.DmsTextBox31.SelectionStart = 0
        Me.DmsTextBox31.Size = New System.Drawing.Size(40, 24)
        Me.DmsTextBox31.Svmc = 0
        Me.DmsTextBox31.TabIndex = 14
        Me.DmsTextBox31.Type = DorleVo.DmsTextBox.DataType.IntegerNumber
        Me.DmsTextBox31.Vmc = 4
        '
        'DmsTextBox30
        '
        Me.DmsTextBox30.Amc = 63
        Me.DmsTextBox30.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox30.Appearance.Options.UseFont = True
        Me.DmsTextBox30.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox30.DmsDataControl = Nothing
        Me.DmsTextBox30.IsModified = False
        Me.DmsTextBox30.IsSage = False
        Me.DmsTextBox30.Location = New System.Drawing.Point(561, 27)
        Me.DmsTextBox30.MultiLine = False
        Me.DmsTextBox30.MultiLineSeperator = "ü"
        Me.DmsTextBox30.Name = "DmsTextBox30"
        Me.DmsTextBox30.Password = False
        Me.DmsTextBox30.RecordName = "Hire"
        Me.DmsTextBox30.SelectionStart = 0
        Me.DmsTextBox30.Size = New System.Drawing.Size(40, 24)
        Me.DmsTextBox30.Svmc = 0
        Me.DmsTextBox30.TabIndex = 13
        Me.DmsTextBox30.Type = DorleVo.DmsTextBox.DataType.IntegerNumber
        Me.DmsTextBox30.Vmc = 8
        '
        'DmsTextBox29
        '
        Me.DmsTextBox29.Amc = 63
        Me.DmsTextBox29.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox29.Appearance.Options.UseFont = True
        Me.DmsTextBox29.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox29.DmsDataControl = Nothing
        Me.DmsTextBox29.IsModified = False
        Me.DmsTextBox29.IsSage = False
        Me.DmsTextBox29.Location = New System.Drawing.Point(431, 27)
        Me.DmsTextBox29.MultiLine = False
        Me.DmsTextBox29.MultiLineSeperator = "ü"
        Me.DmsTextBox29.Name = "DmsTextBox29"
        Me.DmsTextBox29.Password = False
        Me.DmsTextBox29.RecordName = "Hire"
        Me.DmsTextBox29.SelectionStart = 0
        Me.DmsTextBox29.Size = New System.Drawing.Size(40, 24)
        Me.DmsTextBox29.Svmc = 0
        Me.DmsTextBox29.TabIndex = 12
        Me.DmsTextBox29.Type = DorleVo.DmsTextBox.DataType.IntegerNumber
        Me.DmsTextBox29.Vmc = 3
        '
        'DmsTextBox28
        '
        Me.DmsTextBox28.Amc = 63
        Me.DmsTextBox28.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox28.Appearance.Options.UseFont = True
        Me.DmsTextBox28.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox28.DmsDataControl = Nothing
        Me.DmsTextBox28.IsModified = False
        Me.DmsTextBox28.IsSage = False
        Me.DmsTextBox28.Location = New System.Drawing.Point(188, 27)
        Me.DmsTextBox28.MultiLine = False
        Me.DmsTextBox28.MultiLineSeperator = "ü"
        Me.DmsTextBox28.Name = "DmsTextBox28"
        Me.DmsTextBox28.Password = False
        Me.DmsTextBox28.RecordName = "Hire"
        Me.DmsTextBox28.SelectionStart = 0
        Me.DmsTextBox28.Size = New System.Drawing.Size(40, 24)
        Me.DmsTextBox28.Svmc = 0
        Me.DmsTextBox28.TabIndex = 11
        Me.DmsTextBox28.Type = DorleVo.DmsTextBox.DataType.IntegerNumber
        Me.DmsTextBox28.Vmc = 2
        '
        'DmsTextBox27
        '
        Me.DmsTextBox27.Amc = 63
        Me.DmsTextBox27.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox27.Appearance.Options.UseFont = True
        Me.DmsTextBox27.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox27.DmsDataControl = Nothing
        Me.DmsTextBox27.IsModified = False
        Me.DmsTextBox27.IsSage = False
        Me.DmsTextBox27.Location = New System.Drawing.Point(64, 27)
        Me.DmsTextBox27.MultiLine = False
        Me.DmsTextBox27.MultiLineSeperator = "ü"
        Me.DmsTextBox27.Name = "DmsTextBox27"
        Me.DmsTextBox27.Password = False
        Me.DmsTextBox27.RecordName = "Hire"
        Me.DmsTextBox27.SelectionStart = 0
        Me.DmsTextBox27.Size = New System.Drawing.Size(40, 24)
        Me.DmsTextBox27.Svmc = 0
        Me.DmsTextBox27.TabIndex = 10
        Me.DmsTextBox27.Type = DorleVo.DmsTextBox.DataType.IntegerNumber
        Me.DmsTextBox27.Vmc = 1
        '
        'Label46
        '
        Me.Label46.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label46.ImageAlign = Nothing
        Me.Label46.Location = New System.Drawing.Point(251, 51)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(18, 13)
        Me.Label46.TabIndex = 6
        Me.Label46.Text = "Mile"
        Me.Label46.TextAlign = Nothing
        '
        'Label44
        '
        Me.Label44.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label44.ImageAlign = Nothing
        Me.Label44.Location = New System.Drawing.Point(130, 52)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(48, 13)
        Me.Label44.TabIndex = 4
        Me.Label44.Text = "Extra Day"
        Me.Label44.TextAlign = Nothing
        '
        'Label43
        '
        Me.Label43.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label43.ImageAlign = Nothing
        Me.Label43.Location = New System.Drawing.Point(8, 29)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(23, 13)
        Me.Label43.TabIndex = 3
        Me.Label43.Text = "Hour"
        Me.Label43.TextAlign = Nothing
        '
        'Label42
        '
        Me.Label42.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label42.ImageAlign = Nothing
        Me.Label42.Location = New System.Drawing.Point(499, 27)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(49, 13)
        Me.Label42.TabIndex = 2
        Me.Label42.Text = "Per Month"
        Me.Label42.TextAlign = Nothing
        '
        'Label41
        '
        Me.Label41.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label41.ImageAlign = Nothing
        Me.Label41.Location = New System.Drawing.Point(361, 27)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(27, 13)
        Me.Label41.TabIndex = 1
        Me.Label41.Text = "Week"
        Me.Label41.TextAlign = Nothing
        '
        'Label40
        '
        Me.Label40.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label40.ImageAlign = Nothing
        Me.Label40.Location = New System.Drawing.Point(130, 27)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(38, 13)
        Me.Label40.TabIndex = 0
        Me.Label40.Text = "Per Day"
        Me.Label40.TextAlign = Nothing
        '
        'txtDeposit
        '
        Me.txtDeposit.Amc = 52
        Me.txtDeposit.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDeposit.Appearance.Options.UseFont = True
        Me.txtDeposit.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtDeposit.DmsDataControl = Nothing
        Me.txtDeposit.IsModified = False
        Me.txtDeposit.IsSage = False
        Me.txtDeposit.Location = New System.Drawing.Point(561, 51)
        Me.txtDeposit.MultiLine = False
        Me.txtDeposit.MultiLineSeperator = "ü"
        Me.txtDeposit.Name = "txtDeposit"
        Me.txtDeposit.Password = False
        Me.txtDeposit.RecordName = "Hire"
        Me.txtDeposit.SelectionStart = 0
        Me.txtDeposit.Size = New System.Drawing.Size(40, 24)
        Me.txtDeposit.Svmc = 0
        Me.txtDeposit.TabIndex = 18
        Me.txtDeposit.Type = DorleVo.DmsTextBox.DataType.IntegerNumber
        Me.txtDeposit.Vmc = 1
        '
        'Label32
        '
        Me.Label32.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label32.ImageAlign = Nothing
        Me.Label32.Location = New System.Drawing.Point(499, 51)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(36, 13)
        Me.Label32.TabIndex = 17
        Me.Label32.Text = "Deposit"
        Me.Label32.TextAlign = Nothing
        '
        'Label45
        '
        Me.Label45.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label45.ImageAlign = Nothing
        Me.Label45.Location = New System.Drawing.Point(361, 52)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(60, 13)
        Me.Label45.TabIndex = 5
        Me.Label45.Text = "Fuel per litre"
        Me.Label45.TextAlign = Nothing
        '
        'DmsTextBox21
        '
        Me.DmsTextBox21.Amc = 48
        Me.DmsTextBox21.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox21.Appearance.Options.UseFont = True
        Me.DmsTextBox21.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox21.DmsDataControl = Nothing
        Me.DmsTextBox21.Enabled = False
        Me.DmsTextBox21.IsModified = False
        Me.DmsTextBox21.IsSage = False
        Me.DmsTextBox21.Location = New System.Drawing.Point(851, 257)
        Me.DmsTextBox21.MultiLine = False
        Me.DmsTextBox21.MultiLineSeperator = "ü"
        Me.DmsTextBox21.Name = "DmsTextBox21"
        Me.DmsTextBox21.Password = False
        Me.DmsTextBox21.RecordName = "Hire"
        Me.DmsTextBox21.SelectionStart = 0
        Me.DmsTextBox21.Size = New System.Drawing.Size(80, 24)
        Me.DmsTextBox21.Svmc = 0
        Me.DmsTextBox21.TabIndex = 16
        Me.DmsTextBox21.Type = DorleVo.DmsTextBox.DataType.IntegerNumber
        Me.DmsTextBox21.Vmc = 0
        '
        'DmsTextBox20
        '
        Me.DmsTextBox20.Amc = 47
        Me.DmsTextBox20.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox20.Appearance.Options.UseFont = True
        Me.DmsTextBox20.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox20.DmsDataControl = Nothing
        Me.DmsTextBox20.Enabled = False
        Me.DmsTextBox20.IsModified = False
        Me.DmsTextBox20.IsSage = False
        Me.DmsTextBox20.Location = New System.Drawing.Point(635, 257)
        Me.DmsTextBox20.MultiLine = False
        Me.DmsTextBox20.MultiLineSeperator = "ü"
        Me.DmsTextBox20.Name = "DmsTextBox20"
        Me.DmsTextBox20.Password = False
        Me.DmsTextBox20.RecordName = "Hire"
        Me.DmsTextBox20.SelectionStart = 0
        Me.DmsTextBox20.Size = New System.Drawing.Size(80, 24)
        Me.DmsTextBox20.Svmc = 0
        Me.DmsTextBox20.TabIndex = 15
        Me.DmsTextBox20.Type = DorleVo.DmsTextBox.DataType.IntegerNumber
        Me.DmsTextBox20.Vmc = 0
        '
        'DmsTextBox19
        '
        Me.DmsTextBox19.Amc = 46
        Me.DmsTextBox19.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox19.Appearance.Options.UseFont = True
        Me.DmsTextBox19.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox19.DmsDataControl = Nothing
        Me.DmsTextBox19.Enabled = False
        Me.DmsTextBox19.IsModified = False
        Me.DmsTextBox19.IsSage = False
        Me.DmsTextBox19.Location = New System.Drawing.Point(483, 257)
        Me.DmsTextBox19.MultiLine = False
        Me.DmsTextBox19.MultiLineSeperator = "ü"
        Me.DmsTextBox19.Name = "DmsTextBox19"
        Me.DmsTextBox19.Password = False
        Me.DmsTextBox19.RecordName = "Hire"
        Me.DmsTextBox19.SelectionStart = 0
        Me.DmsTextBox19.Size = New System.Drawing.Size(80, 24)
        Me.DmsTextBox19.Svmc = 0
        Me.DmsTextBox19.TabIndex = 14
        Me.DmsTextBox19.Type = DorleVo.DmsTextBox.DataType.IntegerNumber
        Me.DmsTextBox19.Vmc = 0
        '
        'Label31
        '
        Me.Label31.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label31.ImageAlign = Nothing
        Me.Label31.Location = New System.Drawing.Point(747, 257)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(24, 13)
        Me.Label31.TabIndex = 13
        Me.Label31.Text = "Total"
        Me.Label31.TextAlign = Nothing
        '
        'Label30
        '
        Me.Label30.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label30.ImageAlign = Nothing
        Me.Label30.Location = New System.Drawing.Point(579, 257)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(16, 13)
        Me.Label30.TabIndex = 12
        Me.Label30.Text = "Vat"
        Me.Label30.TextAlign = Nothing
        '
        'Label29
        '
        Me.Label29.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label29.ImageAlign = Nothing
        Me.Label29.Location = New System.Drawing.Point(427, 257)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(21, 13)
        Me.Label29.TabIndex = 11
        Me.Label29.Text = "Nett"
        Me.Label29.TextAlign = Nothing
        '
        'DmsTextBox22
        '
        Me.DmsTextBox22.Amc = 70
        Me.DmsTextBox22.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox22.Appearance.Options.UseFont = True
        Me.DmsTextBox22.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox22.DmsDataControl = Nothing
        Me.DmsTextBox22.IsModified = False
        Me.DmsTextBox22.IsSage = False
        Me.DmsTextBox22.Location = New System.Drawing.Point(119, 250)
        Me.DmsTextBox22.MultiLine = False
        Me.DmsTextBox22.MultiLineSeperator = "ü"
        Me.DmsTextBox22.Name = "DmsTextBox22"
        Me.DmsTextBox22.Password = False
        Me.DmsTextBox22.RecordName = "Hire"
        Me.DmsTextBox22.SelectionStart = 0
        Me.DmsTextBox22.Size = New System.Drawing.Size(204, 24)
        Me.DmsTextBox22.Svmc = 0
        Me.DmsTextBox22.TabIndex = 8
        Me.DmsTextBox22.Type = DorleVo.DmsTextBox.DataType.LongString
        Me.DmsTextBox22.Vmc = 1
        '
        'Label52
        '
        Me.Label52.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label52.ImageAlign = Nothing
        Me.Label52.Location = New System.Drawing.Point(12, 250)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(50, 13)
        Me.Label52.TabIndex = 7
        Me.Label52.Text = "Telephone"
        Me.Label52.TextAlign = Nothing
        '
        'DmsAddress2
        '
        Me.DmsAddress2.Amc = 69
        Me.DmsAddress2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsAddress2.Appearance.Options.UseFont = True
        Me.DmsAddress2.DmsDataControl = Nothing
        Me.DmsAddress2.DmsRecordName = "Hire"
        Me.DmsAddress2.HouseNo = Nothing
        Me.DmsAddress2.Location = New System.Drawing.Point(7, 104)
        Me.DmsAddress2.Name = "DmsAddress2"
        Me.DmsAddress2.NonUK = False
        Me.DmsAddress2.PostCode = Nothing
        Me.DmsAddress2.SimplyPostCodeMessage = ""
        Me.DmsAddress2.Size = New System.Drawing.Size(316, 144)
        Me.DmsAddress2.TabIndex = 6
        '
        'DmsTextBox5
        '
        Me.DmsTextBox5.Amc = 68
        Me.DmsTextBox5.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox5.Appearance.Options.UseFont = True
        Me.DmsTextBox5.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox5.DmsDataControl = Nothing
        Me.DmsTextBox5.IsModified = False
        Me.DmsTextBox5.IsSage = False
        Me.DmsTextBox5.Location = New System.Drawing.Point(119, 75)
        Me.DmsTextBox5.MultiLine = False
        Me.DmsTextBox5.MultiLineSeperator = "ü"
        Me.DmsTextBox5.Name = "DmsTextBox5"
        Me.DmsTextBox5.Password = False
        Me.DmsTextBox5.RecordName = "Hire"
        Me.DmsTextBox5.SelectionStart = 0
        Me.DmsTextBox5.Size = New System.Drawing.Size(204, 24)
        Me.DmsTextBox5.Svmc = 0
        Me.DmsTextBox5.TabIndex = 5
        Me.DmsTextBox5.Type = DorleVo.DmsTextBox.DataType.SmallString
        Me.DmsTextBox5.Vmc = 3
        '
        'DmsTextBox4
        '
        Me.DmsTextBox4.Amc = 68
        Me.DmsTextBox4.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox4.Appearance.Options.UseFont = True
        Me.DmsTextBox4.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox4.DmsDataControl = Nothing
        Me.DmsTextBox4.IsModified = False
        Me.DmsTextBox4.IsSage = False
        Me.DmsTextBox4.Location = New System.Drawing.Point(119, 45)
        Me.DmsTextBox4.MultiLine = False
        Me.DmsTextBox4.MultiLineSeperator = "ü"
        Me.DmsTextBox4.Name = "DmsTextBox4"
        Me.DmsTextBox4.Password = False
        Me.DmsTextBox4.RecordName = "Hire"
        Me.DmsTextBox4.SelectionStart = 0
        Me.DmsTextBox4.Size = New System.Drawing.Size(204, 24)
        Me.DmsTextBox4.Svmc = 0
        Me.DmsTextBox4.TabIndex = 4
        Me.DmsTextBox4.Type = DorleVo.DmsTextBox.DataType.SmallString
        Me.DmsTextBox4.Vmc = 2
        '
        'DmsTextBox3
        '
        Me.DmsTextBox3.Amc = 68
        Me.DmsTextBox3.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox3.Appearance.Options.UseFont = True
        Me.DmsTextBox3.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox3.DmsDataControl = Nothing
        Me.DmsTextBox3.IsModified = False
        Me.DmsTextBox3.IsSage = False
        Me.DmsTextBox3.Location = New System.Drawing.Point(119, 16)
        Me.DmsTextBox3.MultiLine = False
        Me.DmsTextBox3.MultiLineSeperator = "ü"
        Me.DmsTextBox3.Name = "DmsTextBox3"
        Me.DmsTextBox3.Password = False
        Me.DmsTextBox3.RecordName = "Hire"
        Me.DmsTextBox3.SelectionStart = 0
        Me.DmsTextBox3.Size = New System.Drawing.Size(112, 24)
        Me.DmsTextBox3.Svmc = 0
        Me.DmsTextBox3.TabIndex = 3
        Me.DmsTextBox3.Type = DorleVo.DmsTextBox.DataType.SmallString
        Me.DmsTextBox3.Vmc = 1
        '
        'Label51
        '
        Me.Label51.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label51.ImageAlign = Nothing
        Me.Label51.Location = New System.Drawing.Point(12, 75)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(91, 13)
        Me.Label51.TabIndex = 2
        Me.Label51.Text = "Surname/Company"
        Me.Label51.TextAlign = Nothing
        '
        'Label50
        '
        Me.Label50.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label50.ImageAlign = Nothing
        Me.Label50.Location = New System.Drawing.Point(12, 45)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(51, 13)
        Me.Label50.TabIndex = 1
        Me.Label50.Text = "First Name"
        Me.Label50.TextAlign = Nothing
        '
        'Label49
        '
        Me.Label49.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label49.ImageAlign = Nothing
        Me.Label49.Location = New System.Drawing.Point(12, 16)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(20, 13)
        Me.Label49.TabIndex = 0
        Me.Label49.Text = "Title"
        Me.Label49.TextAlign = Nothing
        '
        'tabDrivers
        '
        Me.tabDrivers.AutoScroll = True
        Me.tabDrivers.Controls.Add(Me.txtHeathIssueDeclare)
        Me.tabDrivers.Controls.Add(Me.chkHealthIssueDeclare)
        Me.tabDrivers.Controls.Add(Me.DmsLabel2)
        Me.tabDrivers.Controls.Add(Me.btnAddAccidents)
        Me.tabDrivers.Controls.Add(Me.tblAccidents)
        Me.tabDrivers.Controls.Add(Me.btnRemoveDriver)
        Me.tabDrivers.Controls.Add(Me.btnSearchLicence)
        Me.tabDrivers.Controls.Add(Me.btnUseHirer)
        Me.tabDrivers.Controls.Add(Me.lblDriverNo)
        Me.tabDrivers.Controls.Add(Me.btnNextDriver)
        Me.tabDrivers.Controls.Add(Me.btnPrevDriver)
        Me.tabDrivers.Controls.Add(Me.txtDriverNotes)
        Me.tabDrivers.Controls.Add(Me.Label24)
        Me.tabDrivers.Controls.Add(Me.txtDriverOccupation)
        Me.tabDrivers.Controls.Add(Me.Label23)
        Me.tabDrivers.Controls.Add(Me.txtDriverEmployer)
        Me.tabDrivers.Controls.Add(Me.Label22)
        Me.tabDrivers.Controls.Add(Me.txtDriverTelMobile)
        Me.tabDrivers.Controls.Add(Me.Label21)
        Me.tabDrivers.Controls.Add(Me.txtDriverTelWork)
        Me.tabDrivers.Controls.Add(Me.Label20)
        Me.tabDrivers.Controls.Add(Me.txtDriverTelHome)
        Me.tabDrivers.Controls.Add(Me.Label19)
        Me.tabDrivers.Controls.Add(Me.txtDriverAddress)
        Me.tabDrivers.Controls.Add(Me.txtDriverName)
        Me.tabDrivers.Controls.Add(Me.Label18)
        Me.tabDrivers.Controls.Add(Me.btnAdd)
        Me.tabDrivers.Controls.Add(Me.Label17)
        Me.tabDrivers.Controls.Add(Me.tblOffences)
        Me.tabDrivers.Controls.Add(Me.txtDriverInsuranceRefused)
        Me.tabDrivers.Controls.Add(Me.txtDriverFutureHires)
        Me.tabDrivers.Controls.Add(Me.txtDriverGroups)
        Me.tabDrivers.Controls.Add(Me.txtDriverHeld)
        Me.tabDrivers.Controls.Add(Me.txtDriverDateofBirth)
        Me.tabDrivers.Controls.Add(Me.txtDriverValidTo)
        Me.tabDrivers.Controls.Add(Me.txtDriverValidFrom)
        Me.tabDrivers.Controls.Add(Me.txtDriverNo)
        Me.tabDrivers.Controls.Add(Me.Label16)
        Me.tabDrivers.Controls.Add(Me.txtDriverAccidents)
        Me.tabDrivers.Controls.Add(Me.txtDriverClean)
        Me.tabDrivers.Controls.Add(Me.Label15)
        Me.tabDrivers.Controls.Add(Me.Label14)
        Me.tabDrivers.Controls.Add(Me.Label13)
        Me.tabDrivers.Controls.Add(Me.Label12)
        Me.tabDrivers.Controls.Add(Me.Label11)
        Me.tabDrivers.Name = "tabDrivers"
        Me.tabDrivers.Size = New System.Drawing.Size(1330, 321)
        Me.tabDrivers.Text = "Drivers"
        '
        'txtHeathIssueDeclare
        '
        Me.txtHeathIssueDeclare.Amc = 89
        Me.txtHeathIssueDeclare.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHeathIssueDeclare.Appearance.Options.UseFont = True
        Me.txtHeathIssueDeclare.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtHeathIssueDeclare.DmsDataControl = Nothing
        Me.txtHeathIssueDeclare.IsModified = False
        Me.txtHeathIssueDeclare.IsSage = False
        Me.txtHeathIssueDeclare.Location = New System.Drawing.Point(608, 288)
        Me.txtHeathIssueDeclare.MultiLine = False
        Me.txtHeathIssueDeclare.MultiLineSeperator = "ü"
        Me.txtHeathIssueDeclare.Name = "txtHeathIssueDeclare"
        Me.txtHeathIssueDeclare.Password = False
        Me.txtHeathIssueDeclare.RecordName = "Hire"
        Me.txtHeathIssueDeclare.SelectionStart = 0
        Me.txtHeathIssueDeclare.Size = New System.Drawing.Size(277, 24)
        Me.txtHeathIssueDeclare.Svmc = 0
        Me.txtHeathIssueDeclare.TabIndex = 44
        Me.txtHeathIssueDeclare.Type = DorleVo.DmsTextBox.DataType.LongString
        Me.txtHeathIssueDeclare.Visible = False
        Me.txtHeathIssueDeclare.Vmc = 1
        '
        'chkHealthIssueDeclare
        '
        Me.chkHealthIssueDeclare.Amc = 88
        Me.chkHealthIssueDeclare.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.chkHealthIssueDeclare.DmsDataControl = Nothing
        Me.chkHealthIssueDeclare.enabled = True
        Me.chkHealthIssueDeclare.FlatStyle = "Flat"
        Me.chkHealthIssueDeclare.Location = New System.Drawing.Point(434, 287)
        Me.chkHealthIssueDeclare.Name = "chkHealthIssueDeclare"
        Me.chkHealthIssueDeclare.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkHealthIssueDeclare.Properties.Appearance.Options.UseFont = True
        Me.chkHealthIssueDeclare.Properties.Caption = "Health Issue to Declare?"
        Me.chkHealthIssueDeclare.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chkHealthIssueDeclare.RecordName = "Hire"
        Me.chkHealthIssueDeclare.Size = New System.Drawing.Size(134, 20)
        Me.chkHealthIssueDeclare.Svmc = 0
        Me.chkHealthIssueDeclare.TabIndex = 43
        Me.chkHealthIssueDeclare.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.chkHealthIssueDeclare.TextImageRelation = Nothing
        Me.chkHealthIssueDeclare.UseVisualStyleBackColor = False
        Me.chkHealthIssueDeclare.Vmc = 1
        '
        'DmsLabel2
        '
        Me.DmsLabel2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel2.ImageAlign = Nothing
        Me.DmsLabel2.Location = New System.Drawing.Point(12, 435)
        Me.DmsLabel2.Name = "DmsLabel2"
        Me.DmsLabel2.Size = New System.Drawing.Size(46, 13)
        Me.DmsLabel2.TabIndex = 42
        Me.DmsLabel2.Text = "Accidents"
        Me.DmsLabel2.TextAlign = Nothing
        '
        'btnAddAccidents
        '
        Me.btnAddAccidents.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAddAccidents.Appearance.Options.UseFont = True
        Me.btnAddAccidents.DefaultButton = False
        Me.btnAddAccidents.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAddAccidents.Location = New System.Drawing.Point(773, 435)
        Me.btnAddAccidents.Name = "btnAddAccidents"
        Me.btnAddAccidents.Size = New System.Drawing.Size(40, 23)
        Me.btnAddAccidents.TabIndex = 41
        Me.btnAddAccidents.Text = "Add"
        Me.btnAddAccidents.UseVisualStyleBackColor = False
        '
        'tblAccidents
        '
        Me.tblAccidents.AllowManualSort = False
        Me.tblAccidents.AllowMultiSelect = False
        Me.tblAccidents.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblAccidents.Appearance.Options.UseFont = True
        Me.tblAccidents.Backcolor = System.Drawing.Color.Empty
        Me.tblAccidents.Checked = False
        Me.tblAccidents.Cols = 0
        Me.tblAccidents.ColumnAutoSize = True
        Me.tblAccidents.DmsDataControl = Nothing
        Me.tblAccidents.Location = New System.Drawing.Point(116, 435)
        Me.tblAccidents.Name = "tblAccidents"
        Me.tblAccidents.NoRefresh = False
        Me.tblAccidents.Padding = New System.Windows.Forms.Padding(0, 0, 0, 9)
        Me.tblAccidents.Size = New System.Drawing.Size(646, 117)
        Me.tblAccidents.TabIndex = 40
        Me.tblAccidents.TableStyle = DorleVo.DmsTable.Style.DefaultSingleSelect
        '
        'btnRemoveDriver
        '
        Me.btnRemoveDriver.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRemoveDriver.Appearance.Options.UseFont = True
        Me.btnRemoveDriver.DefaultButton = False
        Me.btnRemoveDriver.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnRemoveDriver.Location = New System.Drawing.Point(146, 261)
        Me.btnRemoveDriver.Name = "btnRemoveDriver"
        Me.btnRemoveDriver.Size = New System.Drawing.Size(88, 23)
        Me.btnRemoveDriver.TabIndex = 39
        Me.btnRemoveDriver.Text = "Remove Driver"
        Me.btnRemoveDriver.UseVisualStyleBackColor = False
        '
        'btnSearchLicence
        '
        Me.btnSearchLicence.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSearchLicence.Appearance.Options.UseFont = True
        Me.btnSearchLicence.DefaultButton = False
        Me.btnSearchLicence.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSearchLicence.Location = New System.Drawing.Point(325, 18)
        Me.btnSearchLicence.Name = "btnSearchLicence"
        Me.btnSearchLicence.Size = New System.Drawing.Size(67, 23)
        Me.btnSearchLicence.TabIndex = 38
        Me.btnSearchLicence.Text = "Search"
        Me.btnSearchLicence.UseVisualStyleBackColor = False
        '
        'btnUseHirer
        '
        Me.btnUseHirer.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnUseHirer.Appearance.Options.UseFont = True
        Me.btnUseHirer.DefaultButton = False
        Me.btnUseHirer.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnUseHirer.Location = New System.Drawing.Point(336, 108)
        Me.btnUseHirer.Name = "btnUseHirer"
        Me.btnUseHirer.Size = New System.Drawing.Size(56, 23)
        Me.btnUseHirer.TabIndex = 37
        Me.btnUseHirer.Text = "Use Hirer"
        Me.btnUseHirer.UseVisualStyleBackColor = False
        '
        'lblDriverNo
        '
        Me.lblDriverNo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblDriverNo.ImageAlign = Nothing
        Me.lblDriverNo.Location = New System.Drawing.Point(164, 295)
        Me.lblDriverNo.Name = "lblDriverNo"
        Me.lblDriverNo.Size = New System.Drawing.Size(54, 13)
        Me.lblDriverNo.TabIndex = 36
        Me.lblDriverNo.Text = "Main Driver"
        Me.lblDriverNo.TextAlign = "TopCenter"
        '
        'btnNextDriver
        '
        Me.btnNextDriver.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNextDriver.Appearance.Options.UseFont = True
        Me.btnNextDriver.DefaultButton = False
        Me.btnNextDriver.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnNextDriver.Location = New System.Drawing.Point(282, 261)
        Me.btnNextDriver.Name = "btnNextDriver"
        Me.btnNextDriver.Size = New System.Drawing.Size(75, 23)
        Me.btnNextDriver.TabIndex = 35
        Me.btnNextDriver.Text = "Next Driver"
        Me.btnNextDriver.UseVisualStyleBackColor = False
        '
        'btnPrevDriver
        '
        Me.btnPrevDriver.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPrevDriver.Appearance.Options.UseFont = True
        Me.btnPrevDriver.DefaultButton = False
        Me.btnPrevDriver.Enabled = False
        Me.btnPrevDriver.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPrevDriver.Location = New System.Drawing.Point(18, 261)
        Me.btnPrevDriver.Name = "btnPrevDriver"
        Me.btnPrevDriver.Size = New System.Drawing.Size(75, 23)
        Me.btnPrevDriver.TabIndex = 34
        Me.btnPrevDriver.Text = "Prev Driver"
        Me.btnPrevDriver.UseVisualStyleBackColor = False
        '
        'txtDriverNotes
        '
        Me.txtDriverNotes.Amc = 35
        Me.txtDriverNotes.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDriverNotes.Appearance.Options.UseFont = True
        Me.txtDriverNotes.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtDriverNotes.DmsDataControl = Nothing
        Me.txtDriverNotes.IsModified = False
        Me.txtDriverNotes.IsSage = False
        Me.txtDriverNotes.Location = New System.Drawing.Point(541, 236)
        Me.txtDriverNotes.MultiLine = True
        Me.txtDriverNotes.MultiLineSeperator = "ü"
        Me.txtDriverNotes.Name = "txtDriverNotes"
        Me.txtDriverNotes.Password = False
        Me.txtDriverNotes.RecordName = "Hire"
        Me.txtDriverNotes.SelectionStart = 0
        Me.txtDriverNotes.Size = New System.Drawing.Size(360, 40)
        Me.txtDriverNotes.Svmc = 0
        Me.txtDriverNotes.TabIndex = 25
        Me.txtDriverNotes.Type = DorleVo.DmsTextBox.DataType.LongString
        Me.txtDriverNotes.Vmc = 1
        '
        'Label24
        '
        Me.Label24.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label24.ImageAlign = Nothing
        Me.Label24.Location = New System.Drawing.Point(437, 236)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(28, 13)
        Me.Label24.TabIndex = 32
        Me.Label24.Text = "Notes"
        Me.Label24.TextAlign = Nothing
        '
        'txtDriverOccupation
        '
        Me.txtDriverOccupation.Amc = 34
        Me.txtDriverOccupation.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDriverOccupation.Appearance.Options.UseFont = True
        Me.txtDriverOccupation.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtDriverOccupation.DmsDataControl = Nothing
        Me.txtDriverOccupation.IsModified = False
        Me.txtDriverOccupation.IsSage = False
        Me.txtDriverOccupation.Location = New System.Drawing.Point(541, 205)
        Me.txtDriverOccupation.MultiLine = False
        Me.txtDriverOccupation.MultiLineSeperator = "ü"
        Me.txtDriverOccupation.Name = "txtDriverOccupation"
        Me.txtDriverOccupation.Password = False
        Me.txtDriverOccupation.RecordName = "Hire"
        Me.txtDriverOccupation.SelectionStart = 0
        Me.txtDriverOccupation.Size = New System.Drawing.Size(344, 24)
        Me.txtDriverOccupation.Svmc = 0
        Me.txtDriverOccupation.TabIndex = 24
        Me.txtDriverOccupation.Type = DorleVo.DmsTextBox.DataType.LongString
        Me.txtDriverOccupation.Vmc = 1
        '
        'Label23
        '
        Me.Label23.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label23.ImageAlign = Nothing
        Me.Label23.Location = New System.Drawing.Point(437, 205)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(54, 13)
        Me.Label23.TabIndex = 30
        Me.Label23.Text = "Occupation"
        Me.Label23.TextAlign = Nothing
        '
        'txtDriverEmployer
        '
        Me.txtDriverEmployer.Amc = 33
        Me.txtDriverEmployer.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDriverEmployer.Appearance.Options.UseFont = True
        Me.txtDriverEmployer.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtDriverEmployer.DmsDataControl = Nothing
        Me.txtDriverEmployer.IsModified = False
        Me.txtDriverEmployer.IsSage = False
        Me.txtDriverEmployer.Location = New System.Drawing.Point(541, 175)
        Me.txtDriverEmployer.MultiLine = False
        Me.txtDriverEmployer.MultiLineSeperator = "ü"
        Me.txtDriverEmployer.Name = "txtDriverEmployer"
        Me.txtDriverEmployer.Password = False
        Me.txtDriverEmployer.RecordName = "Hire"
        Me.txtDriverEmployer.SelectionStart = 0
        Me.txtDriverEmployer.Size = New System.Drawing.Size(344, 24)
        Me.txtDriverEmployer.Svmc = 0
        Me.txtDriverEmployer.TabIndex = 23
        Me.txtDriverEmployer.Type = DorleVo.DmsTextBox.DataType.LongString
        Me.txtDriverEmployer.Vmc = 1
        '
        'Label22
        '
        Me.Label22.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label22.ImageAlign = Nothing
        Me.Label22.Location = New System.Drawing.Point(437, 175)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(44, 13)
        Me.Label22.TabIndex = 28
        Me.Label22.Text = "Employer"
        Me.Label22.TextAlign = Nothing
        '
        'txtDriverTelMobile
        '
        Me.txtDriverTelMobile.Amc = 32
        Me.txtDriverTelMobile.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDriverTelMobile.Appearance.Options.UseFont = True
        Me.txtDriverTelMobile.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtDriverTelMobile.DmsDataControl = Nothing
        Me.txtDriverTelMobile.IsModified = False
        Me.txtDriverTelMobile.IsSage = False
        Me.txtDriverTelMobile.Location = New System.Drawing.Point(541, 145)
        Me.txtDriverTelMobile.MultiLine = False
        Me.txtDriverTelMobile.MultiLineSeperator = "ü"
        Me.txtDriverTelMobile.Name = "txtDriverTelMobile"
        Me.txtDriverTelMobile.Password = False
        Me.txtDriverTelMobile.RecordName = "Hire"
        Me.txtDriverTelMobile.SelectionStart = 0
        Me.txtDriverTelMobile.Size = New System.Drawing.Size(168, 24)
        Me.txtDriverTelMobile.Svmc = 0
        Me.txtDriverTelMobile.TabIndex = 22
        Me.txtDriverTelMobile.Type = DorleVo.DmsTextBox.DataType.LongString
        Me.txtDriverTelMobile.Vmc = 1
        '
        'Label21
        '
        Me.Label21.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label21.ImageAlign = Nothing
        Me.Label21.Location = New System.Drawing.Point(437, 145)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(55, 13)
        Me.Label21.TabIndex = 26
        Me.Label21.Text = "Tel (Mobile)"
        Me.Label21.TextAlign = Nothing
        '
        'txtDriverTelWork
        '
        Me.txtDriverTelWork.Amc = 31
        Me.txtDriverTelWork.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDriverTelWork.Appearance.Options.UseFont = True
        Me.txtDriverTelWork.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtDriverTelWork.DmsDataControl = Nothing
        Me.txtDriverTelWork.IsModified = False
        Me.txtDriverTelWork.IsSage = False
        Me.txtDriverTelWork.Location = New System.Drawing.Point(852, 118)
        Me.txtDriverTelWork.MultiLine = False
        Me.txtDriverTelWork.MultiLineSeperator = "ü"
        Me.txtDriverTelWork.Name = "txtDriverTelWork"
        Me.txtDriverTelWork.Password = False
        Me.txtDriverTelWork.RecordName = "Hire"
        Me.txtDriverTelWork.SelectionStart = 0
        Me.txtDriverTelWork.Size = New System.Drawing.Size(168, 24)
        Me.txtDriverTelWork.Svmc = 0
        Me.txtDriverTelWork.TabIndex = 21
        Me.txtDriverTelWork.Type = DorleVo.DmsTextBox.DataType.LongString
        Me.txtDriverTelWork.Vmc = 1
        '
        'Label20
        '
        Me.Label20.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label20.ImageAlign = Nothing
        Me.Label20.Location = New System.Drawing.Point(748, 118)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(50, 13)
        Me.Label20.TabIndex = 24
        Me.Label20.Text = "Tel (Work)"
        Me.Label20.TextAlign = Nothing
        '
        'txtDriverTelHome
        '
        Me.txtDriverTelHome.Amc = 30
        Me.txtDriverTelHome.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDriverTelHome.Appearance.Options.UseFont = True
        Me.txtDriverTelHome.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtDriverTelHome.DmsDataControl = Nothing
        Me.txtDriverTelHome.IsModified = False
        Me.txtDriverTelHome.IsSage = False
        Me.txtDriverTelHome.Location = New System.Drawing.Point(541, 116)
        Me.txtDriverTelHome.MultiLine = False
        Me.txtDriverTelHome.MultiLineSeperator = "ü"
        Me.txtDriverTelHome.Name = "txtDriverTelHome"
        Me.txtDriverTelHome.Password = False
        Me.txtDriverTelHome.RecordName = "Hire"
        Me.txtDriverTelHome.SelectionStart = 0
        Me.txtDriverTelHome.Size = New System.Drawing.Size(168, 24)
        Me.txtDriverTelHome.Svmc = 0
        Me.txtDriverTelHome.TabIndex = 20
        Me.txtDriverTelHome.Type = DorleVo.DmsTextBox.DataType.LongString
        Me.txtDriverTelHome.Vmc = 1
        '
        'Label19
        '
        Me.Label19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label19.ImageAlign = Nothing
        Me.Label19.Location = New System.Drawing.Point(437, 116)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(52, 13)
        Me.Label19.TabIndex = 22
        Me.Label19.Text = "Tel (Home)"
        Me.Label19.TextAlign = Nothing
        '
        'txtDriverAddress
        '
        Me.txtDriverAddress.Amc = 1
        Me.txtDriverAddress.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDriverAddress.Appearance.Options.UseFont = True
        Me.txtDriverAddress.DmsDataControl = Nothing
        Me.txtDriverAddress.DmsRecordName = "DriverAddress"
        Me.txtDriverAddress.HouseNo = Nothing
        Me.txtDriverAddress.Location = New System.Drawing.Point(14, 105)
        Me.txtDriverAddress.Name = "txtDriverAddress"
        Me.txtDriverAddress.NonUK = False
        Me.txtDriverAddress.PostCode = Nothing
        Me.txtDriverAddress.SimplyPostCodeMessage = ""
        Me.txtDriverAddress.Size = New System.Drawing.Size(316, 144)
        Me.txtDriverAddress.TabIndex = 19
        '
        'txtDriverName
        '
        Me.txtDriverName.Amc = 28
        Me.txtDriverName.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDriverName.Appearance.Options.UseFont = True
        Me.txtDriverName.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtDriverName.DmsDataControl = Nothing
        Me.txtDriverName.IsModified = False
        Me.txtDriverName.IsSage = False
        Me.txtDriverName.Location = New System.Drawing.Point(126, 75)
        Me.txtDriverName.MultiLine = False
        Me.txtDriverName.MultiLineSeperator = "ü"
        Me.txtDriverName.Name = "txtDriverName"
        Me.txtDriverName.Password = False
        Me.txtDriverName.RecordName = "Hire"
        Me.txtDriverName.SelectionStart = 0
        Me.txtDriverName.Size = New System.Drawing.Size(204, 24)
        Me.txtDriverName.Svmc = 0
        Me.txtDriverName.TabIndex = 16
        Me.txtDriverName.Type = DorleVo.DmsTextBox.DataType.SmallString
        Me.txtDriverName.Vmc = 1
        '
        'Label18
        '
        Me.Label18.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label18.ImageAlign = Nothing
        Me.Label18.Location = New System.Drawing.Point(19, 75)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(27, 13)
        Me.Label18.TabIndex = 19
        Me.Label18.Text = "Name"
        Me.Label18.TextAlign = Nothing
        '
        'btnAdd
        '
        Me.btnAdd.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAdd.Appearance.Options.UseFont = True
        Me.btnAdd.DefaultButton = False
        Me.btnAdd.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAdd.Location = New System.Drawing.Point(773, 358)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(40, 23)
        Me.btnAdd.TabIndex = 18
        Me.btnAdd.Text = "Add"
        Me.btnAdd.UseVisualStyleBackColor = False
        '
        'Label17
        '
        Me.Label17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label17.ImageAlign = Nothing
        Me.Label17.Location = New System.Drawing.Point(12, 358)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(44, 13)
        Me.Label17.TabIndex = 17
        Me.Label17.Text = "Offenses"
        Me.Label17.TextAlign = Nothing
        '
        'tblOffences
        '
        Me.tblOffences.AllowManualSort = False
        Me.tblOffences.AllowMultiSelect = False
        Me.tblOffences.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblOffences.Appearance.Options.UseFont = True
        Me.tblOffences.Backcolor = System.Drawing.Color.Empty
        Me.tblOffences.Checked = False
        Me.tblOffences.Cols = 0
        Me.tblOffences.ColumnAutoSize = True
        Me.tblOffences.DmsDataControl = Nothing
        Me.tblOffences.Location = New System.Drawing.Point(116, 358)
        Me.tblOffences.Name = "tblOffences"
        Me.tblOffences.NoRefresh = False
        Me.tblOffences.Size = New System.Drawing.Size(646, 65)
        Me.tblOffences.TabIndex = 16
        Me.tblOffences.TableStyle = DorleVo.DmsTable.Style.DefaultSingleSelect
        '
        'txtDriverInsuranceRefused
        '
        Me.txtDriverInsuranceRefused.Amc = 26
        Me.txtDriverInsuranceRefused.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.txtDriverInsuranceRefused.DmsDataControl = Nothing
        Me.txtDriverInsuranceRefused.enabled = True
        Me.txtDriverInsuranceRefused.FlatStyle = "Flat"
        Me.txtDriverInsuranceRefused.Location = New System.Drawing.Point(434, 83)
        Me.txtDriverInsuranceRefused.Name = "txtDriverInsuranceRefused"
        Me.txtDriverInsuranceRefused.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDriverInsuranceRefused.Properties.Appearance.Options.UseFont = True
        Me.txtDriverInsuranceRefused.Properties.Caption = "Insurance Refused?"
        Me.txtDriverInsuranceRefused.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDriverInsuranceRefused.RecordName = "Hire"
        Me.txtDriverInsuranceRefused.Size = New System.Drawing.Size(151, 20)
        Me.txtDriverInsuranceRefused.Svmc = 0
        Me.txtDriverInsuranceRefused.TabIndex = 17
        Me.txtDriverInsuranceRefused.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.txtDriverInsuranceRefused.TextImageRelation = Nothing
        Me.txtDriverInsuranceRefused.UseVisualStyleBackColor = False
        Me.txtDriverInsuranceRefused.Vmc = 1
        '
        'txtDriverFutureHires
        '
        Me.txtDriverFutureHires.Amc = 25
        Me.txtDriverFutureHires.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.txtDriverFutureHires.DmsDataControl = Nothing
        Me.txtDriverFutureHires.enabled = True
        Me.txtDriverFutureHires.FlatStyle = "Flat"
        Me.txtDriverFutureHires.Location = New System.Drawing.Point(636, 83)
        Me.txtDriverFutureHires.Name = "txtDriverFutureHires"
        Me.txtDriverFutureHires.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDriverFutureHires.Properties.Appearance.Options.UseFont = True
        Me.txtDriverFutureHires.Properties.Caption = "Future Hires ?"
        Me.txtDriverFutureHires.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDriverFutureHires.RecordName = "Hire"
        Me.txtDriverFutureHires.Size = New System.Drawing.Size(96, 20)
        Me.txtDriverFutureHires.Svmc = 0
        Me.txtDriverFutureHires.TabIndex = 18
        Me.txtDriverFutureHires.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.txtDriverFutureHires.TextImageRelation = Nothing
        Me.txtDriverFutureHires.UseVisualStyleBackColor = False
        Me.txtDriverFutureHires.Vmc = 1
        '
        'txtDriverGroups
        '
        Me.txtDriverGroups.Amc = 19
        Me.txtDriverGroups.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDriverGroups.Appearance.Options.UseFont = True
        Me.txtDriverGroups.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtDriverGroups.DmsDataControl = Nothing
        Me.txtDriverGroups.IsModified = False
        Me.txtDriverGroups.IsSage = False
        Me.txtDriverGroups.Location = New System.Drawing.Point(126, 46)
        Me.txtDriverGroups.MultiLine = False
        Me.txtDriverGroups.MultiLineSeperator = "ü"
        Me.txtDriverGroups.Name = "txtDriverGroups"
        Me.txtDriverGroups.Password = False
        Me.txtDriverGroups.RecordName = "Hire"
        Me.txtDriverGroups.SelectionStart = 0
        Me.txtDriverGroups.Size = New System.Drawing.Size(96, 24)
        Me.txtDriverGroups.Svmc = 0
        Me.txtDriverGroups.TabIndex = 12
        Me.txtDriverGroups.Type = DorleVo.DmsTextBox.DataType.ForeignKey
        Me.txtDriverGroups.Vmc = 1
        '
        'txtDriverHeld
        '
        Me.txtDriverHeld.Amc = 21
        Me.txtDriverHeld.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDriverHeld.Appearance.Options.UseFont = True
        Me.txtDriverHeld.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtDriverHeld.DmsDataControl = Nothing
        Me.txtDriverHeld.IsModified = False
        Me.txtDriverHeld.IsSage = False
        Me.txtDriverHeld.Location = New System.Drawing.Point(708, 50)
        Me.txtDriverHeld.MultiLine = False
        Me.txtDriverHeld.MultiLineSeperator = "ü"
        Me.txtDriverHeld.Name = "txtDriverHeld"
        Me.txtDriverHeld.Password = False
        Me.txtDriverHeld.RecordName = "Hire"
        Me.txtDriverHeld.SelectionStart = 0
        Me.txtDriverHeld.Size = New System.Drawing.Size(40, 24)
        Me.txtDriverHeld.Svmc = 0
        Me.txtDriverHeld.TabIndex = 14
        Me.txtDriverHeld.Type = DorleVo.DmsTextBox.DataType.LongInteger
        Me.txtDriverHeld.Vmc = 1
        '
        'txtDriverDateofBirth
        '
        Me.txtDriverDateofBirth.Amc = 18
        Me.txtDriverDateofBirth.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDriverDateofBirth.Appearance.Options.UseFont = True
        Me.txtDriverDateofBirth.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtDriverDateofBirth.DmsDataControl = Nothing
        Me.txtDriverDateofBirth.IsModified = False
        Me.txtDriverDateofBirth.IsSage = False
        Me.txtDriverDateofBirth.Location = New System.Drawing.Point(916, 19)
        Me.txtDriverDateofBirth.MultiLine = False
        Me.txtDriverDateofBirth.MultiLineSeperator = "ü"
        Me.txtDriverDateofBirth.Name = "txtDriverDateofBirth"
        Me.txtDriverDateofBirth.Password = False
        Me.txtDriverDateofBirth.RecordName = "Hire"
        Me.txtDriverDateofBirth.SelectionStart = 0
        Me.txtDriverDateofBirth.Size = New System.Drawing.Size(96, 24)
        Me.txtDriverDateofBirth.Svmc = 0
        Me.txtDriverDateofBirth.TabIndex = 11
        Me.txtDriverDateofBirth.Type = DorleVo.DmsTextBox.DataType.Dateonly
        Me.txtDriverDateofBirth.Vmc = 1
        '
        'txtDriverValidTo
        '
        Me.txtDriverValidTo.Amc = 17
        Me.txtDriverValidTo.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDriverValidTo.Appearance.Options.UseFont = True
        Me.txtDriverValidTo.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtDriverValidTo.DmsDataControl = Nothing
        Me.txtDriverValidTo.IsModified = False
        Me.txtDriverValidTo.IsSage = False
        Me.txtDriverValidTo.Location = New System.Drawing.Point(690, 19)
        Me.txtDriverValidTo.MultiLine = False
        Me.txtDriverValidTo.MultiLineSeperator = "ü"
        Me.txtDriverValidTo.Name = "txtDriverValidTo"
        Me.txtDriverValidTo.Password = False
        Me.txtDriverValidTo.RecordName = "Hire"
        Me.txtDriverValidTo.SelectionStart = 0
        Me.txtDriverValidTo.Size = New System.Drawing.Size(96, 24)
        Me.txtDriverValidTo.Svmc = 0
        Me.txtDriverValidTo.TabIndex = 10
        Me.txtDriverValidTo.Type = DorleVo.DmsTextBox.DataType.Dateonly
        Me.txtDriverValidTo.Vmc = 1
        '
        'txtDriverValidFrom
        '
        Me.txtDriverValidFrom.Amc = 16
        Me.txtDriverValidFrom.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDriverValidFrom.Appearance.Options.UseFont = True
        Me.txtDriverValidFrom.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtDriverValidFrom.DmsDataControl = Nothing
        Me.txtDriverValidFrom.IsModified = False
        Me.txtDriverValidFrom.IsSage = False
        Me.txtDriverValidFrom.Location = New System.Drawing.Point(508, 18)
        Me.txtDriverValidFrom.MultiLine = False
        Me.txtDriverValidFrom.MultiLineSeperator = "ü"
        Me.txtDriverValidFrom.Name = "txtDriverValidFrom"
        Me.txtDriverValidFrom.Password = False
        Me.txtDriverValidFrom.RecordName = "Hire"
        Me.txtDriverValidFrom.SelectionStart = 0
        Me.txtDriverValidFrom.Size = New System.Drawing.Size(96, 24)
        Me.txtDriverValidFrom.Svmc = 0
        Me.txtDriverValidFrom.TabIndex = 9
        Me.txtDriverValidFrom.Type = DorleVo.DmsTextBox.DataType.Dateonly
        Me.txtDriverValidFrom.Vmc = 1
        '
        'txtDriverNo
        '
        Me.txtDriverNo.Amc = 15
        Me.txtDriverNo.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDriverNo.Appearance.Options.UseFont = True
        Me.txtDriverNo.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtDriverNo.DmsDataControl = Nothing
        Me.txtDriverNo.IsModified = False
        Me.txtDriverNo.IsSage = False
        Me.txtDriverNo.Location = New System.Drawing.Point(126, 19)
        Me.txtDriverNo.MultiLine = False
        Me.txtDriverNo.MultiLineSeperator = "ü"
        Me.txtDriverNo.Name = "txtDriverNo"
        Me.txtDriverNo.Password = False
        Me.txtDriverNo.RecordName = "Hire"
        Me.txtDriverNo.SelectionStart = 0
        Me.txtDriverNo.Size = New System.Drawing.Size(168, 24)
        Me.txtDriverNo.Svmc = 0
        Me.txtDriverNo.TabIndex = 8
        Me.txtDriverNo.Type = DorleVo.DmsTextBox.DataType.ForeignKey
        Me.txtDriverNo.Vmc = 1
        '
        'Label16
        '
        Me.Label16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label16.ImageAlign = Nothing
        Me.Label16.Location = New System.Drawing.Point(636, 54)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(59, 13)
        Me.Label16.TabIndex = 7
        Me.Label16.Text = "Held (Years)"
        Me.Label16.TextAlign = Nothing
        '
        'txtDriverAccidents
        '
        Me.txtDriverAccidents.Amc = 22
        Me.txtDriverAccidents.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.txtDriverAccidents.DmsDataControl = Nothing
        Me.txtDriverAccidents.enabled = True
        Me.txtDriverAccidents.FlatStyle = "Flat"
        Me.txtDriverAccidents.Location = New System.Drawing.Point(836, 55)
        Me.txtDriverAccidents.Name = "txtDriverAccidents"
        Me.txtDriverAccidents.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDriverAccidents.Properties.Appearance.Options.UseFont = True
        Me.txtDriverAccidents.Properties.Caption = "Accidents?"
        Me.txtDriverAccidents.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDriverAccidents.RecordName = "Hire"
        Me.txtDriverAccidents.Size = New System.Drawing.Size(96, 20)
        Me.txtDriverAccidents.Svmc = 0
        Me.txtDriverAccidents.TabIndex = 15
        Me.txtDriverAccidents.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.txtDriverAccidents.TextImageRelation = Nothing
        Me.txtDriverAccidents.UseVisualStyleBackColor = False
        Me.txtDriverAccidents.Visible = False
        Me.txtDriverAccidents.Vmc = 1
        '
        'txtDriverClean
        '
        Me.txtDriverClean.Amc = 20
        Me.txtDriverClean.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.txtDriverClean.DmsDataControl = Nothing
        Me.txtDriverClean.enabled = True
        Me.txtDriverClean.FlatStyle = "Flat"
        Me.txtDriverClean.Location = New System.Drawing.Point(434, 51)
        Me.txtDriverClean.Name = "txtDriverClean"
        Me.txtDriverClean.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDriverClean.Properties.Appearance.Options.UseFont = True
        Me.txtDriverClean.Properties.Caption = "Clean Licence?"
        Me.txtDriverClean.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDriverClean.RecordName = "Hire"
        Me.txtDriverClean.Size = New System.Drawing.Size(151, 20)
        Me.txtDriverClean.Svmc = 0
        Me.txtDriverClean.TabIndex = 13
        Me.txtDriverClean.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.txtDriverClean.TextImageRelation = Nothing
        Me.txtDriverClean.UseVisualStyleBackColor = False
        Me.txtDriverClean.Vmc = 1
        '
        'Label15
        '
        Me.Label15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label15.ImageAlign = Nothing
        Me.Label15.Location = New System.Drawing.Point(19, 46)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(34, 13)
        Me.Label15.TabIndex = 4
        Me.Label15.Text = "Groups"
        Me.Label15.TextAlign = Nothing
        '
        'Label14
        '
        Me.Label14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label14.ImageAlign = Nothing
        Me.Label14.Location = New System.Drawing.Point(836, 23)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(61, 13)
        Me.Label14.TabIndex = 3
        Me.Label14.Text = "Date of Birth"
        Me.Label14.TextAlign = Nothing
        '
        'Label13
        '
        Me.Label13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label13.ImageAlign = Nothing
        Me.Label13.Location = New System.Drawing.Point(636, 23)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(37, 13)
        Me.Label13.TabIndex = 2
        Me.Label13.Text = "Valid To"
        Me.Label13.TextAlign = Nothing
        '
        'Label12
        '
        Me.Label12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label12.ImageAlign = Nothing
        Me.Label12.Location = New System.Drawing.Point(436, 23)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(49, 13)
        Me.Label12.TabIndex = 1
        Me.Label12.Text = "Valid From"
        Me.Label12.TextAlign = Nothing
        '
        'Label11
        '
        Me.Label11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label11.ImageAlign = Nothing
        Me.Label11.Location = New System.Drawing.Point(19, 19)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(35, 13)
        Me.Label11.TabIndex = 0
        Me.Label11.Text = "Licence"
        Me.Label11.TextAlign = Nothing
        '
        'tabInsurance
        '
        Me.tabInsurance.Controls.Add(Me.pnlInsurance)
        Me.tabInsurance.Name = "tabInsurance"
        Me.tabInsurance.Size = New System.Drawing.Size(1330, 321)
        Me.tabInsurance.Text = "Insurance"
        '
        'pnlInsurance
        '
        Me.pnlInsurance.Controls.Add(Me.DmsTextBox18)
        Me.pnlInsurance.Controls.Add(Me.DmsTextBox17)
        Me.pnlInsurance.Controls.Add(Me.DmsTextBox16)
        Me.pnlInsurance.Controls.Add(Me.DmsTextBox15)
        Me.pnlInsurance.Controls.Add(Me.Label28)
        Me.pnlInsurance.Controls.Add(Me.Label27)
        Me.pnlInsurance.Controls.Add(Me.Label26)
        Me.pnlInsurance.Controls.Add(Me.Label25)
        Me.pnlInsurance.Controls.Add(Me.btnSearchInsurance)
        Me.pnlInsurance.Location = New System.Drawing.Point(9, 9)
        Me.pnlInsurance.Name = "pnlInsurance"
        Me.pnlInsurance.Size = New System.Drawing.Size(597, 151)
        Me.pnlInsurance.TabIndex = 1
        Me.pnlInsurance.Visible = False
        '
        'DmsTextBox18
        '
        Me.DmsTextBox18.Amc = 40
        Me.DmsTextBox18.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox18.Appearance.Options.UseFont = True
        Me.DmsTextBox18.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox18.DmsDataControl = Nothing
        Me.DmsTextBox18.IsModified = False
        Me.DmsTextBox18.IsSage = False
        Me.DmsTextBox18.Location = New System.Drawing.Point(120, 112)
        Me.DmsTextBox18.MultiLine = False
        Me.DmsTextBox18.MultiLineSeperator = "ü"
        Me.DmsTextBox18.Name = "DmsTextBox18"
        Me.DmsTextBox18.Password = False
        Me.DmsTextBox18.RecordName = "Hire"
        Me.DmsTextBox18.SelectionStart = 0
        Me.DmsTextBox18.Size = New System.Drawing.Size(96, 24)
        Me.DmsTextBox18.Svmc = 0
        Me.DmsTextBox18.TabIndex = 7
        Me.DmsTextBox18.Type = DorleVo.DmsTextBox.DataType.Dateonly
        Me.DmsTextBox18.Vmc = 0
        '
        'DmsTextBox17
        '
        Me.DmsTextBox17.Amc = 38
        Me.DmsTextBox17.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox17.Appearance.Options.UseFont = True
        Me.DmsTextBox17.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox17.DmsDataControl = Nothing
        Me.DmsTextBox17.IsModified = False
        Me.DmsTextBox17.IsSage = False
        Me.DmsTextBox17.Location = New System.Drawing.Point(120, 80)
        Me.DmsTextBox17.MultiLine = False
        Me.DmsTextBox17.MultiLineSeperator = "ü"
        Me.DmsTextBox17.Name = "DmsTextBox17"
        Me.DmsTextBox17.Password = False
        Me.DmsTextBox17.RecordName = "Hire"
        Me.DmsTextBox17.SelectionStart = 0
        Me.DmsTextBox17.Size = New System.Drawing.Size(312, 24)
        Me.DmsTextBox17.Svmc = 0
        Me.DmsTextBox17.TabIndex = 6
        Me.DmsTextBox17.Type = DorleVo.DmsTextBox.DataType.LongString
        Me.DmsTextBox17.Vmc = 0
        '
        'DmsTextBox16
        '
        Me.DmsTextBox16.Amc = 39
        Me.DmsTextBox16.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox16.Appearance.Options.UseFont = True
        Me.DmsTextBox16.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox16.DmsDataControl = Nothing
        Me.DmsTextBox16.IsModified = False
        Me.DmsTextBox16.IsSage = False
        Me.DmsTextBox16.Location = New System.Drawing.Point(120, 48)
        Me.DmsTextBox16.MultiLine = False
        Me.DmsTextBox16.MultiLineSeperator = "ü"
        Me.DmsTextBox16.Name = "DmsTextBox16"
        Me.DmsTextBox16.Password = False
        Me.DmsTextBox16.RecordName = "Hire"
        Me.DmsTextBox16.SelectionStart = 0
        Me.DmsTextBox16.Size = New System.Drawing.Size(312, 24)
        Me.DmsTextBox16.Svmc = 0
        Me.DmsTextBox16.TabIndex = 5
        Me.DmsTextBox16.Type = DorleVo.DmsTextBox.DataType.LongString
        Me.DmsTextBox16.Vmc = 0
        '
        'DmsTextBox15
        '
        Me.DmsTextBox15.Amc = 37
        Me.DmsTextBox15.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox15.Appearance.Options.UseFont = True
        Me.DmsTextBox15.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox15.DmsDataControl = Nothing
        Me.DmsTextBox15.IsModified = False
        Me.DmsTextBox15.IsSage = False
        Me.DmsTextBox15.Location = New System.Drawing.Point(120, 16)
        Me.DmsTextBox15.MultiLine = False
        Me.DmsTextBox15.MultiLineSeperator = "ü"
        Me.DmsTextBox15.Name = "DmsTextBox15"
        Me.DmsTextBox15.Password = False
        Me.DmsTextBox15.RecordName = "Hire"
        Me.DmsTextBox15.SelectionStart = 0
        Me.DmsTextBox15.Size = New System.Drawing.Size(312, 24)
        Me.DmsTextBox15.Svmc = 0
        Me.DmsTextBox15.TabIndex = 4
        Me.DmsTextBox15.Type = DorleVo.DmsTextBox.DataType.LongString
        Me.DmsTextBox15.Vmc = 0
        '
        'Label28
        '
        Me.Label28.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label28.ImageAlign = Nothing
        Me.Label28.Location = New System.Drawing.Point(16, 112)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(30, 13)
        Me.Label28.TabIndex = 3
        Me.Label28.Text = "Expiry"
        Me.Label28.TextAlign = Nothing
        '
        'Label27
        '
        Me.Label27.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label27.ImageAlign = Nothing
        Me.Label27.Location = New System.Drawing.Point(16, 80)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(43, 13)
        Me.Label27.TabIndex = 2
        Me.Label27.Text = "Policy No"
        Me.Label27.TextAlign = Nothing
        '
        'Label26
        '
        Me.Label26.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label26.ImageAlign = Nothing
        Me.Label26.Location = New System.Drawing.Point(16, 48)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(21, 13)
        Me.Label26.TabIndex = 1
        Me.Label26.Text = "Ref:"
        Me.Label26.TextAlign = Nothing
        '
        'Label25
        '
        Me.Label25.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label25.ImageAlign = Nothing
        Me.Label25.Location = New System.Drawing.Point(16, 16)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(64, 13)
        Me.Label25.TabIndex = 0
        Me.Label25.Text = "Insurance Co"
        Me.Label25.TextAlign = Nothing
        '
        'btnSearchInsurance
        '
        Me.btnSearchInsurance.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSearchInsurance.Appearance.Options.UseFont = True
        Me.btnSearchInsurance.DefaultButton = False
        Me.btnSearchInsurance.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSearchInsurance.Location = New System.Drawing.Point(496, 16)
        Me.btnSearchInsurance.Name = "btnSearchInsurance"
        Me.btnSearchInsurance.Size = New System.Drawing.Size(75, 23)
        Me.btnSearchInsurance.TabIndex = 2
        Me.btnSearchInsurance.Text = "Search"
        Me.btnSearchInsurance.UseVisualStyleBackColor = False
        '
        'tabPayments
        '
        Me.tabPayments.Controls.Add(Me.DmsTextBox10)
        Me.tabPayments.Controls.Add(Me.Label57)
        Me.tabPayments.Controls.Add(Me.DmsTextBox34)
        Me.tabPayments.Controls.Add(Me.Label53)
        Me.tabPayments.Controls.Add(Me.GroupBox3)
        Me.tabPayments.Controls.Add(Me.DmsTextBox26)
        Me.tabPayments.Controls.Add(Me.Label39)
        Me.tabPayments.Controls.Add(Me.DmsTextBox25)
        Me.tabPayments.Controls.Add(Me.Label38)
        Me.tabPayments.Controls.Add(Me.DmsTextBox24)
        Me.tabPayments.Controls.Add(Me.Label37)
        Me.tabPayments.Controls.Add(Me.btnPayment)
        Me.tabPayments.Controls.Add(Me.tblPayments)
        Me.tabPayments.Name = "tabPayments"
        Me.tabPayments.Size = New System.Drawing.Size(1330, 321)
        Me.tabPayments.Text = "Payments"
        '
        'DmsTextBox10
        '
        Me.DmsTextBox10.Amc = 76
        Me.DmsTextBox10.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox10.Appearance.Options.UseFont = True
        Me.DmsTextBox10.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox10.DmsDataControl = Nothing
        Me.DmsTextBox10.Enabled = False
        Me.DmsTextBox10.IsModified = False
        Me.DmsTextBox10.IsSage = False
        Me.DmsTextBox10.Location = New System.Drawing.Point(810, 224)
        Me.DmsTextBox10.MultiLine = False
        Me.DmsTextBox10.MultiLineSeperator = "ü"
        Me.DmsTextBox10.Name = "DmsTextBox10"
        Me.DmsTextBox10.Password = False
        Me.DmsTextBox10.RecordName = "Hire"
        Me.DmsTextBox10.SelectionStart = 0
        Me.DmsTextBox10.Size = New System.Drawing.Size(72, 24)
        Me.DmsTextBox10.Svmc = 0
        Me.DmsTextBox10.TabIndex = 22
        Me.DmsTextBox10.Type = DorleVo.DmsTextBox.DataType.Dateonly
        Me.DmsTextBox10.Vmc = 0
        '
        'Label57
        '
        Me.Label57.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label57.ImageAlign = Nothing
        Me.Label57.Location = New System.Drawing.Point(727, 227)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(56, 13)
        Me.Label57.TabIndex = 21
        Me.Label57.Text = "Invoiced To"
        Me.Label57.TextAlign = Nothing
        '
        'DmsTextBox34
        '
        Me.DmsTextBox34.Amc = 52
        Me.DmsTextBox34.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox34.Appearance.Options.UseFont = True
        Me.DmsTextBox34.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox34.DmsDataControl = Nothing
        Me.DmsTextBox34.Enabled = False
        Me.DmsTextBox34.IsModified = False
        Me.DmsTextBox34.IsSage = False
        Me.DmsTextBox34.Location = New System.Drawing.Point(616, 52)
        Me.DmsTextBox34.MultiLine = False
        Me.DmsTextBox34.MultiLineSeperator = "ü"
        Me.DmsTextBox34.Name = "DmsTextBox34"
        Me.DmsTextBox34.Password = False
        Me.DmsTextBox34.RecordName = "Hire"
        Me.DmsTextBox34.SelectionStart = 0
        Me.DmsTextBox34.Size = New System.Drawing.Size(72, 24)
        Me.DmsTextBox34.Svmc = 0
        Me.DmsTextBox34.TabIndex = 20
        Me.DmsTextBox34.Type = DorleVo.DmsTextBox.DataType.IntegerNumber
        Me.DmsTextBox34.Vmc = 1
        '
        'Label53
        '
        Me.Label53.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label53.ImageAlign = Nothing
        Me.Label53.Location = New System.Drawing.Point(496, 52)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(36, 13)
        Me.Label53.TabIndex = 19
        Me.Label53.Text = "Deposit"
        Me.Label53.TextAlign = Nothing
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.tblInvoices)
        Me.GroupBox3.Location = New System.Drawing.Point(727, 16)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(256, 200)
        Me.GroupBox3.TabIndex = 8
        Me.GroupBox3.Text = "Invoices"
        '
        'tblInvoices
        '
        Me.tblInvoices.AllowManualSort = False
        Me.tblInvoices.AllowMultiSelect = False
        Me.tblInvoices.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tblInvoices.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblInvoices.Appearance.Options.UseFont = True
        Me.tblInvoices.Backcolor = System.Drawing.Color.Empty
        Me.tblInvoices.Checked = False
        Me.tblInvoices.Cols = 0
        Me.tblInvoices.ColumnAutoSize = True
        Me.tblInvoices.DmsDataControl = Nothing
        Me.tblInvoices.Location = New System.Drawing.Point(8, 16)
        Me.tblInvoices.Name = "tblInvoices"
        Me.tblInvoices.NoRefresh = False
        Me.tblInvoices.Size = New System.Drawing.Size(240, 176)
        Me.tblInvoices.TabIndex = 0
        Me.tblInvoices.TableStyle = DorleVo.DmsTable.Style.DefaultSingleSelect
        '
        'DmsTextBox26
        '
        Me.DmsTextBox26.Amc = 62
        Me.DmsTextBox26.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox26.Appearance.Options.UseFont = True
        Me.DmsTextBox26.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox26.DmsDataControl = Nothing
        Me.DmsTextBox26.Enabled = False
        Me.DmsTextBox26.IsModified = False
        Me.DmsTextBox26.IsSage = False
        Me.DmsTextBox26.Location = New System.Drawing.Point(616, 109)
        Me.DmsTextBox26.MultiLine = False
        Me.DmsTextBox26.MultiLineSeperator = "ü"
        Me.DmsTextBox26.Name = "DmsTextBox26"
        Me.DmsTextBox26.Password = False
        Me.DmsTextBox26.RecordName = "Hire"
        Me.DmsTextBox26.SelectionStart = 0
        Me.DmsTextBox26.Size = New System.Drawing.Size(72, 24)
        Me.DmsTextBox26.Svmc = 0
        Me.DmsTextBox26.TabIndex = 7
        Me.DmsTextBox26.Type = DorleVo.DmsTextBox.DataType.IntegerNumber
        Me.DmsTextBox26.Vmc = 0
        '
        'Label39
        '
        Me.Label39.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label39.ImageAlign = Nothing
        Me.Label39.Location = New System.Drawing.Point(496, 109)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(59, 13)
        Me.Label39.TabIndex = 6
        Me.Label39.Text = "Outstanding"
        Me.Label39.TextAlign = Nothing
        '
        'DmsTextBox25
        '
        Me.DmsTextBox25.Amc = 48
        Me.DmsTextBox25.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox25.Appearance.Options.UseFont = True
        Me.DmsTextBox25.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox25.DmsDataControl = Nothing
        Me.DmsTextBox25.Enabled = False
        Me.DmsTextBox25.IsModified = False
        Me.DmsTextBox25.IsSage = False
        Me.DmsTextBox25.Location = New System.Drawing.Point(616, 24)
        Me.DmsTextBox25.MultiLine = False
        Me.DmsTextBox25.MultiLineSeperator = "ü"
        Me.DmsTextBox25.Name = "DmsTextBox25"
        Me.DmsTextBox25.Password = False
        Me.DmsTextBox25.RecordName = "Hire"
        Me.DmsTextBox25.SelectionStart = 0
        Me.DmsTextBox25.Size = New System.Drawing.Size(72, 24)
        Me.DmsTextBox25.Svmc = 0
        Me.DmsTextBox25.TabIndex = 5
        Me.DmsTextBox25.Type = DorleVo.DmsTextBox.DataType.IntegerNumber
        Me.DmsTextBox25.Vmc = 0
        '
        'Label38
        '
        Me.Label38.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label38.ImageAlign = Nothing
        Me.Label38.Location = New System.Drawing.Point(496, 24)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(57, 13)
        Me.Label38.TabIndex = 4
        Me.Label38.Text = "Hire Charge"
        Me.Label38.TextAlign = Nothing
        '
        'DmsTextBox24
        '
        Me.DmsTextBox24.Amc = 1
        Me.DmsTextBox24.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox24.Appearance.Options.UseFont = True
        Me.DmsTextBox24.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox24.DmsDataControl = Nothing
        Me.DmsTextBox24.Enabled = False
        Me.DmsTextBox24.IsModified = False
        Me.DmsTextBox24.IsSage = False
        Me.DmsTextBox24.Location = New System.Drawing.Point(616, 80)
        Me.DmsTextBox24.MultiLine = False
        Me.DmsTextBox24.MultiLineSeperator = "ü"
        Me.DmsTextBox24.Name = "DmsTextBox24"
        Me.DmsTextBox24.Password = False
        Me.DmsTextBox24.RecordName = "Payments"
        Me.DmsTextBox24.SelectionStart = 0
        Me.DmsTextBox24.Size = New System.Drawing.Size(72, 24)
        Me.DmsTextBox24.Svmc = 0
        Me.DmsTextBox24.TabIndex = 3
        Me.DmsTextBox24.Type = DorleVo.DmsTextBox.DataType.IntegerNumber
        Me.DmsTextBox24.Vmc = 0
        '
        'Label37
        '
        Me.Label37.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label37.ImageAlign = Nothing
        Me.Label37.Location = New System.Drawing.Point(496, 80)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(74, 13)
        Me.Label37.TabIndex = 2
        Me.Label37.Text = "Total Payments"
        Me.Label37.TextAlign = Nothing
        '
        'btnPayment
        '
        Me.btnPayment.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPayment.Appearance.Options.UseFont = True
        Me.btnPayment.DefaultButton = False
        Me.btnPayment.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPayment.Location = New System.Drawing.Point(483, 201)
        Me.btnPayment.Name = "btnPayment"
        Me.btnPayment.Size = New System.Drawing.Size(75, 23)
        Me.btnPayment.TabIndex = 1
        Me.btnPayment.Text = "Add Payment"
        Me.btnPayment.UseVisualStyleBackColor = False
        '
        'tblPayments
        '
        Me.tblPayments.AllowManualSort = False
        Me.tblPayments.AllowMultiSelect = False
        Me.tblPayments.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblPayments.Appearance.Options.UseFont = True
        Me.tblPayments.Backcolor = System.Drawing.Color.Empty
        Me.tblPayments.Checked = False
        Me.tblPayments.Cols = 0
        Me.tblPayments.ColumnAutoSize = True
        Me.tblPayments.DmsDataControl = Nothing
        Me.tblPayments.Location = New System.Drawing.Point(9, 9)
        Me.tblPayments.Name = "tblPayments"
        Me.tblPayments.NoRefresh = False
        Me.tblPayments.Size = New System.Drawing.Size(464, 216)
        Me.tblPayments.TabIndex = 0
        Me.tblPayments.TableStyle = DorleVo.DmsTable.Style.DefaultSingleSelect
        '
        'tabNotes
        '
        Me.tabNotes.Controls.Add(Me.DmsTextBox23)
        Me.tabNotes.Name = "tabNotes"
        Me.tabNotes.Size = New System.Drawing.Size(1330, 321)
        Me.tabNotes.Text = "Notes"
        '
        'DmsTextBox23
        '
        Me.DmsTextBox23.Amc = 71
        Me.DmsTextBox23.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DmsTextBox23.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox23.Appearance.Options.UseFont = True
        Me.DmsTextBox23.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox23.DmsDataControl = Nothing
        Me.DmsTextBox23.IsModified = False
        Me.DmsTextBox23.IsSage = False
        Me.DmsTextBox23.Location = New System.Drawing.Point(9, 9)
        Me.DmsTextBox23.MultiLine = True
        Me.DmsTextBox23.MultiLineSeperator = "ü"
        Me.DmsTextBox23.Name = "DmsTextBox23"
        Me.DmsTextBox23.Password = False
        Me.DmsTextBox23.RecordName = "Hire"
        Me.DmsTextBox23.SelectionStart = 0
        Me.DmsTextBox23.Size = New System.Drawing.Size(1307, 298)
        Me.DmsTextBox23.Svmc = 0
        Me.DmsTextBox23.TabIndex = 0
        Me.DmsTextBox23.Type = DorleVo.DmsTextBox.DataType.LongString
        Me.DmsTextBox23.Vmc = 0
        '
        'tabHistory
        '
        Me.tabHistory.Controls.Add(Me.rptHistory)
        Me.tabHistory.Controls.Add(Me.btnHistoryPrint)
        Me.tabHistory.Name = "tabHistory"
        Me.tabHistory.Size = New System.Drawing.Size(1330, 321)
        Me.tabHistory.Text = "History"
        '
        'rptHistory
        '
        Me.rptHistory.AllowColumnMove = False
        Me.rptHistory.AllowSort = True
        Me.rptHistory.AllowUpdate = False
        Me.rptHistory.AllowUpdateOnBlur = False
        Me.rptHistory.AlternatingRows = False
        Me.rptHistory.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rptHistory.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rptHistory.Appearance.Options.UseFont = True
        Me.rptHistory.AutoFilter = True
        Me.rptHistory.CaptionHeight = 0
        Me.rptHistory.CollapseColor = System.Drawing.Color.Empty
        Me.rptHistory.ComboBoxSource = Nothing
        Me.rptHistory.Cursor = System.Windows.Forms.Cursors.Default
        Me.rptHistory.DataMember = ""
        Me.rptHistory.DataSource = Nothing
        Me.rptHistory.DataView = Nothing
        DmsData1.NoEvents = False
        DmsData1.OperatingSilent = False
        DmsData1.SessionId = ""
        Me.rptHistory.DmsDataControl = DmsData1
        Me.rptHistory.ExpandColor = System.Drawing.Color.Empty
        Me.rptHistory.ExportInProgress = False
        Me.rptHistory.FetchRowStyles = False
        Me.rptHistory.FilterBar = False
        Me.rptHistory.GroupBar = False
        Me.rptHistory.GroupByCaption = Nothing
        Me.rptHistory.GroupSummary = DorleVo.DmsReport.GroupFooterMode.list
        Me.rptHistory.Heading = Nothing
        Me.rptHistory.Location = New System.Drawing.Point(9, 9)
        Me.rptHistory.MainViewStyle = DorleVo.DmsReport.ViewStyles.DetailViews
        Me.rptHistory.MarqueeStyle = Nothing
        Me.rptHistory.MultiSelect = False
        Me.rptHistory.Name = "rptHistory"
        Me.rptHistory.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.rptHistory.ScrollTrack = False
        Me.rptHistory.ShowSelectedCell = True
        Me.rptHistory.Size = New System.Drawing.Size(1307, 260)
        Me.rptHistory.SourceDataView = Nothing
        Me.rptHistory.TabIndex = 2
        Me.rptHistory.ToolTipController = Nothing
        Me.rptHistory.WrapCellPointer = False
        '
        'btnHistoryPrint
        '
        Me.btnHistoryPrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnHistoryPrint.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnHistoryPrint.Appearance.Options.UseFont = True
        Me.btnHistoryPrint.DefaultButton = True
        Me.btnHistoryPrint.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnHistoryPrint.Location = New System.Drawing.Point(1266, 284)
        Me.btnHistoryPrint.Name = "btnHistoryPrint"
        Me.btnHistoryPrint.Size = New System.Drawing.Size(48, 23)
        Me.btnHistoryPrint.TabIndex = 1
        Me.btnHistoryPrint.Text = "Print"
        Me.btnHistoryPrint.UseVisualStyleBackColor = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.btnCash)
        Me.GroupBox1.Controls.Add(Me.lblAccountMessage)
        Me.GroupBox1.Controls.Add(Me.DmsAccountList1)
        Me.GroupBox1.Controls.Add(Me.Label55)
        Me.GroupBox1.Controls.Add(Me.DmsCheckBox1)
        Me.GroupBox1.Controls.Add(Me.btnViewAvailability)
        Me.GroupBox1.Controls.Add(Me.DmsTextBox35)
        Me.GroupBox1.Controls.Add(Me.Label54)
        Me.GroupBox1.Controls.Add(Me.DmsTextBox2)
        Me.GroupBox1.Controls.Add(Me.Label48)
        Me.GroupBox1.Controls.Add(Me.DmsBranchList1)
        Me.GroupBox1.Controls.Add(Me.Label47)
        Me.GroupBox1.Controls.Add(Me.txtFuelIn)
        Me.GroupBox1.Controls.Add(Me.txtFuelOut)
        Me.GroupBox1.Controls.Add(Me.Label35)
        Me.GroupBox1.Controls.Add(Me.Label36)
        Me.GroupBox1.Controls.Add(Me.txtMilesIn)
        Me.GroupBox1.Controls.Add(Me.Label34)
        Me.GroupBox1.Controls.Add(Me.txtMilesOut)
        Me.GroupBox1.Controls.Add(Me.Label33)
        Me.GroupBox1.Controls.Add(Me.btnCustomerSearch)
        Me.GroupBox1.Controls.Add(Me.DmsTextBox8)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.DmsTextBox7)
        Me.GroupBox1.Controls.Add(Me.btnSearchVehicle)
        Me.GroupBox1.Controls.Add(Me.txtRegNo)
        Me.GroupBox1.Controls.Add(Me.txtVehicleGroup)
        Me.GroupBox1.Controls.Add(Me.txtPlanCode)
        Me.GroupBox1.Controls.Add(Me.txtTimeTo)
        Me.GroupBox1.Controls.Add(Me.txtTimeFrom)
        Me.GroupBox1.Controls.Add(Me.txtDateTo)
        Me.GroupBox1.Controls.Add(Me.txtDateFrom)
        Me.GroupBox1.Controls.Add(Me.DmsTextBox1)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.DmsCheckBox2)
        Me.GroupBox1.Location = New System.Drawing.Point(9, 127)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(1332, 235)
        Me.GroupBox1.TabIndex = 5
        Me.GroupBox1.Text = "Agreement Details"
        '
        'btnCash
        '
        Me.btnCash.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCash.Appearance.Options.UseFont = True
        Me.btnCash.DefaultButton = False
        Me.btnCash.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCash.Location = New System.Drawing.Point(448, 146)
        Me.btnCash.Name = "btnCash"
        Me.btnCash.Size = New System.Drawing.Size(75, 23)
        Me.btnCash.TabIndex = 42
        Me.btnCash.Text = "Cash"
        Me.btnCash.UseVisualStyleBackColor = False
        '
        'lblAccountMessage
        '
        Me.lblAccountMessage.Appearance.ForeColor = System.Drawing.Color.Red
        Me.lblAccountMessage.Appearance.Options.UseForeColor = True
        Me.lblAccountMessage.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblAccountMessage.ImageAlign = Nothing
        Me.lblAccountMessage.Location = New System.Drawing.Point(120, 189)
        Me.lblAccountMessage.Name = "lblAccountMessage"
        Me.lblAccountMessage.Size = New System.Drawing.Size(0, 13)
        Me.lblAccountMessage.TabIndex = 41
        Me.lblAccountMessage.TextAlign = Nothing
        '
        'DmsAccountList1
        '
        Me.DmsAccountList1.AllCompanies = False
        Me.DmsAccountList1.Amc = 13
        Me.DmsAccountList1.DmsDataControl = Nothing
        Me.DmsAccountList1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsAccountList1.Location = New System.Drawing.Point(120, 146)
        Me.DmsAccountList1.MinimumSize = New System.Drawing.Size(228, 0)
        Me.DmsAccountList1.Name = "DmsAccountList1"
        Me.DmsAccountList1.RecordName = "Hire"
        Me.DmsAccountList1.Size = New System.Drawing.Size(312, 24)
        Me.DmsAccountList1.Svmc = 0
        Me.DmsAccountList1.TabIndex = 40
        Me.DmsAccountList1.Type = DorleVo.DmsAccountList.AccountType.Customer
        Me.DmsAccountList1.Vmc = 0
        '
        'Label55
        '
        Me.Label55.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label55.ImageAlign = Nothing
        Me.Label55.Location = New System.Drawing.Point(16, 148)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(58, 13)
        Me.Label55.TabIndex = 39
        Me.Label55.Text = "Account No "
        Me.Label55.TextAlign = Nothing
        '
        'DmsCheckBox1
        '
        Me.DmsCheckBox1.Amc = 73
        Me.DmsCheckBox1.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox1.DmsDataControl = Nothing
        Me.DmsCheckBox1.enabled = True
        Me.DmsCheckBox1.FlatStyle = "Flat"
        Me.DmsCheckBox1.Location = New System.Drawing.Point(278, 208)
        Me.DmsCheckBox1.Name = "DmsCheckBox1"
        Me.DmsCheckBox1.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox1.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox1.Properties.Caption = "Flexi Rental ?"
        Me.DmsCheckBox1.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox1.RecordName = "Hire"
        Me.DmsCheckBox1.Size = New System.Drawing.Size(96, 20)
        Me.DmsCheckBox1.Svmc = 0
        Me.DmsCheckBox1.TabIndex = 38
        Me.DmsCheckBox1.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DmsCheckBox1.TextImageRelation = Nothing
        Me.DmsCheckBox1.UseVisualStyleBackColor = False
        Me.DmsCheckBox1.Vmc = 0
        '
        'btnViewAvailability
        '
        Me.btnViewAvailability.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnViewAvailability.Appearance.Options.UseFont = True
        Me.btnViewAvailability.DefaultButton = False
        Me.btnViewAvailability.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnViewAvailability.Location = New System.Drawing.Point(280, 59)
        Me.btnViewAvailability.Name = "btnViewAvailability"
        Me.btnViewAvailability.Size = New System.Drawing.Size(56, 24)
        Me.btnViewAvailability.TabIndex = 37
        Me.btnViewAvailability.Text = "Diary"
        Me.btnViewAvailability.UseVisualStyleBackColor = False
        '
        'DmsTextBox35
        '
        Me.DmsTextBox35.Amc = 72
        Me.DmsTextBox35.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox35.Appearance.Options.UseFont = True
        Me.DmsTextBox35.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox35.DmsDataControl = Nothing
        Me.DmsTextBox35.IsModified = False
        Me.DmsTextBox35.IsSage = False
        Me.DmsTextBox35.Location = New System.Drawing.Point(360, 180)
        Me.DmsTextBox35.MultiLine = False
        Me.DmsTextBox35.MultiLineSeperator = "ü"
        Me.DmsTextBox35.Name = "DmsTextBox35"
        Me.DmsTextBox35.Password = False
        Me.DmsTextBox35.RecordName = "Hire"
        Me.DmsTextBox35.SelectionStart = 0
        Me.DmsTextBox35.Size = New System.Drawing.Size(152, 24)
        Me.DmsTextBox35.Svmc = 0
        Me.DmsTextBox35.TabIndex = 36
        Me.DmsTextBox35.Type = DorleVo.DmsTextBox.DataType.LongString
        Me.DmsTextBox35.Vmc = 0
        '
        'Label54
        '
        Me.Label54.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label54.ImageAlign = Nothing
        Me.Label54.Location = New System.Drawing.Point(280, 180)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(44, 13)
        Me.Label54.TabIndex = 35
        Me.Label54.Text = "Order No"
        Me.Label54.TextAlign = Nothing
        '
        'DmsTextBox2
        '
        Me.DmsTextBox2.Amc = 67
        Me.DmsTextBox2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox2.Appearance.Options.UseFont = True
        Me.DmsTextBox2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox2.DmsDataControl = Nothing
        Me.DmsTextBox2.IsModified = False
        Me.DmsTextBox2.IsSage = False
        Me.DmsTextBox2.Location = New System.Drawing.Point(703, 203)
        Me.DmsTextBox2.MultiLine = False
        Me.DmsTextBox2.MultiLineSeperator = "ü"
        Me.DmsTextBox2.Name = "DmsTextBox2"
        Me.DmsTextBox2.Password = False
        Me.DmsTextBox2.RecordName = "Hire"
        Me.DmsTextBox2.SelectionStart = 0
        Me.DmsTextBox2.Size = New System.Drawing.Size(272, 24)
        Me.DmsTextBox2.Svmc = 0
        Me.DmsTextBox2.TabIndex = 34
        Me.DmsTextBox2.Type = DorleVo.DmsTextBox.DataType.LongString
        Me.DmsTextBox2.Vmc = 0
        '
        'Label48
        '
        Me.Label48.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label48.ImageAlign = Nothing
        Me.Label48.Location = New System.Drawing.Point(623, 203)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(57, 13)
        Me.Label48.TabIndex = 33
        Me.Label48.Text = "Instructions"
        Me.Label48.TextAlign = Nothing
        '
        'DmsBranchList1
        '
        Me.DmsBranchList1.Amc = 61
        Me.DmsBranchList1.DmsDataControl = Nothing
        Me.DmsBranchList1.Location = New System.Drawing.Point(120, 179)
        Me.DmsBranchList1.Name = "DmsBranchList1"
        Me.DmsBranchList1.RecordName = "Hire"
        Me.DmsBranchList1.Size = New System.Drawing.Size(136, 24)
        Me.DmsBranchList1.SungleBranch = True
        Me.DmsBranchList1.TabIndex = 32
        '
        'Label47
        '
        Me.Label47.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label47.ImageAlign = Nothing
        Me.Label47.Location = New System.Drawing.Point(16, 179)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(69, 13)
        Me.Label47.TabIndex = 31
        Me.Label47.Text = "Return Branch"
        Me.Label47.TextAlign = Nothing
        '
        'txtFuelIn
        '
        Me.txtFuelIn.AllowCreate = False
        Me.txtFuelIn.Amc = 60
        Me.txtFuelIn.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFuelIn.Appearance.Options.UseFont = True
        Me.txtFuelIn.DefaultValue = ""
        Me.txtFuelIn.Description = New String() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10"}
        Me.txtFuelIn.DmsDataControl = Nothing
        Me.txtFuelIn.DmsRecordName = "Hire"
        Me.txtFuelIn.IsCompany = False
        Me.txtFuelIn.Location = New System.Drawing.Point(895, 171)
        Me.txtFuelIn.LookupAmc = "0"
        Me.txtFuelIn.LookupFileName = "PROFILE.TABLES"
        Me.txtFuelIn.LookupItemName = Nothing
        Me.txtFuelIn.Name = "txtFuelIn"
        Me.txtFuelIn.Size = New System.Drawing.Size(80, 24)
        Me.txtFuelIn.Svmc = 0
        Me.txtFuelIn.TabIndex = 30
        Me.txtFuelIn.Value = New String() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10"}
        Me.txtFuelIn.Vmc = 0
        '
        'txtFuelOut
        '
        Me.txtFuelOut.AllowCreate = False
        Me.txtFuelOut.Amc = 59
        Me.txtFuelOut.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFuelOut.Appearance.Options.UseFont = True
        Me.txtFuelOut.DefaultValue = ""
        Me.txtFuelOut.Description = New String() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10"}
        Me.txtFuelOut.DmsDataControl = Nothing
        Me.txtFuelOut.DmsRecordName = "Hire"
        Me.txtFuelOut.IsCompany = False
        Me.txtFuelOut.Location = New System.Drawing.Point(703, 171)
        Me.txtFuelOut.LookupAmc = "0"
        Me.txtFuelOut.LookupFileName = "PROFILE.TABLES"
        Me.txtFuelOut.LookupItemName = Nothing
        Me.txtFuelOut.Name = "txtFuelOut"
        Me.txtFuelOut.Size = New System.Drawing.Size(80, 24)
        Me.txtFuelOut.Svmc = 0
        Me.txtFuelOut.TabIndex = 29
        Me.txtFuelOut.Value = New String() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10"}
        Me.txtFuelOut.Vmc = 0
        '
        'Label35
        '
        Me.Label35.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label35.ImageAlign = Nothing
        Me.Label35.Location = New System.Drawing.Point(815, 171)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(33, 13)
        Me.Label35.TabIndex = 28
        Me.Label35.Text = "Fuel In"
        Me.Label35.TextAlign = Nothing
        '
        'Label36
        '
        Me.Label36.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label36.ImageAlign = Nothing
        Me.Label36.Location = New System.Drawing.Point(623, 171)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(41, 13)
        Me.Label36.TabIndex = 26
        Me.Label36.Text = "Fuel Out"
        Me.Label36.TextAlign = Nothing
        '
        'txtMilesIn
        '
        Me.txtMilesIn.Amc = 58
        Me.txtMilesIn.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMilesIn.Appearance.Options.UseFont = True
        Me.txtMilesIn.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtMilesIn.DmsDataControl = Nothing
        Me.txtMilesIn.Enabled = False
        Me.txtMilesIn.IsModified = False
        Me.txtMilesIn.IsSage = False
        Me.txtMilesIn.Location = New System.Drawing.Point(895, 142)
        Me.txtMilesIn.MultiLine = False
        Me.txtMilesIn.MultiLineSeperator = "ü"
        Me.txtMilesIn.Name = "txtMilesIn"
        Me.txtMilesIn.Password = False
        Me.txtMilesIn.RecordName = "Hire"
        Me.txtMilesIn.SelectionStart = 0
        Me.txtMilesIn.Size = New System.Drawing.Size(80, 24)
        Me.txtMilesIn.Svmc = 0
        Me.txtMilesIn.TabIndex = 25
        Me.txtMilesIn.Type = DorleVo.DmsTextBox.DataType.LongInteger
        Me.txtMilesIn.Vmc = 0
        '
        'Label34
        '
        Me.Label34.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label34.ImageAlign = Nothing
        Me.Label34.Location = New System.Drawing.Point(815, 142)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(49, 13)
        Me.Label34.TabIndex = 24
        Me.Label34.Text = "Mileage In"
        Me.Label34.TextAlign = Nothing
        '
        'txtMilesOut
        '
        Me.txtMilesOut.Amc = 57
        Me.txtMilesOut.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMilesOut.Appearance.Options.UseFont = True
        Me.txtMilesOut.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtMilesOut.DmsDataControl = Nothing
        Me.txtMilesOut.IsModified = False
        Me.txtMilesOut.IsSage = False
        Me.txtMilesOut.Location = New System.Drawing.Point(703, 142)
        Me.txtMilesOut.MultiLine = False
        Me.txtMilesOut.MultiLineSeperator = "ü"
        Me.txtMilesOut.Name = "txtMilesOut"
        Me.txtMilesOut.Password = False
        Me.txtMilesOut.RecordName = "Hire"
        Me.txtMilesOut.SelectionStart = 0
        Me.txtMilesOut.Size = New System.Drawing.Size(80, 24)
        Me.txtMilesOut.Svmc = 0
        Me.txtMilesOut.TabIndex = 23
        Me.txtMilesOut.Type = DorleVo.DmsTextBox.DataType.LongInteger
        Me.txtMilesOut.Vmc = 0
        '
        'Label33
        '
        Me.Label33.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label33.ImageAlign = Nothing
        Me.Label33.Location = New System.Drawing.Point(623, 142)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(57, 13)
        Me.Label33.TabIndex = 22
        Me.Label33.Text = "Mileage Out"
        Me.Label33.TextAlign = Nothing
        '
        'btnCustomerSearch
        '
        Me.btnCustomerSearch.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCustomerSearch.Appearance.Options.UseFont = True
        Me.btnCustomerSearch.DefaultButton = False
        Me.btnCustomerSearch.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCustomerSearch.Location = New System.Drawing.Point(357, 118)
        Me.btnCustomerSearch.Name = "btnCustomerSearch"
        Me.btnCustomerSearch.Size = New System.Drawing.Size(74, 24)
        Me.btnCustomerSearch.TabIndex = 21
        Me.btnCustomerSearch.Text = "Search"
        Me.btnCustomerSearch.UseVisualStyleBackColor = False
        '
        'DmsTextBox8
        '
        Me.DmsTextBox8.Amc = 12
        Me.DmsTextBox8.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox8.Appearance.Options.UseFont = True
        Me.DmsTextBox8.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox8.DmsDataControl = Nothing
        Me.DmsTextBox8.Enabled = False
        Me.DmsTextBox8.IsModified = False
        Me.DmsTextBox8.IsSage = False
        Me.DmsTextBox8.Location = New System.Drawing.Point(120, 120)
        Me.DmsTextBox8.MultiLine = False
        Me.DmsTextBox8.MultiLineSeperator = "ü"
        Me.DmsTextBox8.Name = "DmsTextBox8"
        Me.DmsTextBox8.Password = False
        Me.DmsTextBox8.RecordName = "Hire"
        Me.DmsTextBox8.SelectionStart = 0
        Me.DmsTextBox8.Size = New System.Drawing.Size(231, 24)
        Me.DmsTextBox8.Svmc = 0
        Me.DmsTextBox8.TabIndex = 20
        Me.DmsTextBox8.Type = DorleVo.DmsTextBox.DataType.LongString
        Me.DmsTextBox8.Vmc = 0
        '
        'Label10
        '
        Me.Label10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label10.ImageAlign = Nothing
        Me.Label10.Location = New System.Drawing.Point(623, 114)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(57, 13)
        Me.Label10.TabIndex = 19
        Me.Label10.Text = "Make/Model"
        Me.Label10.TextAlign = Nothing
        '
        'DmsTextBox7
        '
        Me.DmsTextBox7.Amc = 10
        Me.DmsTextBox7.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox7.Appearance.Options.UseFont = True
        Me.DmsTextBox7.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox7.DmsDataControl = Nothing
        Me.DmsTextBox7.Enabled = False
        Me.DmsTextBox7.IsModified = False
        Me.DmsTextBox7.IsSage = False
        Me.DmsTextBox7.Location = New System.Drawing.Point(703, 114)
        Me.DmsTextBox7.MultiLine = False
        Me.DmsTextBox7.MultiLineSeperator = "ü"
        Me.DmsTextBox7.Name = "DmsTextBox7"
        Me.DmsTextBox7.Password = False
        Me.DmsTextBox7.RecordName = "Hire"
        Me.DmsTextBox7.SelectionStart = 0
        Me.DmsTextBox7.Size = New System.Drawing.Size(248, 24)
        Me.DmsTextBox7.Svmc = 0
        Me.DmsTextBox7.TabIndex = 18
        Me.DmsTextBox7.Type = DorleVo.DmsTextBox.DataType.LongString
        Me.DmsTextBox7.Vmc = 1
        '
        'btnSearchVehicle
        '
        Me.btnSearchVehicle.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSearchVehicle.Appearance.Options.UseFont = True
        Me.btnSearchVehicle.DefaultButton = False
        Me.btnSearchVehicle.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSearchVehicle.Location = New System.Drawing.Point(799, 86)
        Me.btnSearchVehicle.Name = "btnSearchVehicle"
        Me.btnSearchVehicle.Size = New System.Drawing.Size(56, 24)
        Me.btnSearchVehicle.TabIndex = 17
        Me.btnSearchVehicle.Text = "Search"
        Me.btnSearchVehicle.UseVisualStyleBackColor = False
        '
        'txtRegNo
        '
        Me.txtRegNo.Amc = 9
        Me.txtRegNo.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRegNo.Appearance.Options.UseFont = True
        Me.txtRegNo.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtRegNo.DmsDataControl = Nothing
        Me.txtRegNo.IsModified = False
        Me.txtRegNo.IsSage = False
        Me.txtRegNo.Location = New System.Drawing.Point(703, 86)
        Me.txtRegNo.MultiLine = False
        Me.txtRegNo.MultiLineSeperator = "ü"
        Me.txtRegNo.Name = "txtRegNo"
        Me.txtRegNo.Password = False
        Me.txtRegNo.RecordName = "Hire"
        Me.txtRegNo.SelectionStart = 0
        Me.txtRegNo.Size = New System.Drawing.Size(88, 24)
        Me.txtRegNo.Svmc = 0
        Me.txtRegNo.TabIndex = 16
        Me.txtRegNo.Type = DorleVo.DmsTextBox.DataType.ForeignKey
        Me.txtRegNo.Vmc = 0
        '
        'txtVehicleGroup
        '
        Me.txtVehicleGroup.AllowCreate = False
        Me.txtVehicleGroup.Amc = 7
        Me.txtVehicleGroup.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVehicleGroup.Appearance.Options.UseFont = True
        Me.txtVehicleGroup.DefaultValue = Nothing
        Me.txtVehicleGroup.Description = Nothing
        Me.txtVehicleGroup.DmsDataControl = Nothing
        Me.txtVehicleGroup.DmsRecordName = "Hire"
        Me.txtVehicleGroup.IsCompany = False
        Me.txtVehicleGroup.Location = New System.Drawing.Point(120, 59)
        Me.txtVehicleGroup.LookupAmc = "1"
        Me.txtVehicleGroup.LookupFileName = "PROFILE.TABLES"
        Me.txtVehicleGroup.LookupItemName = "HSGROUPS"
        Me.txtVehicleGroup.Name = "txtVehicleGroup"
        Me.txtVehicleGroup.Size = New System.Drawing.Size(152, 24)
        Me.txtVehicleGroup.Svmc = 0
        Me.txtVehicleGroup.TabIndex = 15
        Me.txtVehicleGroup.Value = Nothing
        Me.txtVehicleGroup.Vmc = 0
        '
        'txtPlanCode
        '
        Me.txtPlanCode.AllowCreate = False
        Me.txtPlanCode.Amc = 6
        Me.txtPlanCode.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPlanCode.Appearance.Options.UseFont = True
        Me.txtPlanCode.DefaultValue = Nothing
        Me.txtPlanCode.Description = Nothing
        Me.txtPlanCode.DmsDataControl = Nothing
        Me.txtPlanCode.DmsRecordName = "Hire"
        Me.txtPlanCode.IsCompany = False
        Me.txtPlanCode.Location = New System.Drawing.Point(120, 89)
        Me.txtPlanCode.LookupAmc = "1"
        Me.txtPlanCode.LookupFileName = "PROFILE.TABLES"
        Me.txtPlanCode.LookupItemName = "HIRE.PLAN.CODE"
        Me.txtPlanCode.Name = "txtPlanCode"
        Me.txtPlanCode.Size = New System.Drawing.Size(152, 24)
        Me.txtPlanCode.Svmc = 0
        Me.txtPlanCode.TabIndex = 14
        Me.txtPlanCode.Value = Nothing
        Me.txtPlanCode.Vmc = 0
        '
        'txtTimeTo
        '
        Me.txtTimeTo.Amc = 5
        Me.txtTimeTo.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTimeTo.Appearance.Options.UseFont = True
        Me.txtTimeTo.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtTimeTo.DmsDataControl = Nothing
        Me.txtTimeTo.IsModified = False
        Me.txtTimeTo.IsSage = False
        Me.txtTimeTo.Location = New System.Drawing.Point(871, 57)
        Me.txtTimeTo.MultiLine = False
        Me.txtTimeTo.MultiLineSeperator = "ü"
        Me.txtTimeTo.Name = "txtTimeTo"
        Me.txtTimeTo.Password = False
        Me.txtTimeTo.RecordName = "Hire"
        Me.txtTimeTo.SelectionStart = 0
        Me.txtTimeTo.Size = New System.Drawing.Size(56, 24)
        Me.txtTimeTo.Svmc = 0
        Me.txtTimeTo.TabIndex = 13
        Me.txtTimeTo.Type = DorleVo.DmsTextBox.DataType.Timeonly
        Me.txtTimeTo.Vmc = 0
        '
        'txtTimeFrom
        '
        Me.txtTimeFrom.Amc = 3
        Me.txtTimeFrom.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTimeFrom.Appearance.Options.UseFont = True
        Me.txtTimeFrom.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtTimeFrom.DmsDataControl = Nothing
        Me.txtTimeFrom.IsModified = False
        Me.txtTimeFrom.IsSage = False
        Me.txtTimeFrom.Location = New System.Drawing.Point(871, 30)
        Me.txtTimeFrom.MultiLine = False
        Me.txtTimeFrom.MultiLineSeperator = "ü"
        Me.txtTimeFrom.Name = "txtTimeFrom"
        Me.txtTimeFrom.Password = False
        Me.txtTimeFrom.RecordName = "Hire"
        Me.txtTimeFrom.SelectionStart = 0
        Me.txtTimeFrom.Size = New System.Drawing.Size(56, 24)
        Me.txtTimeFrom.Svmc = 0
        Me.txtTimeFrom.TabIndex = 12
        Me.txtTimeFrom.Type = DorleVo.DmsTextBox.DataType.Timeonly
        Me.txtTimeFrom.Vmc = 0
        '
        'txtDateTo
        '
        Me.txtDateTo.Amc = 4
        Me.txtDateTo.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDateTo.Appearance.Options.UseFont = True
        Me.txtDateTo.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtDateTo.DmsDataControl = Nothing
        Me.txtDateTo.IsModified = False
        Me.txtDateTo.IsSage = False
        Me.txtDateTo.Location = New System.Drawing.Point(703, 57)
        Me.txtDateTo.MultiLine = False
        Me.txtDateTo.MultiLineSeperator = "ü"
        Me.txtDateTo.Name = "txtDateTo"
        Me.txtDateTo.Password = False
        Me.txtDateTo.RecordName = "Hire"
        Me.txtDateTo.SelectionStart = 0
        Me.txtDateTo.Size = New System.Drawing.Size(88, 24)
        Me.txtDateTo.Svmc = 0
        Me.txtDateTo.TabIndex = 11
        Me.txtDateTo.Type = DorleVo.DmsTextBox.DataType.Dateonly
        Me.txtDateTo.Vmc = 0
        '
        'txtDateFrom
        '
        Me.txtDateFrom.Amc = 2
        Me.txtDateFrom.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDateFrom.Appearance.Options.UseFont = True
        Me.txtDateFrom.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtDateFrom.DmsDataControl = Nothing
        Me.txtDateFrom.IsModified = False
        Me.txtDateFrom.IsSage = False
        Me.txtDateFrom.Location = New System.Drawing.Point(703, 30)
        Me.txtDateFrom.MultiLine = False
        Me.txtDateFrom.MultiLineSeperator = "ü"
        Me.txtDateFrom.Name = "txtDateFrom"
        Me.txtDateFrom.Password = False
        Me.txtDateFrom.RecordName = "Hire"
        Me.txtDateFrom.SelectionStart = 0
        Me.txtDateFrom.Size = New System.Drawing.Size(88, 24)
        Me.txtDateFrom.Svmc = 0
        Me.txtDateFrom.TabIndex = 10
        Me.txtDateFrom.Type = DorleVo.DmsTextBox.DataType.Dateonly
        Me.txtDateFrom.Vmc = 0
        '
        'DmsTextBox1
        '
        Me.DmsTextBox1.Amc = 1
        Me.DmsTextBox1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox1.Appearance.Options.UseFont = True
        Me.DmsTextBox1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox1.DmsDataControl = Nothing
        Me.DmsTextBox1.Enabled = False
        Me.DmsTextBox1.IsModified = False
        Me.DmsTextBox1.IsSage = False
        Me.DmsTextBox1.Location = New System.Drawing.Point(120, 30)
        Me.DmsTextBox1.MultiLine = False
        Me.DmsTextBox1.MultiLineSeperator = "ü"
        Me.DmsTextBox1.Name = "DmsTextBox1"
        Me.DmsTextBox1.Password = False
        Me.DmsTextBox1.RecordName = "Hire"
        Me.DmsTextBox1.SelectionStart = 0
        Me.DmsTextBox1.Size = New System.Drawing.Size(88, 24)
        Me.DmsTextBox1.Svmc = 0
        Me.DmsTextBox1.TabIndex = 9
        Me.DmsTextBox1.Type = DorleVo.DmsTextBox.DataType.LongString
        Me.DmsTextBox1.Vmc = 0
        '
        'Label9
        '
        Me.Label9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label9.ImageAlign = Nothing
        Me.Label9.Location = New System.Drawing.Point(16, 120)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(46, 13)
        Me.Label9.TabIndex = 8
        Me.Label9.Text = "Customer"
        Me.Label9.TextAlign = Nothing
        '
        'Label8
        '
        Me.Label8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label8.ImageAlign = Nothing
        Me.Label8.Location = New System.Drawing.Point(623, 86)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(55, 13)
        Me.Label8.TabIndex = 7
        Me.Label8.Text = "Vehicle Reg"
        Me.Label8.TextAlign = Nothing
        '
        'Label7
        '
        Me.Label7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label7.ImageAlign = Nothing
        Me.Label7.Location = New System.Drawing.Point(16, 59)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(65, 13)
        Me.Label7.TabIndex = 6
        Me.Label7.Text = "Vehicle Group"
        Me.Label7.TextAlign = Nothing
        '
        'Label6
        '
        Me.Label6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label6.ImageAlign = Nothing
        Me.Label6.Location = New System.Drawing.Point(16, 89)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(48, 13)
        Me.Label6.TabIndex = 5
        Me.Label6.Text = "Plan Code"
        Me.Label6.TextAlign = Nothing
        '
        'Label5
        '
        Me.Label5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label5.ImageAlign = Nothing
        Me.Label5.Location = New System.Drawing.Point(799, 57)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(37, 13)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "Time To"
        Me.Label5.TextAlign = Nothing
        '
        'Label4
        '
        Me.Label4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label4.ImageAlign = Nothing
        Me.Label4.Location = New System.Drawing.Point(623, 57)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(38, 13)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Date To"
        Me.Label4.TextAlign = Nothing
        '
        'Label3
        '
        Me.Label3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label3.ImageAlign = Nothing
        Me.Label3.Location = New System.Drawing.Point(799, 30)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(49, 13)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Time From"
        Me.Label3.TextAlign = Nothing
        '
        'Label2
        '
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label2.ImageAlign = Nothing
        Me.Label2.Location = New System.Drawing.Point(623, 30)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(50, 13)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Date From"
        Me.Label2.TextAlign = Nothing
        '
        'Label1
        '
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.ImageAlign = Nothing
        Me.Label1.Location = New System.Drawing.Point(16, 30)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(69, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Agreement No"
        Me.Label1.TextAlign = Nothing
        '
        'DmsCheckBox2
        '
        Me.DmsCheckBox2.Amc = 36
        Me.DmsCheckBox2.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox2.DmsDataControl = Nothing
        Me.DmsCheckBox2.enabled = True
        Me.DmsCheckBox2.FlatStyle = "Flat"
        Me.DmsCheckBox2.Location = New System.Drawing.Point(14, 208)
        Me.DmsCheckBox2.Name = "DmsCheckBox2"
        Me.DmsCheckBox2.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox2.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox2.Properties.Caption = "Customers Own Insurance ?"
        Me.DmsCheckBox2.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox2.RecordName = "Hire"
        Me.DmsCheckBox2.Size = New System.Drawing.Size(192, 20)
        Me.DmsCheckBox2.Svmc = 0
        Me.DmsCheckBox2.TabIndex = 0
        Me.DmsCheckBox2.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DmsCheckBox2.TextImageRelation = Nothing
        Me.DmsCheckBox2.UseVisualStyleBackColor = False
        Me.DmsCheckBox2.Vmc = 0
        '
        'GroupControl1
        '
        Me.GroupControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.GroupControl1.Appearance.Options.UseFont = True
        Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.GroupControl1.AppearanceCaption.Options.UseFont = True
        Me.GroupControl1.Controls.Add(Me.txtStatus)
        Me.GroupControl1.Location = New System.Drawing.Point(395, 35)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(183, 77)
        Me.GroupControl1.TabIndex = 10
        Me.GroupControl1.Text = "Type"
        '
        'txtStatus
        '
        Me.txtStatus.Amc = 50
        Me.txtStatus.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtStatus.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtStatus.Appearance.ForeColor = System.Drawing.Color.Red
        Me.txtStatus.Appearance.Options.UseFont = True
        Me.txtStatus.Appearance.Options.UseForeColor = True
        Me.txtStatus.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtStatus.DmsDataControl = Nothing
        Me.txtStatus.Enabled = False
        Me.txtStatus.IsModified = False
        Me.txtStatus.IsSage = False
        Me.txtStatus.Location = New System.Drawing.Point(11, 38)
        Me.txtStatus.MultiLine = False
        Me.txtStatus.MultiLineSeperator = "ü"
        Me.txtStatus.Name = "txtStatus"
        Me.txtStatus.Password = False
        Me.txtStatus.RecordName = "Hire"
        Me.txtStatus.SelectionStart = 0
        Me.txtStatus.Size = New System.Drawing.Size(160, 26)
        Me.txtStatus.Svmc = 0
        Me.txtStatus.TabIndex = 6
        Me.txtStatus.Type = DorleVo.DmsTextBox.DataType.LongString
        Me.txtStatus.Vmc = 0
        '
        'frmNewHireAgreement
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1350, 729)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.RibbonControl1)
        Me.IconOptions.Icon = CType(resources.GetObject("frmNewHireAgreement.IconOptions.Icon"), System.Drawing.Icon)
        Me.Name = "frmNewHireAgreement"
        Me.Text = "Hire Agreement"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.RibbonControl1, 0)
        Me.Controls.SetChildIndex(Me.GroupBox1, 0)
        Me.Controls.SetChildIndex(Me.TabControl1, 0)
        Me.Controls.SetChildIndex(Me.GroupControl1, 0)
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.tabCustomer.ResumeLayout(False)
        Me.tabCustomer.PerformLayout()
        CType(Me.GroupBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.GroupBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.tabDrivers.ResumeLayout(False)
        Me.tabDrivers.PerformLayout()
        CType(Me.chkHealthIssueDeclare.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDriverInsuranceRefused.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDriverFutureHires.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDriverAccidents.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDriverClean.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabInsurance.ResumeLayout(False)
        CType(Me.pnlInsurance, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlInsurance.ResumeLayout(False)
        Me.pnlInsurance.PerformLayout()
        Me.tabPayments.ResumeLayout(False)
        Me.tabPayments.PerformLayout()
        CType(Me.GroupBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.tabNotes.ResumeLayout(False)
        Me.tabHistory.ResumeLayout(False)
        CType(Me.GroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.DmsCheckBox1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
