<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRetailShopManagersToolkit
    Inherits TalvoTia.frmDmsBase

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmRetailShopManagersToolkit))
        Dim SuperToolTip1 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem1 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem1 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip2 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem2 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim SuperToolTip3 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem3 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem2 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip4 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem4 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem3 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip5 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem5 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem4 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip6 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem6 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem5 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Me.tbProductMaintenance = New System.Windows.Forms.ToolBarButton()
        Me.tbClose = New System.Windows.Forms.ToolBarButton()
        Me.tbStockList = New System.Windows.Forms.ToolBarButton()
        Me.tbTillRec = New System.Windows.Forms.ToolBarButton()
        Me.tbInvReport = New System.Windows.Forms.ToolBarButton()
        Me.RibbonControl1 = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.btnProducts = New DevExpress.XtraBars.BarButtonItem()
        Me.btnStockList = New DevExpress.XtraBars.BarButtonItem()
        Me.btnTillRec = New DevExpress.XtraBars.BarButtonItem()
        Me.btnInvReport = New DevExpress.XtraBars.BarButtonItem()
        Me.btnClose = New DevExpress.XtraBars.BarButtonItem()
        Me.btnSalesAnalysis = New DevExpress.XtraBars.BarButtonItem()
        Me.btnKPI = New DevExpress.XtraBars.BarButtonItem()
        Me.btnOrder = New DevExpress.XtraBars.BarButtonItem()
        Me.btnCreateOrder = New DevExpress.XtraBars.BarButtonItem()
        Me.btnPartsTransferReport = New DevExpress.XtraBars.BarButtonItem()
        Me.btnMailOrderProcessing = New DevExpress.XtraBars.BarButtonItem()
        Me.btnMailOrderKPIReport = New DevExpress.XtraBars.BarButtonItem()
        Me.btnGoodsInHistory = New DevExpress.XtraBars.BarButtonItem()
        Me.btnNegativeStock = New DevExpress.XtraBars.BarButtonItem()
        Me.btnPriceChangeReport = New DevExpress.XtraBars.BarButtonItem()
        Me.btnTransfers = New DevExpress.XtraBars.BarButtonItem()
        Me.btnAuthoriseInternal = New DevExpress.XtraBars.BarButtonItem()
        Me.btnCreditsRequired = New DevExpress.XtraBars.BarButtonItem()
        Me.btnDetailedInvoiceReport = New DevExpress.XtraBars.BarButtonItem()
        Me.btnReplenReport = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup6 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup5 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup4 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup7 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup3 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPage2 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup8 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup9 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(0, 710)
        Me.StatusBar1.Size = New System.Drawing.Size(1016, 24)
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
        'tbProductMaintenance
        '
        Me.tbProductMaintenance.Name = "tbProductMaintenance"
        Me.tbProductMaintenance.Tag = "0"
        Me.tbProductMaintenance.Text = "Products"
        Me.tbProductMaintenance.ToolTipText = "Product Maintenance"
        '
        'tbClose
        '
        Me.tbClose.Name = "tbClose"
        Me.tbClose.Tag = "99"
        Me.tbClose.Text = "Close"
        Me.tbClose.ToolTipText = "Close"
        '
        'tbStockList
        '
        Me.tbStockList.Name = "tbStockList"
        Me.tbStockList.Tag = "1"
        Me.tbStockList.Text = "Stock List"
        '
        'tbTillRec
        '
        Me.tbTillRec.Name = "tbTillRec"
        Me.tbTillRec.Tag = "2"
        Me.tbTillRec.Text = "Till Rec."
        Me.tbTillRec.ToolTipText = "Till Reconciliation"
        '
        'tbInvReport
        '
        Me.tbInvReport.Name = "tbInvReport"
        Me.tbInvReport.Tag = "4"
        Me.tbInvReport.Text = "Inv Report"
        Me.tbInvReport.ToolTipText = "Invoice Report"
        '
        'RibbonControl1
        '
        Me.RibbonControl1.ExpandCollapseItem.Id = 0
        Me.RibbonControl1.Images = Me.imgIcons
        Me.RibbonControl1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl1.ExpandCollapseItem, Me.btnProducts, Me.btnStockList, Me.btnTillRec, Me.btnInvReport, Me.btnClose, Me.btnSalesAnalysis, Me.btnKPI, Me.btnOrder, Me.btnCreateOrder, Me.btnPartsTransferReport, Me.btnMailOrderProcessing, Me.btnMailOrderKPIReport, Me.btnGoodsInHistory, Me.btnNegativeStock, Me.btnPriceChangeReport, Me.btnTransfers, Me.btnAuthoriseInternal, Me.btnCreditsRequired, Me.btnDetailedInvoiceReport, Me.btnReplenReport})
        Me.RibbonControl1.LargeImages = Me.imgIcons
        Me.RibbonControl1.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl1.MaxItemId = 21
        Me.RibbonControl1.Name = "RibbonControl1"
        Me.RibbonControl1.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage1, Me.RibbonPage2})
        Me.RibbonControl1.ShowPageHeadersMode = DevExpress.XtraBars.Ribbon.ShowPageHeadersMode.ShowOnMultiplePages
        Me.RibbonControl1.Size = New System.Drawing.Size(1016, 116)
        Me.RibbonControl1.ToolbarLocation = DevExpress.XtraBars.Ribbon.RibbonQuickAccessToolbarLocation.Hidden
        '
        'btnProducts
        '
        Me.btnProducts.Caption = "Products"
        Me.btnProducts.CausesValidation = True
        Me.btnProducts.Id = 0
        Me.btnProducts.ImageOptions.LargeImageIndex = 16
        Me.btnProducts.Name = "btnProducts"
        '
        'btnStockList
        '
        Me.btnStockList.Caption = "Stock List"
        Me.btnStockList.CausesValidation = True
        Me.btnStockList.Id = 1
        Me.btnStockList.ImageOptions.LargeImageIndex = 20
        Me.btnStockList.Name = "btnStockList"
        '
        'btnTillRec
        '
        Me.btnTillRec.Caption = "Till Rec"
        Me.btnTillRec.CausesValidation = True
        Me.btnTillRec.Id = 2
        Me.btnTillRec.ImageOptions.LargeImageIndex = 17
        Me.btnTillRec.Name = "btnTillRec"
        '
        'btnInvReport
        '
        Me.btnInvReport.Caption = "Invoice Report"
        Me.btnInvReport.CausesValidation = True
        Me.btnInvReport.Id = 3
        Me.btnInvReport.ImageOptions.LargeImageIndex = 9
        Me.btnInvReport.Name = "btnInvReport"
        '
        'btnClose
        '
        Me.btnClose.Caption = "Close"
        Me.btnClose.CausesValidation = True
        Me.btnClose.Id = 4
        Me.btnClose.ImageOptions.LargeImageIndex = 0
        Me.btnClose.Name = "btnClose"
        '
        'btnSalesAnalysis
        '
        Me.btnSalesAnalysis.Caption = "Sales Analysis"
        Me.btnSalesAnalysis.CausesValidation = True
        Me.btnSalesAnalysis.Id = 5
        Me.btnSalesAnalysis.ImageOptions.LargeImageIndex = 7
        Me.btnSalesAnalysis.Name = "btnSalesAnalysis"
        '
        'btnKPI
        '
        Me.btnKPI.Caption = "KPI Report"
        Me.btnKPI.CausesValidation = True
        Me.btnKPI.Id = 6
        Me.btnKPI.ImageOptions.LargeImageIndex = 7
        Me.btnKPI.Name = "btnKPI"
        ToolTipTitleItem1.Text = "KPI Report"
        ToolTipItem1.LeftIndent = 6
        ToolTipItem1.Text = "KPI Report for Retail Shop"
        SuperToolTip1.Items.Add(ToolTipTitleItem1)
        SuperToolTip1.Items.Add(ToolTipItem1)
        Me.btnKPI.SuperTip = SuperToolTip1
        '
        'btnOrder
        '
        Me.btnOrder.Caption = "Order List"
        Me.btnOrder.CausesValidation = True
        Me.btnOrder.Id = 7
        Me.btnOrder.ImageOptions.LargeImageIndex = 20
        Me.btnOrder.Name = "btnOrder"
        '
        'btnCreateOrder
        '
        Me.btnCreateOrder.Caption = "Create Order"
        Me.btnCreateOrder.CausesValidation = True
        Me.btnCreateOrder.Id = 8
        Me.btnCreateOrder.ImageOptions.LargeImageIndex = 1
        Me.btnCreateOrder.Name = "btnCreateOrder"
        ToolTipTitleItem2.Text = "Create Order"
        SuperToolTip2.Items.Add(ToolTipTitleItem2)
        Me.btnCreateOrder.SuperTip = SuperToolTip2
        '
        'btnPartsTransferReport
        '
        Me.btnPartsTransferReport.Caption = "Transfer Log"
        Me.btnPartsTransferReport.CausesValidation = True
        Me.btnPartsTransferReport.Id = 9
        Me.btnPartsTransferReport.ImageOptions.LargeImageIndex = 20
        Me.btnPartsTransferReport.Name = "btnPartsTransferReport"
        '
        'btnMailOrderProcessing
        '
        Me.btnMailOrderProcessing.Caption = "Mail Order Processing"
        Me.btnMailOrderProcessing.CausesValidation = True
        Me.btnMailOrderProcessing.Id = 10
        Me.btnMailOrderProcessing.ImageOptions.LargeImageIndex = 13
        Me.btnMailOrderProcessing.Name = "btnMailOrderProcessing"
        '
        'btnMailOrderKPIReport
        '
        Me.btnMailOrderKPIReport.Caption = "KPI Report"
        Me.btnMailOrderKPIReport.CausesValidation = True
        Me.btnMailOrderKPIReport.Id = 11
        Me.btnMailOrderKPIReport.ImageOptions.LargeImageIndex = 9
        Me.btnMailOrderKPIReport.Name = "btnMailOrderKPIReport"
        '
        'btnGoodsInHistory
        '
        Me.btnGoodsInHistory.Caption = "Goods In History"
        Me.btnGoodsInHistory.CausesValidation = True
        Me.btnGoodsInHistory.Id = 13
        Me.btnGoodsInHistory.ImageOptions.LargeImageIndex = 16
        Me.btnGoodsInHistory.Name = "btnGoodsInHistory"
        '
        'btnNegativeStock
        '
        Me.btnNegativeStock.Caption = "Negative Stock"
        Me.btnNegativeStock.CausesValidation = True
        Me.btnNegativeStock.Id = 14
        Me.btnNegativeStock.ImageOptions.LargeImageIndex = 20
        Me.btnNegativeStock.Name = "btnNegativeStock"
        ToolTipTitleItem3.Text = "Negative Stock List"
        ToolTipItem2.LeftIndent = 6
        ToolTipItem2.Text = "List of transactions which generated Negative Stock"
        SuperToolTip3.Items.Add(ToolTipTitleItem3)
        SuperToolTip3.Items.Add(ToolTipItem2)
        Me.btnNegativeStock.SuperTip = SuperToolTip3
        '
        'btnPriceChangeReport
        '
        Me.btnPriceChangeReport.Caption = "Price Change Report"
        Me.btnPriceChangeReport.CausesValidation = True
        Me.btnPriceChangeReport.Id = 15
        Me.btnPriceChangeReport.ImageOptions.LargeImageIndex = 20
        Me.btnPriceChangeReport.Name = "btnPriceChangeReport"
        ToolTipTitleItem4.Text = "Price Change Report"
        ToolTipItem3.LeftIndent = 6
        ToolTipItem3.Text = "Lists all products with Price changes between two dates"
        SuperToolTip4.Items.Add(ToolTipTitleItem4)
        SuperToolTip4.Items.Add(ToolTipItem3)
        Me.btnPriceChangeReport.SuperTip = SuperToolTip4
        '
        'btnTransfers
        '
        Me.btnTransfers.Caption = "Authorise/Complete"
        Me.btnTransfers.CausesValidation = True
        Me.btnTransfers.Id = 16
        Me.btnTransfers.ImageOptions.LargeImageIndex = 17
        Me.btnTransfers.Name = "btnTransfers"
        '
        'btnAuthoriseInternal
        '
        Me.btnAuthoriseInternal.Caption = "Authorise Internal"
        Me.btnAuthoriseInternal.CausesValidation = True
        Me.btnAuthoriseInternal.Id = 17
        Me.btnAuthoriseInternal.ImageOptions.LargeImageIndex = 17
        Me.btnAuthoriseInternal.Name = "btnAuthoriseInternal"
        '
        'btnCreditsRequired
        '
        Me.btnCreditsRequired.Caption = "Credits Required"
        Me.btnCreditsRequired.CausesValidation = True
        Me.btnCreditsRequired.Id = 18
        Me.btnCreditsRequired.ImageOptions.LargeImageIndex = 20
        Me.btnCreditsRequired.Name = "btnCreditsRequired"
        '
        'btnDetailedInvoiceReport
        '
        Me.btnDetailedInvoiceReport.Caption = "Detailed Invoice Report"
        Me.btnDetailedInvoiceReport.CausesValidation = True
        Me.btnDetailedInvoiceReport.Id = 19
        Me.btnDetailedInvoiceReport.ImageOptions.LargeImageIndex = 9
        Me.btnDetailedInvoiceReport.Name = "btnDetailedInvoiceReport"
        ToolTipTitleItem5.Text = "Detailed Invoice Report"
        ToolTipItem4.LeftIndent = 6
        ToolTipItem4.Text = "Detailed Invoice Report on sales between date - allows selection of Supplier, Department and Category as well as specific Product Code."
        SuperToolTip5.Items.Add(ToolTipTitleItem5)
        SuperToolTip5.Items.Add(ToolTipItem4)
        Me.btnDetailedInvoiceReport.SuperTip = SuperToolTip5
        '
        'btnReplenReport
        '
        Me.btnReplenReport.Caption = "Order Min/Max Report"
        Me.btnReplenReport.CausesValidation = True
        Me.btnReplenReport.Id = 20
        Me.btnReplenReport.ImageOptions.LargeImageIndex = 20
        Me.btnReplenReport.Name = "btnReplenReport"
        ToolTipTitleItem6.Text = "Order Min/Max Repot"
        ToolTipItem5.LeftIndent = 6
        ToolTipItem5.Text = "Lists Min/Max stock levels for automated order calculations on all products which are allowed to be ordered"
        SuperToolTip6.Items.Add(ToolTipTitleItem6)
        SuperToolTip6.Items.Add(ToolTipItem5)
        Me.btnReplenReport.SuperTip = SuperToolTip6
        '
        'RibbonPage1
        '
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup1, Me.RibbonPageGroup6, Me.RibbonPageGroup5, Me.RibbonPageGroup4, Me.RibbonPageGroup7, Me.RibbonPageGroup3})
        Me.RibbonPage1.Name = "RibbonPage1"
        Me.RibbonPage1.Text = "Toolkit"
        '
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnProducts)
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        Me.RibbonPageGroup1.Text = "Products"
        '
        'RibbonPageGroup6
        '
        Me.RibbonPageGroup6.ItemLinks.Add(Me.btnPartsTransferReport)
        Me.RibbonPageGroup6.ItemLinks.Add(Me.btnTransfers)
        Me.RibbonPageGroup6.Name = "RibbonPageGroup6"
        Me.RibbonPageGroup6.Text = "Transfers"
        '
        'RibbonPageGroup5
        '
        Me.RibbonPageGroup5.ItemLinks.Add(Me.btnMailOrderProcessing)
        Me.RibbonPageGroup5.ItemLinks.Add(Me.btnMailOrderKPIReport)
        Me.RibbonPageGroup5.Name = "RibbonPageGroup5"
        Me.RibbonPageGroup5.Text = "Mail Order"
        '
        'RibbonPageGroup4
        '
        Me.RibbonPageGroup4.ItemLinks.Add(Me.btnCreateOrder)
        Me.RibbonPageGroup4.ItemLinks.Add(Me.btnOrder)
        Me.RibbonPageGroup4.Name = "RibbonPageGroup4"
        Me.RibbonPageGroup4.Text = "Ordering"
        '
        'RibbonPageGroup7
        '
        Me.RibbonPageGroup7.ItemLinks.Add(Me.btnAuthoriseInternal)
        Me.RibbonPageGroup7.Name = "RibbonPageGroup7"
        Me.RibbonPageGroup7.Text = "Utilities"
        '
        'RibbonPageGroup3
        '
        Me.RibbonPageGroup3.ItemLinks.Add(Me.btnClose)
        Me.RibbonPageGroup3.Name = "RibbonPageGroup3"
        Me.RibbonPageGroup3.Text = "Close"
        '
        'RibbonPage2
        '
        Me.RibbonPage2.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup2, Me.RibbonPageGroup8, Me.RibbonPageGroup9})
        Me.RibbonPage2.Name = "RibbonPage2"
        Me.RibbonPage2.Text = "Reports"
        '
        'RibbonPageGroup2
        '
        Me.RibbonPageGroup2.ItemLinks.Add(Me.btnKPI)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.btnTillRec)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.btnInvReport)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.btnDetailedInvoiceReport)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.btnSalesAnalysis)
        Me.RibbonPageGroup2.Name = "RibbonPageGroup2"
        Me.RibbonPageGroup2.Text = "Sales Reports"
        '
        'RibbonPageGroup8
        '
        Me.RibbonPageGroup8.ItemLinks.Add(Me.btnStockList)
        Me.RibbonPageGroup8.ItemLinks.Add(Me.btnPriceChangeReport)
        Me.RibbonPageGroup8.ItemLinks.Add(Me.btnNegativeStock)
        Me.RibbonPageGroup8.Name = "RibbonPageGroup8"
        Me.RibbonPageGroup8.Text = "Stock Reports"
        '
        'RibbonPageGroup9
        '
        Me.RibbonPageGroup9.ItemLinks.Add(Me.btnGoodsInHistory)
        Me.RibbonPageGroup9.ItemLinks.Add(Me.btnCreditsRequired)
        Me.RibbonPageGroup9.ItemLinks.Add(Me.btnReplenReport)
        Me.RibbonPageGroup9.Name = "RibbonPageGroup9"
        Me.RibbonPageGroup9.Text = "Purchasing"
        '
        'frmRetailShopManagersToolkit
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(1016, 734)
        Me.Controls.Add(Me.RibbonControl1)
        Me.IsMdiContainer = True
        Me.Name = "frmRetailShopManagersToolkit"
        Me.Text = "Shop Managers Toolkit"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Controls.SetChildIndex(Me.RibbonControl1, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents tbProductMaintenance As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbClose As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbStockList As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbTillRec As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbInvReport As System.Windows.Forms.ToolBarButton
    Friend WithEvents RibbonControl1 As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnProducts As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnStockList As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnTillRec As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnInvReport As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnClose As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPageGroup3 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnSalesAnalysis As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnKPI As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup4 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnOrder As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnCreateOrder As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPartsTransferReport As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnMailOrderProcessing As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup5 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnMailOrderKPIReport As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnGoodsInHistory As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnNegativeStock As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPriceChangeReport As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup6 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnTransfers As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup7 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnAuthoriseInternal As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPage2 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup8 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPageGroup9 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnCreditsRequired As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnDetailedInvoiceReport As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnReplenReport As DevExpress.XtraBars.BarButtonItem
End Class
