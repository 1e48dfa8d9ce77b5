Partial Class frmWorkshopReception
    Inherits TalvoTia.frmDmsBase

    Friend WithEvents rptReception As DorleVo.DmsReport
    Friend WithEvents tabReception As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tabTCard As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tabSalesJobs As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents rptSalesWork As DorleVo.DmsReport
    Friend WithEvents panelMot As Panel
    Friend WithEvents RibbonControl1 As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents jobPage As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnAppointment As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnSearchJob As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnViewDiary As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnSubContract As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnViewCustomer As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPreCheck As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPartsOrderReport As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnViewMotDiary As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnChangeBranch As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnLogout As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup3 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnClose As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup4 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnMyJobsOnly As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnTodaysJobsOnly As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnFilterAwaitingParts As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnSelectReceptionist As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnRefresh As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents tabFollowUps As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tabControl1 As DorleVo.NavTabControl
    Friend WithEvents tabEstimates As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents Appointment As DevExpress.XtraBars.BarButtonGroup
    Friend WithEvents btnAppointmentSales As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnExportSalesJobs As DorleVo.DmsButton
    Friend WithEvents tabBookingsforApproval As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents rptBookingsforApproval As DorleVo.DmsReport
    Public WithEvents SchedulerStorage1 As DevExpress.XtraScheduler.SchedulerStorage
    Friend WithEvents VScrollBar1 As DevExpress.XtraEditors.VScrollBar
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
End Class
