<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDmsAssetsMaintenance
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDmsAssetsMaintenance))
        Me.barBtnClose = New DevExpress.XtraBars.BarButtonItem()
        Me.barBtnNew = New DevExpress.XtraBars.BarButtonItem()
        Me.barBtnSearch = New DevExpress.XtraBars.BarButtonItem()
        Me.barbtnAuth = New DevExpress.XtraBars.BarButtonItem()
        Me.btnSearchOrder = New DevExpress.XtraBars.BarButtonItem()
        Me.barbtnPostInvoice = New DevExpress.XtraBars.BarButtonItem()
        Me.barbtnPost = New DevExpress.XtraBars.BarButtonItem()
        Me.barbtnTerminations = New DevExpress.XtraBars.BarButtonItem()
        Me.barbtnRflReps = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.bbtnPostRfl = New DevExpress.XtraBars.BarButtonItem()
        Me.bbtnYearReport = New DevExpress.XtraBars.BarButtonItem()
        Me.btnPoReport = New DevExpress.XtraBars.BarButtonItem()
        Me.btnOldUnitStockist = New DevExpress.XtraBars.BarButtonItem()
        Me.btnReturnoldUnits = New DevExpress.XtraBars.BarButtonItem()
        Me.btnStockAdj = New DevExpress.XtraBars.BarButtonItem()
        Me.btnClose = New DevExpress.XtraBars.BarButtonItem()
        Me.bbiPurchases = New DevExpress.XtraBars.BarButtonItem()
        Me.bbiIssues = New DevExpress.XtraBars.BarButtonItem()
        Me.btnGoodsInReport = New DevExpress.XtraBars.BarButtonItem()
        Me.barBtnCustomerOS = New DevExpress.XtraBars.BarButtonItem()
        Me.barBtnUnitsReturned = New DevExpress.XtraBars.BarButtonItem()
        Me.barBtnRefresh = New DevExpress.XtraBars.BarButtonItem()
        Me.btnPostMaintenanceInvoice = New DevExpress.XtraBars.BarButtonItem()
        Me.btnAssetLocation = New DevExpress.XtraBars.BarButtonItem()
        Me.btnSchedulesReport = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonControl2 = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.RibbonPage2 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup3 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup4 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup5 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup6 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup7 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.Reports = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup8 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        CType(Me.RibbonControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(1350, 740)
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
        'barBtnClose
        '
        Me.barBtnClose.Caption = "Close"
        Me.barBtnClose.CausesValidation = True
        Me.barBtnClose.Id = 27
        Me.barBtnClose.ImageOptions.Image = CType(resources.GetObject("barBtnClose.ImageOptions.Image"), System.Drawing.Image)
        Me.barBtnClose.ImageOptions.LargeImage = CType(resources.GetObject("barBtnClose.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.barBtnClose.ImageOptions.LargeImageIndex = 0
        Me.barBtnClose.Name = "barBtnClose"
        '
        'barBtnNew
        '
        Me.barBtnNew.Caption = "New Asset"
        Me.barBtnNew.CausesValidation = True
        Me.barBtnNew.Id = 28
        Me.barBtnNew.ImageOptions.Image = CType(resources.GetObject("barBtnNew.ImageOptions.Image"), System.Drawing.Image)
        Me.barBtnNew.ImageOptions.LargeImage = CType(resources.GetObject("barBtnNew.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.barBtnNew.ImageOptions.LargeImageIndex = 1
        Me.barBtnNew.Name = "barBtnNew"
        '
        'barBtnSearch
        '
        Me.barBtnSearch.Caption = "Search"
        Me.barBtnSearch.CausesValidation = True
        Me.barBtnSearch.Id = 29
        Me.barBtnSearch.ImageOptions.Image = CType(resources.GetObject("barBtnSearch.ImageOptions.Image"), System.Drawing.Image)
        Me.barBtnSearch.ImageOptions.LargeImage = CType(resources.GetObject("barBtnSearch.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.barBtnSearch.ImageOptions.LargeImageIndex = 18
        Me.barBtnSearch.Name = "barBtnSearch"
        '
        'barbtnAuth
        '
        Me.barbtnAuth.Caption = "Create P/O"
        Me.barbtnAuth.CausesValidation = True
        Me.barbtnAuth.Id = 31
        Me.barbtnAuth.ImageOptions.Image = CType(resources.GetObject("barbtnAuth.ImageOptions.Image"), System.Drawing.Image)
        Me.barbtnAuth.ImageOptions.LargeImage = CType(resources.GetObject("barbtnAuth.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.barbtnAuth.ImageOptions.LargeImageIndex = 14
        Me.barbtnAuth.Name = "barbtnAuth"
        '
        'btnSearchOrder
        '
        Me.btnSearchOrder.Caption = "Search"
        Me.btnSearchOrder.CausesValidation = True
        Me.btnSearchOrder.Id = 40
        Me.btnSearchOrder.ImageOptions.Image = CType(resources.GetObject("btnSearchOrder.ImageOptions.Image"), System.Drawing.Image)
        Me.btnSearchOrder.ImageOptions.LargeImage = CType(resources.GetObject("btnSearchOrder.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnSearchOrder.ImageOptions.LargeImageIndex = 18
        Me.btnSearchOrder.Name = "btnSearchOrder"
        '
        'barbtnPostInvoice
        '
        Me.barbtnPostInvoice.Caption = "Post Invoice"
        Me.barbtnPostInvoice.Id = 32
        Me.barbtnPostInvoice.ImageOptions.LargeImageIndex = 8
        Me.barbtnPostInvoice.Name = "barbtnPostInvoice"
        '
        'barbtnPost
        '
        Me.barbtnPost.Caption = "Monthly Accruals"
        Me.barbtnPost.CausesValidation = True
        Me.barbtnPost.Id = 33
        Me.barbtnPost.ImageOptions.Image = CType(resources.GetObject("barbtnPost.ImageOptions.Image"), System.Drawing.Image)
        Me.barbtnPost.ImageOptions.LargeImage = CType(resources.GetObject("barbtnPost.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.barbtnPost.ImageOptions.LargeImageIndex = 8
        Me.barbtnPost.Name = "barbtnPost"
        '
        'barbtnTerminations
        '
        Me.barbtnTerminations.Caption = "Terminations"
        Me.barbtnTerminations.CausesValidation = True
        Me.barbtnTerminations.Id = 34
        Me.barbtnTerminations.ImageOptions.Image = CType(resources.GetObject("barbtnTerminations.ImageOptions.Image"), System.Drawing.Image)
        Me.barbtnTerminations.ImageOptions.LargeImage = CType(resources.GetObject("barbtnTerminations.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.barbtnTerminations.ImageOptions.LargeImageIndex = 16
        Me.barbtnTerminations.Name = "barbtnTerminations"
        '
        'barbtnRflReps
        '
        Me.barbtnRflReps.Caption = "RFL Expirations"
        Me.barbtnRflReps.CausesValidation = True
        Me.barbtnRflReps.Id = 35
        Me.barbtnRflReps.ImageOptions.Image = CType(resources.GetObject("barbtnRflReps.ImageOptions.Image"), System.Drawing.Image)
        Me.barbtnRflReps.ImageOptions.LargeImage = CType(resources.GetObject("barbtnRflReps.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.barbtnRflReps.ImageOptions.LargeImageIndex = 16
        Me.barbtnRflReps.Name = "barbtnRflReps"
        '
        'BarButtonItem2
        '
        Me.BarButtonItem2.Caption = "Maintenance Reqd"
        Me.BarButtonItem2.CausesValidation = True
        Me.BarButtonItem2.Id = 36
        Me.BarButtonItem2.ImageOptions.Image = CType(resources.GetObject("BarButtonItem2.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem2.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem2.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem2.ImageOptions.LargeImageIndex = 16
        Me.BarButtonItem2.Name = "BarButtonItem2"
        '
        'bbtnPostRfl
        '
        Me.bbtnPostRfl.Caption = "Post Amount"
        Me.bbtnPostRfl.CausesValidation = True
        Me.bbtnPostRfl.Id = 37
        Me.bbtnPostRfl.ImageOptions.Image = CType(resources.GetObject("bbtnPostRfl.ImageOptions.Image"), System.Drawing.Image)
        Me.bbtnPostRfl.ImageOptions.LargeImage = CType(resources.GetObject("bbtnPostRfl.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.bbtnPostRfl.ImageOptions.LargeImageIndex = 16
        Me.bbtnPostRfl.Name = "bbtnPostRfl"
        '
        'bbtnYearReport
        '
        Me.bbtnYearReport.Caption = "Year End report"
        Me.bbtnYearReport.CausesValidation = True
        Me.bbtnYearReport.Id = 38
        Me.bbtnYearReport.ImageOptions.Image = CType(resources.GetObject("bbtnYearReport.ImageOptions.Image"), System.Drawing.Image)
        Me.bbtnYearReport.ImageOptions.LargeImage = CType(resources.GetObject("bbtnYearReport.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.bbtnYearReport.ImageOptions.LargeImageIndex = 16
        Me.bbtnYearReport.Name = "bbtnYearReport"
        '
        'btnPoReport
        '
        Me.btnPoReport.Caption = "Oustanding P/O"
        Me.btnPoReport.CausesValidation = True
        Me.btnPoReport.Id = 39
        Me.btnPoReport.ImageOptions.Image = CType(resources.GetObject("btnPoReport.ImageOptions.Image"), System.Drawing.Image)
        Me.btnPoReport.ImageOptions.LargeImage = CType(resources.GetObject("btnPoReport.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnPoReport.ImageOptions.LargeImageIndex = 20
        Me.btnPoReport.Name = "btnPoReport"
        '
        'btnOldUnitStockist
        '
        Me.btnOldUnitStockist.Name = "btnOldUnitStockist"
        '
        'btnReturnoldUnits
        '
        Me.btnReturnoldUnits.Name = "btnReturnoldUnits"
        '
        'btnStockAdj
        '
        Me.btnStockAdj.Name = "btnStockAdj"
        '
        'btnClose
        '
        Me.btnClose.Name = "btnClose"
        '
        'bbiPurchases
        '
        Me.bbiPurchases.Name = "bbiPurchases"
        '
        'bbiIssues
        '
        Me.bbiIssues.Name = "bbiIssues"
        '
        'btnGoodsInReport
        '
        Me.btnGoodsInReport.Name = "btnGoodsInReport"
        '
        'barBtnCustomerOS
        '
        Me.barBtnCustomerOS.Name = "barBtnCustomerOS"
        '
        'barBtnUnitsReturned
        '
        Me.barBtnUnitsReturned.Name = "barBtnUnitsReturned"
        '
        'barBtnRefresh
        '
        Me.barBtnRefresh.Name = "barBtnRefresh"
        '
        'btnPostMaintenanceInvoice
        '
        Me.btnPostMaintenanceInvoice.Caption = "Post Maintenance Invoice"
        Me.btnPostMaintenanceInvoice.CausesValidation = True
        Me.btnPostMaintenanceInvoice.Id = 40
        Me.btnPostMaintenanceInvoice.ImageOptions.LargeImageIndex = 17
        Me.btnPostMaintenanceInvoice.Name = "btnPostMaintenanceInvoice"
        '
        'btnAssetLocation
        '
        Me.btnAssetLocation.Caption = "Locate Vehicle"
        Me.btnAssetLocation.CausesValidation = True
        Me.btnAssetLocation.Id = 41
        Me.btnAssetLocation.ImageOptions.Image = CType(resources.GetObject("btnAssetLocation.ImageOptions.Image"), System.Drawing.Image)
        Me.btnAssetLocation.ImageOptions.LargeImage = CType(resources.GetObject("btnAssetLocation.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnAssetLocation.ImageOptions.LargeImageIndex = 10
        Me.btnAssetLocation.Name = "btnAssetLocation"
        '
        'btnSchedulesReport
        '
        Me.btnSchedulesReport.Caption = "Schedules Report"
        Me.btnSchedulesReport.CausesValidation = True
        Me.btnSchedulesReport.Id = 42
        Me.btnSchedulesReport.ImageOptions.Image = CType(resources.GetObject("btnSchedulesReport.ImageOptions.Image"), System.Drawing.Image)
        Me.btnSchedulesReport.ImageOptions.LargeImage = CType(resources.GetObject("btnSchedulesReport.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnSchedulesReport.ImageOptions.LargeImageIndex = 7
        Me.btnSchedulesReport.Name = "btnSchedulesReport"
        '
        'RibbonPage1
        '
        Me.RibbonPage1.Name = "RibbonPage1"
        '
        'RibbonControl2
        '
        Me.RibbonControl2.ExpandCollapseItem.Id = 0
        Me.RibbonControl2.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl2.ExpandCollapseItem, Me.btnAssetLocation, Me.barBtnClose, Me.barBtnNew, Me.barBtnSearch, Me.barbtnAuth, Me.btnSearchOrder, Me.barbtnPostInvoice, Me.barbtnPost, Me.barbtnTerminations, Me.bbtnYearReport, Me.barbtnRflReps, Me.BarButtonItem2, Me.bbtnPostRfl, Me.btnPoReport, Me.btnPostMaintenanceInvoice, Me.btnSchedulesReport, Me.RibbonControl2.SearchEditItem, Me.BarButtonItem1})
        Me.RibbonControl2.LargeImages = Me.imgIcons
        Me.RibbonControl2.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl2.MaxItemId = 44
        Me.RibbonControl2.Name = "RibbonControl2"
        Me.RibbonControl2.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage2, Me.Reports})
        Me.RibbonControl2.ShowPageHeadersMode = DevExpress.XtraBars.Ribbon.ShowPageHeadersMode.Hide
        Me.RibbonControl2.Size = New System.Drawing.Size(1350, 126)
        Me.RibbonControl2.ToolbarLocation = DevExpress.XtraBars.Ribbon.RibbonQuickAccessToolbarLocation.Hidden
        '
        'RibbonPage2
        '
        Me.RibbonPage2.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup3, Me.RibbonPageGroup4, Me.RibbonPageGroup5, Me.RibbonPageGroup6, Me.RibbonPageGroup7})
        Me.RibbonPage2.Name = "RibbonPage2"
        Me.RibbonPage2.Text = "Main"
        '
        'RibbonPageGroup3
        '
        Me.RibbonPageGroup3.ItemLinks.Add(Me.barBtnNew)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.barBtnSearch)
        Me.RibbonPageGroup3.Name = "RibbonPageGroup3"
        Me.RibbonPageGroup3.Text = "Edit"
        '
        'RibbonPageGroup4
        '
        Me.RibbonPageGroup4.ItemLinks.Add(Me.barbtnAuth)
        Me.RibbonPageGroup4.ItemLinks.Add(Me.btnPoReport)
        Me.RibbonPageGroup4.ItemLinks.Add(Me.BarButtonItem1)
        Me.RibbonPageGroup4.ItemLinks.Add(Me.btnPostMaintenanceInvoice)
        Me.RibbonPageGroup4.ItemLinks.Add(Me.btnSearchOrder)
        Me.RibbonPageGroup4.Name = "RibbonPageGroup4"
        Me.RibbonPageGroup4.Text = "Maintenance"
        '
        'RibbonPageGroup5
        '
        Me.RibbonPageGroup5.AllowTextClipping = False
        Me.RibbonPageGroup5.ItemLinks.Add(Me.barbtnRflReps)
        Me.RibbonPageGroup5.ItemLinks.Add(Me.bbtnPostRfl)
        Me.RibbonPageGroup5.Name = "RibbonPageGroup5"
        Me.RibbonPageGroup5.Text = "Road Fund Licence"
        '
        'RibbonPageGroup6
        '
        Me.RibbonPageGroup6.AllowTextClipping = False
        Me.RibbonPageGroup6.ItemLinks.Add(Me.barbtnPost)
        Me.RibbonPageGroup6.Name = "RibbonPageGroup6"
        Me.RibbonPageGroup6.Text = "Accounting"
        '
        'RibbonPageGroup7
        '
        Me.RibbonPageGroup7.ItemLinks.Add(Me.barBtnClose)
        Me.RibbonPageGroup7.Name = "RibbonPageGroup7"
        Me.RibbonPageGroup7.Text = "Close"
        '
        'Reports
        '
        Me.Reports.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup8})
        Me.Reports.Name = "Reports"
        Me.Reports.Text = "Reports"
        '
        'RibbonPageGroup8
        '
        Me.RibbonPageGroup8.ItemLinks.Add(Me.barbtnTerminations)
        Me.RibbonPageGroup8.ItemLinks.Add(Me.bbtnYearReport)
        Me.RibbonPageGroup8.ItemLinks.Add(Me.BarButtonItem2)
        Me.RibbonPageGroup8.ItemLinks.Add(Me.btnAssetLocation)
        Me.RibbonPageGroup8.ItemLinks.Add(Me.btnSchedulesReport)
        Me.RibbonPageGroup8.Name = "RibbonPageGroup8"
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.Caption = "Workshop Request"
        Me.BarButtonItem1.Hint = "Create Workshop Request"
        Me.BarButtonItem1.Id = 43
        Me.BarButtonItem1.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem1.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem1.Name = "BarButtonItem1"
        '
        'frmDmsAssetsMaintenance
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(1350, 709)
        Me.Controls.Add(Me.RibbonControl2)
        Me.IconOptions.Icon = CType(resources.GetObject("frmDmsAssetsMaintenance.IconOptions.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.Name = "frmDmsAssetsMaintenance"
        Me.Text = "Vehicle Assets Maintenance"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Controls.SetChildIndex(Me.RibbonControl2, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        CType(Me.RibbonControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonControl2 As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPage2 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup7 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPageGroup3 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents Reports As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup4 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPageGroup5 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPageGroup6 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents barbtnPost As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barbtnYearReport As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barbtnTerminations As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup8 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents barBtnCustomerOS As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barBtnUnitsReturned As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barBtnRefresh As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnOldUnitStockist As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnReturnoldUnits As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnStockAdj As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnClose As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents bbiPurchases As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents bbiIssues As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnGoodsInReport As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barBtnClose As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barBtnNew As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barBtnSearch As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barbtnAuth As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnSearchOrder As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barbtnPostInvoice As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barbtnRflReps As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents bbtnPostRfl As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents bbtnYearReport As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPoReport As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPostMaintenanceInvoice As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnAssetLocation As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnSchedulesReport As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnSalesReport As DevExpress.XtraBars.BarButtonItem
End Class
