<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmVehicleAdminToolkit
    Inherits TalvoTia.frmDmsBase

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmVehicleAdminToolkit))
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
        Me.RibbonControl1 = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.btnAddNew = New DevExpress.XtraBars.BarButtonItem()
        Me.btnAddUsed = New DevExpress.XtraBars.BarButtonItem()
        Me.btnRaiseSalesOrder = New DevExpress.XtraBars.BarButtonItem()
        Me.btnCustomer = New DevExpress.XtraBars.BarButtonItem()
        Me.btnSearch = New DevExpress.XtraBars.BarButtonItem()
        Me.btnStockList = New DevExpress.XtraBars.BarButtonItem()
        Me.btnQuotations = New DevExpress.XtraBars.BarButtonItem()
        Me.btnOrderBook = New DevExpress.XtraBars.BarButtonItem()
        Me.btnDebtorsList = New DevExpress.XtraBars.BarButtonItem()
        Me.btnClose = New DevExpress.XtraBars.BarButtonItem()
        Me.btnTillRec = New DevExpress.XtraBars.BarButtonItem()
        Me.btnChangeBranch = New DevExpress.XtraBars.BarButtonItem()
        Me.btnVehiclesToOrder = New DevExpress.XtraBars.BarButtonItem()
        Me.btnVehicleActionsReport = New DevExpress.XtraBars.BarButtonItem()
        Me.btnStockingFinancePaymentReport = New DevExpress.XtraBars.BarButtonItem()
        Me.btnCashFlowReport = New DevExpress.XtraBars.BarButtonItem()
        Me.btnVehicleDeposits = New DevExpress.XtraBars.BarButtonItem()
        Me.btnLogout = New DevExpress.XtraBars.BarButtonItem()
        Me.btnAuctionSystem = New DevExpress.XtraBars.BarButtonItem()
        Me.btnVehiclePurchaseOrders = New DevExpress.XtraBars.BarButtonItem()
        Me.bbtnDOCSettings = New DevExpress.XtraBars.BarButtonItem()
        Me.btnBatchInvoice = New DevExpress.XtraBars.BarButtonItem()
        Me.PSUploading = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.BtnManageAutoTraderAdverts = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem3 = New DevExpress.XtraBars.BarButtonItem()
        Me.btnImportInvoice = New DevExpress.XtraBars.BarButtonItem()
        Me.btnAccessoriesReport = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem4 = New DevExpress.XtraBars.BarButtonItem()
        Me.btnReports = New DevExpress.XtraBars.BarButtonItem()
        Me.Toolkit = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.Utilities = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.Auction = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup5 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup4 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPage2 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup6 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup3 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup7 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup8 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.DocSaveDlg = New System.Windows.Forms.SaveFileDialog()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.BackgroundWorker2 = New System.ComponentModel.BackgroundWorker()
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.BtnDepreciationImport = New DevExpress.XtraBars.BarButtonItem()
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'RibbonControl1
        '
        Me.RibbonControl1.ExpandCollapseItem.Id = 0
        Me.RibbonControl1.Images = Me.imgIcons
        Me.RibbonControl1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl1.ExpandCollapseItem, Me.btnAddNew, Me.btnAddUsed, Me.btnRaiseSalesOrder, Me.btnCustomer, Me.btnSearch, Me.btnStockList, Me.btnQuotations, Me.btnOrderBook, Me.btnDebtorsList, Me.btnClose, Me.btnTillRec, Me.btnChangeBranch, Me.btnVehiclesToOrder, Me.btnVehicleActionsReport, Me.btnStockingFinancePaymentReport, Me.btnCashFlowReport, Me.btnVehicleDeposits, Me.btnLogout, Me.btnAuctionSystem, Me.btnVehiclePurchaseOrders, Me.bbtnDOCSettings, Me.btnBatchInvoice, Me.PSUploading, Me.BarButtonItem1, Me.BarButtonItem2, Me.BtnManageAutoTraderAdverts, Me.BarButtonItem3, Me.btnImportInvoice, Me.btnAccessoriesReport, Me.BarButtonItem4, Me.btnReports, Me.BtnDepreciationImport})
        Me.RibbonControl1.LargeImages = Me.imgIcons
        Me.RibbonControl1.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl1.MaxItemId = 36
        Me.RibbonControl1.Name = "RibbonControl1"
        Me.RibbonControl1.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.Toolkit, Me.RibbonPage2, Me.RibbonPage1})
        Me.RibbonControl1.ShowApplicationButton = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonControl1.ShowPageHeadersMode = DevExpress.XtraBars.Ribbon.ShowPageHeadersMode.Show
        Me.RibbonControl1.Size = New System.Drawing.Size(1350, 126)
        Me.RibbonControl1.ToolbarLocation = DevExpress.XtraBars.Ribbon.RibbonQuickAccessToolbarLocation.Hidden
        '
        'btnAddNew
        '
        Me.btnAddNew.Caption = "New"
        Me.btnAddNew.CausesValidation = True
        Me.btnAddNew.Id = 0
        Me.btnAddNew.ImageOptions.Image = CType(resources.GetObject("btnAddNew.ImageOptions.Image"), System.Drawing.Image)
        Me.btnAddNew.ImageOptions.LargeImage = CType(resources.GetObject("btnAddNew.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnAddNew.ImageOptions.LargeImageIndex = 1
        Me.btnAddNew.Name = "btnAddNew"
        '
        'btnAddUsed
        '
        Me.btnAddUsed.Caption = "Used"
        Me.btnAddUsed.CausesValidation = True
        Me.btnAddUsed.Id = 1
        Me.btnAddUsed.ImageOptions.Image = CType(resources.GetObject("btnAddUsed.ImageOptions.Image"), System.Drawing.Image)
        Me.btnAddUsed.ImageOptions.LargeImage = CType(resources.GetObject("btnAddUsed.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnAddUsed.ImageOptions.LargeImageIndex = 1
        Me.btnAddUsed.Name = "btnAddUsed"
        '
        'btnRaiseSalesOrder
        '
        Me.btnRaiseSalesOrder.Caption = "Sales Order"
        Me.btnRaiseSalesOrder.CausesValidation = True
        Me.btnRaiseSalesOrder.Id = 2
        Me.btnRaiseSalesOrder.ImageOptions.Image = CType(resources.GetObject("btnRaiseSalesOrder.ImageOptions.Image"), System.Drawing.Image)
        Me.btnRaiseSalesOrder.ImageOptions.LargeImage = CType(resources.GetObject("btnRaiseSalesOrder.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnRaiseSalesOrder.ImageOptions.LargeImageIndex = 16
        Me.btnRaiseSalesOrder.Name = "btnRaiseSalesOrder"
        '
        'btnCustomer
        '
        Me.btnCustomer.Caption = "Update Customer"
        Me.btnCustomer.CausesValidation = True
        Me.btnCustomer.Id = 3
        Me.btnCustomer.ImageOptions.Image = CType(resources.GetObject("btnCustomer.ImageOptions.Image"), System.Drawing.Image)
        Me.btnCustomer.ImageOptions.LargeImage = CType(resources.GetObject("btnCustomer.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnCustomer.ImageOptions.LargeImageIndex = 4
        Me.btnCustomer.Name = "btnCustomer"
        '
        'btnSearch
        '
        Me.btnSearch.Caption = "Vehicle"
        Me.btnSearch.CausesValidation = True
        Me.btnSearch.Id = 4
        Me.btnSearch.ImageOptions.Image = CType(resources.GetObject("btnSearch.ImageOptions.Image"), System.Drawing.Image)
        Me.btnSearch.ImageOptions.LargeImage = CType(resources.GetObject("btnSearch.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnSearch.ImageOptions.LargeImageIndex = 18
        Me.btnSearch.Name = "btnSearch"
        '
        'btnStockList
        '
        Me.btnStockList.Caption = "Stock List"
        Me.btnStockList.CausesValidation = True
        Me.btnStockList.Id = 5
        Me.btnStockList.ImageOptions.Image = CType(resources.GetObject("btnStockList.ImageOptions.Image"), System.Drawing.Image)
        Me.btnStockList.ImageOptions.LargeImage = CType(resources.GetObject("btnStockList.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnStockList.ImageOptions.LargeImageIndex = 20
        Me.btnStockList.Name = "btnStockList"
        '
        'btnQuotations
        '
        Me.btnQuotations.Caption = "Quotations"
        Me.btnQuotations.CausesValidation = True
        Me.btnQuotations.Id = 7
        Me.btnQuotations.ImageOptions.Image = CType(resources.GetObject("btnQuotations.ImageOptions.Image"), System.Drawing.Image)
        Me.btnQuotations.ImageOptions.LargeImage = CType(resources.GetObject("btnQuotations.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnQuotations.ImageOptions.LargeImageIndex = 20
        Me.btnQuotations.Name = "btnQuotations"
        '
        'btnOrderBook
        '
        Me.btnOrderBook.Caption = "Order Book"
        Me.btnOrderBook.CausesValidation = True
        Me.btnOrderBook.Id = 8
        Me.btnOrderBook.ImageOptions.Image = CType(resources.GetObject("btnOrderBook.ImageOptions.Image"), System.Drawing.Image)
        Me.btnOrderBook.ImageOptions.LargeImage = CType(resources.GetObject("btnOrderBook.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnOrderBook.ImageOptions.LargeImageIndex = 20
        Me.btnOrderBook.Name = "btnOrderBook"
        '
        'btnDebtorsList
        '
        Me.btnDebtorsList.Caption = "Debtors"
        Me.btnDebtorsList.CausesValidation = True
        Me.btnDebtorsList.Id = 9
        Me.btnDebtorsList.ImageOptions.Image = CType(resources.GetObject("btnDebtorsList.ImageOptions.Image"), System.Drawing.Image)
        Me.btnDebtorsList.ImageOptions.LargeImage = CType(resources.GetObject("btnDebtorsList.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnDebtorsList.ImageOptions.LargeImageIndex = 20
        Me.btnDebtorsList.Name = "btnDebtorsList"
        '
        'btnClose
        '
        Me.btnClose.Caption = "Close"
        Me.btnClose.CausesValidation = True
        Me.btnClose.Id = 10
        Me.btnClose.ImageOptions.Image = CType(resources.GetObject("btnClose.ImageOptions.Image"), System.Drawing.Image)
        Me.btnClose.ImageOptions.LargeImage = CType(resources.GetObject("btnClose.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnClose.ImageOptions.LargeImageIndex = 0
        Me.btnClose.Name = "btnClose"
        '
        'btnTillRec
        '
        Me.btnTillRec.Caption = "Till Reconciliation"
        Me.btnTillRec.CausesValidation = True
        Me.btnTillRec.Id = 11
        Me.btnTillRec.ImageOptions.Image = CType(resources.GetObject("btnTillRec.ImageOptions.Image"), System.Drawing.Image)
        Me.btnTillRec.ImageOptions.LargeImage = CType(resources.GetObject("btnTillRec.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnTillRec.ImageOptions.LargeImageIndex = 9
        Me.btnTillRec.Name = "btnTillRec"
        '
        'btnChangeBranch
        '
        Me.btnChangeBranch.Caption = "Change Branch"
        Me.btnChangeBranch.CausesValidation = True
        Me.btnChangeBranch.Id = 12
        Me.btnChangeBranch.ImageOptions.Image = CType(resources.GetObject("btnChangeBranch.ImageOptions.Image"), System.Drawing.Image)
        Me.btnChangeBranch.ImageOptions.LargeImage = CType(resources.GetObject("btnChangeBranch.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnChangeBranch.ImageOptions.LargeImageIndex = 11
        Me.btnChangeBranch.Name = "btnChangeBranch"
        '
        'btnVehiclesToOrder
        '
        Me.btnVehiclesToOrder.Caption = "Vehicles to Order"
        Me.btnVehiclesToOrder.CausesValidation = True
        Me.btnVehiclesToOrder.Id = 13
        Me.btnVehiclesToOrder.ImageOptions.Image = CType(resources.GetObject("btnVehiclesToOrder.ImageOptions.Image"), System.Drawing.Image)
        Me.btnVehiclesToOrder.ImageOptions.LargeImage = CType(resources.GetObject("btnVehiclesToOrder.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnVehiclesToOrder.ImageOptions.LargeImageIndex = 20
        Me.btnVehiclesToOrder.Name = "btnVehiclesToOrder"
        ToolTipTitleItem1.Text = "Vehicles to Order Report"
        ToolTipItem1.LeftIndent = 6
        ToolTipItem1.Text = "Lists all sold New Vehicles which do not have a Manufacturers order no allocated -" & _
    " this can be used by Vehicle Administrators to list which vehicles need ordering " & _
    "from Manufacturer"
        SuperToolTip1.Items.Add(ToolTipTitleItem1)
        SuperToolTip1.Items.Add(ToolTipItem1)
        Me.btnVehiclesToOrder.SuperTip = SuperToolTip1
        '
        'btnVehicleActionsReport
        '
        Me.btnVehicleActionsReport.Caption = "Actions Report"
        Me.btnVehicleActionsReport.CausesValidation = True
        Me.btnVehicleActionsReport.Id = 14
        Me.btnVehicleActionsReport.ImageOptions.Image = CType(resources.GetObject("btnVehicleActionsReport.ImageOptions.Image"), System.Drawing.Image)
        Me.btnVehicleActionsReport.ImageOptions.LargeImage = CType(resources.GetObject("btnVehicleActionsReport.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnVehicleActionsReport.ImageOptions.LargeImageIndex = 20
        Me.btnVehicleActionsReport.Name = "btnVehicleActionsReport"
        ToolTipTitleItem2.Text = "Actions Report"
        ToolTipItem2.LeftIndent = 6
        ToolTipItem2.Text = "The Actions Report highlights vehicles that require activity by the Sales Adminis" & _
    "trator - for example, vehicles that are late in stock or have unalocated costs"
        SuperToolTip2.Items.Add(ToolTipTitleItem2)
        SuperToolTip2.Items.Add(ToolTipItem2)
        Me.btnVehicleActionsReport.SuperTip = SuperToolTip2
        '
        'btnStockingFinancePaymentReport
        '
        Me.btnStockingFinancePaymentReport.Caption = "Stocking Finance Repayment"
        Me.btnStockingFinancePaymentReport.CausesValidation = True
        Me.btnStockingFinancePaymentReport.Id = 15
        Me.btnStockingFinancePaymentReport.ImageOptions.Image = CType(resources.GetObject("btnStockingFinancePaymentReport.ImageOptions.Image"), System.Drawing.Image)
        Me.btnStockingFinancePaymentReport.ImageOptions.LargeImage = CType(resources.GetObject("btnStockingFinancePaymentReport.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnStockingFinancePaymentReport.ImageOptions.LargeImageIndex = 20
        Me.btnStockingFinancePaymentReport.Name = "btnStockingFinancePaymentReport"
        ToolTipTitleItem3.Text = "Stocking Finance Repayments"
        ToolTipItem3.LeftIndent = 6
        ToolTipItem3.Text = "Reports on Stocking Finance Repayments due between two dates"
        SuperToolTip3.Items.Add(ToolTipTitleItem3)
        SuperToolTip3.Items.Add(ToolTipItem3)
        Me.btnStockingFinancePaymentReport.SuperTip = SuperToolTip3
        '
        'btnCashFlowReport
        '
        Me.btnCashFlowReport.Caption = "Cash Flow"
        Me.btnCashFlowReport.CausesValidation = True
        Me.btnCashFlowReport.Id = 16
        Me.btnCashFlowReport.ImageOptions.Image = CType(resources.GetObject("btnCashFlowReport.ImageOptions.Image"), System.Drawing.Image)
        Me.btnCashFlowReport.ImageOptions.LargeImage = CType(resources.GetObject("btnCashFlowReport.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnCashFlowReport.ImageOptions.LargeImageIndex = 20
        Me.btnCashFlowReport.Name = "btnCashFlowReport"
        ToolTipTitleItem4.Text = "Cash Flow Report"
        ToolTipItem4.LeftIndent = 6
        ToolTipItem4.Text = "Reports on the cash flow affects of deliveries between two future dates."
        SuperToolTip4.Items.Add(ToolTipTitleItem4)
        SuperToolTip4.Items.Add(ToolTipItem4)
        Me.btnCashFlowReport.SuperTip = SuperToolTip4
        '
        'btnVehicleDeposits
        '
        Me.btnVehicleDeposits.Caption = "Deposits"
        Me.btnVehicleDeposits.Id = 17
        Me.btnVehicleDeposits.ImageOptions.LargeImageIndex = 20
        Me.btnVehicleDeposits.Name = "btnVehicleDeposits"
        ToolTipTitleItem5.Text = "Deposits"
        ToolTipItem5.LeftIndent = 6
        ToolTipItem5.Text = "Report on Vehicle Deposits and VAT held on them"
        SuperToolTip5.Items.Add(ToolTipTitleItem5)
        SuperToolTip5.Items.Add(ToolTipItem5)
        Me.btnVehicleDeposits.SuperTip = SuperToolTip5
        '
        'btnLogout
        '
        Me.btnLogout.Caption = "Logout"
        Me.btnLogout.CausesValidation = True
        Me.btnLogout.Id = 18
        Me.btnLogout.ImageOptions.Image = CType(resources.GetObject("btnLogout.ImageOptions.Image"), System.Drawing.Image)
        Me.btnLogout.ImageOptions.LargeImage = CType(resources.GetObject("btnLogout.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnLogout.ImageOptions.LargeImageIndex = 10
        Me.btnLogout.Name = "btnLogout"
        ToolTipTitleItem6.Text = "Logout"
        ToolTipItem6.LeftIndent = 6
        ToolTipItem6.Text = "Logs out of Navigator so that next user is required to log back in."
        SuperToolTip6.Items.Add(ToolTipTitleItem6)
        SuperToolTip6.Items.Add(ToolTipItem6)
        Me.btnLogout.SuperTip = SuperToolTip6
        '
        'btnAuctionSystem
        '
        Me.btnAuctionSystem.Caption = "Auction System"
        Me.btnAuctionSystem.CausesValidation = True
        Me.btnAuctionSystem.Id = 20
        Me.btnAuctionSystem.ImageOptions.LargeImageIndex = 17
        Me.btnAuctionSystem.Name = "btnAuctionSystem"
        ToolTipTitleItem7.Text = "Auction System"
        ToolTipItem7.LeftIndent = 6
        ToolTipItem7.Text = "For bulk selling cars at Auction"
        SuperToolTip7.Items.Add(ToolTipTitleItem7)
        SuperToolTip7.Items.Add(ToolTipItem7)
        Me.btnAuctionSystem.SuperTip = SuperToolTip7
        '
        'btnVehiclePurchaseOrders
        '
        Me.btnVehiclePurchaseOrders.Caption = "Purchase Orders"
        Me.btnVehiclePurchaseOrders.CausesValidation = True
        Me.btnVehiclePurchaseOrders.Id = 21
        Me.btnVehiclePurchaseOrders.ImageOptions.Image = CType(resources.GetObject("btnVehiclePurchaseOrders.ImageOptions.Image"), System.Drawing.Image)
        Me.btnVehiclePurchaseOrders.ImageOptions.LargeImage = CType(resources.GetObject("btnVehiclePurchaseOrders.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnVehiclePurchaseOrders.ImageOptions.LargeImageIndex = 8
        Me.btnVehiclePurchaseOrders.Name = "btnVehiclePurchaseOrders"
        '
        'bbtnDOCSettings
        '
        Me.bbtnDOCSettings.Caption = "DOC Key-Gen"
        Me.bbtnDOCSettings.Id = 22
        Me.bbtnDOCSettings.ImageOptions.LargeImageIndex = 12
        Me.bbtnDOCSettings.Name = "bbtnDOCSettings"
        '
        'btnBatchInvoice
        '
        Me.btnBatchInvoice.Caption = "Batch Invoice"
        Me.btnBatchInvoice.CausesValidation = True
        Me.btnBatchInvoice.Id = 23
        Me.btnBatchInvoice.ImageOptions.Image = CType(resources.GetObject("btnBatchInvoice.ImageOptions.Image"), System.Drawing.Image)
        Me.btnBatchInvoice.ImageOptions.LargeImage = CType(resources.GetObject("btnBatchInvoice.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnBatchInvoice.ImageOptions.LargeImageIndex = 8
        Me.btnBatchInvoice.Name = "btnBatchInvoice"
        '
        'PSUploading
        '
        Me.PSUploading.Caption = "Photos Uploading"
        Me.PSUploading.Id = 25
        Me.PSUploading.ImageOptions.Image = CType(resources.GetObject("PSUploading.ImageOptions.Image"), System.Drawing.Image)
        Me.PSUploading.ImageOptions.LargeImage = CType(resources.GetObject("PSUploading.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.PSUploading.Name = "PSUploading"
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.Caption = "Import Used Stock"
        Me.BarButtonItem1.Id = 26
        Me.BarButtonItem1.ImageOptions.Image = CType(resources.GetObject("BarButtonItem1.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem1.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem1.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem1.Name = "BarButtonItem1"
        '
        'BarButtonItem2
        '
        Me.BarButtonItem2.Caption = "Update Vehicles"
        Me.BarButtonItem2.Id = 27
        Me.BarButtonItem2.ImageOptions.Image = CType(resources.GetObject("BarButtonItem2.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem2.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem2.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem2.Name = "BarButtonItem2"
        '
        'BtnManageAutoTraderAdverts
        '
        Me.BtnManageAutoTraderAdverts.Caption = "Manage AutoTrader Adverts"
        Me.BtnManageAutoTraderAdverts.Enabled = False
        Me.BtnManageAutoTraderAdverts.Id = 29
        Me.BtnManageAutoTraderAdverts.ImageOptions.Image = CType(resources.GetObject("BtnManageAutoTraderAdverts.ImageOptions.Image"), System.Drawing.Image)
        Me.BtnManageAutoTraderAdverts.ImageOptions.LargeImage = CType(resources.GetObject("BtnManageAutoTraderAdverts.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BtnManageAutoTraderAdverts.Name = "BtnManageAutoTraderAdverts"
        '
        'BarButtonItem3
        '
        Me.BarButtonItem3.Caption = "Prep Board"
        Me.BarButtonItem3.Id = 30
        Me.BarButtonItem3.ImageOptions.Image = CType(resources.GetObject("BarButtonItem3.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem3.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem3.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem3.Name = "BarButtonItem3"
        '
        'btnImportInvoice
        '
        Me.btnImportInvoice.Caption = "Import Invoices"
        Me.btnImportInvoice.Id = 31
        Me.btnImportInvoice.ImageOptions.SvgImage = CType(resources.GetObject("btnImportInvoice.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnImportInvoice.Name = "btnImportInvoice"
        '
        'btnAccessoriesReport
        '
        Me.btnAccessoriesReport.Caption = "Accessories"
        Me.btnAccessoriesReport.Id = 32
        Me.btnAccessoriesReport.ImageOptions.Image = CType(resources.GetObject("btnAccessoriesReport.ImageOptions.Image"), System.Drawing.Image)
        Me.btnAccessoriesReport.ImageOptions.LargeImage = CType(resources.GetObject("btnAccessoriesReport.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnAccessoriesReport.Name = "btnAccessoriesReport"
        '
        'BarButtonItem4
        '
        Me.BarButtonItem4.Caption = "Advertising Stock List"
        Me.BarButtonItem4.Id = 33
        Me.BarButtonItem4.ImageOptions.ImageUri.Uri = "business%20objects/bo_report"
        Me.BarButtonItem4.Name = "BarButtonItem4"
        Me.BarButtonItem4.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'btnReports
        '
        Me.btnReports.Caption = "More Reports"
        Me.btnReports.Id = 34
        Me.btnReports.ImageOptions.SvgImage = CType(resources.GetObject("btnReports.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnReports.Name = "btnReports"
        '
        'Toolkit
        '
        Me.Toolkit.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.Utilities, Me.RibbonPageGroup2, Me.Auction, Me.RibbonPageGroup5, Me.RibbonPageGroup4})
        Me.Toolkit.Name = "Toolkit"
        Me.Toolkit.Text = "Toolkit"
        '
        'Utilities
        '
        Me.Utilities.ItemLinks.Add(Me.btnAddNew)
        Me.Utilities.ItemLinks.Add(Me.btnAddUsed)
        Me.Utilities.Name = "Utilities"
        Me.Utilities.Text = "Add Vehicles"
        '
        'RibbonPageGroup2
        '
        Me.RibbonPageGroup2.ItemLinks.Add(Me.btnRaiseSalesOrder)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.btnCustomer)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.btnSearch)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.btnBatchInvoice)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.btnVehiclePurchaseOrders)
        Me.RibbonPageGroup2.Name = "RibbonPageGroup2"
        Me.RibbonPageGroup2.Text = "Actions"
        '
        'Auction
        '
        Me.Auction.ItemLinks.Add(Me.btnAuctionSystem)
        Me.Auction.Name = "Auction"
        Me.Auction.Text = "Auction"
        '
        'RibbonPageGroup5
        '
        Me.RibbonPageGroup5.ItemLinks.Add(Me.btnChangeBranch)
        Me.RibbonPageGroup5.ItemLinks.Add(Me.btnLogout)
        Me.RibbonPageGroup5.ItemLinks.Add(Me.BtnManageAutoTraderAdverts)
        Me.RibbonPageGroup5.ItemLinks.Add(Me.BarButtonItem4)
        Me.RibbonPageGroup5.Name = "RibbonPageGroup5"
        Me.RibbonPageGroup5.Text = "Utilities"
        '
        'RibbonPageGroup4
        '
        Me.RibbonPageGroup4.ItemLinks.Add(Me.btnClose)
        Me.RibbonPageGroup4.Name = "RibbonPageGroup4"
        Me.RibbonPageGroup4.Text = "Close"
        '
        'RibbonPage2
        '
        Me.RibbonPage2.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup1, Me.RibbonPageGroup6, Me.RibbonPageGroup3, Me.RibbonPageGroup7})
        Me.RibbonPage2.Name = "RibbonPage2"
        Me.RibbonPage2.Text = "Reports"
        '
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnStockList)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnVehiclesToOrder)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnStockingFinancePaymentReport)
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        Me.RibbonPageGroup1.Text = "Stock"
        '
        'RibbonPageGroup6
        '
        Me.RibbonPageGroup6.ItemLinks.Add(Me.btnQuotations)
        Me.RibbonPageGroup6.ItemLinks.Add(Me.btnOrderBook)
        Me.RibbonPageGroup6.ItemLinks.Add(Me.btnDebtorsList)
        Me.RibbonPageGroup6.ItemLinks.Add(Me.btnCashFlowReport)
        Me.RibbonPageGroup6.ItemLinks.Add(Me.btnAccessoriesReport)
        Me.RibbonPageGroup6.Name = "RibbonPageGroup6"
        Me.RibbonPageGroup6.Text = "Sales"
        '
        'RibbonPageGroup3
        '
        Me.RibbonPageGroup3.ItemLinks.Add(Me.BarButtonItem3)
        Me.RibbonPageGroup3.Name = "RibbonPageGroup3"
        Me.RibbonPageGroup3.Text = "Prep Board"
        '
        'RibbonPageGroup7
        '
        Me.RibbonPageGroup7.ItemLinks.Add(Me.btnVehicleActionsReport)
        Me.RibbonPageGroup7.ItemLinks.Add(Me.btnTillRec)
        Me.RibbonPageGroup7.ItemLinks.Add(Me.btnReports)
        Me.RibbonPageGroup7.Name = "RibbonPageGroup7"
        Me.RibbonPageGroup7.Text = "Other"
        '
        'RibbonPage1
        '
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup8})
        Me.RibbonPage1.Name = "RibbonPage1"
        Me.RibbonPage1.Text = "Import/Export"
        '
        'RibbonPageGroup8
        '
        Me.RibbonPageGroup8.ItemLinks.Add(Me.PSUploading)
        Me.RibbonPageGroup8.ItemLinks.Add(Me.BarButtonItem1)
        Me.RibbonPageGroup8.ItemLinks.Add(Me.BarButtonItem2)
        Me.RibbonPageGroup8.ItemLinks.Add(Me.btnImportInvoice)
        Me.RibbonPageGroup8.ItemLinks.Add(Me.BtnDepreciationImport)
        Me.RibbonPageGroup8.Name = "RibbonPageGroup8"
        Me.RibbonPageGroup8.Text = "Import/Export"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'BtnDepreciationImport
        '
        Me.BtnDepreciationImport.Caption = "Depreciation Import"
        Me.BtnDepreciationImport.Id = 35
        Me.BtnDepreciationImport.ImageOptions.LargeImage = CType(resources.GetObject("BtnDepreciationImport.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BtnDepreciationImport.Name = "BtnDepreciationImport"
        '
        'FrmVehicleAdminToolkit
        '
        Me.Appearance.BackColor = System.Drawing.Color.White
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(1350, 729)
        Me.Controls.Add(Me.RibbonControl1)
        Me.IconOptions.Icon = CType(resources.GetObject("FrmVehicleAdminToolkit.IconOptions.Icon"), System.Drawing.Icon)
        Me.IconOptions.SvgImage = CType(resources.GetObject("FrmVehicleAdminToolkit.IconOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.IsMdiContainer = True
        Me.Name = "FrmVehicleAdminToolkit"
        Me.Text = "Vehicle Administrators Toolkit"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Controls.SetChildIndex(Me.RibbonControl1, 0)
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents RibbonControl1 As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents btnAddNew As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnAddUsed As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnRaiseSalesOrder As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnCustomer As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnSearch As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnStockList As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnQuotations As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnOrderBook As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnDebtorsList As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup4 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnClose As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnTillRec As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup5 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnChangeBranch As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnVehiclesToOrder As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnVehicleActionsReport As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents Toolkit As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents Utilities As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPage2 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPageGroup6 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPageGroup7 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnStockingFinancePaymentReport As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnCashFlowReport As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnVehicleDeposits As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnLogout As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents Auction As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnAuctionSystem As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnVehiclePurchaseOrders As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents bbtnDOCSettings As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnBatchInvoice As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents PSUploading As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup8 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BackgroundWorker2 As System.ComponentModel.BackgroundWorker
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents DocSaveDlg As System.Windows.Forms.SaveFileDialog
    Friend WithEvents BtnManageAutoTraderAdverts As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem3 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup3 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnImportInvoice As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnAccessoriesReport As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem4 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnReports As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BtnDepreciationImport As DevExpress.XtraBars.BarButtonItem
End Class
