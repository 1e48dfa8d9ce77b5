Partial Class FrmPartsSales
    Inherits TalvoTia.frmDmsBase

    Friend WithEvents TabKits As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents BtnInfo As DorleVo.DmsButton
    Friend WithEvents RibbonControl1 As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BtnCompleteCustomer2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BtnWorkshop2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BtnCompleteTransfer2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BtnCompleteReceipt2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BtnSpecialOrder As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BtnOrders As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPage2 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup3 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BtnVanDelivery As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BtnCreditExchange As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup4 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup5 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BtnCancelSale As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem3 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BtnLogout As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BtnPrePickReport As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup6 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BtnBottomLinePrice2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BtnPxAwning As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup7 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BtnSelectCustomer2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BtnSelectJob2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup8 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BtnQty2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BtnPrice As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BtnSearch2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup9 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BtnVrmLookup2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup10 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BtnPrintBarCode As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BtnCheckGroupStock As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup11 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
End Class
