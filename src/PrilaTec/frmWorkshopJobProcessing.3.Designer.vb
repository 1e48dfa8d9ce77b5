Partial Class frmWorkshopJobProcessing
    Inherits TalvoTia.frmDmsBase

#Region "Windows Form Designer generated code"

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmWorkshopJobProcessing))
        Me.RepositoryItemHypertextLabel1 = New DevExpress.XtraEditors.Repository.RepositoryItemHypertextLabel()
        Me.GroupBox1 = New DorleVo.DmsGroupControl()
        Me.btnChangeVehicle = New DorleVo.DmsButton()
        Me.lblVINNo = New DorleVo.DmsLabel()
        Me.txtVINNo = New DorleVo.DmsTextBox()
        Me.ddlWorkType = New DorleVo.DmsLookup()
        Me.lblWorkType = New DorleVo.DmsLabel()
        Me.vehicleLabourRateLb = New System.Windows.Forms.Label()
        Me.DmsLookup1 = New DorleVo.DmsLookup()
        Me.btnChangeCustomer = New DorleVo.DmsButton()
        Me.btnVrm = New DorleVo.DmsButton()
        Me.DmsTextBox23 = New DorleVo.DmsTextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.DmsTextBox3 = New DorleVo.DmsTextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.DmsTextBox4 = New DorleVo.DmsTextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.DmsTextBox2 = New DorleVo.DmsTextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.DmsTextBox1 = New DorleVo.DmsTextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New DorleVo.DmsGroupControl()
        Me.FinanceLabel = New System.Windows.Forms.Label()
        Me.DmsCheckBox10 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox9 = New DorleVo.DmsCheckBox()
        Me.txtStatusEstimates = New DorleVo.DmsLookup()
        Me.txtStatusWipBodyshop = New DorleVo.DmsLookup()
        Me.txtStatusWip = New DorleVo.DmsLookup()
        Me.DmsCheckBox8 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox7 = New DorleVo.DmsCheckBox()
        Me.DmsTextBox10 = New DorleVo.DmsTextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.DmsCheckBox6 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox5 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox4 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox3 = New DorleVo.DmsCheckBox()
        Me.DmsTextBox8 = New DorleVo.DmsTextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.DmsTextBox9 = New DorleVo.DmsTextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.DmsTextBox7 = New DorleVo.DmsTextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.DmsTextBox6 = New DorleVo.DmsTextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtStatus = New DorleVo.DmsTextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.RibbonControl1 = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.btnAcceptJob = New DevExpress.XtraBars.BarButtonItem()
        Me.btnClockTechnician = New DevExpress.XtraBars.BarButtonItem()
        Me.btnAllocateParts = New DevExpress.XtraBars.BarButtonItem()
        Me.btnJobComplete = New DevExpress.XtraBars.BarButtonItem()
        Me.btnCreateInvoice = New DevExpress.XtraBars.BarButtonItem()
        Me.btnReleaseJob = New DevExpress.XtraBars.BarButtonItem()
        Me.btnClose = New DevExpress.XtraBars.BarButtonItem()
        Me.btnBookSalesJob = New DevExpress.XtraBars.BarButtonItem()
        Me.btnPrintJobCard = New DevExpress.XtraBars.BarButtonItem()
        Me.btnCustomer = New DevExpress.XtraBars.BarButtonItem()
        Me.btnPrintServiceHistory = New DevExpress.XtraBars.BarButtonItem()
        Me.btnViewInvoices = New DevExpress.XtraBars.BarButtonItem()
        Me.btnViewVehicle = New DevExpress.XtraBars.BarButtonItem()
        Me.btnCancelAppointment = New DevExpress.XtraBars.BarButtonItem()
        Me.btnRescheduleasNew = New DevExpress.XtraBars.BarButtonItem()
        Me.btnAllocateJobs = New DevExpress.XtraBars.BarButtonItem()
        Me.btnDocArchive = New DevExpress.XtraBars.BarButtonItem()
        Me.btnViewOtherJob = New DevExpress.XtraBars.BarButtonItem()
        Me.btnViewJobCard = New DevExpress.XtraBars.BarButtonItem()
        Me.btnPostReceipt = New DevExpress.XtraBars.BarButtonItem()
        Me.btnCustomerSatisfactionNote = New DevExpress.XtraBars.BarButtonItem()
        Me.btnConfirmPreCheck = New DevExpress.XtraBars.BarButtonItem()
        Me.btnPrintTabletJobCard = New DevExpress.XtraBars.BarButtonItem()
        Me.BtnEmailJobcardToSign = New DevExpress.XtraBars.BarButtonItem()
        Me.BtnViewVhc = New DevExpress.XtraBars.BarButtonItem()
        Me.BtnSplitPayment = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.printbtn = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem3 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem4 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem5 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem6 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem7 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem8 = New DevExpress.XtraBars.BarButtonItem()
        Me.recordContactBtn = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem9 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem10 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem11 = New DevExpress.XtraBars.BarButtonItem()
        Me.messageAppBtn = New DevExpress.XtraBars.BarButtonItem()
        Me.btnCreatePartialInvoice = New DevExpress.XtraBars.BarButtonItem()
        Me.BtnGoodsInParts = New DevExpress.XtraBars.BarButtonItem()
        Me.BtnChangeAllInvoiceTo = New DevExpress.XtraBars.BarButtonItem()
        Me.btnRefresh = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem16 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup5 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup8 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup9 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPage2 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup3 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup6 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPage3 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup7 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.JangoMail1 = New JalriTo.jangomail_api.JangoMail()
        Me.JangoMail2 = New DorleVo.com.jangomail.api.JangoMail()
        Me.tabCommunication = New DevExpress.XtraTab.XtraTabPage()
        Me.myAutoCompaniongc = New DorleVo.DmsGroupControl()
        Me.DmsButton1 = New DorleVo.DmsButton()
        Me.myautoMessage = New DorleVo.DmsTextBox()
        Me.myautoRpt = New DorleVo.DmsReport()
        Me.DmsLookup2 = New DorleVo.DmsLookup()
        Me.myautocompanionLb = New DorleVo.DmsLabel()
        Me.gridworkShopComHistory = New DevExpress.XtraGrid.GridControl()
        Me.LayoutView1 = New DevExpress.XtraGrid.Views.Layout.LayoutView()
        Me.sort = New DevExpress.XtraGrid.Columns.LayoutViewColumn()
        Me.layoutViewField_LayoutViewColumn1 = New DevExpress.XtraGrid.Views.Layout.LayoutViewField()
        Me.id = New DevExpress.XtraGrid.Columns.LayoutViewColumn()
        Me.layoutViewField_id = New DevExpress.XtraGrid.Views.Layout.LayoutViewField()
        Me.method = New DevExpress.XtraGrid.Columns.LayoutViewColumn()
        Me.layoutViewField_method = New DevExpress.XtraGrid.Views.Layout.LayoutViewField()
        Me.activitydate = New DevExpress.XtraGrid.Columns.LayoutViewColumn()
        Me.layoutViewField_activitydate = New DevExpress.XtraGrid.Views.Layout.LayoutViewField()
        Me.followupDate = New DevExpress.XtraGrid.Columns.LayoutViewColumn()
        Me.layoutViewField_followupDate = New DevExpress.XtraGrid.Views.Layout.LayoutViewField()
        Me.nextAction = New DevExpress.XtraGrid.Columns.LayoutViewColumn()
        Me.layoutViewField_nextAction = New DevExpress.XtraGrid.Views.Layout.LayoutViewField()
        Me.type = New DevExpress.XtraGrid.Columns.LayoutViewColumn()
        Me.layoutViewField_type = New DevExpress.XtraGrid.Views.Layout.LayoutViewField()
        Me.presentation = New DevExpress.XtraGrid.Columns.LayoutViewColumn()
        Me.layoutViewField_presentation = New DevExpress.XtraGrid.Views.Layout.LayoutViewField()
        Me.demo = New DevExpress.XtraGrid.Columns.LayoutViewColumn()
        Me.layoutViewField_demo = New DevExpress.XtraGrid.Views.Layout.LayoutViewField()
        Me.px = New DevExpress.XtraGrid.Columns.LayoutViewColumn()
        Me.layoutViewField_px = New DevExpress.XtraGrid.Views.Layout.LayoutViewField()
        Me.offer = New DevExpress.XtraGrid.Columns.LayoutViewColumn()
        Me.layoutViewField_offer = New DevExpress.XtraGrid.Views.Layout.LayoutViewField()
        Me.financeOffer = New DevExpress.XtraGrid.Columns.LayoutViewColumn()
        Me.layoutViewField_financeOffer = New DevExpress.XtraGrid.Views.Layout.LayoutViewField()
        Me.order = New DevExpress.XtraGrid.Columns.LayoutViewColumn()
        Me.layoutViewField_order = New DevExpress.XtraGrid.Views.Layout.LayoutViewField()
        Me.financeSold = New DevExpress.XtraGrid.Columns.LayoutViewColumn()
        Me.layoutViewField_financeSold = New DevExpress.XtraGrid.Views.Layout.LayoutViewField()
        Me.delivery = New DevExpress.XtraGrid.Columns.LayoutViewColumn()
        Me.layoutViewField_delivery = New DevExpress.XtraGrid.Views.Layout.LayoutViewField()
        Me.lost = New DevExpress.XtraGrid.Columns.LayoutViewColumn()
        Me.layoutViewField_lost = New DevExpress.XtraGrid.Views.Layout.LayoutViewField()
        Me.details = New DevExpress.XtraGrid.Columns.LayoutViewColumn()
        Me.layoutViewField_details = New DevExpress.XtraGrid.Views.Layout.LayoutViewField()
        Me.by = New DevExpress.XtraGrid.Columns.LayoutViewColumn()
        Me.layoutViewField_LayoutViewColumn1_1 = New DevExpress.XtraGrid.Views.Layout.LayoutViewField()
        Me.sentTo = New DevExpress.XtraGrid.Columns.LayoutViewColumn()
        Me.layoutViewField_sentTo = New DevExpress.XtraGrid.Views.Layout.LayoutViewField()
        Me.LayoutViewCard1 = New DevExpress.XtraGrid.Views.Layout.LayoutViewCard()
        Me.CardView2 = New DevExpress.XtraGrid.Views.Card.CardView()
        Me.html = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.myAutoCompanionSendbtn = New DorleVo.DmsButton()
        Me.myAutoCompanionTxt = New DorleVo.DmsTextBox()
        Me.myAutoCompanionRpt = New DorleVo.DmsReport()
        Me.myAutoCompanionLookup = New DorleVo.DmsLookup()
        Me.myAutoCompanionStausLb = New DorleVo.DmsLabel()
        Me.TbpVhc = New DevExpress.XtraTab.XtraTabPage()
        Me.chkKlarnaAllow = New DevExpress.XtraEditors.CheckEdit()
        Me.TxtTotal = New DorleVo.DmsLabel()
        Me.lblTotal = New DorleVo.DmsLabel()
        Me.btnRefreshVhc = New DorleVo.DmsButton()
        Me.btnAuthoVhc = New DorleVo.DmsButton()
        Me.btnAuthoriseAllVhc = New DorleVo.DmsButton()
        Me.btnVhcAddParts = New DorleVo.DmsButton()
        Me.btnSendVhcEmail = New DorleVo.DmsButton()
        Me.btnSendVhcSms = New DorleVo.DmsButton()
        Me.BtnVhcAddLabour = New DorleVo.DmsButton()
        Me.RptVhc = New DorleVo.DmsReport()
        Me.tabNotes = New DevExpress.XtraTab.XtraTabPage()
        Me.DmsGroupControl7 = New DorleVo.DmsGroupControl()
        Me.DmsTextBox31 = New DorleVo.DmsTextBox()
        Me.DmsGroupControl6 = New DorleVo.DmsGroupControl()
        Me.DmsCheckBox11 = New DorleVo.DmsCheckBox()
        Me.rptNotes = New DorleVo.DmsReport()
        Me.btnAddNote = New DorleVo.DmsButton()
        Me.tabHistory = New DevExpress.XtraTab.XtraTabPage()
        Me.SplitContainerControl3 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.DmsGroupControl4 = New DorleVo.DmsGroupControl()
        Me.tblJobHistory = New DorleVo.DmsTable()
        Me.DmsGroupControl5 = New DorleVo.DmsGroupControl()
        Me.tblClockings = New DorleVo.DmsTable()
        Me.tabParts = New DevExpress.XtraTab.XtraTabPage()
        Me.SplitContainerControl2 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.GroupBox8 = New DorleVo.DmsGroupControl()
        Me.TablePartsOnJob = New DorleVo.DmsReport()
        Me.BtnCreateSpOrder = New DorleVo.DmsButton()
        Me.txtTotRetail = New System.Windows.Forms.TextBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.btnCopyParts = New DorleVo.DmsButton()
        Me.GroupBox9 = New DorleVo.DmsGroupControl()
        Me.BtnGoodsIn = New DorleVo.DmsButton()
        Me.tablePartsOnOrder = New DorleVo.DmsReport()
        Me.tabServHist = New DevExpress.XtraTab.XtraTabPage()
        Me.VehicleHistoryReport = New DorleVo.DmsReport()
        Me.tabScheduling = New DevExpress.XtraTab.XtraTabPage()
        Me.DmsColRetAddress7 = New DmsColRetAddress()
        Me.DmsColRetAddress8 = New DmsColRetAddress()
        Me.GroupBox10 = New DorleVo.DmsGroupControl()
        Me.btnChangeServiceDesk = New DorleVo.DmsButton()
        Me.DmsTextBox5 = New DorleVo.DmsTextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.GroupBox7 = New DorleVo.DmsGroupControl()
        Me.BtnRemoveTech = New DorleVo.DmsButton()
        Me.btnAllocateTech = New DorleVo.DmsButton()
        Me.DmsTextBox24 = New DorleVo.DmsTextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.btnSaveJob = New DorleVo.DmsButton()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.tabLoading = New DorleVo.DmsTable()
        Me.GroupBox5 = New DorleVo.DmsGroupControl()
        Me.DmsCheckBox2 = New DorleVo.DmsCheckBox()
        Me.DmsTextBox14 = New DorleVo.DmsTextBox()
        Me.DmsTextBox15 = New DorleVo.DmsTextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.DmsTextBox16 = New DorleVo.DmsTextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.DmsCheckBox1 = New DorleVo.DmsCheckBox()
        Me.DmsTextBox17 = New DorleVo.DmsTextBox()
        Me.GroupBox4 = New DorleVo.DmsGroupControl()
        Me.btnPrintLoanCar = New DorleVo.DmsButton()
        Me.Timing = New System.Windows.Forms.GroupBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txtCourtesyReturnTime = New DorleVo.DmsTextBox()
        Me.txtCourtesyBookedDate = New DorleVo.DmsTextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.txtCourtesyBookedTime = New DorleVo.DmsTextBox()
        Me.txtCourtesyReturnDate = New DorleVo.DmsTextBox()
        Me.DmsTextBox34 = New DorleVo.DmsTextBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.driverNameLb = New System.Windows.Forms.Label()
        Me.DmsTextBox33 = New DorleVo.DmsTextBox()
        Me.lblLoanCarInfo = New System.Windows.Forms.Label()
        Me.btnReturnCar = New DorleVo.DmsButton()
        Me.btnLoanCar = New DorleVo.DmsButton()
        Me.DmsTextBox18 = New DorleVo.DmsTextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.tabContact = New DevExpress.XtraTab.XtraTabPage()
        Me.DmsGroupControl3 = New DorleVo.DmsGroupControl()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.DmsTextBox11 = New DorleVo.DmsTextBox()
        Me.DmsTextBox12 = New DorleVo.DmsTextBox()
        Me.DmsGroupControl2 = New DorleVo.DmsGroupControl()
        Me.DmsContactMethod5 = New DmsContactMethod()
        Me.GroupBox11 = New DorleVo.DmsGroupControl()
        Me.DmsTextBox29 = New DorleVo.DmsTextBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.DmsTextBox28 = New DorleVo.DmsTextBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.DmsTextBox27 = New DorleVo.DmsTextBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.DmsTextBox26 = New DorleVo.DmsTextBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.DmsTextBox25 = New DorleVo.DmsTextBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.GroupBox6 = New DorleVo.DmsGroupControl()
        Me.DmsTextBox22 = New DorleVo.DmsTextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.DmsTextBox21 = New DorleVo.DmsTextBox()
        Me.DmsTextBox20 = New DorleVo.DmsTextBox()
        Me.DmsTextBox19 = New DorleVo.DmsTextBox()
        Me.DmsTextBox13 = New DorleVo.DmsTextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.tabRequests = New DevExpress.XtraTab.XtraTabPage()
        Me.DmsJobList4 = New DmsJobList()
        Me.TabControl1 = New DorleVo.NavTabControl()
        Me.tabDocuments = New DevExpress.XtraTab.XtraTabPage()
        Me.GroupBox3 = New DorleVo.DmsGroupControl()
        Me.DmsTextBox30 = New DorleVo.DmsTextBox()
        Me.lblAccountText = New System.Windows.Forms.Label()
        Me.lblJobCardType = New System.Windows.Forms.Label()
        Me.txtPayee = New DorleVo.DmsLookup()
        Me.DmsGroupControl1 = New DorleVo.DmsGroupControl()
        Me.btnAuthoriseVhc = New DorleVo.DmsButton()
        Me.BarButtonItem12 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem13 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem14 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem15 = New DevExpress.XtraBars.BarButtonItem()
        CType(Me.RepositoryItemHypertextLabel1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.GroupBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.DmsCheckBox10.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox9.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabCommunication.SuspendLayout()
        CType(Me.myAutoCompaniongc, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.myAutoCompaniongc.SuspendLayout()
        CType(Me.gridworkShopComHistory, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.layoutViewField_LayoutViewColumn1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.layoutViewField_id, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.layoutViewField_method, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.layoutViewField_activitydate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.layoutViewField_followupDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.layoutViewField_nextAction, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.layoutViewField_type, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.layoutViewField_presentation, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.layoutViewField_demo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.layoutViewField_px, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.layoutViewField_offer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.layoutViewField_financeOffer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.layoutViewField_order, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.layoutViewField_financeSold, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.layoutViewField_delivery, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.layoutViewField_lost, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.layoutViewField_details, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.layoutViewField_LayoutViewColumn1_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.layoutViewField_sentTo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutViewCard1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CardView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TbpVhc.SuspendLayout()
        CType(Me.chkKlarnaAllow.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabNotes.SuspendLayout()
        CType(Me.DmsGroupControl7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DmsGroupControl7.SuspendLayout()
        CType(Me.DmsGroupControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DmsGroupControl6.SuspendLayout()
        CType(Me.DmsCheckBox11.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabHistory.SuspendLayout()
        CType(Me.SplitContainerControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainerControl3.Panel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl3.Panel1.SuspendLayout()
        CType(Me.SplitContainerControl3.Panel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl3.Panel2.SuspendLayout()
        Me.SplitContainerControl3.SuspendLayout()
        CType(Me.DmsGroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DmsGroupControl4.SuspendLayout()
        CType(Me.DmsGroupControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DmsGroupControl5.SuspendLayout()
        Me.tabParts.SuspendLayout()
        CType(Me.SplitContainerControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainerControl2.Panel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl2.Panel1.SuspendLayout()
        CType(Me.SplitContainerControl2.Panel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl2.Panel2.SuspendLayout()
        Me.SplitContainerControl2.SuspendLayout()
        CType(Me.GroupBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox8.SuspendLayout()
        CType(Me.GroupBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox9.SuspendLayout()
        Me.tabServHist.SuspendLayout()
        Me.tabScheduling.SuspendLayout()
        CType(Me.GroupBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox10.SuspendLayout()
        CType(Me.GroupBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox7.SuspendLayout()
        CType(Me.GroupBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox5.SuspendLayout()
        CType(Me.DmsCheckBox2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        Me.Timing.SuspendLayout()
        Me.tabContact.SuspendLayout()
        CType(Me.DmsGroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DmsGroupControl3.SuspendLayout()
        CType(Me.DmsGroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DmsGroupControl2.SuspendLayout()
        CType(Me.GroupBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox11.SuspendLayout()
        CType(Me.GroupBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox6.SuspendLayout()
        Me.tabRequests.SuspendLayout()
        CType(Me.TabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        CType(Me.GroupBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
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
        Me.imgIcons.Images.SetKeyName(21, "")
        Me.imgIcons.Images.SetKeyName(22, "")
        Me.imgIcons.Images.SetKeyName(23, "")
        Me.imgIcons.Images.SetKeyName(24, "")
        Me.imgIcons.Images.SetKeyName(25, "")
        Me.imgIcons.Images.SetKeyName(26, "")
        '
        'RepositoryItemHypertextLabel1
        '
        Me.RepositoryItemHypertextLabel1.Name = "RepositoryItemHypertextLabel1"
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.GroupBox1.Appearance.Options.UseBackColor = True
        Me.GroupBox1.Controls.Add(Me.btnChangeVehicle)
        Me.GroupBox1.Controls.Add(Me.lblVINNo)
        Me.GroupBox1.Controls.Add(Me.txtVINNo)
        Me.GroupBox1.Controls.Add(Me.ddlWorkType)
        Me.GroupBox1.Controls.Add(Me.lblWorkType)
        Me.GroupBox1.Controls.Add(Me.vehicleLabourRateLb)
        Me.GroupBox1.Controls.Add(Me.DmsLookup1)
        Me.GroupBox1.Controls.Add(Me.btnChangeCustomer)
        Me.GroupBox1.Controls.Add(Me.btnVrm)
        Me.GroupBox1.Controls.Add(Me.DmsTextBox23)
        Me.GroupBox1.Controls.Add(Me.Label27)
        Me.GroupBox1.Controls.Add(Me.DmsTextBox3)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.DmsTextBox4)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.DmsTextBox2)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.DmsTextBox1)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Location = New System.Drawing.Point(3, 132)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox1.Size = New System.Drawing.Size(438, 385)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.Text = "Details"
        '
        'btnChangeVehicle
        '
        Me.btnChangeVehicle.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnChangeVehicle.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnChangeVehicle.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnChangeVehicle.Appearance.Options.UseBackColor = True
        Me.btnChangeVehicle.Appearance.Options.UseFont = True
        Me.btnChangeVehicle.Appearance.Options.UseForeColor = True
        Me.btnChangeVehicle.DefaultButton = False
        Me.btnChangeVehicle.DmsDataControl = Nothing
        Me.btnChangeVehicle.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnChangeVehicle.Location = New System.Drawing.Point(332, 190)
        Me.btnChangeVehicle.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnChangeVehicle.Name = "btnChangeVehicle"
        Me.btnChangeVehicle.Size = New System.Drawing.Size(100, 22)
        Me.btnChangeVehicle.TabIndex = 18
        Me.btnChangeVehicle.Text = "Change Vehicle"
        Me.btnChangeVehicle.UseVisualStyleBackColor = False
        '
        'lblVINNo
        '
        Me.lblVINNo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblVINNo.ImageAlign = Nothing
        Me.lblVINNo.Location = New System.Drawing.Point(210, 75)
        Me.lblVINNo.Name = "lblVINNo"
        Me.lblVINNo.Size = New System.Drawing.Size(17, 13)
        Me.lblVINNo.TabIndex = 17
        Me.lblVINNo.Text = "VIN"
        Me.lblVINNo.TextAlign = Nothing
        '
        'txtVINNo
        '
        Me.txtVINNo.AIPrompt = ""
        Me.txtVINNo.Amc = 133
        Me.txtVINNo.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVINNo.Appearance.Options.UseFont = True
        Me.txtVINNo.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtVINNo.DmsDataControl = Nothing
        Me.txtVINNo.HintText = ""
        Me.txtVINNo.IsModified = False
        Me.txtVINNo.IsSage = False
        Me.txtVINNo.Location = New System.Drawing.Point(210, 92)
        Me.txtVINNo.MultiLine = False
        Me.txtVINNo.MultiLineSeperator = "ü"
        Me.txtVINNo.Name = "txtVINNo"
        Me.txtVINNo.Padding = New System.Windows.Forms.Padding(1)
        Me.txtVINNo.Password = False
        Me.txtVINNo.ReadOnly = True
        Me.txtVINNo.RecordName = "Jobcard"
        Me.txtVINNo.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtVINNo.SelectionStart = CType(0, Object)
        Me.txtVINNo.Size = New System.Drawing.Size(149, 20)
        Me.txtVINNo.Svmc = 0
        Me.txtVINNo.TabIndex = 16
        Me.txtVINNo.Type = DorleVo.DmsTextBox.DataType.Text
        Me.txtVINNo.Vmc = 0
        Me.txtVINNo.WordWrap = False
        '
        'ddlWorkType
        '
        Me.ddlWorkType.AllowCreate = False
        Me.ddlWorkType.Amc = 1
        Me.ddlWorkType.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ddlWorkType.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ddlWorkType.Appearance.Options.UseFont = True
        Me.ddlWorkType.CacheResults = True
        Me.ddlWorkType.DefaultValue = Nothing
        Me.ddlWorkType.Description = Nothing
        Me.ddlWorkType.DmsDataControl = Nothing
        Me.ddlWorkType.DmsRecordName = "JobWorkType"
        Me.ddlWorkType.IsCompany = False
        Me.ddlWorkType.Location = New System.Drawing.Point(22, 322)
        Me.ddlWorkType.LookupAmc = "1"
        Me.ddlWorkType.LookupData = ""
        Me.ddlWorkType.LookupFileName = "PARAMETERS"
        Me.ddlWorkType.LookupItemName = "WORK.TYPE.LIST"
        Me.ddlWorkType.Name = "ddlWorkType"
        Me.ddlWorkType.Size = New System.Drawing.Size(337, 24)
        Me.ddlWorkType.Svmc = 0
        Me.ddlWorkType.TabIndex = 14
        Me.ddlWorkType.Value = Nothing
        Me.ddlWorkType.Vmc = 1
        '
        'lblWorkType
        '
        Me.lblWorkType.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblWorkType.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWorkType.Appearance.FontStyleDelta = System.Drawing.FontStyle.Bold
        Me.lblWorkType.Appearance.Options.UseFont = True
        Me.lblWorkType.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblWorkType.ImageAlign = Nothing
        Me.lblWorkType.Location = New System.Drawing.Point(22, 306)
        Me.lblWorkType.Name = "lblWorkType"
        Me.lblWorkType.Size = New System.Drawing.Size(61, 13)
        Me.lblWorkType.TabIndex = 15
        Me.lblWorkType.Text = "Work Type"
        Me.lblWorkType.TextAlign = Nothing
        '
        'vehicleLabourRateLb
        '
        Me.vehicleLabourRateLb.Location = New System.Drawing.Point(19, 251)
        Me.vehicleLabourRateLb.Name = "vehicleLabourRateLb"
        Me.vehicleLabourRateLb.Size = New System.Drawing.Size(104, 18)
        Me.vehicleLabourRateLb.TabIndex = 13
        Me.vehicleLabourRateLb.Text = "Vehicle Category:"
        '
        'DmsLookup1
        '
        Me.DmsLookup1.AllowCreate = False
        Me.DmsLookup1.Amc = 233
        Me.DmsLookup1.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup1.Appearance.Options.UseFont = True
        Me.DmsLookup1.CacheResults = True
        Me.DmsLookup1.DefaultValue = Nothing
        Me.DmsLookup1.Description = Nothing
        Me.DmsLookup1.DmsDataControl = Nothing
        Me.DmsLookup1.DmsRecordName = "Jobcard"
        Me.DmsLookup1.IsCompany = True
        Me.DmsLookup1.Location = New System.Drawing.Point(22, 272)
        Me.DmsLookup1.LookupAmc = "1"
        Me.DmsLookup1.LookupData = ""
        Me.DmsLookup1.LookupFileName = "PROFILE.TABLES"
        Me.DmsLookup1.LookupItemName = "W1"
        Me.DmsLookup1.Name = "DmsLookup1"
        Me.DmsLookup1.Size = New System.Drawing.Size(173, 24)
        Me.DmsLookup1.Svmc = 0
        Me.DmsLookup1.TabIndex = 12
        Me.DmsLookup1.Value = Nothing
        Me.DmsLookup1.Vmc = 0
        '
        'btnChangeCustomer
        '
        Me.btnChangeCustomer.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnChangeCustomer.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnChangeCustomer.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnChangeCustomer.Appearance.Options.UseBackColor = True
        Me.btnChangeCustomer.Appearance.Options.UseFont = True
        Me.btnChangeCustomer.Appearance.Options.UseForeColor = True
        Me.btnChangeCustomer.DefaultButton = False
        Me.btnChangeCustomer.DmsDataControl = Nothing
        Me.btnChangeCustomer.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnChangeCustomer.Location = New System.Drawing.Point(332, 141)
        Me.btnChangeCustomer.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnChangeCustomer.Name = "btnChangeCustomer"
        Me.btnChangeCustomer.Size = New System.Drawing.Size(100, 22)
        Me.btnChangeCustomer.TabIndex = 11
        Me.btnChangeCustomer.Text = "Change Customer"
        Me.btnChangeCustomer.UseVisualStyleBackColor = False
        '
        'btnVrm
        '
        Me.btnVrm.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnVrm.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnVrm.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnVrm.Appearance.Options.UseBackColor = True
        Me.btnVrm.Appearance.Options.UseFont = True
        Me.btnVrm.Appearance.Options.UseForeColor = True
        Me.btnVrm.DefaultButton = False
        Me.btnVrm.DmsDataControl = Nothing
        Me.btnVrm.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnVrm.Location = New System.Drawing.Point(123, 91)
        Me.btnVrm.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnVrm.Name = "btnVrm"
        Me.btnVrm.Size = New System.Drawing.Size(46, 21)
        Me.btnVrm.TabIndex = 6
        Me.btnVrm.Text = "VRM"
        Me.btnVrm.UseVisualStyleBackColor = False
        '
        'DmsTextBox23
        '
        Me.DmsTextBox23.AIPrompt = ""
        Me.DmsTextBox23.Amc = 78
        Me.DmsTextBox23.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox23.Appearance.Options.UseFont = True
        Me.DmsTextBox23.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox23.DmsDataControl = Nothing
        Me.DmsTextBox23.HintText = ""
        Me.DmsTextBox23.IsModified = False
        Me.DmsTextBox23.IsSage = False
        Me.DmsTextBox23.Location = New System.Drawing.Point(243, 272)
        Me.DmsTextBox23.MultiLine = False
        Me.DmsTextBox23.MultiLineSeperator = "ü"
        Me.DmsTextBox23.Name = "DmsTextBox23"
        Me.DmsTextBox23.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox23.Password = False
        Me.DmsTextBox23.ReadOnly = True
        Me.DmsTextBox23.RecordName = "Jobcard"
        Me.DmsTextBox23.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DmsTextBox23.SelectionStart = CType(0, Object)
        Me.DmsTextBox23.Size = New System.Drawing.Size(112, 20)
        Me.DmsTextBox23.Svmc = 0
        Me.DmsTextBox23.TabIndex = 3
        Me.DmsTextBox23.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox23.Vmc = 0
        Me.DmsTextBox23.WordWrap = False
        '
        'Label27
        '
        Me.Label27.Location = New System.Drawing.Point(240, 255)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(58, 18)
        Me.Label27.TabIndex = 8
        Me.Label27.Text = "Key Tag"
        '
        'DmsTextBox3
        '
        Me.DmsTextBox3.AIPrompt = ""
        Me.DmsTextBox3.Amc = 46
        Me.DmsTextBox3.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox3.Appearance.Options.UseFont = True
        Me.DmsTextBox3.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox3.DmsDataControl = Nothing
        Me.DmsTextBox3.Enabled = False
        Me.DmsTextBox3.HintText = ""
        Me.DmsTextBox3.IsModified = False
        Me.DmsTextBox3.IsSage = False
        Me.DmsTextBox3.Location = New System.Drawing.Point(22, 190)
        Me.DmsTextBox3.MultiLine = False
        Me.DmsTextBox3.MultiLineSeperator = "ü"
        Me.DmsTextBox3.Name = "DmsTextBox3"
        Me.DmsTextBox3.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox3.Password = False
        Me.DmsTextBox3.ReadOnly = False
        Me.DmsTextBox3.RecordName = "Jobcard"
        Me.DmsTextBox3.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DmsTextBox3.SelectionStart = CType(0, Object)
        Me.DmsTextBox3.Size = New System.Drawing.Size(304, 38)
        Me.DmsTextBox3.Svmc = 0
        Me.DmsTextBox3.TabIndex = 5
        Me.DmsTextBox3.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox3.Vmc = 0
        Me.DmsTextBox3.WordWrap = False
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(19, 173)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(42, 14)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "Vehicle"
        '
        'DmsTextBox4
        '
        Me.DmsTextBox4.AIPrompt = ""
        Me.DmsTextBox4.Amc = 2
        Me.DmsTextBox4.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox4.Appearance.Options.UseFont = True
        Me.DmsTextBox4.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox4.DmsDataControl = Nothing
        Me.DmsTextBox4.HintText = ""
        Me.DmsTextBox4.IsModified = False
        Me.DmsTextBox4.IsSage = False
        Me.DmsTextBox4.Location = New System.Drawing.Point(22, 91)
        Me.DmsTextBox4.MultiLine = False
        Me.DmsTextBox4.MultiLineSeperator = "ü"
        Me.DmsTextBox4.Name = "DmsTextBox4"
        Me.DmsTextBox4.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox4.Password = False
        Me.DmsTextBox4.ReadOnly = True
        Me.DmsTextBox4.RecordName = "Jobcard"
        Me.DmsTextBox4.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DmsTextBox4.SelectionStart = CType(0, Object)
        Me.DmsTextBox4.Size = New System.Drawing.Size(95, 20)
        Me.DmsTextBox4.Svmc = 0
        Me.DmsTextBox4.TabIndex = 4
        Me.DmsTextBox4.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox4.Vmc = 0
        Me.DmsTextBox4.WordWrap = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(19, 75)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(81, 13)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "Registration No"
        '
        'DmsTextBox2
        '
        Me.DmsTextBox2.AIPrompt = ""
        Me.DmsTextBox2.Amc = 45
        Me.DmsTextBox2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox2.Appearance.Options.UseFont = True
        Me.DmsTextBox2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox2.DmsDataControl = Nothing
        Me.DmsTextBox2.HintText = ""
        Me.DmsTextBox2.IsModified = False
        Me.DmsTextBox2.IsSage = False
        Me.DmsTextBox2.Location = New System.Drawing.Point(22, 141)
        Me.DmsTextBox2.MultiLine = False
        Me.DmsTextBox2.MultiLineSeperator = "ü"
        Me.DmsTextBox2.Name = "DmsTextBox2"
        Me.DmsTextBox2.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox2.Password = False
        Me.DmsTextBox2.ReadOnly = True
        Me.DmsTextBox2.RecordName = "Jobcard"
        Me.DmsTextBox2.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DmsTextBox2.SelectionStart = CType(0, Object)
        Me.DmsTextBox2.Size = New System.Drawing.Size(304, 20)
        Me.DmsTextBox2.Svmc = 0
        Me.DmsTextBox2.TabIndex = 2
        Me.DmsTextBox2.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox2.Vmc = 0
        Me.DmsTextBox2.WordWrap = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(19, 125)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(53, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Customer"
        '
        'DmsTextBox1
        '
        Me.DmsTextBox1.AIPrompt = ""
        Me.DmsTextBox1.Amc = 47
        Me.DmsTextBox1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox1.Appearance.Options.UseFont = True
        Me.DmsTextBox1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox1.DmsDataControl = Nothing
        Me.DmsTextBox1.HintText = ""
        Me.DmsTextBox1.IsModified = False
        Me.DmsTextBox1.IsSage = False
        Me.DmsTextBox1.Location = New System.Drawing.Point(22, 43)
        Me.DmsTextBox1.MultiLine = False
        Me.DmsTextBox1.MultiLineSeperator = "ü"
        Me.DmsTextBox1.Name = "DmsTextBox1"
        Me.DmsTextBox1.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox1.Password = False
        Me.DmsTextBox1.ReadOnly = True
        Me.DmsTextBox1.RecordName = "Jobcard"
        Me.DmsTextBox1.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DmsTextBox1.SelectionStart = CType(0, Object)
        Me.DmsTextBox1.Size = New System.Drawing.Size(95, 20)
        Me.DmsTextBox1.Svmc = 0
        Me.DmsTextBox1.TabIndex = 1
        Me.DmsTextBox1.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox1.Vmc = 0
        Me.DmsTextBox1.WordWrap = False
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(19, 31)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(40, 18)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Job No"
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.GroupBox2.Appearance.Options.UseBackColor = True
        Me.GroupBox2.Controls.Add(Me.FinanceLabel)
        Me.GroupBox2.Controls.Add(Me.DmsCheckBox10)
        Me.GroupBox2.Controls.Add(Me.DmsCheckBox9)
        Me.GroupBox2.Controls.Add(Me.txtStatusEstimates)
        Me.GroupBox2.Controls.Add(Me.txtStatusWipBodyshop)
        Me.GroupBox2.Controls.Add(Me.txtStatusWip)
        Me.GroupBox2.Controls.Add(Me.DmsCheckBox8)
        Me.GroupBox2.Controls.Add(Me.DmsCheckBox7)
        Me.GroupBox2.Controls.Add(Me.DmsTextBox10)
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Controls.Add(Me.DmsCheckBox6)
        Me.GroupBox2.Controls.Add(Me.DmsCheckBox5)
        Me.GroupBox2.Controls.Add(Me.DmsCheckBox4)
        Me.GroupBox2.Controls.Add(Me.DmsCheckBox3)
        Me.GroupBox2.Controls.Add(Me.DmsTextBox8)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.DmsTextBox9)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.DmsTextBox7)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.DmsTextBox6)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.txtStatus)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Location = New System.Drawing.Point(3, 634)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox2.ShowCaption = False
        Me.GroupBox2.Size = New System.Drawing.Size(1901, 89)
        Me.GroupBox2.TabIndex = 3
        '
        'FinanceLabel
        '
        Me.FinanceLabel.BackColor = System.Drawing.Color.Yellow
        Me.FinanceLabel.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FinanceLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.FinanceLabel.Location = New System.Drawing.Point(1140, 13)
        Me.FinanceLabel.Name = "FinanceLabel"
        Me.FinanceLabel.Size = New System.Drawing.Size(192, 49)
        Me.FinanceLabel.TabIndex = 25
        Me.FinanceLabel.Text = "Bumper Finance"
        Me.FinanceLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FinanceLabel.Visible = False
        '
        'DmsCheckBox10
        '
        Me.DmsCheckBox10.Amc = 234
        Me.DmsCheckBox10.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.DmsCheckBox10.DmsDataControl = Nothing
        Me.DmsCheckBox10.enabled = False
        Me.DmsCheckBox10.FlatStyle = "Flat"
        Me.DmsCheckBox10.Location = New System.Drawing.Point(885, 63)
        Me.DmsCheckBox10.Name = "DmsCheckBox10"
        Me.DmsCheckBox10.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox10.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox10.Properties.Appearance.Options.UseForeColor = True
        Me.DmsCheckBox10.Properties.Caption = "VHC"
        Me.DmsCheckBox10.RecordName = "Jobcard"
        Me.DmsCheckBox10.Size = New System.Drawing.Size(100, 19)
        Me.DmsCheckBox10.Svmc = 0
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
    End Sub
#End Region
End Class
