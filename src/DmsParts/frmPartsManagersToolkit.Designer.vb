Imports DevExpress.Utils

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPartsManagersToolkit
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

    Friend WithEvents tbSalesFigures As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbClose As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbDcode As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbTillRec As System.Windows.Forms.ToolBarButton
    Private WithEvents tbInvoiceReport As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbCashAccounts As System.Windows.Forms.ToolBarButton
    Friend WithEvents ContextMenu1 As System.Windows.Forms.ContextMenu
    Friend WithEvents mnuStockist As System.Windows.Forms.MenuItem
    Friend WithEvents mnuBinList As System.Windows.Forms.MenuItem
    Friend WithEvents tbReports As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbUserDefined As System.Windows.Forms.ToolBarButton
    Friend WithEvents RibbonControl1 As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnSalesFigures As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnInvoiceReport As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnStockList As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnBinList As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnTillRec As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup3 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnDiscountCodes As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnUserDefined As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup4 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnClose As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnCashAccounts As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup5 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnStockAdjReport As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnTransferLog As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rpTransfers As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnTransfers As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ribbonSetup As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup6 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnInternalAuthorise As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnGoodsInHistory As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnMovementReport As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnNoStock As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnStockTurn As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ribbonAdvanced As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup7 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnSalesByCustomer As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnAgedStockList As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnDetailedReport As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents bBtnExpiry As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents bBtnSuppStock As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents bBtnReturned As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents bbtnSetupSurchPars As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup8 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnExtDiscountTable As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPartsSalesbyDcode As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnHistoryReport As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btneCommerceImport As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup9 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnCustomiseReceipts As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup10 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnPartsPriceImport As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnItmBinLocationsChange As DevExpress.XtraBars.BarButtonItem

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPartsManagersToolkit))
        Dim frmPartsManagersToolkit_IconOptions_SvgImage As DevExpress.Utils.Svg.SvgImage = CType(resources.GetObject("frmPartsManagersToolkit.IconOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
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
        Me.tbSalesFigures = New System.Windows.Forms.ToolBarButton()
        Me.tbClose = New System.Windows.Forms.ToolBarButton()
        Me.tbDcode = New System.Windows.Forms.ToolBarButton()
        Me.tbTillRec = New System.Windows.Forms.ToolBarButton()
        Me.tbInvoiceReport = New System.Windows.Forms.ToolBarButton()
        Me.tbCashAccounts = New System.Windows.Forms.ToolBarButton()
        Me.ContextMenu1 = New System.Windows.Forms.ContextMenu()
        Me.mnuStockist = New System.Windows.Forms.MenuItem()
        Me.mnuBinList = New System.Windows.Forms.MenuItem()
        Me.tbReports = New System.Windows.Forms.ToolBarButton()
        Me.tbUserDefined = New System.Windows.Forms.ToolBarButton()
        Me.RibbonControl1 = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.btnSalesFigures = New DevExpress.XtraBars.BarButtonItem()
        Me.btnInvoiceReport = New DevExpress.XtraBars.BarButtonItem()
        Me.btnStockList = New DevExpress.XtraBars.BarButtonItem()
        Me.btnBinList = New DevExpress.XtraBars.BarButtonItem()
        Me.btnTillRec = New DevExpress.XtraBars.BarButtonItem()
        Me.btnDiscountCodes = New DevExpress.XtraBars.BarButtonItem()
        Me.btnUserDefined = New DevExpress.XtraBars.BarButtonItem()
        Me.btnClose = New DevExpress.XtraBars.BarButtonItem()
        Me.btnCashAccounts = New DevExpress.XtraBars.BarButtonItem()
        Me.btnStockAdjReport = New DevExpress.XtraBars.BarButtonItem()
        Me.btnTransferLog = New DevExpress.XtraBars.BarButtonItem()
        Me.btnTransfers = New DevExpress.XtraBars.BarButtonItem()
        Me.btnInternalAuthorise = New DevExpress.XtraBars.BarButtonItem()
        Me.btnGoodsInHistory = New DevExpress.XtraBars.BarButtonItem()
        Me.btnMovementReport = New DevExpress.XtraBars.BarButtonItem()
        Me.btnNoStock = New DevExpress.XtraBars.BarButtonItem()
        Me.btnStockTurn = New DevExpress.XtraBars.BarButtonItem()
        Me.btnSalesByCustomer = New DevExpress.XtraBars.BarButtonItem()
        Me.btnAgedStockList = New DevExpress.XtraBars.BarButtonItem()
        Me.btnDetailedReport = New DevExpress.XtraBars.BarButtonItem()
        Me.bBtnExpiry = New DevExpress.XtraBars.BarButtonItem()
        Me.bBtnSuppStock = New DevExpress.XtraBars.BarButtonItem()
        Me.bBtnReturned = New DevExpress.XtraBars.BarButtonItem()
        Me.bbtnSetupSurchPars = New DevExpress.XtraBars.BarButtonItem()
        Me.btnItmBinLocationsChange = New DevExpress.XtraBars.BarButtonItem()
        Me.btnExtDiscountTable = New DevExpress.XtraBars.BarButtonItem()
        Me.btnPartsSalesbyDcode = New DevExpress.XtraBars.BarButtonItem()
        Me.btnHistoryReport = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.btneCommerceImport = New DevExpress.XtraBars.BarButtonItem()
        Me.btnCustomiseReceipts = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.rpTransfers = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup5 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup6 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup10 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup4 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.ribbonSetup = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup3 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup8 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.ribbonAdvanced = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup7 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup9 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.btnPartsPriceImport = New DevExpress.XtraBars.BarButtonItem()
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
        Me.imgIcons.Images.SetKeyName(21, "")
        Me.imgIcons.Images.SetKeyName(22, "")
        Me.imgIcons.Images.SetKeyName(23, "")
        '
        'tbSalesFigures
        '
        Me.tbSalesFigures.Name = "tbSalesFigures"
        Me.tbSalesFigures.Pushed = True
        Me.tbSalesFigures.Tag = "0"
        Me.tbSalesFigures.Text = "Sales Figures"
        Me.tbSalesFigures.ToolTipText = "Show Sales Figures"
        '
        'tbClose
        '
        Me.tbClose.Name = "tbClose"
        Me.tbClose.Tag = "99"
        Me.tbClose.Text = "Close"
        Me.tbClose.ToolTipText = "Close"
        '
        'tbDcode
        '
        Me.tbDcode.Name = "tbDcode"
        Me.tbDcode.Tag = "1"
        Me.tbDcode.Text = "Discount Codes"
        Me.tbDcode.ToolTipText = "Discount Code Maintenance"
        '
        'tbTillRec
        '
        Me.tbTillRec.Name = "tbTillRec"
        Me.tbTillRec.Tag = "2"
        Me.tbTillRec.Text = "Till Rec."
        Me.tbTillRec.ToolTipText = "Till Reconciliation Report"
        '
        'tbInvoiceReport
        '
        Me.tbInvoiceReport.Name = "tbInvoiceReport"
        Me.tbInvoiceReport.Tag = "3"
        Me.tbInvoiceReport.Text = "Inv Report"
        Me.tbInvoiceReport.ToolTipText = "Invoice Report"
        '
        'tbCashAccounts
        '
        Me.tbCashAccounts.Name = "tbCashAccounts"
        Me.tbCashAccounts.Tag = "4"
        Me.tbCashAccounts.Text = "Cash Accounts"
        Me.tbCashAccounts.ToolTipText = "Cash Accounts"
        '
        'ContextMenu1
        '
        Me.ContextMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuStockist, Me.mnuBinList})
        '
        'mnuStockist
        '
        Me.mnuStockist.Index = 0
        Me.mnuStockist.Text = "Stock List"
        '
        'mnuBinList
        '
        Me.mnuBinList.Index = 1
        Me.mnuBinList.Text = "Bin List"
        '
        'tbReports
        '
        Me.tbReports.DropDownMenu = Me.ContextMenu1
        Me.tbReports.Name = "tbReports"
        Me.tbReports.Style = System.Windows.Forms.ToolBarButtonStyle.DropDownButton
        Me.tbReports.Tag = "5"
        Me.tbReports.Text = "Reports"
        Me.tbReports.ToolTipText = "Select Drop Down for Reports"
        '
        'tbUserDefined
        '
        Me.tbUserDefined.Name = "tbUserDefined"
        Me.tbUserDefined.Tag = "6"
        Me.tbUserDefined.Text = "User Defined"
        Me.tbUserDefined.ToolTipText = "User Defined Fields on a Product Code"
        '
        'RibbonControl1
        '
        Me.RibbonControl1.ExpandCollapseItem.Id = 0
        Me.RibbonControl1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl1.ExpandCollapseItem, Me.btnSalesFigures, Me.btnInvoiceReport, Me.btnStockList, Me.btnBinList, Me.btnTillRec, Me.btnDiscountCodes, Me.btnUserDefined, Me.btnClose, Me.btnCashAccounts, Me.btnStockAdjReport, Me.btnTransferLog, Me.btnTransfers, Me.btnInternalAuthorise, Me.btnGoodsInHistory, Me.btnMovementReport, Me.btnNoStock, Me.btnStockTurn, Me.btnSalesByCustomer, Me.btnAgedStockList, Me.btnDetailedReport, Me.bBtnExpiry, Me.bBtnSuppStock, Me.bBtnReturned, Me.bbtnSetupSurchPars, Me.btnItmBinLocationsChange, Me.btnExtDiscountTable, Me.btnPartsSalesbyDcode, Me.btnHistoryReport, Me.BarButtonItem1, Me.btneCommerceImport, Me.btnCustomiseReceipts, Me.BarButtonItem2, Me.btnPartsPriceImport})
        Me.RibbonControl1.LargeImages = Me.imgIcons
        Me.RibbonControl1.Location = New System.Drawing.Point(5, 0)
        Me.RibbonControl1.MaxItemId = 44
        Me.RibbonControl1.Name = "RibbonControl1"
        Me.RibbonControl1.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage1, Me.ribbonSetup, Me.ribbonAdvanced})
        Me.RibbonControl1.ShowPageHeadersMode = DevExpress.XtraBars.Ribbon.ShowPageHeadersMode.ShowOnMultiplePages
        Me.RibbonControl1.Size = New System.Drawing.Size(1345, 114)
        Me.RibbonControl1.ToolbarLocation = DevExpress.XtraBars.Ribbon.RibbonQuickAccessToolbarLocation.Hidden
        '
        'btnSalesFigures
        '
        Me.btnSalesFigures.Caption = "Sales Figures"
        Me.btnSalesFigures.CausesValidation = True
        Me.btnSalesFigures.Id = 0
        Me.btnSalesFigures.ImageOptions.Image = CType(resources.GetObject("btnSalesFigures.ImageOptions.Image"), System.Drawing.Image)
        Me.btnSalesFigures.ImageOptions.LargeImage = CType(resources.GetObject("btnSalesFigures.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnSalesFigures.ImageOptions.LargeImageIndex = 9
        Me.btnSalesFigures.Name = "btnSalesFigures"
        '
        'btnInvoiceReport
        '
        Me.btnInvoiceReport.Caption = "Invoice Report"
        Me.btnInvoiceReport.CausesValidation = True
        Me.btnInvoiceReport.Id = 1
        Me.btnInvoiceReport.ImageOptions.Image = CType(resources.GetObject("btnInvoiceReport.ImageOptions.Image"), System.Drawing.Image)
        Me.btnInvoiceReport.ImageOptions.LargeImage = CType(resources.GetObject("btnInvoiceReport.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnInvoiceReport.ImageOptions.LargeImageIndex = 20
        Me.btnInvoiceReport.Name = "btnInvoiceReport"
        '
        'btnStockList
        '
        Me.btnStockList.Caption = "Stock List"
        Me.btnStockList.CausesValidation = True
        Me.btnStockList.Id = 2
        Me.btnStockList.ImageOptions.Image = CType(resources.GetObject("btnStockList.ImageOptions.Image"), System.Drawing.Image)
        Me.btnStockList.ImageOptions.LargeImage = CType(resources.GetObject("btnStockList.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnStockList.ImageOptions.LargeImageIndex = 20
        Me.btnStockList.Name = "btnStockList"
        '
        'btnBinList
        '
        Me.btnBinList.Caption = "Bin List"
        Me.btnBinList.CausesValidation = True
        Me.btnBinList.Id = 3
        Me.btnBinList.ImageOptions.Image = CType(resources.GetObject("btnBinList.ImageOptions.Image"), System.Drawing.Image)
        Me.btnBinList.ImageOptions.LargeImage = CType(resources.GetObject("btnBinList.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnBinList.ImageOptions.LargeImageIndex = 20
        Me.btnBinList.Name = "btnBinList"
        '
        'btnTillRec
        '
        Me.btnTillRec.Caption = "Till Reconciliation"
        Me.btnTillRec.CausesValidation = True
        Me.btnTillRec.Id = 4
        Me.btnTillRec.ImageOptions.Image = CType(resources.GetObject("btnTillRec.ImageOptions.Image"), System.Drawing.Image)
        Me.btnTillRec.ImageOptions.LargeImage = CType(resources.GetObject("btnTillRec.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnTillRec.ImageOptions.LargeImageIndex = 17
        Me.btnTillRec.Name = "btnTillRec"
        '
        'btnDiscountCodes
        '
        Me.btnDiscountCodes.Caption = "Discount Codes"
        Me.btnDiscountCodes.CausesValidation = True
        Me.btnDiscountCodes.Id = 5
        Me.btnDiscountCodes.ImageOptions.Image = CType(resources.GetObject("btnDiscountCodes.ImageOptions.Image"), System.Drawing.Image)
        Me.btnDiscountCodes.ImageOptions.LargeImage = CType(resources.GetObject("btnDiscountCodes.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnDiscountCodes.ImageOptions.LargeImageIndex = 18
        Me.btnDiscountCodes.Name = "btnDiscountCodes"
        '
        'btnUserDefined
        '
        Me.btnUserDefined.Caption = "User Defined Fields"
        Me.btnUserDefined.CausesValidation = True
        Me.btnUserDefined.Id = 6
        Me.btnUserDefined.ImageOptions.Image = CType(resources.GetObject("btnUserDefined.ImageOptions.Image"), System.Drawing.Image)
        Me.btnUserDefined.ImageOptions.LargeImage = CType(resources.GetObject("btnUserDefined.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnUserDefined.ImageOptions.LargeImageIndex = 16
        Me.btnUserDefined.Name = "btnUserDefined"
        '
        'btnClose
        '
        Me.btnClose.Caption = "Close"
        Me.btnClose.CausesValidation = True
        Me.btnClose.Id = 7
        Me.btnClose.ImageOptions.Image = CType(resources.GetObject("btnClose.ImageOptions.Image"), System.Drawing.Image)
        Me.btnClose.ImageOptions.LargeImage = CType(resources.GetObject("btnClose.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnClose.ImageOptions.LargeImageIndex = 0
        Me.btnClose.Name = "btnClose"
        '
        'btnCashAccounts
        '
        Me.btnCashAccounts.Caption = "Cash Accounts"
        Me.btnCashAccounts.CausesValidation = True
        Me.btnCashAccounts.Id = 8
        Me.btnCashAccounts.ImageOptions.Image = CType(resources.GetObject("btnCashAccounts.ImageOptions.Image"), System.Drawing.Image)
        Me.btnCashAccounts.ImageOptions.LargeImage = CType(resources.GetObject("btnCashAccounts.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnCashAccounts.ImageOptions.LargeImageIndex = 5
        Me.btnCashAccounts.Name = "btnCashAccounts"
        '
        'btnStockAdjReport
        '
        Me.btnStockAdjReport.Caption = "Stock Adjustments"
        Me.btnStockAdjReport.CausesValidation = True
        Me.btnStockAdjReport.Id = 9
        Me.btnStockAdjReport.ImageOptions.Image = CType(resources.GetObject("btnStockAdjReport.ImageOptions.Image"), System.Drawing.Image)
        Me.btnStockAdjReport.ImageOptions.LargeImage = CType(resources.GetObject("btnStockAdjReport.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnStockAdjReport.ImageOptions.LargeImageIndex = 9
        Me.btnStockAdjReport.Name = "btnStockAdjReport"
        '
        'btnTransferLog
        '
        Me.btnTransferLog.Caption = "Transfer Log"
        Me.btnTransferLog.CausesValidation = True
        Me.btnTransferLog.Id = 10
        Me.btnTransferLog.ImageOptions.Image = CType(resources.GetObject("btnTransferLog.ImageOptions.Image"), System.Drawing.Image)
        Me.btnTransferLog.ImageOptions.LargeImage = CType(resources.GetObject("btnTransferLog.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnTransferLog.ImageOptions.LargeImageIndex = 20
        Me.btnTransferLog.Name = "btnTransferLog"
        ToolTipTitleItem1.Text = "Transfer Log"
        ToolTipItem1.LeftIndent = 6
        ToolTipItem1.Text = "Review transfers in and out of the branch, as well as authorisation of transfers"
        SuperToolTip1.Items.Add(ToolTipTitleItem1)
        SuperToolTip1.Items.Add(ToolTipItem1)
        Me.btnTransferLog.SuperTip = SuperToolTip1
        '
        'btnTransfers
        '
        Me.btnTransfers.Caption = "Authorise/Complete"
        Me.btnTransfers.CausesValidation = True
        Me.btnTransfers.Id = 11
        Me.btnTransfers.ImageOptions.LargeImageIndex = 17
        Me.btnTransfers.Name = "btnTransfers"
        ToolTipTitleItem2.Text = "Authorise/Complete"
        ToolTipItem2.LeftIndent = 6
        ToolTipItem2.Text = "Authorise or Complete transfer"
        SuperToolTip2.Items.Add(ToolTipTitleItem2)
        SuperToolTip2.Items.Add(ToolTipItem2)
        Me.btnTransfers.SuperTip = SuperToolTip2
        '
        'btnInternalAuthorise
        '
        Me.btnInternalAuthorise.Caption = "Internal Authorise"
        Me.btnInternalAuthorise.CausesValidation = True
        Me.btnInternalAuthorise.Id = 12
        Me.btnInternalAuthorise.ImageOptions.LargeImageIndex = 17
        Me.btnInternalAuthorise.Name = "btnInternalAuthorise"
        '
        'btnGoodsInHistory
        '
        Me.btnGoodsInHistory.Caption = "Goods In History"
        Me.btnGoodsInHistory.CausesValidation = True
        Me.btnGoodsInHistory.Id = 13
        Me.btnGoodsInHistory.ImageOptions.Image = CType(resources.GetObject("btnGoodsInHistory.ImageOptions.Image"), System.Drawing.Image)
        Me.btnGoodsInHistory.ImageOptions.LargeImage = CType(resources.GetObject("btnGoodsInHistory.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnGoodsInHistory.ImageOptions.LargeImageIndex = 20
        Me.btnGoodsInHistory.Name = "btnGoodsInHistory"
        '
        'btnMovementReport
        '
        Me.btnMovementReport.Caption = "Movements"
        Me.btnMovementReport.CausesValidation = True
        Me.btnMovementReport.Id = 14
        Me.btnMovementReport.ImageOptions.Image = CType(resources.GetObject("btnMovementReport.ImageOptions.Image"), System.Drawing.Image)
        Me.btnMovementReport.ImageOptions.LargeImage = CType(resources.GetObject("btnMovementReport.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnMovementReport.ImageOptions.LargeImageIndex = 20
        Me.btnMovementReport.Name = "btnMovementReport"
        ToolTipTitleItem3.Text = "Parts Movement Report"
        ToolTipItem3.LeftIndent = 6
        ToolTipItem3.Text = "Reports on Parts Sales Movements and on hand stock details"
        SuperToolTip3.Items.Add(ToolTipTitleItem3)
        SuperToolTip3.Items.Add(ToolTipItem3)
        Me.btnMovementReport.SuperTip = SuperToolTip3
        '
        'btnNoStock
        '
        Me.btnNoStock.Caption = "No Stock Report"
        Me.btnNoStock.CausesValidation = True
        Me.btnNoStock.Description = "Reports on Parts with Bin Location but no stock"
        Me.btnNoStock.Id = 15
        Me.btnNoStock.ImageOptions.Image = CType(resources.GetObject("btnNoStock.ImageOptions.Image"), System.Drawing.Image)
        Me.btnNoStock.ImageOptions.LargeImage = CType(resources.GetObject("btnNoStock.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnNoStock.ImageOptions.LargeImageIndex = 20
        Me.btnNoStock.Name = "btnNoStock"
        ToolTipTitleItem4.Text = "No Stock Report"
        ToolTipItem4.LeftIndent = 6
        ToolTipItem4.Text = "Reports on Parts with Bin Location but no stock"
        SuperToolTip4.Items.Add(ToolTipTitleItem4)
        SuperToolTip4.Items.Add(ToolTipItem4)
        Me.btnNoStock.SuperTip = SuperToolTip4
        '
        'btnStockTurn
        '
        Me.btnStockTurn.Caption = "Stock Turn"
        Me.btnStockTurn.CausesValidation = True
        Me.btnStockTurn.Id = 16
        Me.btnStockTurn.ImageOptions.Image = CType(resources.GetObject("btnStockTurn.ImageOptions.Image"), System.Drawing.Image)
        Me.btnStockTurn.ImageOptions.LargeImage = CType(resources.GetObject("btnStockTurn.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnStockTurn.ImageOptions.LargeImageIndex = 20
        Me.btnStockTurn.Name = "btnStockTurn"
        '
        'btnSalesByCustomer
        '
        Me.btnSalesByCustomer.Caption = "Sales by Customer"
        Me.btnSalesByCustomer.CausesValidation = True
        Me.btnSalesByCustomer.Id = 17
        Me.btnSalesByCustomer.ImageOptions.Image = CType(resources.GetObject("btnSalesByCustomer.ImageOptions.Image"), System.Drawing.Image)
        Me.btnSalesByCustomer.ImageOptions.LargeImage = CType(resources.GetObject("btnSalesByCustomer.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnSalesByCustomer.ImageOptions.LargeImageIndex = 20
        Me.btnSalesByCustomer.Name = "btnSalesByCustomer"
        '
        'btnAgedStockList
        '
        Me.btnAgedStockList.Caption = "Aged Stock List"
        Me.btnAgedStockList.CausesValidation = True
        Me.btnAgedStockList.Id = 18
        Me.btnAgedStockList.ImageOptions.Image = CType(resources.GetObject("btnAgedStockList.ImageOptions.Image"), System.Drawing.Image)
        Me.btnAgedStockList.ImageOptions.LargeImage = CType(resources.GetObject("btnAgedStockList.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnAgedStockList.ImageOptions.LargeImageIndex = 20
        Me.btnAgedStockList.Name = "btnAgedStockList"
        '
        'btnDetailedReport
        '
        Me.btnDetailedReport.Caption = "Detailed Sales Report"
        Me.btnDetailedReport.CausesValidation = True
        Me.btnDetailedReport.Id = 19
        Me.btnDetailedReport.ImageOptions.Image = CType(resources.GetObject("btnDetailedReport.ImageOptions.Image"), System.Drawing.Image)
        Me.btnDetailedReport.ImageOptions.LargeImage = CType(resources.GetObject("btnDetailedReport.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnDetailedReport.ImageOptions.LargeImageIndex = 20
        Me.btnDetailedReport.Name = "btnDetailedReport"
        '
        'bBtnExpiry
        '
        Me.bBtnExpiry.Caption = "Customer Units O/S"
        Me.bBtnExpiry.Id = 20
        Me.bBtnExpiry.ImageOptions.LargeImageIndex = 20
        Me.bBtnExpiry.Name = "bBtnExpiry"
        '
        'bBtnSuppStock
        '
        Me.bBtnSuppStock.Caption = "Received Into Stock"
        Me.bBtnSuppStock.Id = 24
        Me.bBtnSuppStock.ImageOptions.LargeImageIndex = 20
        Me.bBtnSuppStock.Name = "bBtnSuppStock"
        '
        'bBtnReturned
        '
        Me.bBtnReturned.Caption = "Returned To Supplier"
        Me.bBtnReturned.Id = 25
        Me.bBtnReturned.ImageOptions.LargeImageIndex = 20
        Me.bBtnReturned.Name = "bBtnReturned"
        '
        'bbtnSetupSurchPars
        '
        Me.bbtnSetupSurchPars.Caption = "Surcharge Parameters"
        Me.bbtnSetupSurchPars.CausesValidation = True
        Me.bbtnSetupSurchPars.Id = 26
        Me.bbtnSetupSurchPars.ImageOptions.Image = CType(resources.GetObject("bbtnSetupSurchPars.ImageOptions.Image"), System.Drawing.Image)
        Me.bbtnSetupSurchPars.ImageOptions.LargeImage = CType(resources.GetObject("bbtnSetupSurchPars.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.bbtnSetupSurchPars.ImageOptions.LargeImageIndex = 16
        Me.bbtnSetupSurchPars.Name = "bbtnSetupSurchPars"
        '
        'btnItmBinLocationsChange
        '
        Me.btnItmBinLocationsChange.Caption = "Rename Bin Location"
        Me.btnItmBinLocationsChange.CausesValidation = True
        Me.btnItmBinLocationsChange.Id = 27
        Me.btnItmBinLocationsChange.ImageOptions.Image = CType(resources.GetObject("btnItmBinLocationsChange.ImageOptions.Image"), System.Drawing.Image)
        Me.btnItmBinLocationsChange.ImageOptions.LargeImage = CType(resources.GetObject("btnItmBinLocationsChange.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnItmBinLocationsChange.ImageOptions.LargeImageIndex = 23
        Me.btnItmBinLocationsChange.Name = "btnItmBinLocationsChange"
        '
        'btnExtDiscountTable
        '
        Me.btnExtDiscountTable.Caption = "Ext Discount Table"
        Me.btnExtDiscountTable.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.btnExtDiscountTable.CausesValidation = True
        Me.btnExtDiscountTable.Id = 28
        Me.btnExtDiscountTable.ImageOptions.Image = CType(resources.GetObject("btnExtDiscountTable.ImageOptions.Image"), System.Drawing.Image)
        Me.btnExtDiscountTable.ImageOptions.LargeImage = CType(resources.GetObject("btnExtDiscountTable.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnExtDiscountTable.ImageOptions.LargeImageIndex = 20
        Me.btnExtDiscountTable.Name = "btnExtDiscountTable"
        '
        'btnPartsSalesbyDcode
        '
        Me.btnPartsSalesbyDcode.Caption = "Sales by Discount Code"
        Me.btnPartsSalesbyDcode.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.btnPartsSalesbyDcode.CausesValidation = True
        Me.btnPartsSalesbyDcode.Id = 29
        Me.btnPartsSalesbyDcode.ImageOptions.Image = CType(resources.GetObject("btnPartsSalesbyDcode.ImageOptions.Image"), System.Drawing.Image)
        Me.btnPartsSalesbyDcode.ImageOptions.LargeImage = CType(resources.GetObject("btnPartsSalesbyDcode.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnPartsSalesbyDcode.ImageOptions.LargeImageIndex = 20
        Me.btnPartsSalesbyDcode.Name = "btnPartsSalesbyDcode"
        '
        'btnHistoryReport
        '
        Me.btnHistoryReport.Caption = "History Report"
        Me.btnHistoryReport.CausesValidation = True
        Me.btnHistoryReport.Id = 30
        Me.btnHistoryReport.ImageOptions.Image = CType(resources.GetObject("btnHistoryReport.ImageOptions.Image"), System.Drawing.Image)
        Me.btnHistoryReport.ImageOptions.LargeImage = CType(resources.GetObject("btnHistoryReport.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnHistoryReport.ImageOptions.LargeImageIndex = 20
        Me.btnHistoryReport.Name = "btnHistoryReport"
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.Caption = "Change Branch"
        Me.BarButtonItem1.CausesValidation = True
        Me.BarButtonItem1.Id = 37
        Me.BarButtonItem1.ImageOptions.Image = CType(resources.GetObject("BarButtonItem1.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem1.ImageOptions.ImageIndex = 11
        Me.BarButtonItem1.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem1.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem1.ImageOptions.LargeImageIndex = 11
        Me.BarButtonItem1.Name = "BarButtonItem1"
        '
        'btneCommerceImport
        '
        Me.btneCommerceImport.Caption = "eCommerce Import"
        Me.btneCommerceImport.Description = "Import Parts Ecommerce File (eg eBay)"
        Me.btneCommerceImport.Id = 40
        Me.btneCommerceImport.ImageOptions.Image = CType(resources.GetObject("btneCommerceImport.ImageOptions.Image"), System.Drawing.Image)
        Me.btneCommerceImport.ImageOptions.LargeImage = CType(resources.GetObject("btneCommerceImport.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btneCommerceImport.Name = "btneCommerceImport"
        '
        'btnCustomiseReceipts
        '
        Me.btnCustomiseReceipts.Caption = "Customise Receipts"
        Me.btnCustomiseReceipts.Id = 41
        Me.btnCustomiseReceipts.ImageOptions.SvgImage = CType(resources.GetObject("btnCustomiseReceipts.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnCustomiseReceipts.Name = "btnCustomiseReceipts"
        '
        'BarButtonItem2
        '
        Me.BarButtonItem2.Caption = "More Reports"
        Me.BarButtonItem2.Id = 42
        Me.BarButtonItem2.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem2.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem2.Name = "BarButtonItem2"
        '
        'RibbonPage1
        '
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup1, Me.RibbonPageGroup2, Me.rpTransfers, Me.RibbonPageGroup5, Me.RibbonPageGroup6, Me.RibbonPageGroup10, Me.RibbonPageGroup4})
        Me.RibbonPage1.Name = "RibbonPage1"
        Me.RibbonPage1.Text = "Reports"
        '
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnSalesFigures)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnInvoiceReport)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnTillRec)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnMovementReport)
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        Me.RibbonPageGroup1.Text = "Sales Reports"
        '
        'RibbonPageGroup2
        '
        Me.RibbonPageGroup2.ItemLinks.Add(Me.btnStockList)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.btnBinList)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.btnStockAdjReport)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.btnGoodsInHistory)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.btnNoStock)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.btnHistoryReport)
        Me.RibbonPageGroup2.Name = "RibbonPageGroup2"
        Me.RibbonPageGroup2.Text = "Stock Reports"
        '
        'rpTransfers
        '
        Me.rpTransfers.ItemLinks.Add(Me.btnTransferLog)
        Me.rpTransfers.ItemLinks.Add(Me.btnTransfers)
        Me.rpTransfers.Name = "rpTransfers"
        Me.rpTransfers.Text = "Transfers"
        '
        'RibbonPageGroup5
        '
        Me.RibbonPageGroup5.ItemLinks.Add(Me.btnCashAccounts)
        Me.RibbonPageGroup5.Name = "RibbonPageGroup5"
        Me.RibbonPageGroup5.Text = "Cash Accounts"
        '
        'RibbonPageGroup6
        '
        Me.RibbonPageGroup6.ItemLinks.Add(Me.btnInternalAuthorise)
        Me.RibbonPageGroup6.ItemLinks.Add(Me.BarButtonItem1)
        Me.RibbonPageGroup6.Name = "RibbonPageGroup6"
        Me.RibbonPageGroup6.Text = "Utilities"
        '
        'RibbonPageGroup10
        '
        Me.RibbonPageGroup10.ItemLinks.Add(Me.BarButtonItem2)
        Me.RibbonPageGroup10.Name = "RibbonPageGroup10"
        Me.RibbonPageGroup10.Text = "More Reports"
        '
        'RibbonPageGroup4
        '
        Me.RibbonPageGroup4.ItemLinks.Add(Me.btnClose)
        Me.RibbonPageGroup4.Name = "RibbonPageGroup4"
        Me.RibbonPageGroup4.Text = "Close"
        '
        'ribbonSetup
        '
        Me.ribbonSetup.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup3, Me.RibbonPageGroup8})
        Me.ribbonSetup.Name = "ribbonSetup"
        Me.ribbonSetup.Text = "Setup"
        '
        'RibbonPageGroup3
        '
        Me.RibbonPageGroup3.ItemLinks.Add(Me.btnDiscountCodes)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.btnExtDiscountTable)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.btnUserDefined)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.bbtnSetupSurchPars)
        Me.RibbonPageGroup3.Name = "RibbonPageGroup3"
        Me.RibbonPageGroup3.Text = "Setup"
        '
        'RibbonPageGroup8
        '
        Me.RibbonPageGroup8.ItemLinks.Add(Me.btnItmBinLocationsChange)
        Me.RibbonPageGroup8.ItemLinks.Add(Me.btnCustomiseReceipts)
        Me.RibbonPageGroup8.Name = "RibbonPageGroup8"
        Me.RibbonPageGroup8.Text = "Utilities"
        '
        'ribbonAdvanced
        '
        Me.ribbonAdvanced.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup7, Me.RibbonPageGroup9})
        Me.ribbonAdvanced.Name = "ribbonAdvanced"
        Me.ribbonAdvanced.Text = "Advanced"
        '
        'RibbonPageGroup7
        '
        Me.RibbonPageGroup7.ItemLinks.Add(Me.btnStockTurn)
        Me.RibbonPageGroup7.ItemLinks.Add(Me.btnSalesByCustomer)
        Me.RibbonPageGroup7.ItemLinks.Add(Me.btnAgedStockList)
        Me.RibbonPageGroup7.ItemLinks.Add(Me.btnDetailedReport)
        Me.RibbonPageGroup7.ItemLinks.Add(Me.btnPartsSalesbyDcode)
        Me.RibbonPageGroup7.Name = "RibbonPageGroup7"
        Me.RibbonPageGroup7.Text = "Reports"
        '
        'RibbonPageGroup9
        '
        Me.RibbonPageGroup9.ItemLinks.Add(Me.btneCommerceImport)
        Me.RibbonPageGroup9.ItemLinks.Add(Me.btnPartsPriceImport)
        Me.RibbonPageGroup9.Name = "RibbonPageGroup9"
        Me.RibbonPageGroup9.Text = "Import"
        '
        'btnPartsPriceImport
        '
        Me.btnPartsPriceImport.Caption = "Parts Price" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Import"
        Me.btnPartsPriceImport.Id = 43
        Me.btnPartsPriceImport.ImageOptions.Image = CType(resources.GetObject("btnPartsPriceImport.ImageOptions.Image"), System.Drawing.Image)
        Me.btnPartsPriceImport.ImageOptions.LargeImage = CType(resources.GetObject("btnPartsPriceImport.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnPartsPriceImport.Name = "btnPartsPriceImport"
        '
        'frmPartsManagersToolkit
        '
        Me.Appearance.BackColor = System.Drawing.Color.AliceBlue
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(1350, 709)
        Me.Controls.Add(Me.RibbonControl1)
        Me.IconOptions.Icon = CType(resources.GetObject("frmPartsManagersToolkit.IconOptions.Icon"), System.Drawing.Icon)
        Me.IconOptions.SvgImage = frmPartsManagersToolkit_IconOptions_SvgImage
        Me.IsMdiContainer = True
        Me.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "frmPartsManagersToolkit"
        Me.Text = "Parts Managers Toolkit [BR: 0 CO: ]"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Controls.SetChildIndex(Me.RibbonControl1, 0)
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
