Partial Class frmSalesManagersToolkit
    Inherits TalvoTia.frmDmsBase

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSalesManagersToolkit))
        Dim SuperToolTip21 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem21 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem21 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip22 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem22 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem22 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip23 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem23 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem23 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ClsDmsData1 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Dim SuperToolTip24 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem24 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem24 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim GalleryItemGroup13 As DevExpress.XtraBars.Ribbon.GalleryItemGroup = New DevExpress.XtraBars.Ribbon.GalleryItemGroup()
        Dim SuperToolTip25 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem25 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem25 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip26 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem26 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem26 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip27 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem27 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem27 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip28 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem28 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem28 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ReduceOperation3 As DevExpress.XtraBars.Ribbon.ReduceOperation = New DevExpress.XtraBars.Ribbon.ReduceOperation()
        Dim ClsDmsData2 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Dim ClsDmsData3 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Dim ClsDmsData4 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Me.RibbonPageGroup3 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.btnRefreshEnquiry = New DevExpress.XtraBars.BarButtonItem()
        Me.btnQuotations = New DevExpress.XtraBars.BarButtonItem()
        Me.rptEnquiryLog = New DorleVo.DmsReport()
        Me.RibbonControl1 = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.btnStockList = New DevExpress.XtraBars.BarButtonItem()
        Me.btnDebtors = New DevExpress.XtraBars.BarButtonItem()
        Me.btnProfitReport = New DevExpress.XtraBars.BarButtonItem()
        Me.btnPipelineReport = New DevExpress.XtraBars.BarButtonItem()
        Me.btnOrderBook = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.btnPipelineProfitReport = New DevExpress.XtraBars.BarButtonItem()
        Me.btnCustomers = New DevExpress.XtraBars.BarButtonItem()
        Me.btnShowroomLog = New DevExpress.XtraBars.BarButtonItem()
        Me.btnPreReport = New DevExpress.XtraBars.BarButtonItem()
        Me.btnCancelledOrders = New DevExpress.XtraBars.BarButtonItem()
        Me.btnClose = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonGalleryBarItem1 = New DevExpress.XtraBars.RibbonGalleryBarItem()
        Me.btnIncomingPXReport = New DevExpress.XtraBars.BarButtonItem()
        Me.btnAgedStockList = New DevExpress.XtraBars.BarButtonItem()
        Me.btnHandoverDiary = New DevExpress.XtraBars.BarButtonItem()
        Me.btnChangeBranch = New DevExpress.XtraBars.BarButtonItem()
        Me.btnAuthoriseInternal = New DevExpress.XtraBars.BarButtonItem()
        Me.btnPerformanceBoard = New DevExpress.XtraBars.BarButtonItem()
        Me.btnAppraisalSearch = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem3 = New DevExpress.XtraBars.BarButtonItem()
        Me.btnTestDriveLog = New DevExpress.XtraBars.BarButtonItem()
        Me.btnEmailTemplates = New DevExpress.XtraBars.BarButtonItem()
        Me.bntViewSalesmanCalendar = New DevExpress.XtraBars.BarButtonItem()
        Me.btnSmsTemplates = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem4 = New DevExpress.XtraBars.BarButtonItem()
        Me.BtnForce24UpdateResults = New DevExpress.XtraBars.BarButtonItem()
        Me.btnsetupIncomingMail = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem5 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem6 = New DevExpress.XtraBars.BarButtonItem()
        Me.btnKpi = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPage2 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup9 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup4 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup5 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup10 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup8 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup6 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup7 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.rbClose = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.ribbonSetup = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup11 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup12 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.setupClose = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.TabControl2 = New DorleVo.NavTabControl()
        Me.tabEnquiryManager = New DevExpress.XtraTab.XtraTabPage()
        Me.tabToday = New DevExpress.XtraTab.XtraTabPage()
        Me.rptTodaysEnquiries = New DorleVo.DmsReport()
        Me.tabStatistics = New DevExpress.XtraTab.XtraTabPage()
        Me.rptEnqStats2 = New DorleVo.DmsReport()
        Me.rptEnqStats = New DorleVo.DmsButton()
        Me.DmsTextBox2 = New DorleVo.DmsTextBox()
        Me.DmsTextBox1 = New DorleVo.DmsTextBox()
        Me.Label2 = New DorleVo.DmsLabel()
        Me.Label1 = New DorleVo.DmsLabel()
        Me.tabCRM = New DevExpress.XtraTab.XtraTabPage()
        Me.rptCrmStats = New DorleVo.DmsReport()
        Me.btnCrmReport = New DorleVo.DmsButton()
        Me.txtCrmDateTo = New DorleVo.DmsTextBox()
        Me.txtCrmDateFrom = New DorleVo.DmsTextBox()
        Me.lblDateTo = New DorleVo.DmsLabel()
        Me.lblCrmDateFrom = New DorleVo.DmsLabel()
        Me.ReportStyle = New System.Windows.Forms.ComboBox()
        Me.chkCurrentOnly = New System.Windows.Forms.CheckBox()
        Me.btnVehPriceAuditReport = New DevExpress.XtraBars.BarButtonItem()
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TabControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl2.SuspendLayout()
        Me.tabEnquiryManager.SuspendLayout()
        Me.tabToday.SuspendLayout()
        Me.tabStatistics.SuspendLayout()
        Me.tabCRM.SuspendLayout()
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
        '
        'RibbonPageGroup3
        '
        Me.RibbonPageGroup3.ItemLinks.Add(Me.BarButtonItem1)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.btnRefreshEnquiry)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.btnQuotations)
        Me.RibbonPageGroup3.Name = "RibbonPageGroup3"
        Me.RibbonPageGroup3.Text = "Enquiries"
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.Caption = "Create Enquiry"
        Me.BarButtonItem1.CausesValidation = True
        Me.BarButtonItem1.Id = 8
        Me.BarButtonItem1.ImageOptions.Image = CType(resources.GetObject("BarButtonItem1.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem1.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem1.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem1.ImageOptions.LargeImageIndex = 1
        Me.BarButtonItem1.Name = "BarButtonItem1"
        ToolTipTitleItem21.Text = "Create Enquiry"
        ToolTipItem21.LeftIndent = 6
        ToolTipItem21.Text = "This will create a new Enquiry from a customer."
        SuperToolTip21.Items.Add(ToolTipTitleItem21)
        SuperToolTip21.Items.Add(ToolTipItem21)
        Me.BarButtonItem1.SuperTip = SuperToolTip21
        '
        'btnRefreshEnquiry
        '
        Me.btnRefreshEnquiry.Caption = "Refresh"
        Me.btnRefreshEnquiry.CausesValidation = True
        Me.btnRefreshEnquiry.Id = 21
        Me.btnRefreshEnquiry.ImageOptions.Image = CType(resources.GetObject("btnRefreshEnquiry.ImageOptions.Image"), System.Drawing.Image)
        Me.btnRefreshEnquiry.ImageOptions.LargeImage = CType(resources.GetObject("btnRefreshEnquiry.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnRefreshEnquiry.ImageOptions.LargeImageIndex = 10
        Me.btnRefreshEnquiry.Name = "btnRefreshEnquiry"
        ToolTipTitleItem22.Text = "Refresh List"
        ToolTipItem22.LeftIndent = 6
        ToolTipItem22.Text = "The enquiry manager report does not automatically refresh, so new enquiries will " &
    "not be displayed until the refresh button is clicked."
        SuperToolTip22.Items.Add(ToolTipTitleItem22)
        SuperToolTip22.Items.Add(ToolTipItem22)
        Me.btnRefreshEnquiry.SuperTip = SuperToolTip22
        '
        'btnQuotations
        '
        Me.btnQuotations.Caption = "Quotations"
        Me.btnQuotations.CausesValidation = True
        Me.btnQuotations.Description = "Quotation Outstanding List"
        Me.btnQuotations.Id = 11
        Me.btnQuotations.ImageOptions.Image = CType(resources.GetObject("btnQuotations.ImageOptions.Image"), System.Drawing.Image)
        Me.btnQuotations.ImageOptions.LargeImage = CType(resources.GetObject("btnQuotations.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnQuotations.ImageOptions.LargeImageIndex = 9
        Me.btnQuotations.Name = "btnQuotations"
        ToolTipTitleItem23.Text = "Quotations List"
        ToolTipItem23.LeftIndent = 6
        ToolTipItem23.Text = "This button will show a list of all quotations raised within the current branch."
        SuperToolTip23.Items.Add(ToolTipTitleItem23)
        SuperToolTip23.Items.Add(ToolTipItem23)
        Me.btnQuotations.SuperTip = SuperToolTip23
        '
        'rptEnquiryLog
        '
        Me.rptEnquiryLog.AllowColumnMove = False
        Me.rptEnquiryLog.AllowSort = True
        Me.rptEnquiryLog.AllowUpdate = False
        Me.rptEnquiryLog.AllowUpdateOnBlur = False
        Me.rptEnquiryLog.AlternatingRows = False
        Me.rptEnquiryLog.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.rptEnquiryLog.Appearance.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rptEnquiryLog.Appearance.Options.UseFont = True
        Me.rptEnquiryLog.AutoFilter = True
        Me.rptEnquiryLog.CacheResults = False
        Me.rptEnquiryLog.CaptionHeight = 17
        Me.rptEnquiryLog.CollapseColor = System.Drawing.Color.Black
        Me.rptEnquiryLog.ComboBoxSource = Nothing
        Me.rptEnquiryLog.Cursor = System.Windows.Forms.Cursors.Default
        Me.rptEnquiryLog.DataMember = ""
        Me.rptEnquiryLog.DataSource = Nothing
        Me.rptEnquiryLog.DataView = Nothing
        Me.rptEnquiryLog.DisableDefaultRightClick = False
        ClsDmsData1.NoEvents = False
        ClsDmsData1.OperatingSilent = False
        ClsDmsData1.SessionId = Nothing
        Me.rptEnquiryLog.DmsDataControl = ClsDmsData1
        Me.rptEnquiryLog.ExpandColor = System.Drawing.Color.Black
        Me.rptEnquiryLog.ExportInProgress = False
        Me.rptEnquiryLog.FetchRowStyles = True
        Me.rptEnquiryLog.FilterBar = False
        Me.rptEnquiryLog.GroupBar = False
        Me.rptEnquiryLog.GroupByCaption = "Drag a column header here to group by that column"
        Me.rptEnquiryLog.GroupSummary = DorleVo.DmsReport.GroupFooterMode.SummaryFooterVisible
        Me.rptEnquiryLog.Heading = "Report"
        Me.rptEnquiryLog.Location = New System.Drawing.Point(9, 9)
        Me.rptEnquiryLog.LookupDataSource = Nothing
        Me.rptEnquiryLog.MainViewStyle = DorleVo.DmsReport.ViewStyles.None
        Me.rptEnquiryLog.MarqueeStyle = Nothing
        Me.rptEnquiryLog.MultiSelect = False
        Me.rptEnquiryLog.Name = "rptEnquiryLog"
        Me.rptEnquiryLog.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.rptEnquiryLog.ScrollTrack = False
        Me.rptEnquiryLog.ShowSelectedCell = True
        Me.rptEnquiryLog.Size = New System.Drawing.Size(1308, 506)
        Me.rptEnquiryLog.SourceDataView = Nothing
        Me.rptEnquiryLog.TabIndex = 0
        Me.rptEnquiryLog.ToolTipController = Nothing
        Me.rptEnquiryLog.WrapCellPointer = True
        '
        'RibbonControl1
        '
        Me.RibbonControl1.AllowMinimizeRibbon = False
        Me.RibbonControl1.ApplicationButtonImageOptions.Image = CType(resources.GetObject("RibbonControl1.ApplicationButtonImageOptions.Image"), System.Drawing.Image)
        Me.RibbonControl1.ApplicationCaption = "Sales Managers Toolkit"
        Me.RibbonControl1.ApplicationDocumentCaption = "Sales Managers Toolkit"
        Me.RibbonControl1.ExpandCollapseItem.Id = 0
        Me.RibbonControl1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl1.ExpandCollapseItem, Me.btnStockList, Me.btnDebtors, Me.btnProfitReport, Me.btnPipelineReport, Me.btnOrderBook, Me.BarButtonItem1, Me.BarButtonItem2, Me.btnPipelineProfitReport, Me.btnQuotations, Me.btnCustomers, Me.btnShowroomLog, Me.btnPreReport, Me.btnCancelledOrders, Me.btnClose, Me.RibbonGalleryBarItem1, Me.btnRefreshEnquiry, Me.btnIncomingPXReport, Me.btnAgedStockList, Me.btnHandoverDiary, Me.btnChangeBranch, Me.btnAuthoriseInternal, Me.btnPerformanceBoard, Me.btnAppraisalSearch, Me.BarButtonItem3, Me.btnTestDriveLog, Me.btnEmailTemplates, Me.bntViewSalesmanCalendar, Me.btnSmsTemplates, Me.BarButtonItem4, Me.BtnForce24UpdateResults, Me.btnsetupIncomingMail, Me.BarButtonItem5, Me.BarButtonItem6, Me.btnKpi, Me.btnVehPriceAuditReport})
        Me.RibbonControl1.LargeImages = Me.imgIcons
        Me.RibbonControl1.Location = New System.Drawing.Point(5, 0)
        Me.RibbonControl1.MaxItemId = 15
        Me.RibbonControl1.Name = "RibbonControl1"
        Me.RibbonControl1.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage2, Me.RibbonPage1, Me.ribbonSetup})
        Me.RibbonControl1.ShowApplicationButton = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonControl1.ShowPageHeadersMode = DevExpress.XtraBars.Ribbon.ShowPageHeadersMode.Show
        Me.RibbonControl1.ShowQatLocationSelector = False
        Me.RibbonControl1.ShowToolbarCustomizeItem = False
        Me.RibbonControl1.Size = New System.Drawing.Size(1345, 114)
        Me.RibbonControl1.Toolbar.ShowCustomizeItem = False
        Me.RibbonControl1.ToolbarLocation = DevExpress.XtraBars.Ribbon.RibbonQuickAccessToolbarLocation.Hidden
        '
        'btnStockList
        '
        Me.btnStockList.Caption = "Stock List"
        Me.btnStockList.CausesValidation = True
        Me.btnStockList.Description = "Stock List"
        Me.btnStockList.Id = 0
        Me.btnStockList.ImageOptions.Image = CType(resources.GetObject("btnStockList.ImageOptions.Image"), System.Drawing.Image)
        Me.btnStockList.ImageOptions.LargeImage = CType(resources.GetObject("btnStockList.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnStockList.ImageOptions.LargeImageIndex = 9
        Me.btnStockList.Name = "btnStockList"
        Me.btnStockList.Tag = "0"
        '
        'btnDebtors
        '
        Me.btnDebtors.Caption = "Debtors List"
        Me.btnDebtors.CausesValidation = True
        Me.btnDebtors.Description = "Debtors List"
        Me.btnDebtors.Id = 1
        Me.btnDebtors.ImageOptions.DisabledLargeImageIndex = 9
        Me.btnDebtors.ImageOptions.Image = CType(resources.GetObject("btnDebtors.ImageOptions.Image"), System.Drawing.Image)
        Me.btnDebtors.ImageOptions.LargeImage = CType(resources.GetObject("btnDebtors.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnDebtors.ImageOptions.LargeImageIndex = 9
        Me.btnDebtors.Name = "btnDebtors"
        Me.btnDebtors.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        Me.btnDebtors.Tag = "1"
        '
        'btnProfitReport
        '
        Me.btnProfitReport.Caption = "Profit Report"
        Me.btnProfitReport.CausesValidation = True
        Me.btnProfitReport.Id = 2
        Me.btnProfitReport.ImageOptions.Image = CType(resources.GetObject("btnProfitReport.ImageOptions.Image"), System.Drawing.Image)
        Me.btnProfitReport.ImageOptions.LargeImage = CType(resources.GetObject("btnProfitReport.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnProfitReport.ImageOptions.LargeImageIndex = 9
        Me.btnProfitReport.Name = "btnProfitReport"
        Me.btnProfitReport.Tag = "2"
        '
        'btnPipelineReport
        '
        Me.btnPipelineReport.Caption = "Pipeline Profit Report"
        Me.btnPipelineReport.Description = "Pipeline Profit Report"
        Me.btnPipelineReport.Id = 3
        Me.btnPipelineReport.ImageOptions.LargeImageIndex = 9
        Me.btnPipelineReport.Name = "btnPipelineReport"
        '
        'btnOrderBook
        '
        Me.btnOrderBook.Caption = "Order Book"
        Me.btnOrderBook.CausesValidation = True
        Me.btnOrderBook.Id = 5
        Me.btnOrderBook.ImageOptions.Image = CType(resources.GetObject("btnOrderBook.ImageOptions.Image"), System.Drawing.Image)
        Me.btnOrderBook.ImageOptions.LargeImage = CType(resources.GetObject("btnOrderBook.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnOrderBook.ImageOptions.LargeImageIndex = 9
        Me.btnOrderBook.Name = "btnOrderBook"
        '
        'BarButtonItem2
        '
        Me.BarButtonItem2.Caption = "Enquiry Analysis"
        Me.BarButtonItem2.CausesValidation = True
        Me.BarButtonItem2.Id = 9
        Me.BarButtonItem2.ImageOptions.Image = CType(resources.GetObject("BarButtonItem2.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem2.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem2.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem2.ImageOptions.LargeImageIndex = 9
        Me.BarButtonItem2.Name = "BarButtonItem2"
        '
        'btnPipelineProfitReport
        '
        Me.btnPipelineProfitReport.Caption = "Pipeline Profit"
        Me.btnPipelineProfitReport.CausesValidation = True
        Me.btnPipelineProfitReport.Id = 10
        Me.btnPipelineProfitReport.ImageOptions.Image = CType(resources.GetObject("btnPipelineProfitReport.ImageOptions.Image"), System.Drawing.Image)
        Me.btnPipelineProfitReport.ImageOptions.LargeImage = CType(resources.GetObject("btnPipelineProfitReport.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnPipelineProfitReport.ImageOptions.LargeImageIndex = 9
        Me.btnPipelineProfitReport.Name = "btnPipelineProfitReport"
        '
        'btnCustomers
        '
        Me.btnCustomers.Caption = "View"
        Me.btnCustomers.CausesValidation = True
        Me.btnCustomers.Description = "View/Add Customer Record"
        Me.btnCustomers.Id = 12
        Me.btnCustomers.ImageOptions.Image = CType(resources.GetObject("btnCustomers.ImageOptions.Image"), System.Drawing.Image)
        Me.btnCustomers.ImageOptions.LargeImage = CType(resources.GetObject("btnCustomers.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnCustomers.ImageOptions.LargeImageIndex = 4
        Me.btnCustomers.Name = "btnCustomers"
        '
        'btnShowroomLog
        '
        Me.btnShowroomLog.Caption = "Showroom Log"
        Me.btnShowroomLog.CausesValidation = True
        Me.btnShowroomLog.Id = 13
        Me.btnShowroomLog.ImageOptions.Image = CType(resources.GetObject("btnShowroomLog.ImageOptions.Image"), System.Drawing.Image)
        Me.btnShowroomLog.ImageOptions.LargeImage = CType(resources.GetObject("btnShowroomLog.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnShowroomLog.ImageOptions.LargeImageIndex = 9
        Me.btnShowroomLog.Name = "btnShowroomLog"
        '
        'btnPreReport
        '
        Me.btnPreReport.Caption = "Prep Report"
        Me.btnPreReport.CausesValidation = True
        Me.btnPreReport.Id = 14
        Me.btnPreReport.ImageOptions.Image = CType(resources.GetObject("btnPreReport.ImageOptions.Image"), System.Drawing.Image)
        Me.btnPreReport.ImageOptions.LargeImage = CType(resources.GetObject("btnPreReport.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnPreReport.ImageOptions.LargeImageIndex = 9
        Me.btnPreReport.Name = "btnPreReport"
        '
        'btnCancelledOrders
        '
        Me.btnCancelledOrders.Caption = "Cancelled Orders"
        Me.btnCancelledOrders.CausesValidation = True
        Me.btnCancelledOrders.Id = 15
        Me.btnCancelledOrders.ImageOptions.Image = CType(resources.GetObject("btnCancelledOrders.ImageOptions.Image"), System.Drawing.Image)
        Me.btnCancelledOrders.ImageOptions.LargeImage = CType(resources.GetObject("btnCancelledOrders.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnCancelledOrders.ImageOptions.LargeImageIndex = 9
        Me.btnCancelledOrders.Name = "btnCancelledOrders"
        '
        'btnClose
        '
        Me.btnClose.Caption = "Close"
        Me.btnClose.CausesValidation = True
        Me.btnClose.Id = 16
        Me.btnClose.ImageOptions.Image = CType(resources.GetObject("btnClose.ImageOptions.Image"), System.Drawing.Image)
        Me.btnClose.ImageOptions.LargeImage = CType(resources.GetObject("btnClose.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnClose.ImageOptions.LargeImageIndex = 0
        Me.btnClose.Name = "btnClose"
        ToolTipTitleItem24.Text = "Close"
        ToolTipItem24.LeftIndent = 6
        ToolTipItem24.Text = "Exits the Sales Managers Toolkit"
        SuperToolTip24.Items.Add(ToolTipTitleItem24)
        SuperToolTip24.Items.Add(ToolTipItem24)
        Me.btnClose.SuperTip = SuperToolTip24
        '
        'RibbonGalleryBarItem1
        '
        Me.RibbonGalleryBarItem1.Caption = "InplaceGallery1"
        GalleryItemGroup13.Caption = "Group1"
        Me.RibbonGalleryBarItem1.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {GalleryItemGroup13})
        Me.RibbonGalleryBarItem1.Id = 20
        Me.RibbonGalleryBarItem1.Name = "RibbonGalleryBarItem1"
        '
        'btnIncomingPXReport
        '
        Me.btnIncomingPXReport.Caption = "Incoming Part Exchanges"
        Me.btnIncomingPXReport.CausesValidation = True
        Me.btnIncomingPXReport.Id = 22
        Me.btnIncomingPXReport.ImageOptions.Image = CType(resources.GetObject("btnIncomingPXReport.ImageOptions.Image"), System.Drawing.Image)
        Me.btnIncomingPXReport.ImageOptions.LargeImage = CType(resources.GetObject("btnIncomingPXReport.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnIncomingPXReport.ImageOptions.LargeImageIndex = 9
        Me.btnIncomingPXReport.Name = "btnIncomingPXReport"
        ToolTipTitleItem25.Text = "Incoming Part Exchanges"
        ToolTipItem25.LeftIndent = 6
        ToolTipItem25.Text = "Report of all Incoming Part Exchanges"
        SuperToolTip25.Items.Add(ToolTipTitleItem25)
        SuperToolTip25.Items.Add(ToolTipItem25)
        Me.btnIncomingPXReport.SuperTip = SuperToolTip25
        '
        'btnAgedStockList
        '
        Me.btnAgedStockList.Caption = "Aged Stock List"
        Me.btnAgedStockList.CausesValidation = True
        Me.btnAgedStockList.Id = 24
        Me.btnAgedStockList.ImageOptions.Image = CType(resources.GetObject("btnAgedStockList.ImageOptions.Image"), System.Drawing.Image)
        Me.btnAgedStockList.ImageOptions.LargeImage = CType(resources.GetObject("btnAgedStockList.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnAgedStockList.ImageOptions.LargeImageIndex = 9
        Me.btnAgedStockList.Name = "btnAgedStockList"
        ToolTipTitleItem26.Text = "Aged Stock List"
        ToolTipItem26.LeftIndent = 6
        ToolTipItem26.Text = "Analyses Vehicle Stock by age (days in stock) of vehicle "
        SuperToolTip26.Items.Add(ToolTipTitleItem26)
        SuperToolTip26.Items.Add(ToolTipItem26)
        Me.btnAgedStockList.SuperTip = SuperToolTip26
        '
        'btnHandoverDiary
        '
        Me.btnHandoverDiary.Caption = "Handover Diary"
        Me.btnHandoverDiary.CausesValidation = True
        Me.btnHandoverDiary.Id = 25
        Me.btnHandoverDiary.ImageOptions.Image = CType(resources.GetObject("btnHandoverDiary.ImageOptions.Image"), System.Drawing.Image)
        Me.btnHandoverDiary.ImageOptions.LargeImage = CType(resources.GetObject("btnHandoverDiary.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnHandoverDiary.ImageOptions.LargeImageIndex = 9
        Me.btnHandoverDiary.Name = "btnHandoverDiary"
        ToolTipTitleItem27.Text = "Handover Diary"
        ToolTipItem27.LeftIndent = 6
        ToolTipItem27.Text = "Display Handover Diary"
        SuperToolTip27.Items.Add(ToolTipTitleItem27)
        SuperToolTip27.Items.Add(ToolTipItem27)
        Me.btnHandoverDiary.SuperTip = SuperToolTip27
        '
        'btnChangeBranch
        '
        Me.btnChangeBranch.Caption = "Change Branch"
        Me.btnChangeBranch.CausesValidation = True
        Me.btnChangeBranch.Id = 27
        Me.btnChangeBranch.ImageOptions.Image = CType(resources.GetObject("btnChangeBranch.ImageOptions.Image"), System.Drawing.Image)
        Me.btnChangeBranch.ImageOptions.LargeImage = CType(resources.GetObject("btnChangeBranch.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnChangeBranch.ImageOptions.LargeImageIndex = 13
        Me.btnChangeBranch.Name = "btnChangeBranch"
        '
        'btnAuthoriseInternal
        '
        Me.btnAuthoriseInternal.Caption = "Authorise Internal"
        Me.btnAuthoriseInternal.CausesValidation = True
        Me.btnAuthoriseInternal.Id = 27
        Me.btnAuthoriseInternal.ImageOptions.Image = CType(resources.GetObject("btnAuthoriseInternal.ImageOptions.Image"), System.Drawing.Image)
        Me.btnAuthoriseInternal.ImageOptions.LargeImage = CType(resources.GetObject("btnAuthoriseInternal.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnAuthoriseInternal.ImageOptions.LargeImageIndex = 12
        Me.btnAuthoriseInternal.Name = "btnAuthoriseInternal"
        '
        'btnPerformanceBoard
        '
        Me.btnPerformanceBoard.Caption = "Performance Board"
        Me.btnPerformanceBoard.CausesValidation = True
        Me.btnPerformanceBoard.Id = 28
        Me.btnPerformanceBoard.ImageOptions.Image = CType(resources.GetObject("btnPerformanceBoard.ImageOptions.Image"), System.Drawing.Image)
        Me.btnPerformanceBoard.ImageOptions.LargeImage = CType(resources.GetObject("btnPerformanceBoard.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnPerformanceBoard.ImageOptions.LargeImageIndex = 7
        Me.btnPerformanceBoard.Name = "btnPerformanceBoard"
        ToolTipTitleItem28.Text = "Performance Board"
        ToolTipItem28.LeftIndent = 6
        ToolTipItem28.Text = "Shows the performance of each sales member"
        SuperToolTip28.Items.Add(ToolTipTitleItem28)
        SuperToolTip28.Items.Add(ToolTipItem28)
        Me.btnPerformanceBoard.SuperTip = SuperToolTip28
        Me.btnPerformanceBoard.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'btnAppraisalSearch
        '
        Me.btnAppraisalSearch.Caption = "Search By Reg"
        Me.btnAppraisalSearch.CausesValidation = True
        Me.btnAppraisalSearch.Id = 29
        Me.btnAppraisalSearch.ImageOptions.Image = CType(resources.GetObject("btnAppraisalSearch.ImageOptions.Image"), System.Drawing.Image)
        Me.btnAppraisalSearch.ImageOptions.LargeImage = CType(resources.GetObject("btnAppraisalSearch.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnAppraisalSearch.ImageOptions.LargeImageIndex = 10
        Me.btnAppraisalSearch.Name = "btnAppraisalSearch"
        '
        'BarButtonItem3
        '
        Me.BarButtonItem3.Caption = "PX Enquiry"
        Me.BarButtonItem3.CausesValidation = True
        Me.BarButtonItem3.Id = 30
        Me.BarButtonItem3.ImageOptions.Image = CType(resources.GetObject("BarButtonItem3.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem3.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem3.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem3.ImageOptions.LargeImageIndex = 9
        Me.BarButtonItem3.Name = "BarButtonItem3"
        '
        'btnTestDriveLog
        '
        Me.btnTestDriveLog.Caption = "Test Drive Log"
        Me.btnTestDriveLog.CausesValidation = True
        Me.btnTestDriveLog.Id = 1
        Me.btnTestDriveLog.ImageOptions.Image = CType(resources.GetObject("btnTestDriveLog.ImageOptions.Image"), System.Drawing.Image)
        Me.btnTestDriveLog.ImageOptions.LargeImage = CType(resources.GetObject("btnTestDriveLog.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnTestDriveLog.Name = "btnTestDriveLog"
        '
        'btnEmailTemplates
        '
        Me.btnEmailTemplates.Caption = "Email Templates"
        Me.btnEmailTemplates.CausesValidation = True
        Me.btnEmailTemplates.Id = 2
        Me.btnEmailTemplates.ImageOptions.Image = CType(resources.GetObject("btnEmailTemplates.ImageOptions.Image"), System.Drawing.Image)
        Me.btnEmailTemplates.ImageOptions.LargeImage = CType(resources.GetObject("btnEmailTemplates.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnEmailTemplates.Name = "btnEmailTemplates"
        '
        'bntViewSalesmanCalendar
        '
        Me.bntViewSalesmanCalendar.Caption = "View Salesman Calendar"
        Me.bntViewSalesmanCalendar.CausesValidation = True
        Me.bntViewSalesmanCalendar.Id = 3
        Me.bntViewSalesmanCalendar.ImageOptions.Image = CType(resources.GetObject("bntViewSalesmanCalendar.ImageOptions.Image"), System.Drawing.Image)
        Me.bntViewSalesmanCalendar.ImageOptions.LargeImage = CType(resources.GetObject("bntViewSalesmanCalendar.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.bntViewSalesmanCalendar.Name = "bntViewSalesmanCalendar"
        '
        'btnSmsTemplates
        '
        Me.btnSmsTemplates.Caption = "SMS Templates"
        Me.btnSmsTemplates.CausesValidation = True
        Me.btnSmsTemplates.Id = 4
        Me.btnSmsTemplates.ImageOptions.Image = CType(resources.GetObject("btnSmsTemplates.ImageOptions.Image"), System.Drawing.Image)
        Me.btnSmsTemplates.ImageOptions.LargeImage = CType(resources.GetObject("btnSmsTemplates.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnSmsTemplates.Name = "btnSmsTemplates"
        '
        'BarButtonItem4
        '
        Me.BarButtonItem4.Caption = "Pay Link Refund Report"
        Me.BarButtonItem4.Id = 8
        Me.BarButtonItem4.ImageOptions.Image = CType(resources.GetObject("BarButtonItem4.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem4.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem4.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem4.Name = "BarButtonItem4"
        '
        'BtnForce24UpdateResults
        '
        Me.BtnForce24UpdateResults.Caption = "Force24 Update Results"
        Me.BtnForce24UpdateResults.Id = 9
        Me.BtnForce24UpdateResults.ImageOptions.Image = CType(My.Resources.Resources.statistical_16x16, System.Drawing.Image)
        Me.BtnForce24UpdateResults.ImageOptions.LargeImage = CType(My.Resources.Resources.statistical_32x32, System.Drawing.Image)
        Me.BtnForce24UpdateResults.Name = "BtnForce24UpdateResults"
        Me.BtnForce24UpdateResults.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'btnsetupIncomingMail
        '
        Me.btnsetupIncomingMail.Caption = "Incoming Mail"
        Me.btnsetupIncomingMail.Id = 10
        Me.btnsetupIncomingMail.ImageOptions.Image = CType(resources.GetObject("btnsetupIncomingMail.ImageOptions.Image"), System.Drawing.Image)
        Me.btnsetupIncomingMail.ImageOptions.LargeImage = CType(resources.GetObject("btnsetupIncomingMail.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnsetupIncomingMail.Name = "btnsetupIncomingMail"
        '
        'BarButtonItem5
        '
        Me.BarButtonItem5.Caption = "Trigger Setup"
        Me.BarButtonItem5.Id = 11
        Me.BarButtonItem5.ImageOptions.Image = CType(resources.GetObject("BarButtonItem5.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem5.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem5.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem5.Name = "BarButtonItem5"
        '
        'BarButtonItem6
        '
        Me.BarButtonItem6.Caption = "Appraisals"
        Me.BarButtonItem6.Id = 12
        Me.BarButtonItem6.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem6.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem6.Name = "BarButtonItem6"
        '
        'btnKpi
        '
        Me.btnKpi.Caption = "KPI Dashboard"
        Me.btnKpi.Id = 13
        Me.btnKpi.ImageOptions.SvgImage = CType(resources.GetObject("btnKpi.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnKpi.Name = "btnKpi"
        '
        'RibbonPage2
        '
        Me.RibbonPage2.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup3, Me.RibbonPageGroup9, Me.RibbonPageGroup4, Me.RibbonPageGroup5, Me.RibbonPageGroup10, Me.RibbonPageGroup8})
        Me.RibbonPage2.Name = "RibbonPage2"
        ReduceOperation3.Behavior = DevExpress.XtraBars.Ribbon.ReduceOperationBehavior.Default
        ReduceOperation3.GroupName = Nothing
        ReduceOperation3.ItemLinkIndex = 0
        ReduceOperation3.ItemLinksCount = 0
        ReduceOperation3.Operation = DevExpress.XtraBars.Ribbon.ReduceOperationType.LargeButtons
        Me.RibbonPage2.ReduceOperations.Add(ReduceOperation3)
        Me.RibbonPage2.Text = "Enquiry Management"
        '
        'RibbonPageGroup9
        '
        Me.RibbonPageGroup9.ItemLinks.Add(Me.btnAppraisalSearch)
        Me.RibbonPageGroup9.Name = "RibbonPageGroup9"
        Me.RibbonPageGroup9.Text = "Appraisals"
        '
        'RibbonPageGroup4
        '
        Me.RibbonPageGroup4.ItemLinks.Add(Me.btnCustomers)
        Me.RibbonPageGroup4.ItemLinks.Add(Me.BarButtonItem4)
        Me.RibbonPageGroup4.Name = "RibbonPageGroup4"
        Me.RibbonPageGroup4.Text = "Customers"
        '
        'RibbonPageGroup5
        '
        Me.RibbonPageGroup5.ItemLinks.Add(Me.btnAuthoriseInternal)
        Me.RibbonPageGroup5.ItemLinks.Add(Me.BarButtonItem2)
        Me.RibbonPageGroup5.ItemLinks.Add(Me.btnShowroomLog)
        Me.RibbonPageGroup5.ItemLinks.Add(Me.bntViewSalesmanCalendar)
        Me.RibbonPageGroup5.Name = "RibbonPageGroup5"
        Me.RibbonPageGroup5.Text = "CRM Reports"
        '
        'RibbonPageGroup10
        '
        Me.RibbonPageGroup10.ItemLinks.Add(Me.btnChangeBranch)
        Me.RibbonPageGroup10.ItemLinks.Add(Me.btnKpi)
        Me.RibbonPageGroup10.Name = "RibbonPageGroup10"
        Me.RibbonPageGroup10.Text = "Utilities"
        '
        'RibbonPageGroup8
        '
        Me.RibbonPageGroup8.ItemLinks.Add(Me.btnClose)
        Me.RibbonPageGroup8.Name = "RibbonPageGroup8"
        Me.RibbonPageGroup8.Text = "Close"
        '
        'RibbonPage1
        '
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup1, Me.RibbonPageGroup2, Me.RibbonPageGroup6, Me.RibbonPageGroup7, Me.rbClose})
        Me.RibbonPage1.Name = "RibbonPage1"
        Me.RibbonPage1.Text = "Reports"
        '
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnHandoverDiary)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnDebtors)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnProfitReport)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnPipelineProfitReport)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnPerformanceBoard)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BtnForce24UpdateResults)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnVehPriceAuditReport)
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        Me.RibbonPageGroup1.Text = "Management Reports"
        '
        'RibbonPageGroup2
        '
        Me.RibbonPageGroup2.ItemLinks.Add(Me.btnOrderBook)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.btnQuotations)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.btnCancelledOrders)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.btnTestDriveLog)
        Me.RibbonPageGroup2.Name = "RibbonPageGroup2"
        Me.RibbonPageGroup2.Text = "Sales Reports"
        '
        'RibbonPageGroup6
        '
        Me.RibbonPageGroup6.ItemLinks.Add(Me.BarButtonItem2)
        Me.RibbonPageGroup6.ItemLinks.Add(Me.btnShowroomLog)
        Me.RibbonPageGroup6.Name = "RibbonPageGroup6"
        Me.RibbonPageGroup6.Text = "CRM Reports"
        '
        'RibbonPageGroup7
        '
        Me.RibbonPageGroup7.ItemLinks.Add(Me.btnStockList)
        Me.RibbonPageGroup7.ItemLinks.Add(Me.btnAgedStockList)
        Me.RibbonPageGroup7.ItemLinks.Add(Me.btnIncomingPXReport)
        Me.RibbonPageGroup7.ItemLinks.Add(Me.btnPreReport)
        Me.RibbonPageGroup7.ItemLinks.Add(Me.BarButtonItem3)
        Me.RibbonPageGroup7.ItemLinks.Add(Me.btnRefreshEnquiry)
        Me.RibbonPageGroup7.Name = "RibbonPageGroup7"
        Me.RibbonPageGroup7.Text = "Stock Management"
        '
        'rbClose
        '
        Me.rbClose.ItemLinks.Add(Me.btnClose)
        Me.rbClose.Name = "rbClose"
        Me.rbClose.Text = "Close"
        '
        'ribbonSetup
        '
        Me.ribbonSetup.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup11, Me.RibbonPageGroup12, Me.setupClose})
        Me.ribbonSetup.Name = "ribbonSetup"
        Me.ribbonSetup.Text = "Setup"
        '
        'RibbonPageGroup11
        '
        Me.RibbonPageGroup11.ItemLinks.Add(Me.btnEmailTemplates)
        Me.RibbonPageGroup11.ItemLinks.Add(Me.btnSmsTemplates)
        Me.RibbonPageGroup11.ItemLinks.Add(Me.BarButtonItem5)
        Me.RibbonPageGroup11.ItemLinks.Add(Me.BarButtonItem6)
        Me.RibbonPageGroup11.Name = "RibbonPageGroup11"
        Me.RibbonPageGroup11.Text = "Templates"
        '
        'RibbonPageGroup12
        '
        Me.RibbonPageGroup12.ItemLinks.Add(Me.btnsetupIncomingMail)
        Me.RibbonPageGroup12.Name = "RibbonPageGroup12"
        Me.RibbonPageGroup12.Text = "Incoming Email"
        '
        'setupClose
        '
        Me.setupClose.ItemLinks.Add(Me.btnClose)
        Me.setupClose.Name = "setupClose"
        Me.setupClose.Text = "Close"
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(50, 20)
        '
        'BarManager1
        '
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.Form = Me
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Manager = Me.BarManager1
        Me.barDockControlTop.Size = New System.Drawing.Size(1350, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 709)
        Me.barDockControlBottom.Manager = Me.BarManager1
        Me.barDockControlBottom.Size = New System.Drawing.Size(1350, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Manager = Me.BarManager1
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 709)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(1350, 0)
        Me.barDockControlRight.Manager = Me.BarManager1
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 709)
        '
        'TabControl2
        '
        Me.TabControl2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.TabControl2.AppearancePage.Header.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TabControl2.AppearancePage.Header.Options.UseFont = True
        Me.TabControl2.AppearancePage.HeaderActive.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TabControl2.AppearancePage.HeaderActive.Options.UseFont = True
        Me.TabControl2.Location = New System.Drawing.Point(10, 123)
        Me.TabControl2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.TabControl2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.TabControl2.Name = "TabControl2"
        Me.TabControl2.SelectedTabPage = Me.tabEnquiryManager
        Me.TabControl2.Size = New System.Drawing.Size(1330, 551)
        Me.TabControl2.TabIndex = 14
        Me.TabControl2.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tabEnquiryManager, Me.tabToday, Me.tabStatistics, Me.tabCRM})
        '
        'tabEnquiryManager
        '
        Me.tabEnquiryManager.Appearance.PageClient.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.tabEnquiryManager.Appearance.PageClient.Options.UseBackColor = True
        Me.tabEnquiryManager.Controls.Add(Me.rptEnquiryLog)
        Me.tabEnquiryManager.Name = "tabEnquiryManager"
        Me.tabEnquiryManager.Size = New System.Drawing.Size(1326, 523)
        Me.tabEnquiryManager.Text = "Enquiry Manager"
        '
        'tabToday
        '
        Me.tabToday.Appearance.PageClient.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.tabToday.Appearance.PageClient.Options.UseBackColor = True
        Me.tabToday.Controls.Add(Me.rptTodaysEnquiries)
        Me.tabToday.Name = "tabToday"
        Me.tabToday.Size = New System.Drawing.Size(1324, 523)
        Me.tabToday.Text = "Today"
        '
        'rptTodaysEnquiries
        '
        Me.rptTodaysEnquiries.AllowColumnMove = False
        Me.rptTodaysEnquiries.AllowSort = True
        Me.rptTodaysEnquiries.AllowUpdate = False
        Me.rptTodaysEnquiries.AllowUpdateOnBlur = False
        Me.rptTodaysEnquiries.AlternatingRows = False
        Me.rptTodaysEnquiries.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.rptTodaysEnquiries.Appearance.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rptTodaysEnquiries.Appearance.Options.UseFont = True
        Me.rptTodaysEnquiries.AutoFilter = True
        Me.rptTodaysEnquiries.CacheResults = False
        Me.rptTodaysEnquiries.CaptionHeight = 17
        Me.rptTodaysEnquiries.CollapseColor = System.Drawing.Color.Black
        Me.rptTodaysEnquiries.ComboBoxSource = Nothing
        Me.rptTodaysEnquiries.Cursor = System.Windows.Forms.Cursors.Default
        Me.rptTodaysEnquiries.DataMember = ""
        Me.rptTodaysEnquiries.DataSource = Nothing
        Me.rptTodaysEnquiries.DataView = Nothing
        Me.rptTodaysEnquiries.DisableDefaultRightClick = False
        ClsDmsData2.NoEvents = False
        ClsDmsData2.OperatingSilent = False
        ClsDmsData2.SessionId = Nothing
        Me.rptTodaysEnquiries.DmsDataControl = ClsDmsData2
        Me.rptTodaysEnquiries.ExpandColor = System.Drawing.Color.Black
        Me.rptTodaysEnquiries.ExportInProgress = False
        Me.rptTodaysEnquiries.FetchRowStyles = True
        Me.rptTodaysEnquiries.FilterBar = False
        Me.rptTodaysEnquiries.GroupBar = False
        Me.rptTodaysEnquiries.GroupByCaption = "Drag a column header here to group by that column"
        Me.rptTodaysEnquiries.GroupSummary = DorleVo.DmsReport.GroupFooterMode.SummaryFooterVisible
        Me.rptTodaysEnquiries.Heading = "Report"
        Me.rptTodaysEnquiries.Location = New System.Drawing.Point(9, 9)
        Me.rptTodaysEnquiries.LookupDataSource = Nothing
        Me.rptTodaysEnquiries.MainViewStyle = DorleVo.DmsReport.ViewStyles.None
        Me.rptTodaysEnquiries.MarqueeStyle = Nothing
        Me.rptTodaysEnquiries.MultiSelect = False
        Me.rptTodaysEnquiries.Name = "rptTodaysEnquiries"
        Me.rptTodaysEnquiries.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.rptTodaysEnquiries.ScrollTrack = False
        Me.rptTodaysEnquiries.ShowSelectedCell = True
        Me.rptTodaysEnquiries.Size = New System.Drawing.Size(1306, 506)
        Me.rptTodaysEnquiries.SourceDataView = Nothing
        Me.rptTodaysEnquiries.TabIndex = 2
        Me.rptTodaysEnquiries.ToolTipController = Nothing
        Me.rptTodaysEnquiries.WrapCellPointer = True
        '
        'tabStatistics
        '
        Me.tabStatistics.Appearance.PageClient.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.tabStatistics.Appearance.PageClient.Options.UseBackColor = True
        Me.tabStatistics.Controls.Add(Me.rptEnqStats2)
        Me.tabStatistics.Controls.Add(Me.rptEnqStats)
        Me.tabStatistics.Controls.Add(Me.DmsTextBox2)
        Me.tabStatistics.Controls.Add(Me.DmsTextBox1)
        Me.tabStatistics.Controls.Add(Me.Label2)
        Me.tabStatistics.Controls.Add(Me.Label1)
        Me.tabStatistics.Name = "tabStatistics"
        Me.tabStatistics.Size = New System.Drawing.Size(1324, 523)
        Me.tabStatistics.Text = "Enquiry Statistics"
        '
        'rptEnqStats2
        '
        Me.rptEnqStats2.AllowColumnMove = False
        Me.rptEnqStats2.AllowSort = True
        Me.rptEnqStats2.AllowUpdate = False
        Me.rptEnqStats2.AllowUpdateOnBlur = False
        Me.rptEnqStats2.AlternatingRows = True
        Me.rptEnqStats2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.rptEnqStats2.Appearance.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rptEnqStats2.Appearance.Options.UseFont = True
        Me.rptEnqStats2.AutoFilter = True
        Me.rptEnqStats2.CacheResults = False
        Me.rptEnqStats2.CaptionHeight = 17
        Me.rptEnqStats2.CollapseColor = System.Drawing.Color.Black
        Me.rptEnqStats2.ComboBoxSource = Nothing
        Me.rptEnqStats2.Cursor = System.Windows.Forms.Cursors.Default
        Me.rptEnqStats2.DataMember = ""
        Me.rptEnqStats2.DataSource = Nothing
        Me.rptEnqStats2.DataView = Nothing
        Me.rptEnqStats2.DisableDefaultRightClick = False
        ClsDmsData3.NoEvents = False
        ClsDmsData3.OperatingSilent = False
        ClsDmsData3.SessionId = Nothing
        Me.rptEnqStats2.DmsDataControl = ClsDmsData3
        Me.rptEnqStats2.ExpandColor = System.Drawing.Color.Black
        Me.rptEnqStats2.ExportInProgress = False
        Me.rptEnqStats2.FetchRowStyles = True
        Me.rptEnqStats2.FilterBar = False
        Me.rptEnqStats2.GroupBar = False
        Me.rptEnqStats2.GroupByCaption = "Drag a column header here to group by that column"
        Me.rptEnqStats2.GroupSummary = DorleVo.DmsReport.GroupFooterMode.SummaryFooterVisible
        Me.rptEnqStats2.Heading = "Report"
        Me.rptEnqStats2.Location = New System.Drawing.Point(9, 56)
        Me.rptEnqStats2.LookupDataSource = Nothing
        Me.rptEnqStats2.MainViewStyle = DorleVo.DmsReport.ViewStyles.None
        Me.rptEnqStats2.MarqueeStyle = Nothing
        Me.rptEnqStats2.MultiSelect = False
        Me.rptEnqStats2.Name = "rptEnqStats2"
        Me.rptEnqStats2.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.rptEnqStats2.ScrollTrack = False
        Me.rptEnqStats2.ShowSelectedCell = True
        Me.rptEnqStats2.Size = New System.Drawing.Size(1306, 456)
        Me.rptEnqStats2.SourceDataView = Nothing
        Me.rptEnqStats2.TabIndex = 11
        Me.rptEnqStats2.ToolTipController = Nothing
        Me.rptEnqStats2.WrapCellPointer = True
        '
        'rptEnqStats
        '
        Me.rptEnqStats.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.rptEnqStats.Appearance.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rptEnqStats.Appearance.ForeColor = System.Drawing.Color.Black
        Me.rptEnqStats.Appearance.Options.UseBackColor = True
        Me.rptEnqStats.Appearance.Options.UseFont = True
        Me.rptEnqStats.Appearance.Options.UseForeColor = True
        Me.rptEnqStats.DefaultButton = False
        Me.rptEnqStats.DmsDataControl = Nothing
        Me.rptEnqStats.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rptEnqStats.Location = New System.Drawing.Point(401, 20)
        Me.rptEnqStats.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.rptEnqStats.Name = "rptEnqStats"
        Me.rptEnqStats.Size = New System.Drawing.Size(75, 23)
        Me.rptEnqStats.TabIndex = 10
        Me.rptEnqStats.Text = "Report"
        Me.rptEnqStats.UseVisualStyleBackColor = False
        '
        'DmsTextBox2
        '
        Me.DmsTextBox2.AIPrompt = ""
        Me.DmsTextBox2.Amc = CType(3, Short)
        Me.DmsTextBox2.Appearance.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox2.Appearance.Options.UseFont = True
        Me.DmsTextBox2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox2.DmsDataControl = Nothing
        Me.DmsTextBox2.HintText = ""
        Me.DmsTextBox2.IsModified = False
        Me.DmsTextBox2.IsSage = False
        Me.DmsTextBox2.Location = New System.Drawing.Point(274, 19)
        Me.DmsTextBox2.MultiLine = False
        Me.DmsTextBox2.MultiLineSeperator = "ü"
        Me.DmsTextBox2.Name = "DmsTextBox2"
        Me.DmsTextBox2.Password = False
        Me.DmsTextBox2.ReadOnly = False
        Me.DmsTextBox2.RecordName = "EnqStats"
        Me.DmsTextBox2.SelectionStart = 0
        Me.DmsTextBox2.Size = New System.Drawing.Size(88, 24)
        Me.DmsTextBox2.Svmc = 0
        Me.DmsTextBox2.TabIndex = 9
        Me.DmsTextBox2.Type = DorleVo.DmsTextBox.DataType.[Date]
        Me.DmsTextBox2.Vmc = 0
        Me.DmsTextBox2.WordWrap = False
        '
        'DmsTextBox1
        '
        Me.DmsTextBox1.AIPrompt = ""
        Me.DmsTextBox1.Amc = CType(2, Short)
        Me.DmsTextBox1.Appearance.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox1.Appearance.Options.UseFont = True
        Me.DmsTextBox1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox1.DmsDataControl = Nothing
        Me.DmsTextBox1.HintText = ""
        Me.DmsTextBox1.IsModified = False
        Me.DmsTextBox1.IsSage = False
        Me.DmsTextBox1.Location = New System.Drawing.Point(91, 18)
        Me.DmsTextBox1.MultiLine = False
        Me.DmsTextBox1.MultiLineSeperator = "ü"
        Me.DmsTextBox1.Name = "DmsTextBox1"
        Me.DmsTextBox1.Password = False
        Me.DmsTextBox1.ReadOnly = False
        Me.DmsTextBox1.RecordName = "EnqStats"
        Me.DmsTextBox1.SelectionStart = 0
        Me.DmsTextBox1.Size = New System.Drawing.Size(88, 23)
        Me.DmsTextBox1.Svmc = 0
        Me.DmsTextBox1.TabIndex = 8
        Me.DmsTextBox1.Type = DorleVo.DmsTextBox.DataType.[Date]
        Me.DmsTextBox1.Vmc = 0
        Me.DmsTextBox1.WordWrap = False
        '
        'Label2
        '
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label2.ImageAlign = Nothing
        Me.Label2.Location = New System.Drawing.Point(218, 23)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(38, 13)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "Date To"
        Me.Label2.TextAlign = Nothing
        '
        'Label1
        '
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.ImageAlign = Nothing
        Me.Label1.Location = New System.Drawing.Point(24, 22)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(50, 13)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "Date From"
        Me.Label1.TextAlign = Nothing
        '
        'tabCRM
        '
        Me.tabCRM.Appearance.PageClient.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.tabCRM.Appearance.PageClient.Options.UseBackColor = True
        Me.tabCRM.Controls.Add(Me.rptCrmStats)
        Me.tabCRM.Controls.Add(Me.btnCrmReport)
        Me.tabCRM.Controls.Add(Me.txtCrmDateTo)
        Me.tabCRM.Controls.Add(Me.txtCrmDateFrom)
        Me.tabCRM.Controls.Add(Me.lblDateTo)
        Me.tabCRM.Controls.Add(Me.lblCrmDateFrom)
        Me.tabCRM.Controls.Add(Me.ReportStyle)
        Me.tabCRM.Name = "tabCRM"
        Me.tabCRM.Size = New System.Drawing.Size(1324, 523)
        Me.tabCRM.Text = "CRM Performance"
        '
        'rptCrmStats
        '
        Me.rptCrmStats.AllowColumnMove = True
        Me.rptCrmStats.AllowSort = True
        Me.rptCrmStats.AllowUpdate = False
        Me.rptCrmStats.AllowUpdateOnBlur = False
        Me.rptCrmStats.AlternatingRows = False
        Me.rptCrmStats.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.rptCrmStats.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.rptCrmStats.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rptCrmStats.Appearance.Options.UseBorderColor = True
        Me.rptCrmStats.Appearance.Options.UseFont = True
        Me.rptCrmStats.AutoFilter = True
        Me.rptCrmStats.CacheResults = False
        Me.rptCrmStats.CaptionHeight = 0
        Me.rptCrmStats.CollapseColor = System.Drawing.Color.Empty
        Me.rptCrmStats.ComboBoxSource = Nothing
        Me.rptCrmStats.Cursor = System.Windows.Forms.Cursors.Default
        Me.rptCrmStats.DataMember = ""
        Me.rptCrmStats.DataSource = Nothing
        Me.rptCrmStats.DataView = Nothing
        Me.rptCrmStats.DisableDefaultRightClick = False
        ClsDmsData4.NoEvents = False
        ClsDmsData4.OperatingSilent = False
        ClsDmsData4.SessionId = Nothing
        Me.rptCrmStats.DmsDataControl = ClsDmsData4
        Me.rptCrmStats.ExpandColor = System.Drawing.Color.Empty
        Me.rptCrmStats.ExportInProgress = False
        Me.rptCrmStats.FetchRowStyles = False
        Me.rptCrmStats.FilterBar = False
        Me.rptCrmStats.GroupBar = False
        Me.rptCrmStats.GroupByCaption = Nothing
        Me.rptCrmStats.GroupSummary = DorleVo.DmsReport.GroupFooterMode.SummaryFooterVisible
        Me.rptCrmStats.Heading = Nothing
        Me.rptCrmStats.Location = New System.Drawing.Point(9, 56)
        Me.rptCrmStats.LookupDataSource = Nothing
        Me.rptCrmStats.MainViewStyle = DorleVo.DmsReport.ViewStyles.None
        Me.rptCrmStats.MarqueeStyle = Nothing
        Me.rptCrmStats.MultiSelect = False
        Me.rptCrmStats.Name = "rptCrmStats"
        Me.rptCrmStats.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.rptCrmStats.ScrollTrack = False
        Me.rptCrmStats.ShowSelectedCell = True
        Me.rptCrmStats.Size = New System.Drawing.Size(1306, 456)
        Me.rptCrmStats.SourceDataView = Nothing
        Me.rptCrmStats.TabIndex = 20
        Me.rptCrmStats.ToolTipController = Nothing
        Me.rptCrmStats.WrapCellPointer = False
        '
        'btnCrmReport
        '
        Me.btnCrmReport.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnCrmReport.Appearance.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCrmReport.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnCrmReport.Appearance.Options.UseBackColor = True
        Me.btnCrmReport.Appearance.Options.UseFont = True
        Me.btnCrmReport.Appearance.Options.UseForeColor = True
        Me.btnCrmReport.DefaultButton = False
        Me.btnCrmReport.DmsDataControl = Nothing
        Me.btnCrmReport.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCrmReport.Location = New System.Drawing.Point(401, 20)
        Me.btnCrmReport.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnCrmReport.Name = "btnCrmReport"
        Me.btnCrmReport.Size = New System.Drawing.Size(75, 23)
        Me.btnCrmReport.TabIndex = 19
        Me.btnCrmReport.Text = "Report"
        Me.btnCrmReport.UseVisualStyleBackColor = False
        Me.btnCrmReport.Visible = False
        '
        'txtCrmDateTo
        '
        Me.txtCrmDateTo.AIPrompt = ""
        Me.txtCrmDateTo.Amc = CType(2, Short)
        Me.txtCrmDateTo.Appearance.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCrmDateTo.Appearance.Options.UseFont = True
        Me.txtCrmDateTo.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtCrmDateTo.DmsDataControl = Nothing
        Me.txtCrmDateTo.HintText = ""
        Me.txtCrmDateTo.IsModified = False
        Me.txtCrmDateTo.IsSage = False
        Me.txtCrmDateTo.Location = New System.Drawing.Point(274, 19)
        Me.txtCrmDateTo.MultiLine = False
        Me.txtCrmDateTo.MultiLineSeperator = "ü"
        Me.txtCrmDateTo.Name = "txtCrmDateTo"
        Me.txtCrmDateTo.Password = False
        Me.txtCrmDateTo.ReadOnly = False
        Me.txtCrmDateTo.RecordName = "CrmStats"
        Me.txtCrmDateTo.SelectionStart = 0
        Me.txtCrmDateTo.Size = New System.Drawing.Size(88, 24)
        Me.txtCrmDateTo.Svmc = 0
        Me.txtCrmDateTo.TabIndex = 18
        Me.txtCrmDateTo.Type = DorleVo.DmsTextBox.DataType.[Date]
        Me.txtCrmDateTo.Visible = False
        Me.txtCrmDateTo.Vmc = 0
        Me.txtCrmDateTo.WordWrap = False
        '
        'txtCrmDateFrom
        '
        Me.txtCrmDateFrom.AIPrompt = ""
        Me.txtCrmDateFrom.Amc = CType(1, Short)
        Me.txtCrmDateFrom.Appearance.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCrmDateFrom.Appearance.Options.UseFont = True
        Me.txtCrmDateFrom.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtCrmDateFrom.DmsDataControl = Nothing
        Me.txtCrmDateFrom.HintText = ""
        Me.txtCrmDateFrom.IsModified = False
        Me.txtCrmDateFrom.IsSage = False
        Me.txtCrmDateFrom.Location = New System.Drawing.Point(91, 18)
        Me.txtCrmDateFrom.MultiLine = False
        Me.txtCrmDateFrom.MultiLineSeperator = "ü"
        Me.txtCrmDateFrom.Name = "txtCrmDateFrom"
        Me.txtCrmDateFrom.Password = False
        Me.txtCrmDateFrom.ReadOnly = False
        Me.txtCrmDateFrom.RecordName = "CrmStats"
        Me.txtCrmDateFrom.SelectionStart = 0
        Me.txtCrmDateFrom.Size = New System.Drawing.Size(88, 24)
        Me.txtCrmDateFrom.Svmc = 0
        Me.txtCrmDateFrom.TabIndex = 17
        Me.txtCrmDateFrom.Type = DorleVo.DmsTextBox.DataType.[Date]
        Me.txtCrmDateFrom.Visible = False
        Me.txtCrmDateFrom.Vmc = 0
        Me.txtCrmDateFrom.WordWrap = False
        '
        'lblDateTo
        '
        Me.lblDateTo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblDateTo.ImageAlign = Nothing
        Me.lblDateTo.Location = New System.Drawing.Point(218, 23)
        Me.lblDateTo.Name = "lblDateTo"
        Me.lblDateTo.Size = New System.Drawing.Size(38, 13)
        Me.lblDateTo.TabIndex = 16
        Me.lblDateTo.Text = "Date To"
        Me.lblDateTo.TextAlign = Nothing
        Me.lblDateTo.Visible = False
        '
        'lblCrmDateFrom
        '
        Me.lblCrmDateFrom.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblCrmDateFrom.ImageAlign = Nothing
        Me.lblCrmDateFrom.Location = New System.Drawing.Point(24, 22)
        Me.lblCrmDateFrom.Name = "lblCrmDateFrom"
        Me.lblCrmDateFrom.Size = New System.Drawing.Size(50, 13)
        Me.lblCrmDateFrom.TabIndex = 15
        Me.lblCrmDateFrom.Text = "Date From"
        Me.lblCrmDateFrom.TextAlign = Nothing
        Me.lblCrmDateFrom.Visible = False
        '
        'ReportStyle
        '
        Me.ReportStyle.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ReportStyle.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ReportStyle.Items.AddRange(New Object() {"Current Month", "Last Month", "Current Week", "Last Week", "Date Range"})
        Me.ReportStyle.Location = New System.Drawing.Point(1164, 22)
        Me.ReportStyle.Name = "ReportStyle"
        Me.ReportStyle.Size = New System.Drawing.Size(152, 21)
        Me.ReportStyle.TabIndex = 14
        '
        'chkCurrentOnly
        '
        Me.chkCurrentOnly.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkCurrentOnly.AutoSize = True
        Me.chkCurrentOnly.Location = New System.Drawing.Point(1253, 680)
        Me.chkCurrentOnly.Name = "chkCurrentOnly"
        Me.chkCurrentOnly.Size = New System.Drawing.Size(87, 17)
        Me.chkCurrentOnly.TabIndex = 20
        Me.chkCurrentOnly.Text = "Current Only "
        Me.chkCurrentOnly.UseVisualStyleBackColor = True
        '
        'btnVehPriceAuditReport
        '
        Me.btnVehPriceAuditReport.Caption = "Vehicle Price Audit"
        Me.btnVehPriceAuditReport.Id = 14
        Me.btnVehPriceAuditReport.ImageOptions.Image = CType(resources.GetObject("btnVehPriceAuditReport.ImageOptions.Image"), System.Drawing.Image)
        Me.btnVehPriceAuditReport.ImageOptions.LargeImage = CType(resources.GetObject("btnVehPriceAuditReport.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnVehPriceAuditReport.Name = "btnVehPriceAuditReport"
        '
        'frmSalesManagersToolkit
        '
        Me.Appearance.BackColor = System.Drawing.Color.White
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(1350, 709)
        Me.Controls.Add(Me.chkCurrentOnly)
        Me.Controls.Add(Me.TabControl2)
        Me.Controls.Add(Me.RibbonControl1)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.IconOptions.Icon = CType(resources.GetObject("frmSalesManagersToolkit.IconOptions.Icon"), System.Drawing.Icon)
        Me.IconOptions.SvgImage = CType(resources.GetObject("frmSalesManagersToolkit.IconOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "frmSalesManagersToolkit"
        Me.Text = "Sales Managers Toolkit [BR: 0 CO: ]"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Controls.SetChildIndex(Me.barDockControlTop, 0)
        Me.Controls.SetChildIndex(Me.barDockControlBottom, 0)
        Me.Controls.SetChildIndex(Me.barDockControlRight, 0)
        Me.Controls.SetChildIndex(Me.barDockControlLeft, 0)
        Me.Controls.SetChildIndex(Me.RibbonControl1, 0)
        Me.Controls.SetChildIndex(Me.TabControl2, 0)
        Me.Controls.SetChildIndex(Me.chkCurrentOnly, 0)
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TabControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl2.ResumeLayout(False)
        Me.tabEnquiryManager.ResumeLayout(False)
        Me.tabToday.ResumeLayout(False)
        Me.tabStatistics.ResumeLayout(False)
        Me.tabStatistics.PerformLayout()
        Me.tabCRM.ResumeLayout(False)
        Me.tabCRM.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
