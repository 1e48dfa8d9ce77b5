Partial Class frmSales360New
    Inherits TalvoTia.frmDmsBase

    Friend WithEvents todayCalendarStorage As DevExpress.XtraScheduler.SchedulerStorage
    Friend WithEvents RibbonControl1 As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnCreateEnquiry As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnRefresh As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnCustomer As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnMail As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnAddReminder As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnQuotationOrder As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnWeekView As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnAllEnquiries As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnMainView As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnClose As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents WorkspaceManager1 As DevExpress.Utils.WorkspaceManager
    Friend WithEvents btnNewTask As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnNewAppointment As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RadialMenu1 As DevExpress.XtraBars.Ribbon.RadialMenu
    Friend WithEvents BarButtonItem13 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbpReport As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup4 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnHandoverDiary As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnStockList As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnOrderBook As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents RibbonPageGroup5 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents XtraTabControl1 As DorleVo.NavTabControl
    Friend WithEvents XtraTabPageCalendar As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPageTasks As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents todayCalendar As DevExpress.XtraScheduler.SchedulerControl
    Friend WithEvents TileView As DevExpress.XtraGrid.GridControl
    Friend WithEvents TileView2 As DevExpress.XtraGrid.Views.Tile.TileView
    Friend WithEvents EnqNo As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents CustomerName As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents Purpose As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents Type As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents Progress As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents Clock As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents FollowUp As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents XtraTabPageEnquiries As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPageReminders As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents rtpReminders As DorleVo.DmsReport
    Friend WithEvents btnDayView As DevExpress.XtraBars.BarButtonItem
End Class
