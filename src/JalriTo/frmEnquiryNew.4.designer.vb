Partial Public Class frmEnquiryNew
    Inherits TalvoTia.frmDmsBase
    Implements iEnquiry
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmEnquiryNew))
        Dim ToolTipTitleItem1 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem1 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip1 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Me.XrDesignBarManager1 = New DevExpress.XtraReports.UserDesigner.XRDesignBarManager(Me.components)
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.RecentlyUsedItemsComboBox1 = New DevExpress.XtraReports.UserDesigner.RecentlyUsedItemsComboBox()
        Me.DesignRepositoryItemComboBox1 = New DevExpress.XtraReports.UserDesigner.DesignRepositoryItemComboBox()
        Me.CardView2 = New DevExpress.XtraGrid.Views.Card.CardView()
        Me.html = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gridEnquiryHistory = New DevExpress.XtraGrid.GridControl()
        Me.ribbonInformation = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup12 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.btnCloseLog2 = New DevExpress.XtraBars.BarButtonItem()
        Me.btnCancel2 = New DevExpress.XtraBars.BarButtonItem()
        Me.btnClose = New DevExpress.XtraBars.BarButtonItem()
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
        Me.RepositoryItemHypertextLabel1 = New DevExpress.XtraEditors.Repository.RepositoryItemHypertextLabel()
        Me.layoutViewField_details = New DevExpress.XtraGrid.Views.Layout.LayoutViewField()
        Me.by = New DevExpress.XtraGrid.Columns.LayoutViewColumn()
        Me.layoutViewField_LayoutViewColumn1_1 = New DevExpress.XtraGrid.Views.Layout.LayoutViewField()
        Me.LayoutViewCard1 = New DevExpress.XtraGrid.Views.Layout.LayoutViewCard()
        Me.btnContact = New DevExpress.XtraBars.BarButtonItem()
        Me.btnCloseLog = New DevExpress.XtraBars.BarButtonItem()
        Me.btnQuotation = New DevExpress.XtraBars.BarButtonItem()
        Me.btnExit = New DevExpress.XtraBars.BarButtonItem()
        Me.btnViewCustomer2 = New DevExpress.XtraBars.BarButtonItem()
        Me.btnCancel = New DevExpress.XtraBars.BarButtonItem()
        Me.btnDemandsandNeeds = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.TabControl2 = New DorleVo.NavTabControl()
        Me.tbHistory = New DevExpress.XtraTab.XtraTabPage()
        Me.DmsButton1 = New DorleVo.DmsButton()
        Me.tabCustomer = New DevExpress.XtraTab.XtraTabPage()
        Me.Label41 = New DorleVo.DmsLabel()
        Me.DmsButton2 = New DorleVo.DmsButton()
        Me.DmsTextBox23 = New DorleVo.DmsTextBox()
        Me.btnSendSms = New DorleVo.DmsButton()
        Me.Label10 = New DorleVo.DmsLabel()
        Me.Label7 = New DorleVo.DmsLabel()
        Me.DmsLookup2 = New DorleVo.DmsLookup()
        Me.Label9 = New DorleVo.DmsLabel()
        Me.DmsTextBox6 = New DorleVo.DmsTextBox()
        Me.Label8 = New DorleVo.DmsLabel()
        Me.DmsTextBox7 = New DorleVo.DmsTextBox()
        Me.DmsTextBox8 = New DorleVo.DmsTextBox()
        Me.DmsLabel19 = New DorleVo.DmsLabel()
        Me.DmsTextBox46 = New DorleVo.DmsTextBox()
        Me.tabVehicleRequired = New DevExpress.XtraTab.XtraTabPage()
        Me.DmsTextBox1 = New DorleVo.DmsTextBox()
        Me.DmsLabel2 = New DorleVo.DmsLabel()
        Me.imgVehicles = New DevExpress.XtraEditors.Controls.ImageSlider()
        Me.LkpRequiredWarranty = New DorleVo.DmsLookup()
        Me.LblRequiredWarranty = New DorleVo.DmsLabel()
        Me.LkpVehicleType1 = New DorleVo.DmsLookup()
        Me.LkpHpiCheck = New DorleVo.DmsLookup()
        Me.LblHpiCheck = New DorleVo.DmsLabel()
        Me.DmsTextBox26 = New DorleVo.DmsTextBox()
        Me.DmsTextBox25 = New DorleVo.DmsTextBox()
        Me.Label44 = New DorleVo.DmsLabel()
        Me.Label43 = New DorleVo.DmsLabel()
        Me.DmsTextBox24 = New DorleVo.DmsTextBox()
        Me.dmsBtnVehicleRequiredImages = New DorleVo.DmsButton()
        Me.Label17 = New DorleVo.DmsLabel()
        Me.btnPriceList = New DorleVo.DmsButton()
        Me.DmsTextBox10 = New DorleVo.DmsTextBox()
        Me.Label15 = New DorleVo.DmsLabel()
        Me.Label11 = New DorleVo.DmsLabel()
        Me.DmsLookup3 = New DorleVo.DmsLookup()
        Me.Label13 = New DorleVo.DmsLabel()
        Me.DmsModel1 = New DorleVo.DmsModel()
        Me.Label12 = New DorleVo.DmsLabel()
        Me.tabPx = New DevExpress.XtraTab.XtraTabPage()
        Me.DmsGroupControl1 = New DorleVo.DmsGroupControl()
        Me.DmsTextBox31 = New DorleVo.DmsTextBox()
        Me.DmsLabel4 = New DorleVo.DmsLabel()
        Me.DmsTextBox28 = New DorleVo.DmsTextBox()
        Me.DmsTextBox29 = New DorleVo.DmsTextBox()
        Me.DmsTextBox30 = New DorleVo.DmsTextBox()
        Me.DmsLabel6 = New DorleVo.DmsLabel()
        Me.DmsLabel7 = New DorleVo.DmsLabel()
        Me.DmsLabel8 = New DorleVo.DmsLabel()
        Me.DmsLabel3 = New DorleVo.DmsLabel()
        Me.DmsLookup9 = New DorleVo.DmsLookup()
        Me.DmsLabel29 = New DorleVo.DmsLabel()
        Me.DmsTextBox47 = New DorleVo.DmsTextBox()
        Me.DmsLabel22 = New DorleVo.DmsLabel()
        Me.txtUnderWritten = New DorleVo.DmsTextBox()
        Me.GroupBox3 = New DorleVo.DmsGroupControl()
        Me.Label42 = New DorleVo.DmsLabel()
        Me.lblTotRefurb = New DorleVo.DmsLabel()
        Me.DmsTextBox22 = New DorleVo.DmsTextBox()
        Me.DmsTextBox21 = New DorleVo.DmsTextBox()
        Me.DmsTextBox20 = New DorleVo.DmsTextBox()
        Me.Label38 = New DorleVo.DmsLabel()
        Me.Label39 = New DorleVo.DmsLabel()
        Me.Label40 = New DorleVo.DmsLabel()
        Me.DmsTextBox38 = New DorleVo.DmsTextBox()
        Me.Label28 = New DorleVo.DmsLabel()
        Me.Label14 = New DorleVo.DmsLabel()
        Me.txtSettlement = New DorleVo.DmsTextBox()
        Me.LkpVehicleType2 = New DorleVo.DmsLookup()
        Me.Label31 = New DorleVo.DmsLabel()
        Me.txtCustomerPrice = New DorleVo.DmsTextBox()
        Me.DmsButton3 = New DorleVo.DmsButton()
        Me.Label26 = New DorleVo.DmsLabel()
        Me.Label34 = New DorleVo.DmsLabel()
        Me.DmsTextBox18 = New DorleVo.DmsTextBox()
        Me.Label25 = New DorleVo.DmsLabel()
        Me.txtSiv = New DorleVo.DmsTextBox()
        Me.lblBoatName = New DorleVo.DmsLabel()
        Me.Label29 = New DorleVo.DmsLabel()
        Me.DmsModel2 = New DorleVo.DmsModel()
        Me.Label33 = New DorleVo.DmsLabel()
        Me.txtVatStatus2 = New DorleVo.DmsLookup()
        Me.txtRefurbCost = New DorleVo.DmsTextBox()
        Me.Label30 = New DorleVo.DmsLabel()
        Me.dmsTxtBoatName = New DorleVo.DmsTextBox()
        Me.Label32 = New DorleVo.DmsLabel()
        Me.dmsBtnMultiPxView = New DorleVo.DmsButton()
        Me.DmsTextBox16 = New DorleVo.DmsTextBox()
        Me.Label999 = New DorleVo.DmsLabel()
        Me.DmsTextBox17 = New DorleVo.DmsTextBox()
        Me.Label27 = New DorleVo.DmsLabel()
        Me.DmsTextBox15 = New DorleVo.DmsTextBox()
        Me.DmsTextBox5 = New DorleVo.DmsTextBox()
        Me.btnHpiLookup = New DorleVo.DmsButton()
        Me.DmsCheckBox1 = New DorleVo.DmsCheckBox()
        Me.Label16 = New DorleVo.DmsLabel()
        Me.tbpFinance = New DevExpress.XtraTab.XtraTabPage()
        Me.DmsTextBox42 = New DorleVo.DmsTextBox()
        Me.DmsTextBox43 = New DorleVo.DmsTextBox()
        Me.DmsTextBox44 = New DorleVo.DmsTextBox()
        Me.DmsLabel16 = New DorleVo.DmsLabel()
        Me.DmsLabel17 = New DorleVo.DmsLabel()
        Me.DmsLabel18 = New DorleVo.DmsLabel()
        Me.tabInformation = New DevExpress.XtraTab.XtraTabPage()
        Me.dmsTxtReef = New DorleVo.DmsTextBox()
        Me.lblReef = New DorleVo.DmsLabel()
        Me.Label22 = New DorleVo.DmsLabel()
        Me.Label2 = New DorleVo.DmsLabel()
        Me.DmsTextBox2 = New DorleVo.DmsTextBox()
        Me.DmsLookup6 = New DorleVo.DmsLookup()
        Me.cbMotability = New DorleVo.DmsCheckBox()
        Me.DmsTextBox19 = New DorleVo.DmsTextBox()
        Me.Label36 = New DorleVo.DmsLabel()
        Me.DmsTextBox13 = New DorleVo.DmsTextBox()
        Me.Label35 = New DorleVo.DmsLabel()
        Me.DmsTextBox12 = New DorleVo.DmsTextBox()
        Me.DmsTextBox11 = New DorleVo.DmsTextBox()
        Me.DmsTextBox9 = New DorleVo.DmsTextBox()
        Me.Label20 = New DorleVo.DmsLabel()
        Me.Label19 = New DorleVo.DmsLabel()
        Me.Label18 = New DorleVo.DmsLabel()
        Me.tabCallHistory = New DevExpress.XtraTab.XtraTabPage()
        Me.RptCallHistory = New DorleVo.DmsReport()
        Me.TabNotes = New DevExpress.XtraTab.XtraTabPage()
        Me.DmsTextBox14 = New DorleVo.DmsTextBox()
        Me.Label21 = New DorleVo.DmsLabel()
        Me.GroupControl3 = New DorleVo.DmsGroupControl()
        Me.DmsTextBox27 = New DorleVo.DmsTextBox()
        Me.tabSalesProcessing = New DevExpress.XtraTab.XtraTabPage()
        Me.RibbonControl2 = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.btnRecordContact2 = New DevExpress.XtraBars.BarButtonItem()
        Me.BtnQuote = New DevExpress.XtraBars.BarButtonItem()
        Me.btnDemandsNeeds2 = New DevExpress.XtraBars.BarButtonItem()
        Me.btnCustomer2 = New DevExpress.XtraBars.BarButtonItem()
        Me.btnRecordTestDrive = New DevExpress.XtraBars.BarButtonItem()
        Me.btnSendEmail = New DevExpress.XtraBars.BarButtonItem()
        Me.btnViewVehicle = New DevExpress.XtraBars.BarButtonItem()
        Me.BtnCIS = New DevExpress.XtraBars.BarButtonItem()
        Me.BtnSubmitProposal = New DevExpress.XtraBars.BarButtonItem()
        Me.btnRecommandation = New DevExpress.XtraBars.BarButtonItem()
        Me.btnribbonSendSMS = New DevExpress.XtraBars.BarButtonItem()
        Me.btnSearchVehicle = New DevExpress.XtraBars.BarButtonItem()
        Me.btnRibbonAppraisal = New DevExpress.XtraBars.BarButtonItem()
        Me.btnAddPx = New DevExpress.XtraBars.BarButtonItem()
        Me.btnCreateAppointment = New DevExpress.XtraBars.BarButtonItem()
        Me.btnBookTestDrive = New DevExpress.XtraBars.BarButtonItem()
        Me.btnCreateFollowup = New DevExpress.XtraBars.BarButtonItem()
        Me.btnCreateProvenanceCheck = New DevExpress.XtraBars.BarButtonItem()
        Me.btnViewProvenance = New DevExpress.XtraBars.BarButtonItem()
        Me.btnChangeSalesExec = New DevExpress.XtraBars.BarButtonItem()
        Me.btnPaymentRequest = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.financeApplyBtn = New DevExpress.XtraBars.BarButtonItem()
        Me.emailFinanceBtn = New DevExpress.XtraBars.BarButtonItem()
        Me.VehicleLogistics = New DevExpress.XtraBars.BarButtonItem()
        Me.btnReserve = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem3 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem4 = New DevExpress.XtraBars.BarButtonItem()
        Me.BtnViewAiChat = New DevExpress.XtraBars.BarButtonItem()
        Me.btnGuideValuation = New DevExpress.XtraBars.BarButtonItem()
        Me.ribbonCustomer = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup3 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup13 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup15 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup4 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.ribbonActivity = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup16 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup8 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.ribbonVehicleRequired = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.ribbonPageVehicle = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup9 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.ribbonPx = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup14 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup10 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.ribbonFinance = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup5 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup11 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.ribbonCallHistory = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup6 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.ribbonNotes = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup7 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.ribbonSalesProcessing = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup17 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.pnlPxQuick = New DevExpress.XtraEditors.PanelControl()
        Me.DmsTextBox4 = New DorleVo.DmsTextBox()
        Me.Label5 = New DorleVo.DmsLabel()
        Me.txtSalesman = New DorleVo.DmsTextBox()
        Me.Label6 = New DorleVo.DmsLabel()
        Me.DmsTextBox3 = New DorleVo.DmsTextBox()
        Me.Label23 = New DorleVo.DmsLabel()
        Me.LkpEnquirySource = New DorleVo.DmsLookup()
        Me.LkpEnquirySubSource = New DorleVo.DmsLookup()
        Me.Label24 = New DorleVo.DmsLabel()
        Me.Label3 = New DorleVo.DmsLabel()
        Me.LkpEnquiryType = New DorleVo.DmsLookup()
        Me.Label4 = New DorleVo.DmsLabel()
        Me.Label1 = New DorleVo.DmsLabel()
        Me.txtEnquiryNo = New DorleVo.DmsTextBox()
        Me.GroupControl2 = New DorleVo.DmsGroupControl()
        Me.grpBuyerIntentScore = New DorleVo.DmsGroupControl()
        Me.gaugeIntent = New DevExpress.XtraGauges.Win.GaugeControl()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.linearGauge11 = New DevExpress.XtraGauges.Win.Gauges.Linear.LinearGauge()
        Me.LinearScaleMarkerComponent2 = New DevExpress.XtraGauges.Win.Gauges.Linear.LinearScaleMarkerComponent()
        Me.LinearScaleComponent1 = New DevExpress.XtraGauges.Win.Gauges.Linear.LinearScaleComponent()
        Me.GroupControl5 = New DorleVo.DmsGroupControl()
        Me.DmsModel4 = New DorleVo.DmsModel()
        Me.DmsModel3 = New DorleVo.DmsModel()
        Me.DmsLabel21 = New DorleVo.DmsLabel()
        Me.DmsLabel20 = New DorleVo.DmsLabel()
        Me.GroupControl1 = New DorleVo.DmsGroupControl()
        Me.lookupStage = New DorleVo.DmsLookup()
        Me.DmsLabel28 = New DorleVo.DmsLabel()
        Me.DmsLookup1 = New DorleVo.DmsLookup()
        Me.DmsLabel27 = New DorleVo.DmsLabel()
        Me.GroupControl6 = New DorleVo.DmsGroupControl()
        Me.DmsLabel1 = New DorleVo.DmsLabel()
        Me.tickReserved = New DevExpress.XtraEditors.SvgImageBox()
        Me.DmsLabel26 = New DorleVo.DmsLabel()
        Me.tickOrder = New DevExpress.XtraEditors.SvgImageBox()
        Me.DmsLabel25 = New DorleVo.DmsLabel()
        Me.tickAppraisal = New DevExpress.XtraEditors.SvgImageBox()
        Me.DmsLabel24 = New DorleVo.DmsLabel()
        Me.DmsLabel23 = New DorleVo.DmsLabel()
        Me.tickDemo = New DevExpress.XtraEditors.SvgImageBox()
        Me.tickPresentation = New DevExpress.XtraEditors.SvgImageBox()
        Me.ReportDesigner1 = New DevExpress.XtraReports.UserDesigner.XRDesignMdiController(Me.components)
        Me.EnquiryHistoryDataSourceBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LinearScaleMarkerComponent1 = New DevExpress.XtraGauges.Win.Gauges.Linear.LinearScaleMarkerComponent()
        Me.LabelComponent2 = New DevExpress.XtraGauges.Win.Base.LabelComponent()
        Me.btnMot = New DorleVo.DmsButton()
        CType(Me.XrDesignBarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RecentlyUsedItemsComboBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DesignRepositoryItemComboBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CardView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gridEnquiryHistory, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.RepositoryItemHypertextLabel1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.layoutViewField_details, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.layoutViewField_LayoutViewColumn1_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutViewCard1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TabControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl2.SuspendLayout()
        Me.tbHistory.SuspendLayout()
        Me.tabCustomer.SuspendLayout()
        Me.tabVehicleRequired.SuspendLayout()
        CType(Me.imgVehicles, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabPx.SuspendLayout()
        CType(Me.DmsGroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DmsGroupControl1.SuspendLayout()
        CType(Me.GroupBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.DmsCheckBox1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tbpFinance.SuspendLayout()
        Me.tabInformation.SuspendLayout()
        CType(Me.cbMotability.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabCallHistory.SuspendLayout()
        Me.TabNotes.SuspendLayout()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.RibbonControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnlPxQuick, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.grpBuyerIntentScore, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpBuyerIntentScore.SuspendLayout()
        Me.gaugeIntent.SuspendLayout()
        CType(Me.linearGauge11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LinearScaleMarkerComponent2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LinearScaleComponent1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl5.SuspendLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl6.SuspendLayout()
        CType(Me.tickReserved, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tickOrder, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tickAppraisal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tickDemo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tickPresentation, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportDesigner1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EnquiryHistoryDataSourceBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LinearScaleMarkerComponent1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelComponent2, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'XrDesignBarManager1
        '
        Me.XrDesignBarManager1.DockControls.Add(Me.barDockControlTop)
        Me.XrDesignBarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.XrDesignBarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.XrDesignBarManager1.DockControls.Add(Me.barDockControlRight)
        Me.XrDesignBarManager1.Form = Me
        Me.XrDesignBarManager1.ImageStream = CType(resources.GetObject("XrDesignBarManager1.ImageStream"), DevExpress.Utils.ImageCollectionStreamer)
        Me.XrDesignBarManager1.MaxItemId = 76
        Me.XrDesignBarManager1.TransparentEditorsMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.XrDesignBarManager1.Updates.AddRange(New String() {"Toolbox"})
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Manager = Me.XrDesignBarManager1
        Me.barDockControlTop.Size = New System.Drawing.Size(1350, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 693)
        Me.barDockControlBottom.Manager = Me.XrDesignBarManager1
        Me.barDockControlBottom.Size = New System.Drawing.Size(1350, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Manager = Me.XrDesignBarManager1
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 693)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(1350, 0)
        Me.barDockControlRight.Manager = Me.XrDesignBarManager1
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 693)
        '
        'RecentlyUsedItemsComboBox1
        '
        Me.RecentlyUsedItemsComboBox1.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.RecentlyUsedItemsComboBox1.AppearanceDropDown.Options.UseFont = True
        Me.RecentlyUsedItemsComboBox1.AutoHeight = False
        Me.RecentlyUsedItemsComboBox1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RecentlyUsedItemsComboBox1.Name = "RecentlyUsedItemsComboBox1"
        '
        'DesignRepositoryItemComboBox1
        '
        Me.DesignRepositoryItemComboBox1.AutoHeight = False
        Me.DesignRepositoryItemComboBox1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DesignRepositoryItemComboBox1.Name = "DesignRepositoryItemComboBox1"
        '
        'CardView2
        '
        Me.CardView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.html})
        Me.CardView2.GridControl = Me.gridEnquiryHistory
        Me.CardView2.Name = "CardView2"
        '
        'html
        '
        Me.html.FieldName = "htmldetail"
        Me.html.Name = "html"
        Me.html.Visible = True
        Me.html.VisibleIndex = 0
        '
        'gridEnquiryHistory
        '
        Me.gridEnquiryHistory.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gridEnquiryHistory.DataSource = Me.EnquiryHistoryDataSourceBindingSource
        Me.gridEnquiryHistory.EmbeddedNavigator.TextLocation = DevExpress.XtraEditors.NavigatorButtonsTextLocation.None
        Me.gridEnquiryHistory.Location = New System.Drawing.Point(5, 7)
        Me.gridEnquiryHistory.MainView = Me.LayoutView1
        Me.gridEnquiryHistory.MenuManager = Me.XrDesignBarManager1
        Me.gridEnquiryHistory.Name = "gridEnquiryHistory"
        Me.gridEnquiryHistory.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemHypertextLabel1})
        Me.gridEnquiryHistory.Size = New System.Drawing.Size(1036, 410)
        Me.gridEnquiryHistory.TabIndex = 58
        Me.gridEnquiryHistory.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.LayoutView1, Me.CardView2})
        '
        'ribbonInformation
        '
        Me.ribbonInformation.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup12})
        Me.ribbonInformation.ImageOptions.SvgImage = CType(resources.GetObject("ribbonInformation.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.ribbonInformation.Name = "ribbonInformation"
        Me.ribbonInformation.Text = "Information"
        '
        'RibbonPageGroup12
        '
        Me.RibbonPageGroup12.ItemLinks.Add(Me.btnCloseLog2)
        Me.RibbonPageGroup12.ItemLinks.Add(Me.btnCancel2)
        Me.RibbonPageGroup12.ItemLinks.Add(Me.btnClose)
        Me.RibbonPageGroup12.Name = "RibbonPageGroup12"
        Me.RibbonPageGroup12.Text = "Actions"
        '
        'btnCloseLog2
        '
        Me.btnCloseLog2.Caption = "Close Log"
        Me.btnCloseLog2.CausesValidation = True
        Me.btnCloseLog2.Id = 4
        Me.btnCloseLog2.ImageOptions.Image = CType(resources.GetObject("btnCloseLog2.ImageOptions.Image"), System.Drawing.Image)
        Me.btnCloseLog2.ImageOptions.LargeImage = CType(resources.GetObject("btnCloseLog2.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnCloseLog2.Name = "btnCloseLog2"
        '
        'btnCancel2
        '
        Me.btnCancel2.Caption = "Cancel"
        Me.btnCancel2.CausesValidation = True
        Me.btnCancel2.Id = 5
        Me.btnCancel2.ImageOptions.Image = CType(resources.GetObject("btnCancel2.ImageOptions.Image"), System.Drawing.Image)
        Me.btnCancel2.ImageOptions.LargeImage = CType(resources.GetObject("btnCancel2.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnCancel2.Name = "btnCancel2"
        '
        'btnClose
        '
        Me.btnClose.Caption = "Close"
        Me.btnClose.CausesValidation = True
        Me.btnClose.Id = 6
        Me.btnClose.ImageOptions.Image = CType(resources.GetObject("btnClose.ImageOptions.Image"), System.Drawing.Image)
        Me.btnClose.ImageOptions.LargeImage = CType(resources.GetObject("btnClose.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnClose.Name = "btnClose"
        '
        'LayoutView1
        '
        Me.LayoutView1.ActiveFilterEnabled = False
        Me.LayoutView1.CardMinSize = New System.Drawing.Size(124, 161)
        Me.LayoutView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.LayoutViewColumn() {Me.sort, Me.id, Me.method, Me.activitydate, Me.followupDate, Me.nextAction, Me.type, Me.presentation, Me.demo, Me.px, Me.offer, Me.financeOffer, Me.order, Me.financeSold, Me.delivery, Me.lost, Me.details, Me.by})
        Me.LayoutView1.GridControl = Me.gridEnquiryHistory
        Me.LayoutView1.HiddenItems.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.layoutViewField_presentation, Me.layoutViewField_px, Me.layoutViewField_offer, Me.layoutViewField_financeOffer, Me.layoutViewField_order, Me.layoutViewField_financeSold, Me.layoutViewField_delivery, Me.layoutViewField_lost, Me.layoutViewField_demo, Me.layoutViewField_nextAction, Me.layoutViewField_id, Me.layoutViewField_LayoutViewColumn1})
        Me.LayoutView1.Name = "LayoutView1"
        Me.LayoutView1.OptionsBehavior.AllowExpandCollapse = False
        Me.LayoutView1.OptionsBehavior.Editable = False
        Me.LayoutView1.OptionsCarouselMode.StretchCardToViewWidth = True
        Me.LayoutView1.OptionsCustomization.AllowFilter = False
        Me.LayoutView1.OptionsCustomization.ShowGroupFields = False
        Me.LayoutView1.OptionsCustomization.ShowGroupHiddenItems = False
        Me.LayoutView1.OptionsFilter.AllowColumnMRUFilterList = False
        Me.LayoutView1.OptionsFilter.AllowFilterEditor = False
        Me.LayoutView1.OptionsFilter.AllowFilterIncrementalSearch = False
        Me.LayoutView1.OptionsFilter.AllowMRUFilterList = False
        Me.LayoutView1.OptionsFilter.AllowMultiSelectInCheckedFilterPopup = False
        Me.LayoutView1.OptionsItemText.TextToControlDistance = 4
        Me.LayoutView1.OptionsView.CardArrangeRule = DevExpress.XtraGrid.Views.Layout.LayoutCardArrangeRule.ShowWholeCards
        Me.LayoutView1.OptionsView.CardsAlignment = DevExpress.XtraGrid.Views.Layout.CardsAlignment.Near
        Me.LayoutView1.OptionsView.ShowCardCaption = False
        Me.LayoutView1.OptionsView.ShowCardExpandButton = False
        Me.LayoutView1.OptionsView.ShowCardLines = False
        Me.LayoutView1.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.LayoutView1.OptionsView.ShowHeaderPanel = False
        Me.LayoutView1.OptionsView.ViewMode = DevExpress.XtraGrid.Views.Layout.LayoutViewMode.Column
        Me.LayoutView1.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.sort, DevExpress.Data.ColumnSortOrder.Ascending)})
        Me.LayoutView1.TemplateCard = Me.LayoutViewCard1
        '
        'sort
        '
        Me.sort.Caption = "sort"
        Me.sort.FieldName = "sort"
        Me.sort.LayoutViewField = Me.layoutViewField_LayoutViewColumn1
        Me.sort.Name = "sort"
        '
        'layoutViewField_LayoutViewColumn1
        '
        Me.layoutViewField_LayoutViewColumn1.EditorPreferredWidth = 20
        Me.layoutViewField_LayoutViewColumn1.Location = New System.Drawing.Point(0, 0)
        Me.layoutViewField_LayoutViewColumn1.Name = "layoutViewField_LayoutViewColumn1"
        Me.layoutViewField_LayoutViewColumn1.Size = New System.Drawing.Size(624, 141)
        Me.layoutViewField_LayoutViewColumn1.TextSize = New System.Drawing.Size(50, 20)
        '
        'id
        '
        Me.id.Caption = "id"
        Me.id.FieldName = "id"
        Me.id.LayoutViewField = Me.layoutViewField_id
        Me.id.Name = "id"
        Me.id.SortMode = DevExpress.XtraGrid.ColumnSortMode.Value
        '
        'layoutViewField_id
        '
        Me.layoutViewField_id.EditorPreferredWidth = 20
        Me.layoutViewField_id.Location = New System.Drawing.Point(0, 0)
        Me.layoutViewField_id.Name = "layoutViewField_id"
        Me.layoutViewField_id.Size = New System.Drawing.Size(624, 141)
        Me.layoutViewField_id.TextVisible = False
        '
        'method
        '
        Me.method.AppearanceCell.BackColor = System.Drawing.Color.SlateGray
        Me.method.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 10.25!)
        Me.method.AppearanceCell.ForeColor = System.Drawing.Color.White
        Me.method.AppearanceCell.Options.UseBackColor = True
        Me.method.AppearanceCell.Options.UseFont = True
        Me.method.AppearanceCell.Options.UseForeColor = True
        Me.method.AppearanceHeader.BackColor = System.Drawing.Color.SlateGray
        Me.method.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 10.25!)
        Me.method.AppearanceHeader.ForeColor = System.Drawing.Color.White
        Me.method.AppearanceHeader.Options.UseBackColor = True
        Me.method.AppearanceHeader.Options.UseFont = True
        Me.method.AppearanceHeader.Options.UseForeColor = True
        Me.method.Caption = "Method"
        Me.method.FieldName = "method"
        Me.method.LayoutViewField = Me.layoutViewField_method
        Me.method.Name = "method"
        '
        'layoutViewField_method
        '
        Me.layoutViewField_method.EditorPreferredWidth = 540
        Me.layoutViewField_method.Location = New System.Drawing.Point(0, 0)
        Me.layoutViewField_method.Name = "layoutViewField_method"
        Me.layoutViewField_method.Size = New System.Drawing.Size(624, 24)
        Me.layoutViewField_method.TextSize = New System.Drawing.Size(76, 13)
        '
        'activitydate
        '
        Me.activitydate.Caption = "Activity Date"
        Me.activitydate.FieldName = "activitydate"
        Me.activitydate.LayoutViewField = Me.layoutViewField_activitydate
        Me.activitydate.Name = "activitydate"
        '
        'layoutViewField_activitydate
        '
        Me.layoutViewField_activitydate.EditorPreferredWidth = 540
        Me.layoutViewField_activitydate.Location = New System.Drawing.Point(0, 24)
        Me.layoutViewField_activitydate.Name = "layoutViewField_activitydate"
        Me.layoutViewField_activitydate.Size = New System.Drawing.Size(624, 24)
        Me.layoutViewField_activitydate.TextSize = New System.Drawing.Size(76, 13)
        '
        'followupDate
        '
        Me.followupDate.Caption = "Follow Up Date"
        Me.followupDate.FieldName = "followupDate"
        Me.followupDate.LayoutViewField = Me.layoutViewField_followupDate
        Me.followupDate.Name = "followupDate"
        '
        'layoutViewField_followupDate
        '
        Me.layoutViewField_followupDate.EditorPreferredWidth = 540
        Me.layoutViewField_followupDate.Location = New System.Drawing.Point(0, 69)
        Me.layoutViewField_followupDate.Name = "layoutViewField_followupDate"
        Me.layoutViewField_followupDate.Size = New System.Drawing.Size(624, 24)
        Me.layoutViewField_followupDate.TextSize = New System.Drawing.Size(76, 13)
        '
        'nextAction
        '
        Me.nextAction.Caption = "Next Action Date"
        Me.nextAction.FieldName = "nextaction"
        Me.nextAction.LayoutViewField = Me.layoutViewField_nextAction
        Me.nextAction.Name = "nextAction"
        '
        'layoutViewField_nextAction
        '
        Me.layoutViewField_nextAction.EditorPreferredWidth = 20
        Me.layoutViewField_nextAction.Location = New System.Drawing.Point(0, 0)
        Me.layoutViewField_nextAction.Name = "layoutViewField_nextAction"
        Me.layoutViewField_nextAction.Size = New System.Drawing.Size(624, 141)
        Me.layoutViewField_nextAction.TextSize = New System.Drawing.Size(50, 20)
        '
        'type
        '
        Me.type.Caption = "Type"
        Me.type.FieldName = "type"
        Me.type.LayoutViewField = Me.layoutViewField_type
        Me.type.Name = "type"
        '
        'layoutViewField_type
        '
        Me.layoutViewField_type.EditorPreferredWidth = 540
        Me.layoutViewField_type.Location = New System.Drawing.Point(0, 93)
        Me.layoutViewField_type.Name = "layoutViewField_type"
        Me.layoutViewField_type.Size = New System.Drawing.Size(624, 24)
        Me.layoutViewField_type.TextSize = New System.Drawing.Size(76, 13)
        '
        'presentation
        '
        Me.presentation.Caption = "Presentation"
        Me.presentation.FieldName = "presentation"
        Me.presentation.LayoutViewField = Me.layoutViewField_presentation
        Me.presentation.Name = "presentation"
        '
        'layoutViewField_presentation
        '
        Me.layoutViewField_presentation.EditorPreferredWidth = 20
        Me.layoutViewField_presentation.Location = New System.Drawing.Point(0, 0)
        Me.layoutViewField_presentation.Name = "layoutViewField_presentation"
        Me.layoutViewField_presentation.Size = New System.Drawing.Size(624, 141)
        Me.layoutViewField_presentation.TextSize = New System.Drawing.Size(50, 20)
        '
        'demo
        '
        Me.demo.Caption = "Demo"
        Me.demo.FieldName = "demo"
        Me.demo.LayoutViewField = Me.layoutViewField_demo
        Me.demo.Name = "demo"
        '
        'layoutViewField_demo
        '
        Me.layoutViewField_demo.EditorPreferredWidth = 20
        Me.layoutViewField_demo.Location = New System.Drawing.Point(0, 0)
        Me.layoutViewField_demo.Name = "layoutViewField_demo"
        Me.layoutViewField_demo.Size = New System.Drawing.Size(624, 141)
        Me.layoutViewField_demo.TextSize = New System.Drawing.Size(50, 20)
        '
        'px
        '
        Me.px.Caption = "PX"
        Me.px.FieldName = "px"
        Me.px.LayoutViewField = Me.layoutViewField_px
        Me.px.Name = "px"
        '
        'layoutViewField_px
        '
        Me.layoutViewField_px.EditorPreferredWidth = 20
        Me.layoutViewField_px.Location = New System.Drawing.Point(0, 0)
        Me.layoutViewField_px.Name = "layoutViewField_px"
        Me.layoutViewField_px.Size = New System.Drawing.Size(624, 141)
        Me.layoutViewField_px.TextSize = New System.Drawing.Size(50, 20)
        '
        'offer
        '
        Me.offer.Caption = "Offer"
        Me.offer.FieldName = "offer"
        Me.offer.LayoutViewField = Me.layoutViewField_offer
        Me.offer.Name = "offer"
        '
        'layoutViewField_offer
        '
        Me.layoutViewField_offer.EditorPreferredWidth = 20
        Me.layoutViewField_offer.Location = New System.Drawing.Point(0, 0)
        Me.layoutViewField_offer.Name = "layoutViewField_offer"
        Me.layoutViewField_offer.Size = New System.Drawing.Size(624, 141)
        Me.layoutViewField_offer.TextSize = New System.Drawing.Size(50, 20)
        '
        'financeOffer
        '
        Me.financeOffer.Caption = "Finance Offer"
        Me.financeOffer.FieldName = "financeOffer"
        Me.financeOffer.LayoutViewField = Me.layoutViewField_financeOffer
        Me.financeOffer.Name = "financeOffer"
        '
        'layoutViewField_financeOffer
        '
        Me.layoutViewField_financeOffer.EditorPreferredWidth = 20
        Me.layoutViewField_financeOffer.Location = New System.Drawing.Point(0, 0)
        Me.layoutViewField_financeOffer.Name = "layoutViewField_financeOffer"
        Me.layoutViewField_financeOffer.Size = New System.Drawing.Size(624, 141)
        Me.layoutViewField_financeOffer.TextSize = New System.Drawing.Size(50, 20)
        '
        'order
        '
        Me.order.Caption = "Order"
        Me.order.FieldName = "order"
        Me.order.LayoutViewField = Me.layoutViewField_order
        Me.order.Name = "order"
        '
        'layoutViewField_order
        '
        Me.layoutViewField_order.EditorPreferredWidth = 20
        Me.layoutViewField_order.Location = New System.Drawing.Point(0, 0)
        Me.layoutViewField_order.Name = "layoutViewField_order"
        Me.layoutViewField_order.Size = New System.Drawing.Size(624, 141)
        Me.layoutViewField_order.TextSize = New System.Drawing.Size(50, 20)
        '
        'financeSold
        '
        Me.financeSold.Caption = "Finance Sold"
        Me.financeSold.FieldName = "financesold"
        Me.financeSold.LayoutViewField = Me.layoutViewField_financeSold
        Me.financeSold.Name = "financeSold"
        '
        'layoutViewField_financeSold
        '
        Me.layoutViewField_financeSold.EditorPreferredWidth = 20
        Me.layoutViewField_financeSold.Location = New System.Drawing.Point(0, 0)
        Me.layoutViewField_financeSold.Name = "layoutViewField_financeSold"
        Me.layoutViewField_financeSold.Size = New System.Drawing.Size(624, 141)
        Me.layoutViewField_financeSold.TextSize = New System.Drawing.Size(50, 20)
        '
        'delivery
        '
        Me.delivery.Caption = "Delivery"
        Me.delivery.FieldName = "delivery"
        Me.delivery.LayoutViewField = Me.layoutViewField_delivery
        Me.delivery.Name = "delivery"
        '
        'layoutViewField_delivery
        '
        Me.layoutViewField_delivery.EditorPreferredWidth = 20
        Me.layoutViewField_delivery.Location = New System.Drawing.Point(0, 0)
        Me.layoutViewField_delivery.Name = "layoutViewField_delivery"
        Me.layoutViewField_delivery.Size = New System.Drawing.Size(624, 141)
        Me.layoutViewField_delivery.TextSize = New System.Drawing.Size(50, 20)
        '
        'lost
        '
        Me.lost.Caption = "Lost"
        Me.lost.FieldName = "lost"
        Me.lost.LayoutViewField = Me.layoutViewField_lost
        Me.lost.Name = "lost"
        '
        'layoutViewField_lost
        '
        Me.layoutViewField_lost.EditorPreferredWidth = 20
        Me.layoutViewField_lost.Location = New System.Drawing.Point(0, 0)
        Me.layoutViewField_lost.Name = "layoutViewField_lost"
        Me.layoutViewField_lost.Size = New System.Drawing.Size(624, 141)
        Me.layoutViewField_lost.TextVisible = False
        '
        'details
        '
        Me.details.Caption = "Detail"
        Me.details.ColumnEdit = Me.RepositoryItemHypertextLabel1
        Me.details.FieldName = "details"
        Me.details.LayoutViewField = Me.layoutViewField_details
        Me.details.Name = "details"
        Me.details.OptionsColumn.AllowEdit = False
        '
        'RepositoryItemHypertextLabel1
        '
        Me.RepositoryItemHypertextLabel1.Name = "RepositoryItemHypertextLabel1"
        '
        'layoutViewField_details
        '
        Me.layoutViewField_details.EditorPreferredWidth = 540
        Me.layoutViewField_details.Location = New System.Drawing.Point(0, 48)
        Me.layoutViewField_details.Name = "layoutViewField_details"
        Me.layoutViewField_details.Size = New System.Drawing.Size(624, 21)
        Me.layoutViewField_details.StartNewLine = True
        Me.layoutViewField_details.TextSize = New System.Drawing.Size(76, 13)
        '
        'by
        '
        Me.by.Caption = "By"
        Me.by.FieldName = "by"
        Me.by.LayoutViewField = Me.layoutViewField_LayoutViewColumn1_1
        Me.by.Name = "by"
        '
        'layoutViewField_LayoutViewColumn1_1
        '
        Me.layoutViewField_LayoutViewColumn1_1.EditorPreferredWidth = 10
        Me.layoutViewField_LayoutViewColumn1_1.Location = New System.Drawing.Point(0, 117)
        Me.layoutViewField_LayoutViewColumn1_1.Name = "layoutViewField_LayoutViewColumn1_1"
        Me.layoutViewField_LayoutViewColumn1_1.Size = New System.Drawing.Size(624, 24)
        Me.layoutViewField_LayoutViewColumn1_1.TextSize = New System.Drawing.Size(76, 13)
        '
        'LayoutViewCard1
        '
        Me.LayoutViewCard1.CustomizationFormText = "TemplateCard"
        Me.LayoutViewCard1.GroupBordersVisible = False
        Me.LayoutViewCard1.HeaderButtonsLocation = DevExpress.Utils.GroupElementLocation.AfterText
        Me.LayoutViewCard1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.layoutViewField_method, Me.layoutViewField_type, Me.layoutViewField_details, Me.layoutViewField_followupDate, Me.layoutViewField_activitydate, Me.layoutViewField_LayoutViewColumn1_1})
        Me.LayoutViewCard1.Name = "layoutViewTemplateCard"
        Me.LayoutViewCard1.OptionsItemText.TextToControlDistance = 4
        Me.LayoutViewCard1.Text = "TemplateCard"
        '
        'btnContact
        '
        Me.btnContact.Caption = "Record Contact"
        Me.btnContact.Id = 0
        Me.btnContact.ImageOptions.LargeImageIndex = 1
        Me.btnContact.Name = "btnContact"
        ToolTipTitleItem1.Text = "Record Contact with Customer"
        ToolTipItem1.LeftIndent = 6
        ToolTipItem1.Text = "This option will allow the details of a contact with a customer to be entered aga" &
    "inst the Enquiry.  An Enquiry cannot be saved without at least one contact being" &
    " entered"
        SuperToolTip1.Items.Add(ToolTipTitleItem1)
        SuperToolTip1.Items.Add(ToolTipItem1)
        Me.btnContact.SuperTip = SuperToolTip1
        '
        'btnCloseLog
        '
        Me.btnCloseLog.Caption = "Close Log"
        Me.btnCloseLog.Id = 1
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
        Me.InitializeComponentPart6()
    End Sub

End Class
