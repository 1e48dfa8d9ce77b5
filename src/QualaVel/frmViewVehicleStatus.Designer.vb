Partial Class FrmViewVehicleStatus
    Inherits TalvoTia.frmDmsBase

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmViewVehicleStatus))
        Me.RibbonControl1 = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.rMnuAccept = New DevExpress.XtraBars.BarButtonItem()
        Me.rmenuSalesOrder = New DevExpress.XtraBars.BarButtonItem()
        Me.rmnuCancelOrder = New DevExpress.XtraBars.BarButtonItem()
        Me.rMnuAllocateReg = New DevExpress.XtraBars.BarButtonItem()
        Me.rMnuDeliver = New DevExpress.XtraBars.BarButtonItem()
        Me.rMnuInvoice = New DevExpress.XtraBars.BarButtonItem()
        Me.rmnuSupplementary = New DevExpress.XtraBars.BarButtonItem()
        Me.rmnuCloseDeal = New DevExpress.XtraBars.BarButtonItem()
        Me.rmnuCreditInvoice = New DevExpress.XtraBars.BarButtonItem()
        Me.rmnuDealerTransfer = New DevExpress.XtraBars.BarButtonItem()
        Me.rmnnuConfigureSplit = New DevExpress.XtraBars.BarButtonItem()
        Me.rmnuProcessTradeSale = New DevExpress.XtraBars.BarButtonItem()
        Me.rmnuSalesSheet = New DevExpress.XtraBars.BarButtonItem()
        Me.rmnuCostsAnalysis = New DevExpress.XtraBars.BarButtonItem()
        Me.rmnuViewSalesOrder = New DevExpress.XtraBars.BarButtonItem()
        Me.mnuViewProfitAnalysis = New DevExpress.XtraBars.BarButtonItem()
        Me.rmnuStatementofAccount = New DevExpress.XtraBars.BarButtonItem()
        Me.rmnuViewAppraisal = New DevExpress.XtraBars.BarButtonItem()
        Me.rmnuViewAudit = New DevExpress.XtraBars.BarButtonItem()
        Me.rmnuPostConsignment = New DevExpress.XtraBars.BarButtonItem()
        Me.rmnuPostInvoice = New DevExpress.XtraBars.BarButtonItem()
        Me.rmnuPostBonus = New DevExpress.XtraBars.BarButtonItem()
        Me.rmnuPostReceipt = New DevExpress.XtraBars.BarButtonItem()
        Me.rmnuWriteDown = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSubItem7 = New DevExpress.XtraBars.BarSubItem()
        Me.rmnuSplit = New DevExpress.XtraBars.BarButtonItem()
        Me.rmnuMerge = New DevExpress.XtraBars.BarButtonItem()
        Me.rmnuTransferBranch = New DevExpress.XtraBars.BarButtonItem()
        Me.rmnuClose = New DevExpress.XtraBars.BarButtonItem()
        Me.rmnuDeleteStockRecord = New DevExpress.XtraBars.BarButtonItem()
        Me.btnEnquiries = New DevExpress.XtraBars.BarButtonItem()
        Me.BtnPrintSalesForm = New DevExpress.XtraBars.BarButtonItem()
        Me.BtnAutoTraderStockManagement2 = New DevExpress.XtraBars.BarButtonItem()
        Me.btnMoveStatus = New DevExpress.XtraBars.BarButtonItem()
        Me.brnManageImages = New DevExpress.XtraBars.BarButtonItem()
        Me.btnEmailImages = New DevExpress.XtraBars.BarButtonItem()
        Me.btnAuction = New DevExpress.XtraBars.BarButtonItem()
        Me.btnNiVat = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.publishBtn = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem3 = New DevExpress.XtraBars.BarButtonItem()
        Me.btnAssignCosts2 = New DevExpress.XtraBars.BarButtonItem()
        Me.btnCreateWorkshopJob = New DevExpress.XtraBars.BarButtonItem()
        Me.btnCreatePurchaseOrder2 = New DevExpress.XtraBars.BarButtonItem()
        Me.btnFilingSheet = New DevExpress.XtraBars.BarButtonItem()
        Me.btnUpdateVehicleDescription2 = New DevExpress.XtraBars.BarButtonItem()
        Me.btnDept2 = New DevExpress.XtraBars.BarButtonItem()
        Me.btnRemoveReg2 = New DevExpress.XtraBars.BarButtonItem()
        Me.btnUpdateSpec2 = New DevExpress.XtraBars.BarButtonItem()
        Me.btnChangeColour2 = New DevExpress.XtraBars.BarButtonItem()
        Me.btnCloseDetails = New DevExpress.XtraBars.BarButtonItem()
        Me.btnViewCustomer2 = New DevExpress.XtraBars.BarButtonItem()
        Me.btnSalesCategory2 = New DevExpress.XtraBars.BarButtonItem()
        Me.btnViewInvoice2 = New DevExpress.XtraBars.BarButtonItem()
        Me.btnShowReceipts2 = New DevExpress.XtraBars.BarButtonItem()
        Me.btnCloseDebtors = New DevExpress.XtraBars.BarButtonItem()
        Me.btnTransferToSl2 = New DevExpress.XtraBars.BarButtonItem()
        Me.btnCreateVehiclePurchaseOrder = New DevExpress.XtraBars.BarButtonItem()
        Me.btnBookDelivery2 = New DevExpress.XtraBars.BarButtonItem()
        Me.btnScheduleDelivery2 = New DevExpress.XtraBars.BarButtonItem()
        Me.btnPxViewAppraisal2 = New DevExpress.XtraBars.BarButtonItem()
        Me.btnAcceptPx2 = New DevExpress.XtraBars.BarButtonItem()
        Me.btnReprintPurchaseOrder2 = New DevExpress.XtraBars.BarButtonItem()
        Me.btnPostSettlement2 = New DevExpress.XtraBars.BarButtonItem()
        Me.btnAdopt2 = New DevExpress.XtraBars.BarButtonItem()
        Me.btnServiceHistory = New DevExpress.XtraBars.BarButtonItem()
        Me.btnViewDocuments = New DevExpress.XtraBars.BarButtonItem()
        Me.btnReserve2 = New DevExpress.XtraBars.BarButtonItem()
        Me.btnViewExtended = New DevExpress.XtraBars.BarButtonItem()
        Me.btnKeyNos = New DevExpress.XtraBars.BarButtonItem()
        Me.btnClosePurchase = New DevExpress.XtraBars.BarButtonItem()
        Me.btnClosePreparation = New DevExpress.XtraBars.BarButtonItem()
        Me.btnCloseUtilities = New DevExpress.XtraBars.BarButtonItem()
        Me.btnUserDefined = New DevExpress.XtraBars.BarButtonItem()
        Me.btnProvenenanceCheck = New DevExpress.XtraBars.BarButtonItem()
        Me.btnValuation = New DevExpress.XtraBars.BarButtonItem()
        Me.btnViewPx = New DevExpress.XtraBars.BarButtonItem()
        Me.ribbonDetails = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup11 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup12 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup14 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.ribbonSalesStatus = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup15 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup16 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup17 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup18 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.ribbonDebtors = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup19 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup20 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.ribbonPurchase = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup21 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup22 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup23 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup3 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPreparation = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup9 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup10 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup5 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.ribbonPx = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup25 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.ribbonPageAdvertising = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup8 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.ribbonUtilities = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup4 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup6 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.GalleryDropDown1 = New DevExpress.XtraBars.Ribbon.GalleryDropDown(Me.components)
        Me.BtnAutoTraderStockManagement = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup13 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarButtonItem4 = New DevExpress.XtraBars.BarButtonItem()
        Me.TabControlMain = New DorleVo.NavTabControl()
        Me.TabPurchaseStatus = New DevExpress.XtraTab.XtraTabPage()
        Me.btnChangeSupplier = New DorleVo.DmsButton()
        Me.btnPXViewDetails = New DorleVo.DmsButton()
        Me.Label102 = New DorleVo.DmsLabel()
        Me.Label99 = New DorleVo.DmsLabel()
        Me.GroupBox9 = New DorleVo.DmsGroupControl()
        Me.DmsCheckBox5 = New DorleVo.DmsCheckBox()
        Me.DmsTextBox64 = New DorleVo.DmsTextBox()
        Me.GroupBox7 = New DorleVo.DmsGroupControl()
        Me.DmsLabel28 = New DorleVo.DmsLabel()
        Me.DmsTextBox93 = New DorleVo.DmsTextBox()
        Me.Label95 = New DorleVo.DmsLabel()
        Me.tblStockPlanPaymentSchedule = New DorleVo.DmsTable()
        Me.DmsTextBox41 = New DorleVo.DmsTextBox()
        Me.Label94 = New DorleVo.DmsLabel()
        Me.btnUpdateStockPlan = New DorleVo.DmsButton()
        Me.DmsTextBox61 = New DorleVo.DmsTextBox()
        Me.Label91 = New DorleVo.DmsLabel()
        Me.DmsTextBox60 = New DorleVo.DmsTextBox()
        Me.Label90 = New DorleVo.DmsLabel()
        Me.DmsTextBox59 = New DorleVo.DmsTextBox()
        Me.Label89 = New DorleVo.DmsLabel()
        Me.Label88 = New DorleVo.DmsLabel()
        Me.DmsTextBox58 = New DorleVo.DmsTextBox()
        Me.Label87 = New DorleVo.DmsLabel()
        Me.GroupBox4 = New DorleVo.DmsGroupControl()
        Me.DmsTextBox46 = New DorleVo.DmsTextBox()
        Me.Label67 = New DorleVo.DmsLabel()
        Me.DmsTextBox47 = New DorleVo.DmsTextBox()
        Me.Label68 = New DorleVo.DmsLabel()
        Me.DmsTextBox48 = New DorleVo.DmsTextBox()
        Me.Label69 = New DorleVo.DmsLabel()
        Me.GroupBox2 = New DorleVo.DmsGroupControl()
        Me.DmsTextBox45 = New DorleVo.DmsTextBox()
        Me.Label66 = New DorleVo.DmsLabel()
        Me.DmsTextBox43 = New DorleVo.DmsTextBox()
        Me.Label65 = New DorleVo.DmsLabel()
        Me.DmsTextBox32 = New DorleVo.DmsTextBox()
        Me.Label64 = New DorleVo.DmsLabel()
        Me.Label59 = New DorleVo.DmsLabel()
        Me.lblMarginType = New DorleVo.DmsLabel()
        Me.lblMarginPurchase = New DorleVo.DmsLabel()
        Me.Label6 = New DorleVo.DmsLabel()
        Me.Label5 = New DorleVo.DmsLabel()
        Me.Label4 = New DorleVo.DmsLabel()
        Me.Label41 = New DorleVo.DmsLabel()
        Me.Label21 = New DorleVo.DmsLabel()
        Me.Label40 = New DorleVo.DmsLabel()
        Me.Label16 = New DorleVo.DmsLabel()
        Me.DmsTextBox3 = New DorleVo.DmsTextBox()
        Me.DmsTextBox65 = New DorleVo.DmsTextBox()
        Me.txtVehicleType = New DorleVo.DmsLookup()
        Me.DmsTextBox35 = New DorleVo.DmsTextBox()
        Me.txtMargin = New DorleVo.DmsLookup()
        Me.txtMarginPurchase = New DorleVo.DmsTextBox()
        Me.DmsLookup1 = New DorleVo.DmsLookup()
        Me.DmsTextBox24 = New DorleVo.DmsTextBox()
        Me.DmsTextBox23 = New DorleVo.DmsTextBox()
        Me.DmsTextBox22 = New DorleVo.DmsTextBox()
        Me.DmsTextBox21 = New DorleVo.DmsTextBox()
        Me.txtSupplier = New DorleVo.DmsTextBox()
        Me.DmsTextBox20 = New DorleVo.DmsTextBox()
        Me.TabDetails = New DevExpress.XtraTab.XtraTabPage()
        Me.LblSerial = New DorleVo.DmsLabel()
        Me.TxtSerialNumber = New DorleVo.DmsTextBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.txtSpareKeyNotes = New DorleVo.DmsTextBox()
        Me.lblSpareKeyNotes = New DorleVo.DmsLabel()
        Me.DmsCheckBox26 = New DorleVo.DmsCheckBox()
        Me.Label103 = New DorleVo.DmsLabel()
        Me.DmsTextBox68 = New DorleVo.DmsTextBox()
        Me.DmsLabel18 = New DorleVo.DmsLabel()
        Me.DmsLookup9 = New DorleVo.DmsLookup()
        Me.DmsLabel16 = New DorleVo.DmsLabel()
        Me.DmsTextBox83 = New DorleVo.DmsTextBox()
        Me.DmsCheckBox25 = New DorleVo.DmsCheckBox()
        Me.DmsLabel15 = New DorleVo.DmsLabel()
        Me.DmsTextBox82 = New DorleVo.DmsTextBox()
        Me.DmsCheckBox24 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox23 = New DorleVo.DmsCheckBox()
        Me.DmsLabel14 = New DorleVo.DmsLabel()
        Me.DmsTextBox81 = New DorleVo.DmsTextBox()
        Me.DmsLabel13 = New DorleVo.DmsLabel()
        Me.DmsTextBox80 = New DorleVo.DmsTextBox()
        Me.DmsCheckBox22 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox21 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox20 = New DorleVo.DmsCheckBox()
        Me.DmsLookup7 = New DorleVo.DmsLookup()
        Me.DmsLabel11 = New DorleVo.DmsLabel()
        Me.DmsCheckBox13 = New DorleVo.DmsCheckBox()
        Me.btnChangeLocation = New DorleVo.DmsButton()
        Me.lblBoatName = New DorleVo.DmsLabel()
        Me.dmsTxtBoatName = New DorleVo.DmsTextBox()
        Me.DmsLookup6 = New DorleVo.DmsLookup()
        Me.VANDmsTextBox = New DorleVo.DmsTextBox()
        Me.VANLabel = New DorleVo.DmsLabel()
        Me.DmsTextBox40 = New DorleVo.DmsTextBox()
        Me.Label93 = New DorleVo.DmsLabel()
        Me.Label10 = New DorleVo.DmsLabel()
        Me.DmsTextBox18 = New DorleVo.DmsTextBox()
        Me.DmsTextBox26 = New DorleVo.DmsTextBox()
        Me.Label8 = New DorleVo.DmsLabel()
        Me.Label7 = New DorleVo.DmsLabel()
        Me.DmsTextBox25 = New DorleVo.DmsTextBox()
        Me.DmsTextBox2 = New DorleVo.DmsTextBox()
        Me.DmsTextBox6 = New DorleVo.DmsTextBox()
        Me.Label34 = New DorleVo.DmsLabel()
        Me.txtRegNo = New DorleVo.DmsTextBox()
        Me.Label35 = New DorleVo.DmsLabel()
        Me.Label12 = New DorleVo.DmsLabel()
        Me.DmsTextBox9 = New DorleVo.DmsTextBox()
        Me.Label38 = New DorleVo.DmsLabel()
        Me.Label39 = New DorleVo.DmsLabel()
        Me.DmsTextBox10 = New DorleVo.DmsTextBox()
        Me.DmsTextBox7 = New DorleVo.DmsTextBox()
        Me.Label36 = New DorleVo.DmsLabel()
        Me.Label37 = New DorleVo.DmsLabel()
        Me.DmsTextBox8 = New DorleVo.DmsTextBox()
        Me.TabSalesStatus = New DevExpress.XtraTab.XtraTabPage()
        Me.btnChangeSalesperson = New DorleVo.DmsButton()
        Me.DmsGroupControl1 = New DorleVo.DmsGroupControl()
        Me.DmsTextBox92 = New DorleVo.DmsTextBox()
        Me.DmsTextBox91 = New DorleVo.DmsTextBox()
        Me.DmsTextBox90 = New DorleVo.DmsTextBox()
        Me.Label28 = New DorleVo.DmsLabel()
        Me.Label27 = New DorleVo.DmsLabel()
        Me.Label26 = New DorleVo.DmsLabel()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.DmsLabel17 = New DorleVo.DmsLabel()
        Me.btnReassignBusinessManager = New DorleVo.DmsButton()
        Me.DmsTextBox84 = New DorleVo.DmsTextBox()
        Me.btnEbay = New DorleVo.DmsButton()
        Me.txtSoldinBranch = New DorleVo.DmsLookup()
        Me.lblSoldinBranch = New DorleVo.DmsLabel()
        Me.Label86 = New DorleVo.DmsLabel()
        Me.Label83 = New DorleVo.DmsLabel()
        Me.Label82 = New DorleVo.DmsLabel()
        Me.lblInStock = New DorleVo.DmsLabel()
        Me.Label17 = New DorleVo.DmsLabel()
        Me.Label18 = New DorleVo.DmsLabel()
        Me.Label19 = New DorleVo.DmsLabel()
        Me.Label20 = New DorleVo.DmsLabel()
        Me.lblDelivery = New DorleVo.DmsLabel()
        Me.lblDealClosed = New DorleVo.DmsLabel()
        Me.Label23 = New DorleVo.DmsLabel()
        Me.Label24 = New DorleVo.DmsLabel()
        Me.DmsCheckBox3 = New DorleVo.DmsCheckBox()
        Me.txtDeliveryTime = New DorleVo.DmsTextBox()
        Me.DmsTextBox57 = New DorleVo.DmsTextBox()
        Me.DmsTextBox56 = New DorleVo.DmsTextBox()
        Me.DmsTextBox55 = New DorleVo.DmsTextBox()
        Me.txtInStock = New DorleVo.DmsTextBox()
        Me.DmsCheckBox2 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox1 = New DorleVo.DmsCheckBox()
        Me.DmsTextBox13 = New DorleVo.DmsTextBox()
        Me.txtSalesOrderDate = New DorleVo.DmsTextBox()
        Me.DmsTextBox12 = New DorleVo.DmsTextBox()
        Me.txtInvoiceDate = New DorleVo.DmsTextBox()
        Me.txtDelivery = New DorleVo.DmsTextBox()
        Me.txtCloseDate = New DorleVo.DmsTextBox()
        Me.txtSalesman = New DorleVo.DmsTextBox()
        Me.DmsTextBox17 = New DorleVo.DmsTextBox()
        Me.TabDebtors = New DevExpress.XtraTab.XtraTabPage()
        Me.DmsTextBox66 = New DorleVo.DmsTextBox()
        Me.Label100 = New DorleVo.DmsLabel()
        Me.Label96 = New DorleVo.DmsLabel()
        Me.grpReceiptsSubsidies = New DorleVo.DmsGroupControl()
        Me.tblReceiptsSubsidies = New DorleVo.DmsTable()
        Me.Label70 = New DorleVo.DmsLabel()
        Me.Label45 = New DorleVo.DmsLabel()
        Me.Label44 = New DorleVo.DmsLabel()
        Me.Label43 = New DorleVo.DmsLabel()
        Me.Label42 = New DorleVo.DmsLabel()
        Me.Label14 = New DorleVo.DmsLabel()
        Me.Label13 = New DorleVo.DmsLabel()
        Me.DmsTextBox44 = New DorleVo.DmsTextBox()
        Me.DmsTextBox34 = New DorleVo.DmsTextBox()
        Me.DmsTextBox33 = New DorleVo.DmsTextBox()
        Me.txtFinCommissionDue = New DorleVo.DmsTextBox()
        Me.DmsTextBox31 = New DorleVo.DmsTextBox()
        Me.DmsTextBox30 = New DorleVo.DmsTextBox()
        Me.DmsTextBox29 = New DorleVo.DmsTextBox()
        Me.DmsTextBox28 = New DorleVo.DmsTextBox()
        Me.TabPdiPrep = New DevExpress.XtraTab.XtraTabPage()
        Me.DmsLabel29 = New DorleVo.DmsLabel()
        Me.DmsLookup12 = New DorleVo.DmsLookup()
        Me.GroupBox8 = New DorleVo.DmsGroupControl()
        Me.frmMotUpdate = New DorleVo.DmsButton()
        Me.DmsTextBox63 = New DorleVo.DmsTextBox()
        Me.DmsTextBox62 = New DorleVo.DmsTextBox()
        Me.Label98 = New DorleVo.DmsLabel()
        Me.Label97 = New DorleVo.DmsLabel()
        Me.GroupBox6 = New DorleVo.DmsGroupControl()
        Me.btnNonMechPO = New DorleVo.DmsButton()
        Me.DmsLabel30 = New DorleVo.DmsLabel()
        Me.tableJobs = New DorleVo.DmsTable()
        Me.DmsCheckBox4 = New DorleVo.DmsCheckBox()
        Me.btnNonMechComplete = New DorleVo.DmsButton()
        Me.btnAddMech = New DorleVo.DmsButton()
        Me.tableNonMechPrep = New DorleVo.DmsTable()
        Me.Label85 = New DorleVo.DmsLabel()
        Me.Label84 = New DorleVo.DmsLabel()
        Me.btnNonMechRequest = New DorleVo.DmsButton()
        Me.txtEstPrepCost = New DorleVo.DmsTextBox()
        Me.tableMechRequirements = New DorleVo.DmsTable()
        Me.Label11 = New DorleVo.DmsLabel()
        Me.Label63 = New DorleVo.DmsLabel()
        Me.DmsLookup2 = New DorleVo.DmsLookup()
        Me.TabPxDetails = New DevExpress.XtraTab.XtraTabPage()
        Me.DmsGroupControl2 = New DorleVo.DmsGroupControl()
        Me.pxUnderwritingNotes = New DorleVo.DmsTextBox()
        Me.Label104 = New DorleVo.DmsLabel()
        Me.txtPxCount = New DorleVo.DmsLabel()
        Me.Label61 = New DorleVo.DmsLabel()
        Me.Label60 = New DorleVo.DmsLabel()
        Me.Label58 = New DorleVo.DmsLabel()
        Me.Label57 = New DorleVo.DmsLabel()
        Me.Label56 = New DorleVo.DmsLabel()
        Me.Label55 = New DorleVo.DmsLabel()
        Me.Label54 = New DorleVo.DmsLabel()
        Me.Label53 = New DorleVo.DmsLabel()
        Me.Label52 = New DorleVo.DmsLabel()
        Me.Label51 = New DorleVo.DmsLabel()
        Me.Label50 = New DorleVo.DmsLabel()
        Me.Label49 = New DorleVo.DmsLabel()
        Me.Label48 = New DorleVo.DmsLabel()
        Me.Label47 = New DorleVo.DmsLabel()
        Me.Label46 = New DorleVo.DmsLabel()
        Me.txtPxMiles = New DorleVo.DmsTextBox()
        Me.btnNextPx = New DorleVo.DmsButton()
        Me.btnPrevPx = New DorleVo.DmsButton()
        Me.txtPxPaymentDate = New DorleVo.DmsTextBox()
        Me.txtPxChqNo = New DorleVo.DmsTextBox()
        Me.txPxSettlementContrad = New DorleVo.DmsCheckBox()
        Me.txtPxPaidAmount = New DorleVo.DmsTextBox()
        Me.txtPxSettlementAgreement = New DorleVo.DmsTextBox()
        Me.txtPxSettlementValue = New DorleVo.DmsTextBox()
        Me.txtPxEstimatedFlag = New DorleVo.DmsCheckBox()
        Me.txtPxSettlementFinanceCo = New DorleVo.DmsTextBox()
        Me.txtPxSIV = New DorleVo.DmsTextBox()
        Me.txtPxPurchasePrice = New DorleVo.DmsTextBox()
        Me.PxStatus = New DorleVo.DmsTextBox()
        Me.txtPxReg = New DorleVo.DmsTextBox()
        Me.txtPxModel = New DorleVo.DmsTextBox()
        Me.txtPxMake = New DorleVo.DmsTextBox()
        Me.txtPxStockNo = New DorleVo.DmsTextBox()
        Me.TabProvenance = New DevExpress.XtraTab.XtraTabPage()
        Me.btnHPI = New DorleVo.DmsButton()
        Me.btnViewHPI = New DorleVo.DmsButton()
        Me.DmsTextBox42 = New DorleVo.DmsTextBox()
        Me.Label62 = New DorleVo.DmsLabel()
        Me.tabManufacturerWarranty = New DevExpress.XtraTab.XtraTabPage()
        Me.DmsTextBox88 = New DorleVo.DmsTextBox()
        Me.DmsLabel26 = New DorleVo.DmsLabel()
        Me.DmsLabel27 = New DorleVo.DmsLabel()
        Me.DmsTextBox89 = New DorleVo.DmsTextBox()
        Me.TabExtraInfo = New DevExpress.XtraTab.XtraTabPage()
        Me.TabDetails2 = New DevExpress.XtraTab.XtraTabPage()
        Me.Label29 = New DorleVo.DmsLabel()
        Me.Label33 = New DorleVo.DmsLabel()
        Me.Label30 = New DorleVo.DmsLabel()
        Me.Label31 = New DorleVo.DmsLabel()
        Me.Label32 = New DorleVo.DmsLabel()
        Me.txtDealFile = New DorleVo.DmsTextBox()
        Me.txtCommissionableCostUpdated = New DorleVo.DmsTextBox()
        Me.txtSupplierOrderRaised = New DorleVo.DmsTextBox()
        Me.txtCommissionableCost = New DorleVo.DmsTextBox()
        Me.txtOrderNo = New DorleVo.DmsTextBox()
        Me.TabUserDefined = New DevExpress.XtraTab.XtraTabPage()
        Me.XtraTabPage5 = New DevExpress.XtraTab.XtraTabPage()
        Me.tabAdvertising = New DevExpress.XtraTab.XtraTabPage()
        Me.GroupControl1 = New DorleVo.DmsGroupControl()
        Me.DmsTextBox16 = New DorleVo.DmsTextBox()
        Me.DmsLabel5 = New DorleVo.DmsLabel()
        Me.txtStockNo = New DorleVo.DmsTextBox()
        Me.lupVehicleCategory = New DorleVo.DmsLookup()
        Me.Label71 = New DorleVo.DmsLabel()
        Me.lblVehicleCategory = New DorleVo.DmsLabel()
        Me.Label108 = New DorleVo.DmsLabel()
        Me.DmsTextBox1 = New DorleVo.DmsTextBox()
        Me.DmsTextBox15 = New DorleVo.DmsTextBox()
        Me.DmsTextBox4 = New DorleVo.DmsTextBox()
        Me.Label3 = New DorleVo.DmsLabel()
        Me.DmsTextBox5 = New DorleVo.DmsTextBox()
        Me.Label2 = New DorleVo.DmsLabel()
        Me.Label1 = New DorleVo.DmsLabel()
        Me.GroupBox3 = New DorleVo.DmsGroupControl()
        Me.txtSiv = New DorleVo.DmsTextBox()
        Me.Label15 = New DorleVo.DmsLabel()
        Me.txtSalePrice = New DorleVo.DmsTextBox()
        Me.Label25 = New DorleVo.DmsLabel()
        Me.DmsButton1 = New DorleVo.DmsButton()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.grpVehicle = New DorleVo.DmsGroupControl()
        Me.RibbonPageGroup24 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPage7 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.BarButtonItem5 = New DevExpress.XtraBars.BarButtonItem()
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GalleryDropDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TabControlMain, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControlMain.SuspendLayout()
        Me.TabPurchaseStatus.SuspendLayout()
        CType(Me.GroupBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox9.SuspendLayout()
        CType(Me.DmsCheckBox5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox7.SuspendLayout()
        CType(Me.GroupBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        CType(Me.GroupBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.TabDetails.SuspendLayout()
        CType(Me.DmsCheckBox26.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox25.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox24.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox23.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox22.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox21.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox20.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox13.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabSalesStatus.SuspendLayout()
        CType(Me.DmsGroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DmsGroupControl1.SuspendLayout()
        CType(Me.DmsCheckBox3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabDebtors.SuspendLayout()
        CType(Me.grpReceiptsSubsidies, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpReceiptsSubsidies.SuspendLayout()
        Me.TabPdiPrep.SuspendLayout()
        CType(Me.GroupBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox8.SuspendLayout()
        CType(Me.GroupBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox6.SuspendLayout()
        CType(Me.DmsCheckBox4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPxDetails.SuspendLayout()
        CType(Me.DmsGroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DmsGroupControl2.SuspendLayout()
        CType(Me.txPxSettlementContrad.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPxEstimatedFlag.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabProvenance.SuspendLayout()
        Me.tabManufacturerWarranty.SuspendLayout()
        Me.TabDetails2.SuspendLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.GroupBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.grpVehicle, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpVehicle.SuspendLayout()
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
        Me.RibbonControl1.AllowMinimizeRibbon = False
        Me.RibbonControl1.ExpandCollapseItem.Id = 0
        Me.RibbonControl1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl1.ExpandCollapseItem, Me.rMnuAccept, Me.rmenuSalesOrder, Me.rmnuCancelOrder, Me.rMnuAllocateReg, Me.rMnuDeliver, Me.rMnuInvoice, Me.rmnuSupplementary, Me.rmnuCloseDeal, Me.rmnuCreditInvoice, Me.rmnuDealerTransfer, Me.rmnnuConfigureSplit, Me.rmnuProcessTradeSale, Me.rmnuSalesSheet, Me.rmnuCostsAnalysis, Me.rmnuViewSalesOrder, Me.mnuViewProfitAnalysis, Me.rmnuStatementofAccount, Me.rmnuViewAppraisal, Me.rmnuViewAudit, Me.rmnuPostConsignment, Me.rmnuPostInvoice, Me.rmnuPostBonus, Me.rmnuPostReceipt, Me.rmnuWriteDown, Me.BarSubItem7, Me.rmnuSplit, Me.rmnuMerge, Me.rmnuTransferBranch, Me.rmnuClose, Me.rmnuDeleteStockRecord, Me.btnEnquiries, Me.BtnPrintSalesForm, Me.BtnAutoTraderStockManagement2, Me.btnMoveStatus, Me.brnManageImages, Me.btnEmailImages, Me.btnAuction, Me.btnNiVat, Me.BarButtonItem2, Me.publishBtn, Me.BarButtonItem3, Me.btnAssignCosts2, Me.btnCreateWorkshopJob, Me.btnCreatePurchaseOrder2, Me.btnFilingSheet, Me.btnUpdateVehicleDescription2, Me.btnDept2, Me.btnRemoveReg2, Me.btnUpdateSpec2, Me.btnChangeColour2, Me.btnCloseDetails, Me.btnViewCustomer2, Me.btnSalesCategory2, Me.btnViewInvoice2, Me.btnShowReceipts2, Me.btnCloseDebtors, Me.btnTransferToSl2, Me.btnCreateVehiclePurchaseOrder, Me.btnBookDelivery2, Me.btnScheduleDelivery2, Me.btnPxViewAppraisal2, Me.btnAcceptPx2, Me.btnReprintPurchaseOrder2, Me.btnPostSettlement2, Me.btnAdopt2, Me.btnServiceHistory, Me.btnViewDocuments, Me.btnReserve2, Me.btnViewExtended, Me.btnKeyNos, Me.btnClosePurchase, Me.btnClosePreparation, Me.btnCloseUtilities, Me.btnUserDefined, Me.btnProvenenanceCheck, Me.btnValuation, Me.btnViewPx})
        Me.RibbonControl1.Location = New System.Drawing.Point(5, 0)
        Me.RibbonControl1.MaxItemId = 90
        Me.RibbonControl1.Name = "RibbonControl1"
        Me.RibbonControl1.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.ribbonDetails, Me.ribbonSalesStatus, Me.ribbonDebtors, Me.ribbonPurchase, Me.RibbonPreparation, Me.ribbonPx, Me.ribbonPageAdvertising, Me.ribbonUtilities})
        Me.RibbonControl1.ShowApplicationButton = DevExpress.Utils.DefaultBoolean.False
        Me.RibbonControl1.ShowQatLocationSelector = False
        Me.RibbonControl1.ShowToolbarCustomizeItem = False
        Me.RibbonControl1.Size = New System.Drawing.Size(1547, 133)
        Me.RibbonControl1.Toolbar.ShowCustomizeItem = False
        Me.RibbonControl1.ToolbarLocation = DevExpress.XtraBars.Ribbon.RibbonQuickAccessToolbarLocation.Hidden
        '
        'rMnuAccept
        '
        Me.rMnuAccept.Caption = "Accept Vehicle"
        Me.rMnuAccept.CausesValidation = True
        Me.rMnuAccept.Id = 1
        Me.rMnuAccept.ImageOptions.ImageUri.Uri = "AddItem"
        Me.rMnuAccept.ImageOptions.LargeImageIndex = 1
        Me.rMnuAccept.Name = "rMnuAccept"
        '
        'rmenuSalesOrder
        '
        Me.rmenuSalesOrder.Caption = "Create/Update Sales Order"
        Me.rmenuSalesOrder.Id = 2
        Me.rmenuSalesOrder.ImageOptions.ImageUri.Uri = "Add"
        Me.rmenuSalesOrder.Name = "rmenuSalesOrder"
        '
        'rmnuCancelOrder
        '
        Me.rmnuCancelOrder.Caption = "Cancel Order"
        Me.rmnuCancelOrder.Id = 3
        Me.rmnuCancelOrder.ImageOptions.ImageIndex = 21
        Me.rmnuCancelOrder.ImageOptions.ImageUri.Uri = "DeleteDataSource"
        Me.rmnuCancelOrder.ImageOptions.LargeImageIndex = 21
        Me.rmnuCancelOrder.Name = "rmnuCancelOrder"
        '
        'rMnuAllocateReg
        '
        Me.rMnuAllocateReg.Caption = "Allocate Reg"
        Me.rMnuAllocateReg.CausesValidation = True
        Me.rMnuAllocateReg.Id = 9
        Me.rMnuAllocateReg.ImageOptions.ImageUri.Uri = "SpellCheckAsYouType"
        Me.rMnuAllocateReg.Name = "rMnuAllocateReg"
        '
        'rMnuDeliver
        '
        Me.rMnuDeliver.Caption = "Deliver"
        Me.rMnuDeliver.CausesValidation = True
        Me.rMnuDeliver.Id = 10
        Me.rMnuDeliver.ImageOptions.Image = CType(resources.GetObject("rMnuDeliver.ImageOptions.Image"), System.Drawing.Image)
        Me.rMnuDeliver.ImageOptions.LargeImage = CType(resources.GetObject("rMnuDeliver.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.rMnuDeliver.Name = "rMnuDeliver"
        '
        'rMnuInvoice
        '
        Me.rMnuInvoice.Caption = "Invoice"
        Me.rMnuInvoice.Enabled = False
        Me.rMnuInvoice.Id = 11
        Me.rMnuInvoice.ImageOptions.Image = CType(resources.GetObject("rMnuInvoice.ImageOptions.Image"), System.Drawing.Image)
        Me.rMnuInvoice.ImageOptions.LargeImage = CType(resources.GetObject("rMnuInvoice.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.rMnuInvoice.Name = "rMnuInvoice"
        '
        'rmnuSupplementary
        '
        Me.rmnuSupplementary.Caption = "Supplementary Invoice"
        Me.rmnuSupplementary.Id = 12
        Me.rmnuSupplementary.ImageOptions.Image = CType(resources.GetObject("rmnuSupplementary.ImageOptions.Image"), System.Drawing.Image)
        Me.rmnuSupplementary.ImageOptions.LargeImage = CType(resources.GetObject("rmnuSupplementary.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.rmnuSupplementary.Name = "rmnuSupplementary"
        '
        'rmnuCloseDeal
        '
        Me.rmnuCloseDeal.Caption = "Close Deal"
        Me.rmnuCloseDeal.CausesValidation = True
        Me.rmnuCloseDeal.Id = 13
        Me.rmnuCloseDeal.ImageOptions.Image = CType(resources.GetObject("rmnuCloseDeal.ImageOptions.Image"), System.Drawing.Image)
        Me.rmnuCloseDeal.ImageOptions.LargeImage = CType(resources.GetObject("rmnuCloseDeal.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.rmnuCloseDeal.Name = "rmnuCloseDeal"
        '
        'rmnuCreditInvoice
        '
        Me.rmnuCreditInvoice.Caption = "Credit Invoice"
        Me.rmnuCreditInvoice.Id = 14
        Me.rmnuCreditInvoice.ImageOptions.Image = CType(resources.GetObject("rmnuCreditInvoice.ImageOptions.Image"), System.Drawing.Image)
        Me.rmnuCreditInvoice.ImageOptions.LargeImage = CType(resources.GetObject("rmnuCreditInvoice.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.rmnuCreditInvoice.Name = "rmnuCreditInvoice"
        '
        'rmnuDealerTransfer
        '
        Me.rmnuDealerTransfer.Caption = "Dealer Transfer"
        Me.rmnuDealerTransfer.Id = 15
        Me.rmnuDealerTransfer.ImageOptions.Image = CType(resources.GetObject("rmnuDealerTransfer.ImageOptions.Image"), System.Drawing.Image)
        Me.rmnuDealerTransfer.ImageOptions.LargeImage = CType(resources.GetObject("rmnuDealerTransfer.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.rmnuDealerTransfer.Name = "rmnuDealerTransfer"
        '
        'rmnnuConfigureSplit
        '
        Me.rmnnuConfigureSplit.Caption = "Configure Split"
        Me.rmnnuConfigureSplit.Id = 16
        Me.rmnnuConfigureSplit.ImageOptions.Image = CType(resources.GetObject("rmnnuConfigureSplit.ImageOptions.Image"), System.Drawing.Image)
        Me.rmnnuConfigureSplit.ImageOptions.LargeImage = CType(resources.GetObject("rmnnuConfigureSplit.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.rmnnuConfigureSplit.Name = "rmnnuConfigureSplit"
        '
        'rmnuProcessTradeSale
        '
        Me.rmnuProcessTradeSale.Caption = "Trade Sale"
        Me.rmnuProcessTradeSale.Id = 17
        Me.rmnuProcessTradeSale.ImageOptions.Image = CType(resources.GetObject("rmnuProcessTradeSale.ImageOptions.Image"), System.Drawing.Image)
        Me.rmnuProcessTradeSale.ImageOptions.LargeImage = CType(resources.GetObject("rmnuProcessTradeSale.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.rmnuProcessTradeSale.Name = "rmnuProcessTradeSale"
        '
        'rmnuSalesSheet
        '
        Me.rmnuSalesSheet.Caption = "Silent Sales Sheet"
        Me.rmnuSalesSheet.Id = 18
        Me.rmnuSalesSheet.ImageOptions.SvgImage = CType(resources.GetObject("rmnuSalesSheet.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.rmnuSalesSheet.Name = "rmnuSalesSheet"
        '
        'rmnuCostsAnalysis
        '
        Me.rmnuCostsAnalysis.Caption = "Costs Analysis"
        Me.rmnuCostsAnalysis.Id = 19
        Me.rmnuCostsAnalysis.ImageOptions.Image = CType(resources.GetObject("rmnuCostsAnalysis.ImageOptions.Image"), System.Drawing.Image)
        Me.rmnuCostsAnalysis.ImageOptions.LargeImage = CType(resources.GetObject("rmnuCostsAnalysis.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.rmnuCostsAnalysis.Name = "rmnuCostsAnalysis"
        '
        'rmnuViewSalesOrder
        '
        Me.rmnuViewSalesOrder.Caption = "View Sales Order"
        Me.rmnuViewSalesOrder.Id = 21
        Me.rmnuViewSalesOrder.ImageOptions.Image = CType(resources.GetObject("rmnuViewSalesOrder.ImageOptions.Image"), System.Drawing.Image)
        Me.rmnuViewSalesOrder.ImageOptions.LargeImage = CType(resources.GetObject("rmnuViewSalesOrder.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.rmnuViewSalesOrder.Name = "rmnuViewSalesOrder"
        Me.rmnuViewSalesOrder.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'mnuViewProfitAnalysis
        '
        Me.mnuViewProfitAnalysis.Caption = "Profit Analysis"
        Me.mnuViewProfitAnalysis.Id = 22
        Me.mnuViewProfitAnalysis.ImageOptions.Image = CType(resources.GetObject("mnuViewProfitAnalysis.ImageOptions.Image"), System.Drawing.Image)
        Me.mnuViewProfitAnalysis.ImageOptions.LargeImage = CType(resources.GetObject("mnuViewProfitAnalysis.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.mnuViewProfitAnalysis.Name = "mnuViewProfitAnalysis"
        '
        'rmnuStatementofAccount
        '
        Me.rmnuStatementofAccount.Caption = "Statement of Account"
        Me.rmnuStatementofAccount.Id = 23
        Me.rmnuStatementofAccount.ImageOptions.Image = CType(resources.GetObject("rmnuStatementofAccount.ImageOptions.Image"), System.Drawing.Image)
        Me.rmnuStatementofAccount.ImageOptions.LargeImage = CType(resources.GetObject("rmnuStatementofAccount.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.rmnuStatementofAccount.Name = "rmnuStatementofAccount"
        '
        'rmnuViewAppraisal
        '
        Me.rmnuViewAppraisal.Caption = "Appraisal"
        Me.rmnuViewAppraisal.Enabled = False
        Me.rmnuViewAppraisal.Id = 24
        Me.rmnuViewAppraisal.ImageOptions.Image = CType(resources.GetObject("rmnuViewAppraisal.ImageOptions.Image"), System.Drawing.Image)
        Me.rmnuViewAppraisal.ImageOptions.LargeImage = CType(resources.GetObject("rmnuViewAppraisal.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.rmnuViewAppraisal.Name = "rmnuViewAppraisal"
        '
        'rmnuViewAudit
        '
        Me.rmnuViewAudit.Caption = "View Audit"
        Me.rmnuViewAudit.Id = 25
        Me.rmnuViewAudit.ImageOptions.Image = CType(resources.GetObject("rmnuViewAudit.ImageOptions.Image"), System.Drawing.Image)
        Me.rmnuViewAudit.ImageOptions.LargeImage = CType(resources.GetObject("rmnuViewAudit.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.rmnuViewAudit.Name = "rmnuViewAudit"
        '
        'rmnuPostConsignment
        '
        Me.rmnuPostConsignment.Caption = "Consignment"
        Me.rmnuPostConsignment.Id = 26
        Me.rmnuPostConsignment.ImageOptions.Image = CType(resources.GetObject("rmnuPostConsignment.ImageOptions.Image"), System.Drawing.Image)
        Me.rmnuPostConsignment.ImageOptions.LargeImage = CType(resources.GetObject("rmnuPostConsignment.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.rmnuPostConsignment.Name = "rmnuPostConsignment"
        '
        'rmnuPostInvoice
        '
        Me.rmnuPostInvoice.Caption = "Post Purchase Invoice"
        Me.rmnuPostInvoice.Id = 27
        Me.rmnuPostInvoice.ImageOptions.Image = CType(resources.GetObject("rmnuPostInvoice.ImageOptions.Image"), System.Drawing.Image)
        Me.rmnuPostInvoice.ImageOptions.LargeImage = CType(resources.GetObject("rmnuPostInvoice.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.rmnuPostInvoice.Name = "rmnuPostInvoice"
        '
        'rmnuPostBonus
        '
        Me.rmnuPostBonus.Caption = "Bonus"
        Me.rmnuPostBonus.Id = 28
        Me.rmnuPostBonus.ImageOptions.Image = CType(resources.GetObject("rmnuPostBonus.ImageOptions.Image"), System.Drawing.Image)
        Me.rmnuPostBonus.ImageOptions.LargeImage = CType(resources.GetObject("rmnuPostBonus.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.rmnuPostBonus.Name = "rmnuPostBonus"
        '
        'rmnuPostReceipt
        '
        Me.rmnuPostReceipt.Caption = "Receipt"
        Me.rmnuPostReceipt.Id = 29
        Me.rmnuPostReceipt.ImageOptions.Image = CType(resources.GetObject("rmnuPostReceipt.ImageOptions.Image"), System.Drawing.Image)
        Me.rmnuPostReceipt.ImageOptions.LargeImage = CType(resources.GetObject("rmnuPostReceipt.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.rmnuPostReceipt.Name = "rmnuPostReceipt"
        '
        'rmnuWriteDown
        '
        Me.rmnuWriteDown.Caption = "Write Down"
        Me.rmnuWriteDown.Id = 30
        Me.rmnuWriteDown.ImageOptions.Image = CType(resources.GetObject("rmnuWriteDown.ImageOptions.Image"), System.Drawing.Image)
        Me.rmnuWriteDown.ImageOptions.LargeImage = CType(resources.GetObject("rmnuWriteDown.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.rmnuWriteDown.Name = "rmnuWriteDown"
        '
        'BarSubItem7
        '
        Me.BarSubItem7.Caption = "Split/Merge"
        Me.BarSubItem7.Id = 31
        Me.BarSubItem7.ImageOptions.Image = CType(resources.GetObject("BarSubItem7.ImageOptions.Image"), System.Drawing.Image)
        Me.BarSubItem7.ImageOptions.LargeImage = CType(resources.GetObject("BarSubItem7.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarSubItem7.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.rmnuSplit), New DevExpress.XtraBars.LinkPersistInfo(Me.rmnuMerge)})
        Me.BarSubItem7.Name = "BarSubItem7"
        '
        'rmnuSplit
        '
        Me.rmnuSplit.Caption = "Split"
        Me.rmnuSplit.Id = 32
        Me.rmnuSplit.Name = "rmnuSplit"
        '
        'rmnuMerge
        '
        Me.rmnuMerge.Caption = "Merge"
        Me.rmnuMerge.Id = 33
        Me.rmnuMerge.Name = "rmnuMerge"
        '
        'rmnuTransferBranch
        '
        Me.rmnuTransferBranch.Caption = "Branch Transfer"
        Me.rmnuTransferBranch.Id = 35
        Me.rmnuTransferBranch.ImageOptions.Image = CType(resources.GetObject("rmnuTransferBranch.ImageOptions.Image"), System.Drawing.Image)
        Me.rmnuTransferBranch.ImageOptions.LargeImage = CType(resources.GetObject("rmnuTransferBranch.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.rmnuTransferBranch.Name = "rmnuTransferBranch"
        '
        'rmnuClose
        '
        Me.rmnuClose.Caption = "Exit"
        Me.rmnuClose.Id = 36
        Me.rmnuClose.ImageOptions.Image = CType(resources.GetObject("rmnuClose.ImageOptions.Image"), System.Drawing.Image)
        Me.rmnuClose.ImageOptions.LargeImage = CType(resources.GetObject("rmnuClose.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.rmnuClose.Name = "rmnuClose"
        '
        'rmnuDeleteStockRecord
        '
        Me.rmnuDeleteStockRecord.Caption = "Delete Stock Record"
        Me.rmnuDeleteStockRecord.Id = 37
        Me.rmnuDeleteStockRecord.ImageOptions.Image = CType(resources.GetObject("rmnuDeleteStockRecord.ImageOptions.Image"), System.Drawing.Image)
        Me.rmnuDeleteStockRecord.ImageOptions.LargeImage = CType(resources.GetObject("rmnuDeleteStockRecord.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.rmnuDeleteStockRecord.Name = "rmnuDeleteStockRecord"
        '
        'btnEnquiries
        '
        Me.btnEnquiries.Caption = "Enquiries"
        Me.btnEnquiries.Id = 38
        Me.btnEnquiries.ImageOptions.Image = CType(resources.GetObject("btnEnquiries.ImageOptions.Image"), System.Drawing.Image)
        Me.btnEnquiries.ImageOptions.LargeImage = CType(resources.GetObject("btnEnquiries.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnEnquiries.Name = "btnEnquiries"
        '
        'BtnPrintSalesForm
        '
        Me.BtnPrintSalesForm.Caption = "Print Sales Form"
        Me.BtnPrintSalesForm.Id = 39
        Me.BtnPrintSalesForm.ImageOptions.Image = CType(resources.GetObject("BtnPrintSalesForm.ImageOptions.Image"), System.Drawing.Image)
        Me.BtnPrintSalesForm.ImageOptions.LargeImage = CType(resources.GetObject("BtnPrintSalesForm.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BtnPrintSalesForm.Name = "BtnPrintSalesForm"
        '
        'BtnAutoTraderStockManagement2
        '
        Me.BtnAutoTraderStockManagement2.Caption = "Autotrader"
        Me.BtnAutoTraderStockManagement2.Enabled = False
        Me.BtnAutoTraderStockManagement2.Id = 41
        Me.BtnAutoTraderStockManagement2.ImageOptions.SvgImage = CType(resources.GetObject("BtnAutoTraderStockManagement2.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BtnAutoTraderStockManagement2.Name = "BtnAutoTraderStockManagement2"
        '
        'btnMoveStatus
        '
        Me.btnMoveStatus.Caption = "Next Status"
        Me.btnMoveStatus.Id = 42
        Me.btnMoveStatus.ImageOptions.SvgImage = CType(resources.GetObject("btnMoveStatus.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnMoveStatus.Name = "btnMoveStatus"
        '
        'brnManageImages
        '
        Me.brnManageImages.Caption = "Manage Images"
        Me.brnManageImages.Id = 43
        Me.brnManageImages.ImageOptions.SvgImage = CType(resources.GetObject("brnManageImages.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.brnManageImages.Name = "brnManageImages"
        '
        'btnEmailImages
        '
        Me.btnEmailImages.Caption = "Email Images"
        Me.btnEmailImages.Id = 44
        Me.btnEmailImages.ImageOptions.SvgImage = CType(resources.GetObject("btnEmailImages.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnEmailImages.Name = "btnEmailImages"
        '
        'btnAuction
        '
        Me.btnAuction.Caption = "Auction"
        Me.btnAuction.Hint = "Add/Manage Auction "
        Me.btnAuction.Id = 46
        Me.btnAuction.ImageOptions.Image = CType(resources.GetObject("btnAuction.ImageOptions.Image"), System.Drawing.Image)
        Me.btnAuction.Name = "btnAuction"
        Me.btnAuction.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'btnNiVat
        '
        Me.btnNiVat.Caption = "NI Vat"
        Me.btnNiVat.Hint = "Northern Ireland Second Hand Purchase Scheme"
        Me.btnNiVat.Id = 47
        Me.btnNiVat.ImageOptions.SvgImage = CType(resources.GetObject("btnNiVat.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnNiVat.Name = "btnNiVat"
        Me.btnNiVat.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'BarButtonItem2
        '
        Me.BarButtonItem2.Caption = "AutoTrader Log"
        Me.BarButtonItem2.Id = 48
        Me.BarButtonItem2.ImageOptions.Image = CType(resources.GetObject("BarButtonItem2.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem2.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem2.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem2.Name = "BarButtonItem2"
        Me.BarButtonItem2.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'publishBtn
        '
        Me.publishBtn.Caption = "Publish"
        Me.publishBtn.Id = 50
        Me.publishBtn.ImageOptions.Image = CType(resources.GetObject("publishBtn.ImageOptions.Image"), System.Drawing.Image)
        Me.publishBtn.ImageOptions.LargeImage = CType(resources.GetObject("publishBtn.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.publishBtn.Name = "publishBtn"
        '
        'BarButtonItem3
        '
        Me.BarButtonItem3.Caption = "AutoTrader Retail Check"
        Me.BarButtonItem3.Enabled = False
        Me.BarButtonItem3.Id = 51
        Me.BarButtonItem3.ImageOptions.Image = CType(resources.GetObject("BarButtonItem3.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem3.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem3.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem3.Name = "BarButtonItem3"
        '
        'btnAssignCosts2
        '
        Me.btnAssignCosts2.Caption = "Assign Costs"
        Me.btnAssignCosts2.Id = 52
        Me.btnAssignCosts2.ImageOptions.SvgImage = CType(resources.GetObject("btnAssignCosts2.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnAssignCosts2.Name = "btnAssignCosts2"
        '
        'btnCreateWorkshopJob
        '
        Me.btnCreateWorkshopJob.Caption = "Create Job"
        Me.btnCreateWorkshopJob.Id = 53
        Me.btnCreateWorkshopJob.ImageOptions.Image = My.Resources.Resources.icons8_car_service_96
        Me.btnCreateWorkshopJob.ImageOptions.LargeImage = My.Resources.Resources.icons8_car_service_96
        Me.btnCreateWorkshopJob.Name = "btnCreateWorkshopJob"
        '
        'btnCreatePurchaseOrder2
        '
        Me.btnCreatePurchaseOrder2.Caption = "Create P/O"
        Me.btnCreatePurchaseOrder2.Id = 54
        Me.btnCreatePurchaseOrder2.ImageOptions.SvgImage = CType(resources.GetObject("btnCreatePurchaseOrder2.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnCreatePurchaseOrder2.Name = "btnCreatePurchaseOrder2"
        '
        'btnFilingSheet
        '
        Me.btnFilingSheet.Caption = "Filing Sheet"
        Me.btnFilingSheet.Id = 55
        Me.btnFilingSheet.ImageOptions.LargeImage = CType(resources.GetObject("btnFilingSheet.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnFilingSheet.Name = "btnFilingSheet"
        '
        'btnUpdateVehicleDescription2
        '
        Me.btnUpdateVehicleDescription2.Caption = "Update Description"
        Me.btnUpdateVehicleDescription2.Hint = "Update Vehicle Description"
        Me.btnUpdateVehicleDescription2.Id = 56
        Me.btnUpdateVehicleDescription2.ImageOptions.Image = CType(resources.GetObject("btnUpdateVehicleDescription2.ImageOptions.Image"), System.Drawing.Image)
        Me.btnUpdateVehicleDescription2.Name = "btnUpdateVehicleDescription2"
        Me.btnUpdateVehicleDescription2.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'btnDept2
        '
        Me.btnDept2.Caption = "Update Department"
        Me.btnDept2.Hint = "Update the department of a vehicle (if not a stock vehicle)"
        Me.btnDept2.Id = 57
        Me.btnDept2.ImageOptions.Image = CType(resources.GetObject("btnDept2.ImageOptions.Image"), System.Drawing.Image)
        Me.btnDept2.Name = "btnDept2"
        Me.btnDept2.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'btnRemoveReg2
        '
        Me.btnRemoveReg2.Caption = "Remove Reg"
        Me.btnRemoveReg2.Hint = "Remove the Registration Number from the vehicle"
        Me.btnRemoveReg2.Id = 58
        Me.btnRemoveReg2.ImageOptions.Image = CType(resources.GetObject("btnRemoveReg2.ImageOptions.Image"), System.Drawing.Image)
        Me.btnRemoveReg2.Name = "btnRemoveReg2"
        Me.btnRemoveReg2.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'btnUpdateSpec2
        '
        Me.btnUpdateSpec2.Caption = "Update Spec"
        Me.btnUpdateSpec2.Hint = "Update Vehicle Specification"
        Me.btnUpdateSpec2.Id = 59
        Me.btnUpdateSpec2.ImageOptions.Image = CType(resources.GetObject("btnUpdateSpec2.ImageOptions.Image"), System.Drawing.Image)
        Me.btnUpdateSpec2.Name = "btnUpdateSpec2"
        Me.btnUpdateSpec2.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'btnChangeColour2
        '
        Me.btnChangeColour2.Caption = "Update Colour"
        Me.btnChangeColour2.Hint = "Update the colour of the vehicle"
        Me.btnChangeColour2.Id = 60
        Me.btnChangeColour2.ImageOptions.Image = CType(resources.GetObject("btnChangeColour2.ImageOptions.Image"), System.Drawing.Image)
        Me.btnChangeColour2.Name = "btnChangeColour2"
        Me.btnChangeColour2.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'btnCloseDetails
        '
        Me.btnCloseDetails.Caption = "Close"
        Me.btnCloseDetails.Id = 61
        Me.btnCloseDetails.ImageOptions.SvgImage = CType(resources.GetObject("btnCloseDetails.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnCloseDetails.Name = "btnCloseDetails"
        '
        'btnViewCustomer2
        '
        Me.btnViewCustomer2.Caption = "Customer"
        Me.btnViewCustomer2.Hint = "View Customer Record"
        Me.btnViewCustomer2.Id = 62
        Me.btnViewCustomer2.ImageOptions.SvgImage = CType(resources.GetObject("btnViewCustomer2.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnViewCustomer2.Name = "btnViewCustomer2"
        Me.btnViewCustomer2.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'btnSalesCategory2
        '
        Me.btnSalesCategory2.Caption = "Update Sales Category"
        Me.btnSalesCategory2.Hint = "Update Sales Category"
        Me.btnSalesCategory2.Id = 63
        Me.btnSalesCategory2.ImageOptions.LargeImage = CType(resources.GetObject("btnSalesCategory2.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnSalesCategory2.Name = "btnSalesCategory2"
        '
        'btnViewInvoice2
        '
        Me.btnViewInvoice2.Caption = "View Invoice"
        Me.btnViewInvoice2.Hint = "View Copy of Invoice"
        Me.btnViewInvoice2.Id = 64
        Me.btnViewInvoice2.ImageOptions.LargeImage = CType(resources.GetObject("btnViewInvoice2.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnViewInvoice2.Name = "btnViewInvoice2"
        '
        'btnShowReceipts2
        '
        Me.btnShowReceipts2.Caption = "View Receipts"
        Me.btnShowReceipts2.Hint = "View Receipts on Vehicle"
        Me.btnShowReceipts2.Id = 65
        Me.btnShowReceipts2.ImageOptions.LargeImage = CType(resources.GetObject("btnShowReceipts2.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnShowReceipts2.Name = "btnShowReceipts2"
        '
        'btnCloseDebtors
        '
        Me.btnCloseDebtors.Caption = "Close"
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
        InitializeComponentPart7()
        InitializeComponentPart8()
        InitializeComponentPart9()
    End Sub
End Class
