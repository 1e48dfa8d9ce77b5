<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPartsReturnOldUnits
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

    Friend WithEvents RibbonControl1 As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnOldUnitStockist As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnReturnoldUnits As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnStockAdj As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnClose As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents bbiPurchases As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents bbiIssues As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup3 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents barBtnParams As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnGoodsInReport As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barBtnCustomerOS As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barBtnUnitsReturned As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barBtnRefresh As DevExpress.XtraBars.BarButtonItem

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPartsReturnOldUnits))
        Dim SuperToolTip1 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem1 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem1 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip2 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem2 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem2 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip3 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem3 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem3 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Me.RibbonControl1 = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.btnOldUnitStockist = New DevExpress.XtraBars.BarButtonItem()
        Me.btnReturnoldUnits = New DevExpress.XtraBars.BarButtonItem()
        Me.btnStockAdj = New DevExpress.XtraBars.BarButtonItem()
        Me.btnClose = New DevExpress.XtraBars.BarButtonItem()
        Me.bbiPurchases = New DevExpress.XtraBars.BarButtonItem()
        Me.bbiIssues = New DevExpress.XtraBars.BarButtonItem()
        Me.barBtnParams = New DevExpress.XtraBars.BarButtonItem()
        Me.btnGoodsInReport = New DevExpress.XtraBars.BarButtonItem()
        Me.barBtnCustomerOS = New DevExpress.XtraBars.BarButtonItem()
        Me.barBtnUnitsReturned = New DevExpress.XtraBars.BarButtonItem()
        Me.barBtnRefresh = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup3 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(0, 542)
        Me.StatusBar1.Size = New System.Drawing.Size(792, 24)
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
        Me.RibbonControl1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl1.ExpandCollapseItem, Me.btnOldUnitStockist, Me.btnReturnoldUnits, Me.btnStockAdj, Me.btnClose, Me.bbiPurchases, Me.bbiIssues, Me.barBtnParams, Me.btnGoodsInReport, Me.barBtnCustomerOS, Me.barBtnUnitsReturned, Me.barBtnRefresh})
        Me.RibbonControl1.LargeImages = Me.imgIcons
        Me.RibbonControl1.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl1.MaxItemId = 12
        Me.RibbonControl1.Name = "RibbonControl1"
        Me.RibbonControl1.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage1})
        Me.RibbonControl1.ShowPageHeadersMode = DevExpress.XtraBars.Ribbon.ShowPageHeadersMode.Hide
        Me.RibbonControl1.Size = New System.Drawing.Size(792, 116)
        Me.RibbonControl1.ToolbarLocation = DevExpress.XtraBars.Ribbon.RibbonQuickAccessToolbarLocation.Hidden
        '
        'btnOldUnitStockist
        '
        Me.btnOldUnitStockist.Caption = "Old Unit StockList"
        Me.btnOldUnitStockist.CausesValidation = True
        Me.btnOldUnitStockist.Id = 0
        Me.btnOldUnitStockist.ImageOptions.LargeImageIndex = 16
        Me.btnOldUnitStockist.Name = "btnOldUnitStockist"
        ToolTipTitleItem1.Text = "Old Unit Stock List"
        ToolTipItem1.LeftIndent = 6
        ToolTipItem1.Text = "Lists all old Units in Stock which require returning to suppliers"
        SuperToolTip1.Items.Add(ToolTipTitleItem1)
        SuperToolTip1.Items.Add(ToolTipItem1)
        Me.btnOldUnitStockist.SuperTip = SuperToolTip1
        '
        'btnReturnoldUnits
        '
        Me.btnReturnoldUnits.Caption = "Return Old Units"
        Me.btnReturnoldUnits.CausesValidation = True
        Me.btnReturnoldUnits.Id = 1
        Me.btnReturnoldUnits.ImageOptions.LargeImageIndex = 13
        Me.btnReturnoldUnits.Name = "btnReturnoldUnits"
        '
        'btnStockAdj
        '
        Me.btnStockAdj.Caption = "Stock Adjustment"
        Me.btnStockAdj.CausesValidation = True
        Me.btnStockAdj.Id = 2
        Me.btnStockAdj.ImageOptions.LargeImageIndex = 12
        Me.btnStockAdj.Name = "btnStockAdj"
        ToolTipTitleItem2.Text = "Stock Adjustment"
        ToolTipItem2.LeftIndent = 6
        ToolTipItem2.Text = "Stock Adjust Old Units"
        SuperToolTip2.Items.Add(ToolTipTitleItem2)
        SuperToolTip2.Items.Add(ToolTipItem2)
        Me.btnStockAdj.SuperTip = SuperToolTip2
        '
        'btnClose
        '
        Me.btnClose.Caption = "Close"
        Me.btnClose.CausesValidation = True
        Me.btnClose.Id = 4
        Me.btnClose.ImageOptions.LargeImageIndex = 0
        Me.btnClose.Name = "btnClose"
        ToolTipTitleItem3.Text = "Close"
        ToolTipItem3.LeftIndent = 6
        ToolTipItem3.Text = "Exits and Closes the Return Old Units Screen"
        SuperToolTip3.Items.Add(ToolTipTitleItem3)
        SuperToolTip3.Items.Add(ToolTipItem3)
        Me.btnClose.SuperTip = SuperToolTip3
        '
        'bbiPurchases
        '
        Me.bbiPurchases.Caption = "Receipts"
        Me.bbiPurchases.Id = 5
        Me.bbiPurchases.ImageOptions.LargeImageIndex = 20
        Me.bbiPurchases.Name = "bbiPurchases"
        '
        'bbiIssues
        '
        Me.bbiIssues.Caption = "Issues"
        Me.bbiIssues.Id = 6
        Me.bbiIssues.ImageOptions.LargeImageIndex = 20
        Me.bbiIssues.Name = "bbiIssues"
        '
        'barBtnParams
        '
        Me.barBtnParams.Caption = "Franchise Parameters"
        Me.barBtnParams.CausesValidation = True
        Me.barBtnParams.Id = 7
        Me.barBtnParams.ImageOptions.LargeImageIndex = 12
        Me.barBtnParams.Name = "barBtnParams"
        '
        'btnGoodsInReport
        '
        Me.btnGoodsInReport.Caption = "Items Stocked"
        Me.btnGoodsInReport.CausesValidation = True
        Me.btnGoodsInReport.Id = 8
        Me.btnGoodsInReport.ImageOptions.LargeImageIndex = 16
        Me.btnGoodsInReport.Name = "btnGoodsInReport"
        '
        'barBtnCustomerOS
        '
        Me.barBtnCustomerOS.Caption = "Customer Units O/S"
        Me.barBtnCustomerOS.CausesValidation = True
        Me.barBtnCustomerOS.Id = 9
        Me.barBtnCustomerOS.ImageOptions.LargeImageIndex = 16
        Me.barBtnCustomerOS.Name = "barBtnCustomerOS"
        '
        'barBtnUnitsReturned
        '
        Me.barBtnUnitsReturned.Caption = "Units Returned To Supplier"
        Me.barBtnUnitsReturned.CausesValidation = True
        Me.barBtnUnitsReturned.Id = 10
        Me.barBtnUnitsReturned.ImageOptions.LargeImageIndex = 16
        Me.barBtnUnitsReturned.Name = "barBtnUnitsReturned"
        '
        'barBtnRefresh
        '
        Me.barBtnRefresh.Caption = "Refresh"
        Me.barBtnRefresh.CausesValidation = True
        Me.barBtnRefresh.Id = 11
        Me.barBtnRefresh.ImageOptions.LargeImageIndex = 10
        Me.barBtnRefresh.Name = "barBtnRefresh"
        '
        'RibbonPage1
        '
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup1, Me.RibbonPageGroup3, Me.RibbonPageGroup2})
        Me.RibbonPage1.Name = "RibbonPage1"
        Me.RibbonPage1.Text = "RibbonPage1"
        '
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnReturnoldUnits)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnStockAdj)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.barBtnParams)
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        Me.RibbonPageGroup1.Text = "Old Units"
        '
        'RibbonPageGroup3
        '
        Me.RibbonPageGroup3.ItemLinks.Add(Me.btnGoodsInReport)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.barBtnCustomerOS)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.btnOldUnitStockist)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.barBtnUnitsReturned)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.barBtnRefresh)
        Me.RibbonPageGroup3.Name = "RibbonPageGroup3"
        Me.RibbonPageGroup3.Text = "Surcharge Reports"
        '
        'RibbonPageGroup2
        '
        Me.RibbonPageGroup2.ItemLinks.Add(Me.btnClose)
        Me.RibbonPageGroup2.Name = "RibbonPageGroup2"
        Me.RibbonPageGroup2.Text = "Close"
        '
        'frmPartsReturnOldUnits
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(792, 566)
        Me.Controls.Add(Me.RibbonControl1)
        Me.IsMdiContainer = True
        Me.Name = "frmPartsReturnOldUnits"
        Me.Text = "Return Old Units"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Controls.SetChildIndex(Me.RibbonControl1, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
