Partial Class FrmViewVehicleStatus
    Inherits TalvoTia.frmDmsBase

    Friend WithEvents ribbonUtilities As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup4 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents rmnuTransferBranch As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarSubItem7 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents rmnuSplit As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rmnuMerge As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rmnuDeleteStockRecord As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rmnuPostConsignment As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rmnuPostInvoice As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rmnuPostBonus As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rmnuPostReceipt As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rmnuWriteDown As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnEnquiries As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rmnuViewSalesOrder As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rmnuStatementofAccount As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rmnuCostsAnalysis As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuViewProfitAnalysis As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rmnuSalesSheet As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rmnuViewAppraisal As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rmnuViewAudit As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rMnuAccept As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rMnuAllocateReg As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rMnuDeliver As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rmnuCloseDeal As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rmnuDealerTransfer As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rmenuSalesOrder As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rmnuCancelOrder As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rMnuInvoice As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rmnuSupplementary As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rmnuCreditInvoice As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rmnuProcessTradeSale As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rmnnuConfigureSplit As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rmnuClose As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonControl1 As DevExpress.XtraBars.Ribbon.RibbonControl
End Class
