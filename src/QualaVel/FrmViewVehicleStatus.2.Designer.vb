Partial Class FrmViewVehicleStatus
    Inherits TalvoTia.frmDmsBase

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmViewVehicleStatus))
        Me.btnCloseDebtors.Id = 66
        Me.btnCloseDebtors.ImageOptions.LargeImage = CType(resources.GetObject("btnCloseDebtors.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnCloseDebtors.Name = "btnCloseDebtors"
        '
        'btnTransferToSl2
        '
        Me.btnTransferToSl2.Caption = "Transfer > SL"
        Me.btnTransferToSl2.Hint = "Transfer to Sales Ledger"
        Me.btnTransferToSl2.Id = 67
        Me.btnTransferToSl2.ImageOptions.SvgImage = CType(resources.GetObject("btnTransferToSl2.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnTransferToSl2.Name = "btnTransferToSl2"
        '
        'btnCreateVehiclePurchaseOrder
        '
        Me.btnCreateVehiclePurchaseOrder.Caption = "Create Vehicle Purchase Order"
        Me.btnCreateVehiclePurchaseOrder.Id = 68
        Me.btnCreateVehiclePurchaseOrder.ImageOptions.SvgImage = CType(resources.GetObject("btnCreateVehiclePurchaseOrder.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnCreateVehiclePurchaseOrder.Name = "btnCreateVehiclePurchaseOrder"
        '
        'btnBookDelivery2
        '
        Me.btnBookDelivery2.Caption = "Arrange Collection"
        Me.btnBookDelivery2.Hint = "Arrange Collection of Vehicle by third party"
        Me.btnBookDelivery2.Id = 70
        Me.btnBookDelivery2.ImageOptions.Image = CType(resources.GetObject("btnBookDelivery2.ImageOptions.Image"), System.Drawing.Image)
        Me.btnBookDelivery2.Name = "btnBookDelivery2"
        Me.btnBookDelivery2.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'btnScheduleDelivery2
        '
        Me.btnScheduleDelivery2.Caption = "Schedule Delivery"
        Me.btnScheduleDelivery2.Id = 71
        Me.btnScheduleDelivery2.ImageOptions.Image = CType(resources.GetObject("btnScheduleDelivery2.ImageOptions.Image"), System.Drawing.Image)
        Me.btnScheduleDelivery2.Name = "btnScheduleDelivery2"
        Me.btnScheduleDelivery2.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'btnPxViewAppraisal2
        '
        Me.btnPxViewAppraisal2.Caption = "View Appraisal"
        Me.btnPxViewAppraisal2.Id = 73
        Me.btnPxViewAppraisal2.ImageOptions.SvgImage = CType(resources.GetObject("btnPxViewAppraisal2.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnPxViewAppraisal2.Name = "btnPxViewAppraisal2"
        '
        'btnAcceptPx2
        '
        Me.btnAcceptPx2.Caption = "Accept Px"
        Me.btnAcceptPx2.Hint = "Accepts the Part Exchange into stock before the delivery of the outgoing vehicle"
        Me.btnAcceptPx2.Id = 74
        Me.btnAcceptPx2.ImageOptions.SvgImage = CType(resources.GetObject("btnAcceptPx2.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnAcceptPx2.Name = "btnAcceptPx2"
        '
        'btnReprintPurchaseOrder2
        '
        Me.btnReprintPurchaseOrder2.Caption = "Print Self Billing Invoice"
        Me.btnReprintPurchaseOrder2.Id = 75
        Me.btnReprintPurchaseOrder2.ImageOptions.SvgImage = CType(resources.GetObject("btnReprintPurchaseOrder2.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnReprintPurchaseOrder2.Name = "btnReprintPurchaseOrder2"
        '
        'btnPostSettlement2
        '
        Me.btnPostSettlement2.Caption = "Post Settlement Payment"
        Me.btnPostSettlement2.Id = 76
        Me.btnPostSettlement2.ImageOptions.SvgImage = CType(resources.GetObject("btnPostSettlement2.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnPostSettlement2.Name = "btnPostSettlement2"
        '
        'btnAdopt2
        '
        Me.btnAdopt2.Caption = "Adopt Vehicle"
        Me.btnAdopt2.Id = 77
        Me.btnAdopt2.ImageOptions.SvgImage = CType(resources.GetObject("btnAdopt2.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnAdopt2.Name = "btnAdopt2"
        '
        'btnServiceHistory
        '
        Me.btnServiceHistory.Caption = "Service History"
        Me.btnServiceHistory.Id = 78
        Me.btnServiceHistory.ImageOptions.SvgImage = CType(resources.GetObject("btnServiceHistory.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnServiceHistory.Name = "btnServiceHistory"
        '
        'btnViewDocuments
        '
        Me.btnViewDocuments.Caption = "View/Add Documents"
        Me.btnViewDocuments.Id = 79
        Me.btnViewDocuments.ImageOptions.SvgImage = CType(resources.GetObject("btnViewDocuments.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnViewDocuments.Name = "btnViewDocuments"
        '
        'btnReserve2
        '
        Me.btnReserve2.Caption = "Reserve/Release Vehicle"
        Me.btnReserve2.Id = 80
        Me.btnReserve2.ImageOptions.SvgImage = CType(resources.GetObject("btnReserve2.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnReserve2.Name = "btnReserve2"
        '
        'btnViewExtended
        '
        Me.btnViewExtended.Caption = "Extended Information"
        Me.btnViewExtended.Id = 81
        Me.btnViewExtended.ImageOptions.SvgImage = CType(resources.GetObject("btnViewExtended.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnViewExtended.Name = "btnViewExtended"
        '
        'btnKeyNos
        '
        Me.btnKeyNos.Caption = "Key Nos"
        Me.btnKeyNos.Id = 82
        Me.btnKeyNos.ImageOptions.SvgImage = CType(resources.GetObject("btnKeyNos.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnKeyNos.Name = "btnKeyNos"
        '
        'btnClosePurchase
        '
        Me.btnClosePurchase.Caption = "Close"
        Me.btnClosePurchase.Id = 83
        Me.btnClosePurchase.ImageOptions.SvgImage = CType(resources.GetObject("btnClosePurchase.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnClosePurchase.Name = "btnClosePurchase"
        '
        'btnClosePreparation
        '
        Me.btnClosePreparation.Caption = "Close"
        Me.btnClosePreparation.Id = 84
        Me.btnClosePreparation.ImageOptions.SvgImage = CType(resources.GetObject("btnClosePreparation.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnClosePreparation.Name = "btnClosePreparation"
        '
        'btnCloseUtilities
        '
        Me.btnCloseUtilities.Caption = "Close"
        Me.btnCloseUtilities.Id = 85
        Me.btnCloseUtilities.ImageOptions.SvgImage = CType(resources.GetObject("btnCloseUtilities.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnCloseUtilities.Name = "btnCloseUtilities"
        '
        'btnUserDefined
        '
        Me.btnUserDefined.Caption = "User Defined Fields"
        Me.btnUserDefined.Id = 86
        Me.btnUserDefined.ImageOptions.SvgImage = CType(resources.GetObject("btnUserDefined.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnUserDefined.Name = "btnUserDefined"
        '
        'btnProvenenanceCheck
        '
        Me.btnProvenenanceCheck.Caption = "Provenance Check"
        Me.btnProvenenanceCheck.Id = 87
        Me.btnProvenenanceCheck.ImageOptions.SvgImage = CType(resources.GetObject("btnProvenenanceCheck.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnProvenenanceCheck.Name = "btnProvenenanceCheck"
        '
        'btnValuation
        '
        Me.btnValuation.Caption = "Vehicle Valuations"
        Me.btnValuation.Id = 88
        Me.btnValuation.ImageOptions.LargeImage = CType(resources.GetObject("btnValuation.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnValuation.Name = "btnValuation"
        '
        'btnViewPx
        '
        Me.btnViewPx.Caption = "View PX Vehicle"
        Me.btnViewPx.Id = 89
        Me.btnViewPx.ImageOptions.SvgImage = CType(resources.GetObject("btnViewPx.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnViewPx.Name = "btnViewPx"
        '
        'ribbonDetails
        '
        Me.ribbonDetails.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup11, Me.RibbonPageGroup12, Me.RibbonPageGroup14, Me.RibbonPageGroup1})
        Me.ribbonDetails.ImageOptions.SvgImage = CType(resources.GetObject("ribbonDetails.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.ribbonDetails.Name = "ribbonDetails"
        Me.ribbonDetails.Text = "Details"
        '
        'RibbonPageGroup11
        '
        Me.RibbonPageGroup11.ItemLinks.Add(Me.btnUpdateVehicleDescription2)
        Me.RibbonPageGroup11.ItemLinks.Add(Me.btnDept2)
        Me.RibbonPageGroup11.ItemLinks.Add(Me.btnKeyNos)
        Me.RibbonPageGroup11.Name = "RibbonPageGroup11"
        Me.RibbonPageGroup11.Text = "Stock Details"
        '
        'RibbonPageGroup12
        '
        Me.RibbonPageGroup12.ItemLinks.Add(Me.btnRemoveReg2)
        Me.RibbonPageGroup12.ItemLinks.Add(Me.btnUpdateSpec2)
        Me.RibbonPageGroup12.ItemLinks.Add(Me.btnChangeColour2)
        Me.RibbonPageGroup12.ItemLinks.Add(Me.btnServiceHistory)
        Me.RibbonPageGroup12.ItemLinks.Add(Me.btnProvenenanceCheck)
        Me.RibbonPageGroup12.ItemLinks.Add(Me.btnValuation)
        Me.RibbonPageGroup12.ItemLinks.Add(Me.btnViewExtended)
        Me.RibbonPageGroup12.ItemLinks.Add(Me.btnViewDocuments)
        Me.RibbonPageGroup12.ItemLinks.Add(Me.btnUserDefined)
        Me.RibbonPageGroup12.Name = "RibbonPageGroup12"
        Me.RibbonPageGroup12.Text = "Vehicle Details"
        '
        'RibbonPageGroup14
        '
        Me.RibbonPageGroup14.ItemLinks.Add(Me.btnCloseDetails)
        Me.RibbonPageGroup14.Name = "RibbonPageGroup14"
        Me.RibbonPageGroup14.Text = "Close"
        '
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        Me.RibbonPageGroup1.Visible = False
        '
        'ribbonSalesStatus
        '
        Me.ribbonSalesStatus.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup15, Me.RibbonPageGroup16, Me.RibbonPageGroup17, Me.RibbonPageGroup18})
        Me.ribbonSalesStatus.ImageOptions.SvgImage = CType(resources.GetObject("ribbonSalesStatus.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.ribbonSalesStatus.Name = "ribbonSalesStatus"
        Me.ribbonSalesStatus.Text = "Sales"
        '
        'RibbonPageGroup15
        '
        Me.RibbonPageGroup15.ItemLinks.Add(Me.rMnuAccept)
        Me.RibbonPageGroup15.ItemLinks.Add(Me.btnReserve2)
        Me.RibbonPageGroup15.ItemLinks.Add(Me.rmenuSalesOrder)
        Me.RibbonPageGroup15.ItemLinks.Add(Me.rMnuInvoice)
        Me.RibbonPageGroup15.ItemLinks.Add(Me.rmnuCreditInvoice)
        Me.RibbonPageGroup15.ItemLinks.Add(Me.rmnuSupplementary)
        Me.RibbonPageGroup15.ItemLinks.Add(Me.btnScheduleDelivery2)
        Me.RibbonPageGroup15.ItemLinks.Add(Me.rMnuDeliver)
        Me.RibbonPageGroup15.ItemLinks.Add(Me.rmnuCloseDeal)
        Me.RibbonPageGroup15.Name = "RibbonPageGroup15"
        Me.RibbonPageGroup15.Text = "Processing"
        '
        'RibbonPageGroup16
        '
        Me.RibbonPageGroup16.ItemLinks.Add(Me.btnViewCustomer2)
        Me.RibbonPageGroup16.ItemLinks.Add(Me.btnEnquiries)
        Me.RibbonPageGroup16.ItemLinks.Add(Me.BtnPrintSalesForm)
        Me.RibbonPageGroup16.ItemLinks.Add(Me.rmnuViewSalesOrder)
        Me.RibbonPageGroup16.ItemLinks.Add(Me.btnViewInvoice2)
        Me.RibbonPageGroup16.ItemLinks.Add(Me.rmnuStatementofAccount)
        Me.RibbonPageGroup16.ItemLinks.Add(Me.mnuViewProfitAnalysis)
        Me.RibbonPageGroup16.Name = "RibbonPageGroup16"
        Me.RibbonPageGroup16.Text = "View"
        '
        'RibbonPageGroup17
        '
        Me.RibbonPageGroup17.ItemLinks.Add(Me.rmnuProcessTradeSale)
        Me.RibbonPageGroup17.ItemLinks.Add(Me.rmnuCancelOrder)
        Me.RibbonPageGroup17.ItemLinks.Add(Me.btnAuction)
        Me.RibbonPageGroup17.ItemLinks.Add(Me.btnSalesCategory2)
        Me.RibbonPageGroup17.Name = "RibbonPageGroup17"
        Me.RibbonPageGroup17.Text = "Utilities"
        '
        'RibbonPageGroup18
        '
        Me.RibbonPageGroup18.ItemLinks.Add(Me.rmnuClose)
        Me.RibbonPageGroup18.Name = "RibbonPageGroup18"
        Me.RibbonPageGroup18.Text = "Close"
        '
        'ribbonDebtors
        '
        Me.ribbonDebtors.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup19, Me.RibbonPageGroup20})
        Me.ribbonDebtors.ImageOptions.SvgImage = CType(resources.GetObject("ribbonDebtors.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.ribbonDebtors.Name = "ribbonDebtors"
        Me.ribbonDebtors.Text = "Debtors"
        '
        'RibbonPageGroup19
        '
        Me.RibbonPageGroup19.ItemLinks.Add(Me.rmnuPostReceipt)
        Me.RibbonPageGroup19.ItemLinks.Add(Me.btnShowReceipts2)
        Me.RibbonPageGroup19.ItemLinks.Add(Me.btnTransferToSl2)
        Me.RibbonPageGroup19.Name = "RibbonPageGroup19"
        Me.RibbonPageGroup19.Text = "Debtors"
        '
        'RibbonPageGroup20
        '
        Me.RibbonPageGroup20.ItemLinks.Add(Me.btnCloseDebtors)
        Me.RibbonPageGroup20.Name = "RibbonPageGroup20"
        Me.RibbonPageGroup20.Text = "Close"
        '
        'ribbonPurchase
        '
        Me.ribbonPurchase.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup21, Me.RibbonPageGroup22, Me.RibbonPageGroup23, Me.RibbonPageGroup3})
        Me.ribbonPurchase.ImageOptions.Image = CType(resources.GetObject("ribbonPurchase.ImageOptions.Image"), System.Drawing.Image)
        Me.ribbonPurchase.Name = "ribbonPurchase"
        Me.ribbonPurchase.Text = "Purchase"
        '
        'RibbonPageGroup21
        '
        Me.RibbonPageGroup21.ItemLinks.Add(Me.rmnuPostConsignment)
        Me.RibbonPageGroup21.ItemLinks.Add(Me.rmnuPostInvoice)
        Me.RibbonPageGroup21.ItemLinks.Add(Me.rmnuPostBonus)
        Me.RibbonPageGroup21.ItemLinks.Add(Me.rmnuWriteDown)
        Me.RibbonPageGroup21.ItemLinks.Add(Me.btnNiVat)
        Me.RibbonPageGroup21.ItemLinks.Add(Me.btnAdopt2)
        Me.RibbonPageGroup21.Name = "RibbonPageGroup21"
        Me.RibbonPageGroup21.Text = "Post"
        '
        'RibbonPageGroup22
        '
        Me.RibbonPageGroup22.ItemLinks.Add(Me.rmnuCostsAnalysis)
        Me.RibbonPageGroup22.Name = "RibbonPageGroup22"
        Me.RibbonPageGroup22.Text = "View"
        '
        'RibbonPageGroup23
        '
        Me.RibbonPageGroup23.ItemLinks.Add(Me.btnCreateVehiclePurchaseOrder)
        Me.RibbonPageGroup23.ItemLinks.Add(Me.btnBookDelivery2)
        Me.RibbonPageGroup23.Name = "RibbonPageGroup23"
        Me.RibbonPageGroup23.Text = "Utilities"
        '
        'RibbonPageGroup3
        '
        Me.RibbonPageGroup3.ItemLinks.Add(Me.btnClosePurchase)
        Me.RibbonPageGroup3.Name = "RibbonPageGroup3"
        Me.RibbonPageGroup3.Text = "Close"
        '
        'RibbonPreparation
        '
        Me.RibbonPreparation.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup9, Me.RibbonPageGroup10, Me.RibbonPageGroup5})
        Me.RibbonPreparation.ImageOptions.Image = My.Resources.Resources.icons8_car_service_32
        Me.RibbonPreparation.Name = "RibbonPreparation"
        Me.RibbonPreparation.Text = "Preparation"
        '
        'RibbonPageGroup9
        '
        Me.RibbonPageGroup9.ItemLinks.Add(Me.btnAssignCosts2)
        Me.RibbonPageGroup9.ItemLinks.Add(Me.btnCreateWorkshopJob)
        Me.RibbonPageGroup9.ItemLinks.Add(Me.btnCreatePurchaseOrder2)
        Me.RibbonPageGroup9.Name = "RibbonPageGroup9"
        Me.RibbonPageGroup9.Text = "Preparation"
        '
        'RibbonPageGroup10
        '
        Me.RibbonPageGroup10.ItemLinks.Add(Me.rmnuViewAppraisal)
        Me.RibbonPageGroup10.Name = "RibbonPageGroup10"
        Me.RibbonPageGroup10.Text = "Appraisal"
        '
        'RibbonPageGroup5
        '
        Me.RibbonPageGroup5.ItemLinks.Add(Me.btnClosePreparation)
        Me.RibbonPageGroup5.Name = "RibbonPageGroup5"
        Me.RibbonPageGroup5.Text = "Close"
        '
        'ribbonPx
        '
        Me.ribbonPx.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup25})
        Me.ribbonPx.ImageOptions.Image = CType(resources.GetObject("ribbonPx.ImageOptions.Image"), System.Drawing.Image)
        Me.ribbonPx.Name = "ribbonPx"
        Me.ribbonPx.Text = "Part Exchange"
        '
        'RibbonPageGroup25
        '
        Me.RibbonPageGroup25.ItemLinks.Add(Me.btnPxViewAppraisal2)
        Me.RibbonPageGroup25.ItemLinks.Add(Me.btnAcceptPx2)
        Me.RibbonPageGroup25.ItemLinks.Add(Me.btnReprintPurchaseOrder2)
        Me.RibbonPageGroup25.ItemLinks.Add(Me.btnPostSettlement2)
        Me.RibbonPageGroup25.ItemLinks.Add(Me.btnViewPx)
        Me.RibbonPageGroup25.Name = "RibbonPageGroup25"
        Me.RibbonPageGroup25.Text = "Processing"
        '
        'ribbonPageAdvertising
        '
        Me.ribbonPageAdvertising.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup8, Me.RibbonPageGroup2})
        Me.ribbonPageAdvertising.ImageOptions.SvgImage = CType(resources.GetObject("ribbonPageAdvertising.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.ribbonPageAdvertising.Name = "ribbonPageAdvertising"
        Me.ribbonPageAdvertising.Text = "Advertising"
        '
        'RibbonPageGroup8
        '
        Me.RibbonPageGroup8.ItemLinks.Add(Me.BtnAutoTraderStockManagement2)
        Me.RibbonPageGroup8.ItemLinks.Add(Me.BarButtonItem3)
        Me.RibbonPageGroup8.ItemLinks.Add(Me.rmnuSalesSheet)
        Me.RibbonPageGroup8.Name = "RibbonPageGroup8"
        Me.RibbonPageGroup8.Text = "Advertising"
        '
        'RibbonPageGroup2
        '
        Me.RibbonPageGroup2.ItemLinks.Add(Me.btnMoveStatus)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.brnManageImages)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.btnEmailImages)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.publishBtn)
        Me.RibbonPageGroup2.Name = "RibbonPageGroup2"
        Me.RibbonPageGroup2.Text = "Images"
        '
        'ribbonUtilities
        '
        Me.ribbonUtilities.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup4, Me.RibbonPageGroup6})
        Me.ribbonUtilities.ImageOptions.Image = CType(resources.GetObject("ribbonUtilities.ImageOptions.Image"), System.Drawing.Image)
        Me.ribbonUtilities.Name = "ribbonUtilities"
        Me.ribbonUtilities.Text = "Utilities"
        '
        'RibbonPageGroup4
        '
        Me.RibbonPageGroup4.ItemLinks.Add(Me.rmnuTransferBranch)
        Me.RibbonPageGroup4.ItemLinks.Add(Me.rmnuDealerTransfer)
        Me.RibbonPageGroup4.ItemLinks.Add(Me.BarSubItem7)
        Me.RibbonPageGroup4.ItemLinks.Add(Me.rmnuDeleteStockRecord)
        Me.RibbonPageGroup4.ItemLinks.Add(Me.rmnnuConfigureSplit)
        Me.RibbonPageGroup4.ItemLinks.Add(Me.btnFilingSheet)
        Me.RibbonPageGroup4.ItemLinks.Add(Me.rmnuViewAudit)
        Me.RibbonPageGroup4.ItemLinks.Add(Me.BarButtonItem2)
        Me.RibbonPageGroup4.Name = "RibbonPageGroup4"
        Me.RibbonPageGroup4.Text = "Utilities"
        '
        'RibbonPageGroup6
        '
        Me.RibbonPageGroup6.ItemLinks.Add(Me.btnCloseUtilities)
        Me.RibbonPageGroup6.Name = "RibbonPageGroup6"
        Me.RibbonPageGroup6.Text = "Close"
        '
        'GalleryDropDown1
        '
        Me.GalleryDropDown1.Name = "GalleryDropDown1"
        Me.GalleryDropDown1.Ribbon = Me.RibbonControl1
        '
        'BtnAutoTraderStockManagement
        '
        Me.BtnAutoTraderStockManagement.Caption = "AutoTrader Advert"
        Me.BtnAutoTraderStockManagement.Enabled = False
        Me.BtnAutoTraderStockManagement.Id = 40
        Me.BtnAutoTraderStockManagement.ImageOptions.Image = CType(resources.GetObject("BtnAutoTraderStockManagement.ImageOptions.Image"), System.Drawing.Image)
        Me.BtnAutoTraderStockManagement.ImageOptions.LargeImage = CType(resources.GetObject("BtnAutoTraderStockManagement.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BtnAutoTraderStockManagement.Name = "BtnAutoTraderStockManagement"
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.Caption = "Configure Split"
        Me.BarButtonItem1.Id = 16
        Me.BarButtonItem1.ImageOptions.Image = CType(resources.GetObject("BarButtonItem1.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem1.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem1.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem1.Name = "BarButtonItem1"
        '
        'RibbonPageGroup13
        '
        Me.RibbonPageGroup13.ItemLinks.Add(Me.rmnuClose)
        Me.RibbonPageGroup13.Name = "RibbonPageGroup13"
        Me.RibbonPageGroup13.Text = "Save & Close"
        '
        'BarButtonItem4
        '
        Me.BarButtonItem4.Caption = "Exit"
        Me.BarButtonItem4.Id = 36
        Me.BarButtonItem4.ImageOptions.Image = CType(resources.GetObject("BarButtonItem4.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem4.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem4.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem4.Name = "BarButtonItem4"
        '
        'TabControlMain
        '
        Me.TabControlMain.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.TabControlMain.AppearancePage.Header.Font = New System.Drawing.Font("Segoe UI", 15.0!)
        Me.TabControlMain.AppearancePage.Header.Options.UseFont = True
        Me.TabControlMain.AppearancePage.HeaderActive.Font = New System.Drawing.Font("Segoe UI", 15.0!)
        Me.TabControlMain.AppearancePage.HeaderActive.Options.UseFont = True
        Me.TabControlMain.Location = New System.Drawing.Point(7, 168)
        Me.TabControlMain.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.TabControlMain.LookAndFeel.UseDefaultLookAndFeel = False
        Me.TabControlMain.Name = "TabControlMain"
        Me.TabControlMain.SelectedTabPage = Me.TabPurchaseStatus
        Me.TabControlMain.ShowTabHeader = DevExpress.Utils.DefaultBoolean.[False]
        Me.TabControlMain.Size = New System.Drawing.Size(1136, 606)
        Me.TabControlMain.TabIndex = 43
        Me.TabControlMain.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.TabDetails, Me.TabSalesStatus, Me.TabDebtors, Me.TabPurchaseStatus, Me.TabPdiPrep, Me.TabPxDetails, Me.TabProvenance, Me.tabManufacturerWarranty, Me.TabExtraInfo, Me.TabDetails2, Me.TabUserDefined, Me.XtraTabPage5, Me.tabAdvertising})
        '
        'TabPurchaseStatus
        '
        Me.TabPurchaseStatus.Appearance.PageClient.BackColor = System.Drawing.Color.White
        Me.TabPurchaseStatus.Appearance.PageClient.Options.UseBackColor = True
        Me.TabPurchaseStatus.Controls.Add(Me.btnChangeSupplier)
        Me.TabPurchaseStatus.Controls.Add(Me.btnPXViewDetails)
        Me.TabPurchaseStatus.Controls.Add(Me.Label102)
        Me.TabPurchaseStatus.Controls.Add(Me.Label99)
        Me.TabPurchaseStatus.Controls.Add(Me.GroupBox9)
        Me.TabPurchaseStatus.Controls.Add(Me.GroupBox7)
        Me.TabPurchaseStatus.Controls.Add(Me.Label87)
        Me.TabPurchaseStatus.Controls.Add(Me.GroupBox4)
        Me.TabPurchaseStatus.Controls.Add(Me.GroupBox2)
        Me.TabPurchaseStatus.Controls.Add(Me.Label59)
        Me.TabPurchaseStatus.Controls.Add(Me.lblMarginType)
        Me.TabPurchaseStatus.Controls.Add(Me.lblMarginPurchase)
        Me.TabPurchaseStatus.Controls.Add(Me.Label6)
        Me.TabPurchaseStatus.Controls.Add(Me.Label5)
        Me.TabPurchaseStatus.Controls.Add(Me.Label4)
        Me.TabPurchaseStatus.Controls.Add(Me.Label41)
        Me.TabPurchaseStatus.Controls.Add(Me.Label21)
        Me.TabPurchaseStatus.Controls.Add(Me.Label40)
        Me.TabPurchaseStatus.Controls.Add(Me.Label16)
        Me.TabPurchaseStatus.Controls.Add(Me.DmsTextBox3)
        Me.TabPurchaseStatus.Controls.Add(Me.DmsTextBox65)
        Me.TabPurchaseStatus.Controls.Add(Me.txtVehicleType)
        Me.TabPurchaseStatus.Controls.Add(Me.DmsTextBox35)
        Me.TabPurchaseStatus.Controls.Add(Me.txtMargin)
        Me.TabPurchaseStatus.Controls.Add(Me.txtMarginPurchase)
        Me.TabPurchaseStatus.Controls.Add(Me.DmsLookup1)
        Me.TabPurchaseStatus.Controls.Add(Me.DmsTextBox24)
        Me.TabPurchaseStatus.Controls.Add(Me.DmsTextBox23)
        Me.TabPurchaseStatus.Controls.Add(Me.DmsTextBox22)
        Me.TabPurchaseStatus.Controls.Add(Me.DmsTextBox21)
        Me.TabPurchaseStatus.Controls.Add(Me.txtSupplier)
        Me.TabPurchaseStatus.Controls.Add(Me.DmsTextBox20)
        Me.TabPurchaseStatus.Name = "TabPurchaseStatus"
        Me.TabPurchaseStatus.Size = New System.Drawing.Size(1132, 602)
        Me.TabPurchaseStatus.Text = "Purchase Status"
        '
        'btnChangeSupplier
        '
        Me.btnChangeSupplier.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnChangeSupplier.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnChangeSupplier.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnChangeSupplier.Appearance.Options.UseBackColor = True
        Me.btnChangeSupplier.Appearance.Options.UseFont = True
        Me.btnChangeSupplier.Appearance.Options.UseForeColor = True
        Me.btnChangeSupplier.DefaultButton = False
        Me.btnChangeSupplier.DmsDataControl = Nothing
        Me.btnChangeSupplier.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnChangeSupplier.Location = New System.Drawing.Point(322, 11)
        Me.btnChangeSupplier.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnChangeSupplier.Name = "btnChangeSupplier"
        Me.btnChangeSupplier.Size = New System.Drawing.Size(104, 23)
        Me.btnChangeSupplier.TabIndex = 72
        Me.btnChangeSupplier.Text = "Change Supplier"
        Me.btnChangeSupplier.UseVisualStyleBackColor = False
        '
        'btnPXViewDetails
        '
        Me.btnPXViewDetails.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnPXViewDetails.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPXViewDetails.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnPXViewDetails.Appearance.Options.UseBackColor = True
        Me.btnPXViewDetails.Appearance.Options.UseFont = True
        Me.btnPXViewDetails.Appearance.Options.UseForeColor = True
        Me.btnPXViewDetails.DefaultButton = False
        Me.btnPXViewDetails.DmsDataControl = Nothing
        Me.btnPXViewDetails.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPXViewDetails.Location = New System.Drawing.Point(322, 62)
        Me.btnPXViewDetails.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnPXViewDetails.Name = "btnPXViewDetails"
        Me.btnPXViewDetails.Size = New System.Drawing.Size(104, 23)
        Me.btnPXViewDetails.TabIndex = 42
        Me.btnPXViewDetails.Text = "View Details"
        Me.btnPXViewDetails.UseVisualStyleBackColor = False
        Me.btnPXViewDetails.Visible = False
        '
        'Label102
        '
        Me.Label102.Appearance.Options.UseTextOptions = True
        Me.Label102.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.Label102.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label102.ImageAlign = Nothing
        Me.Label102.Location = New System.Drawing.Point(71, 159)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(52, 13)
        Me.Label102.TabIndex = 71
        Me.Label102.Text = "Build Week"
        Me.Label102.TextAlign = Nothing
        '
        'Label99
        '
        Me.Label99.Appearance.Options.UseTextOptions = True
        Me.Label99.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.Label99.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label99.ImageAlign = Nothing
        Me.Label99.Location = New System.Drawing.Point(58, 386)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(65, 13)
        Me.Label99.TabIndex = 70
        Me.Label99.Text = "Purchased by"
        Me.Label99.TextAlign = Nothing
        '
        'GroupBox9
        '
        Me.GroupBox9.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.GroupBox9.Appearance.Options.UseBackColor = True
        Me.GroupBox9.Controls.Add(Me.DmsCheckBox5)
        Me.GroupBox9.Controls.Add(Me.DmsTextBox64)
        Me.GroupBox9.Location = New System.Drawing.Point(477, 405)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox9.Size = New System.Drawing.Size(482, 130)
        Me.GroupBox9.TabIndex = 69
        Me.GroupBox9.Text = "Purchase Order "
        '
        'DmsCheckBox5
        '
        Me.DmsCheckBox5.Amc = 145
        Me.DmsCheckBox5.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.DmsCheckBox5.DmsDataControl = Nothing
        Me.DmsCheckBox5.enabled = True
        Me.DmsCheckBox5.FlatStyle = "Flat"
        Me.DmsCheckBox5.Location = New System.Drawing.Point(350, 26)
        Me.DmsCheckBox5.Name = "DmsCheckBox5"
        Me.DmsCheckBox5.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox5.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox5.Properties.Caption = "Include RFL on Order?"
        Me.DmsCheckBox5.RecordName = "Vehicle"
        Me.DmsCheckBox5.Size = New System.Drawing.Size(132, 19)
        Me.DmsCheckBox5.Svmc = Nothing
        Me.DmsCheckBox5.TabIndex = 19
        Me.DmsCheckBox5.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DmsCheckBox5.TextImageRelation = Nothing
        Me.DmsCheckBox5.UseVisualStyleBackColor = False
        Me.DmsCheckBox5.Vmc = Nothing
        '
        'DmsTextBox64
        '
        Me.DmsTextBox64.AIPrompt = ""
        Me.DmsTextBox64.Amc = 143
        Me.DmsTextBox64.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox64.Appearance.Options.UseFont = True
        Me.DmsTextBox64.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox64.DmsDataControl = Nothing
        Me.DmsTextBox64.HintText = ""
        Me.DmsTextBox64.IsModified = False
        Me.DmsTextBox64.IsSage = False
        Me.DmsTextBox64.Location = New System.Drawing.Point(8, 27)
        Me.DmsTextBox64.MultiLine = True
        Me.DmsTextBox64.MultiLineSeperator = "ü"
        Me.DmsTextBox64.Name = "DmsTextBox64"
        Me.DmsTextBox64.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox64.Password = False
        Me.DmsTextBox64.ReadOnly = False
        Me.DmsTextBox64.RecordName = "Vehicle"
        Me.DmsTextBox64.SelectionStart = 0
        Me.DmsTextBox64.Size = New System.Drawing.Size(336, 86)
        Me.DmsTextBox64.Svmc = Nothing
        Me.DmsTextBox64.TabIndex = 0
        Me.DmsTextBox64.Type = DorleVo.DmsTextBox.DataType.CharacterString
        Me.DmsTextBox64.Vmc = Nothing
        Me.DmsTextBox64.WordWrap = False
        '
        'GroupBox7
        '
        Me.GroupBox7.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.GroupBox7.Appearance.Options.UseBackColor = True
        Me.GroupBox7.Controls.Add(Me.DmsLabel28)
        Me.GroupBox7.Controls.Add(Me.DmsTextBox93)
        Me.GroupBox7.Controls.Add(Me.Label95)
        Me.GroupBox7.Controls.Add(Me.tblStockPlanPaymentSchedule)
        Me.GroupBox7.Controls.Add(Me.DmsTextBox41)
        Me.GroupBox7.Controls.Add(Me.Label94)
        Me.GroupBox7.Controls.Add(Me.btnUpdateStockPlan)
        Me.GroupBox7.Controls.Add(Me.DmsTextBox61)
        Me.GroupBox7.Controls.Add(Me.Label91)
        Me.GroupBox7.Controls.Add(Me.DmsTextBox60)
        Me.GroupBox7.Controls.Add(Me.Label90)
        Me.GroupBox7.Controls.Add(Me.DmsTextBox59)
        Me.GroupBox7.Controls.Add(Me.Label89)
        Me.GroupBox7.Controls.Add(Me.Label88)
        Me.GroupBox7.Controls.Add(Me.DmsTextBox58)
        Me.GroupBox7.Location = New System.Drawing.Point(477, 184)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox7.Size = New System.Drawing.Size(467, 215)
        Me.GroupBox7.TabIndex = 68
        Me.GroupBox7.Text = "Stock Plan"
        '
        'DmsLabel28
        '
        Me.DmsLabel28.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel28.ImageAlign = Nothing
        Me.DmsLabel28.Location = New System.Drawing.Point(72, 58)
        Me.DmsLabel28.Name = "DmsLabel28"
        Me.DmsLabel28.Size = New System.Drawing.Size(50, 13)
        Me.DmsLabel28.TabIndex = 35
        Me.DmsLabel28.Text = "Reference"
        Me.DmsLabel28.TextAlign = Nothing
        '
        'DmsTextBox93
        '
        Me.DmsTextBox93.AIPrompt = ""
        Me.DmsTextBox93.Amc = 129
        Me.DmsTextBox93.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox93.Appearance.Options.UseFont = True
        Me.DmsTextBox93.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox93.DmsDataControl = Nothing
        Me.DmsTextBox93.Enabled = False
        Me.DmsTextBox93.HintText = ""
        Me.DmsTextBox93.IsModified = False
        Me.DmsTextBox93.IsSage = False
        Me.DmsTextBox93.Location = New System.Drawing.Point(131, 58)
        Me.DmsTextBox93.MultiLine = False
        Me.DmsTextBox93.MultiLineSeperator = "ü"
        Me.DmsTextBox93.Name = "DmsTextBox93"
        Me.DmsTextBox93.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox93.Password = False
        Me.DmsTextBox93.ReadOnly = False
        Me.DmsTextBox93.RecordName = "Vehicle"
        Me.DmsTextBox93.SelectionStart = 0
        Me.DmsTextBox93.Size = New System.Drawing.Size(150, 24)
        Me.DmsTextBox93.Svmc = Nothing
        Me.DmsTextBox93.TabIndex = 36
        Me.DmsTextBox93.Type = DorleVo.DmsTextBox.DataType.CharacterString
        Me.DmsTextBox93.Vmc = 2
        Me.DmsTextBox93.WordWrap = False
        '
        'Label95
        '
        Me.Label95.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label95.ImageAlign = Nothing
        Me.Label95.Location = New System.Drawing.Point(292, 58)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(88, 13)
        Me.Label95.TabIndex = 17
        Me.Label95.Text = "Payment Schedule"
        Me.Label95.TextAlign = Nothing
        '
        'tblStockPlanPaymentSchedule
        '
        Me.tblStockPlanPaymentSchedule.AllowManualSort = False
        Me.tblStockPlanPaymentSchedule.AllowMultiSelect = False
        Me.tblStockPlanPaymentSchedule.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblStockPlanPaymentSchedule.Appearance.Options.UseFont = True
        Me.tblStockPlanPaymentSchedule.Backcolor = System.Drawing.Color.Empty
        Me.tblStockPlanPaymentSchedule.CacheResults = False
        Me.tblStockPlanPaymentSchedule.Checked = False
        Me.tblStockPlanPaymentSchedule.Cols = 0
        Me.tblStockPlanPaymentSchedule.ColumnAutoSize = True
        Me.tblStockPlanPaymentSchedule.DmsDataControl = Nothing
        Me.tblStockPlanPaymentSchedule.Location = New System.Drawing.Point(292, 73)
        Me.tblStockPlanPaymentSchedule.Name = "tblStockPlanPaymentSchedule"
        Me.tblStockPlanPaymentSchedule.NoRefresh = False
        Me.tblStockPlanPaymentSchedule.Size = New System.Drawing.Size(168, 87)
        Me.tblStockPlanPaymentSchedule.TabIndex = 33
        Me.tblStockPlanPaymentSchedule.TableStyle = DorleVo.DmsTable.Style.SingleColumn
        '
        'DmsTextBox41
        '
        Me.DmsTextBox41.AIPrompt = ""
        Me.DmsTextBox41.Amc = 135
        Me.DmsTextBox41.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox41.Appearance.Options.UseFont = True
        Me.DmsTextBox41.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox41.DmsDataControl = Nothing
        Me.DmsTextBox41.Enabled = False
        Me.DmsTextBox41.HintText = ""
        Me.DmsTextBox41.IsModified = False
        Me.DmsTextBox41.IsSage = False
        Me.DmsTextBox41.Location = New System.Drawing.Point(133, 176)
        Me.DmsTextBox41.MultiLine = False
        Me.DmsTextBox41.MultiLineSeperator = "ü"
        Me.DmsTextBox41.Name = "DmsTextBox41"
        Me.DmsTextBox41.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox41.Password = False
        Me.DmsTextBox41.ReadOnly = False
        Me.DmsTextBox41.RecordName = "Vehicle"
        Me.DmsTextBox41.SelectionStart = 0
        Me.DmsTextBox41.Size = New System.Drawing.Size(80, 24)
        Me.DmsTextBox41.Svmc = Nothing
        Me.DmsTextBox41.TabIndex = 32
        Me.DmsTextBox41.Type = DorleVo.DmsTextBox.DataType.Numeric
        Me.DmsTextBox41.Vmc = 1
        Me.DmsTextBox41.WordWrap = False
        '
        'Label94
        '
        Me.Label94.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label94.ImageAlign = Nothing
        Me.Label94.Location = New System.Drawing.Point(44, 176)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(78, 13)
        Me.Label94.TabIndex = 14
        Me.Label94.Text = "Stock Plan Value"
        Me.Label94.TextAlign = Nothing
        '
        'btnUpdateStockPlan
        '
        Me.btnUpdateStockPlan.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnUpdateStockPlan.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnUpdateStockPlan.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnUpdateStockPlan.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnUpdateStockPlan.Appearance.Options.UseBackColor = True
        Me.btnUpdateStockPlan.Appearance.Options.UseFont = True
        Me.btnUpdateStockPlan.Appearance.Options.UseForeColor = True
        Me.btnUpdateStockPlan.DefaultButton = False
        Me.btnUpdateStockPlan.DmsDataControl = Nothing
        Me.btnUpdateStockPlan.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnUpdateStockPlan.Location = New System.Drawing.Point(279, 185)
        Me.btnUpdateStockPlan.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnUpdateStockPlan.Name = "btnUpdateStockPlan"
        Me.btnUpdateStockPlan.Size = New System.Drawing.Size(75, 23)
        Me.btnUpdateStockPlan.TabIndex = 34
        Me.btnUpdateStockPlan.Text = "Update"
        Me.btnUpdateStockPlan.UseVisualStyleBackColor = False
        '
        'DmsTextBox61
        '
        Me.DmsTextBox61.AIPrompt = ""
        Me.DmsTextBox61.Amc = 132
        Me.DmsTextBox61.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox61.Appearance.Options.UseFont = True
        Me.DmsTextBox61.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox61.DmsDataControl = Nothing
        Me.DmsTextBox61.Enabled = False
        Me.DmsTextBox61.HintText = ""
        Me.DmsTextBox61.IsModified = False
        Me.DmsTextBox61.IsSage = False
        Me.DmsTextBox61.Location = New System.Drawing.Point(133, 147)
        Me.DmsTextBox61.MultiLine = False
        Me.DmsTextBox61.MultiLineSeperator = "ü"
        Me.DmsTextBox61.Name = "DmsTextBox61"
        Me.DmsTextBox61.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox61.Password = False
        Me.DmsTextBox61.ReadOnly = False
        Me.DmsTextBox61.RecordName = "Vehicle"
        Me.DmsTextBox61.SelectionStart = 0
        Me.DmsTextBox61.Size = New System.Drawing.Size(80, 24)
        Me.DmsTextBox61.Svmc = Nothing
        Me.DmsTextBox61.TabIndex = 31
        Me.DmsTextBox61.Type = DorleVo.DmsTextBox.DataType.DateTime
        Me.DmsTextBox61.Vmc = Nothing
        Me.DmsTextBox61.WordWrap = False
        '
        'Label91
        '
        Me.Label91.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label91.ImageAlign = Nothing
        Me.Label91.Location = New System.Drawing.Point(57, 147)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(65, 13)
        Me.Label91.TabIndex = 11
        Me.Label91.Text = "Date Off Plan"
        Me.Label91.TextAlign = Nothing
        '
        'DmsTextBox60
        '
        Me.DmsTextBox60.AIPrompt = ""
        Me.DmsTextBox60.Amc = 131
        Me.DmsTextBox60.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox60.Appearance.Options.UseFont = True
        Me.DmsTextBox60.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox60.DmsDataControl = Nothing
        Me.DmsTextBox60.Enabled = False
        Me.DmsTextBox60.HintText = ""
        Me.DmsTextBox60.IsModified = False
        Me.DmsTextBox60.IsSage = False
        Me.DmsTextBox60.Location = New System.Drawing.Point(132, 118)
        Me.DmsTextBox60.MultiLine = False
        Me.DmsTextBox60.MultiLineSeperator = "ü"
        Me.DmsTextBox60.Name = "DmsTextBox60"
        Me.DmsTextBox60.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox60.Password = False
        Me.DmsTextBox60.ReadOnly = False
        Me.DmsTextBox60.RecordName = "Vehicle"
        Me.DmsTextBox60.SelectionStart = 0
        Me.DmsTextBox60.Size = New System.Drawing.Size(80, 24)
        Me.DmsTextBox60.Svmc = Nothing
        Me.DmsTextBox60.TabIndex = 30
        Me.DmsTextBox60.Type = DorleVo.DmsTextBox.DataType.DateTime
        Me.DmsTextBox60.Vmc = Nothing
        Me.DmsTextBox60.WordWrap = False
        '
        'Label90
        '
        Me.Label90.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label90.ImageAlign = Nothing
        Me.Label90.Location = New System.Drawing.Point(13, 117)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(109, 13)
        Me.Label90.TabIndex = 9
        Me.Label90.Text = "Date Off Interest Free"
        Me.Label90.TextAlign = Nothing
        '
        'DmsTextBox59
        '
        Me.DmsTextBox59.AIPrompt = ""
        Me.DmsTextBox59.Amc = 130
        Me.DmsTextBox59.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox59.Appearance.Options.UseFont = True
        Me.DmsTextBox59.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox59.DmsDataControl = Nothing
        Me.DmsTextBox59.Enabled = False
        Me.DmsTextBox59.HintText = ""
        Me.DmsTextBox59.IsModified = False
        Me.DmsTextBox59.IsSage = False
        Me.DmsTextBox59.Location = New System.Drawing.Point(131, 88)
        Me.DmsTextBox59.MultiLine = False
        Me.DmsTextBox59.MultiLineSeperator = "ü"
        Me.DmsTextBox59.Name = "DmsTextBox59"
        Me.DmsTextBox59.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox59.Password = False
        Me.DmsTextBox59.ReadOnly = False
        Me.DmsTextBox59.RecordName = "Vehicle"
        Me.DmsTextBox59.SelectionStart = 0
        Me.DmsTextBox59.Size = New System.Drawing.Size(80, 24)
        Me.DmsTextBox59.Svmc = Nothing
        Me.DmsTextBox59.TabIndex = 29
        Me.DmsTextBox59.Type = DorleVo.DmsTextBox.DataType.DateTime
        Me.DmsTextBox59.Vmc = Nothing
        Me.DmsTextBox59.WordWrap = False
        '
        'Label89
        '
        Me.Label89.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label89.ImageAlign = Nothing
        Me.Label89.Location = New System.Drawing.Point(72, 88)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(50, 13)
        Me.Label89.TabIndex = 7
        Me.Label89.Text = "Start Date"
        Me.Label89.TextAlign = Nothing
        '
        'Label88
        '
        Me.Label88.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label88.ImageAlign = Nothing
        Me.Label88.Location = New System.Drawing.Point(72, 28)
        Me.Label88.Name = "Label88"
    End Sub

End Class
