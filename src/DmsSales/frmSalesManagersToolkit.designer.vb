Partial Class frmSalesManagersToolkit
    Inherits TalvoTia.frmDmsBase

    Friend WithEvents btnStockList As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnDebtors As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnProfitReport As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPipelineReport As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnOrderBook As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPage2 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup3 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPipelineProfitReport As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnQuotations As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnCustomers As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup4 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnShowroomLog As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup6 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPageGroup7 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnPreReport As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnCancelledOrders As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnClose As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup8 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents rbClose As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents RibbonGalleryBarItem1 As DevExpress.XtraBars.RibbonGalleryBarItem
    Friend WithEvents btnRefreshEnquiry As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnIncomingPXReport As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnAgedStockList As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnHandoverDiary As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents TabControl2 As DorleVo.NavTabControl
    Friend WithEvents rptTodaysEnquiries As DorleVo.DmsReport
    Friend WithEvents tabEnquiryManager As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tabToday As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents RibbonPageGroup5 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnChangeBranch As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnAuthoriseInternal As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPerformanceBoard As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnAppraisalSearch As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem3 As DevExpress.XtraBars.BarButtonItem
End Class
