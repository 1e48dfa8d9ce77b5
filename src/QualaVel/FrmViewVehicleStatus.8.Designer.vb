Partial Class FrmViewVehicleStatus
    Inherits TalvoTia.frmDmsBase

    Friend WithEvents BtnPrintSalesForm As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BtnAutoTraderStockManagement2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ribbonPageAdvertising As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup8 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BtnAutoTraderStockManagement As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnMoveStatus As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents brnManageImages As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnEmailImages As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents GalleryDropDown1 As DevExpress.XtraBars.Ribbon.GalleryDropDown
    Friend WithEvents btnAuction As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnNiVat As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents publishBtn As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents savebtn As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem3 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPreparation As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup9 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnAssignCosts2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnCreateWorkshopJob As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnCreatePurchaseOrder2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup10 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnFilingSheet As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ribbonDetails As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup11 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnUpdateVehicleDescription2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnDept2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnRemoveReg2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup12 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnUpdateSpec2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnChangeColour2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnCloseDetails As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup14 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPageGroup13 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem4 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ribbonSalesStatus As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup15 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPageGroup16 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPageGroup17 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPageGroup18 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnViewCustomer2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnSalesCategory2 As DevExpress.XtraBars.BarButtonItem
End Class
