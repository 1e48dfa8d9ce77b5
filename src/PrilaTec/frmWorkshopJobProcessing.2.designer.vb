Imports DorleVo
Imports DorleVo.Extensions
Imports DevExpress.XtraBars
Imports DevExpress.XtraBars.Ribbon
Partial Class frmWorkshopJobProcessing
    Inherits TalvoTia.frmDmsBase

    Friend WithEvents btnBookSalesJob As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnPrintJobCard As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnCustomer As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPage2 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup3 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnPrintServiceHistory As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnViewInvoices As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnViewVehicle As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup5 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnCancelAppointment As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnRescheduleasNew As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents DmsJobList3 As DmsJobList
    Friend WithEvents DmsContactMethod3 As DmsContactMethod
    Friend WithEvents DmsServiceHistory1 As DmsServiceHistory
    Friend WithEvents DmsColRetAddress4 As DmsColRetAddress
    Friend WithEvents DmsColRetAddress6 As DmsColRetAddress
    Friend WithEvents btnAllocateJobs As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents DmsContactMethod4 As DmsContactMethod
    Friend WithEvents btnDocArchive As BarButtonItem
    Friend WithEvents RibbonPageGroup6 As RibbonPageGroup
    Friend WithEvents btnViewOtherJob As BarButtonItem
    Friend WithEvents btnViewJobCard As BarButtonItem
    Friend WithEvents txtStatusWipBodyshop As DmsLookup
    Friend WithEvents btnPostReceipt As BarButtonItem
    Friend WithEvents txtStatusEstimates As DmsLookup
    Friend WithEvents btnCustomerSatisfactionNote As BarButtonItem
    Friend WithEvents btnVrm As DmsButton
End Class
