<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmVehicleParams
    Inherits TalvoTia.frmDmsBase

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents tbFinanceCo As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbModelCode As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbMdodelCode As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbFinCo As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbDealerOptions As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbWarranty As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbUsedCarSpecs As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbRFL As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButton1 As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButton2 As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButton3 As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButton4 As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButton5 As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButton6 As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButton7 As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButton8 As System.Windows.Forms.ToolBarButton
    Friend WithEvents RibbonControl1 As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnPriceList As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnAccessories As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnUsedSpecs As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnWarranties As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnRfl As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnFinanceCo As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnStockList As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnClose As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnUserDefined As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnEnquiryManager As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnBonuses As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnVehicleTypes As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnEmailTemplate As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BtnModelRemover As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPrepBoardSetup As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BtnPrepNominalConfig As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnReceiptsNominalCodes As DevExpress.XtraBars.BarButtonItem

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmVehicleParams))
        Dim btnAdditionalInvoicePages As DevExpress.XtraBars.BarButtonItem
        Dim SuperToolTip1 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem1 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem1 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Me.tbModelCode = New System.Windows.Forms.ToolBarButton()
        Me.tbMdodelCode = New System.Windows.Forms.ToolBarButton()
        Me.tbFinCo = New System.Windows.Forms.ToolBarButton()
        Me.tbDealerOptions = New System.Windows.Forms.ToolBarButton()
        Me.tbWarranty = New System.Windows.Forms.ToolBarButton()
        Me.tbRFL = New System.Windows.Forms.ToolBarButton()
        Me.ToolBarButton1 = New System.Windows.Forms.ToolBarButton()
        Me.ToolBarButton2 = New System.Windows.Forms.ToolBarButton()
        Me.ToolBarButton3 = New System.Windows.Forms.ToolBarButton()
        Me.ToolBarButton4 = New System.Windows.Forms.ToolBarButton()
        Me.ToolBarButton5 = New System.Windows.Forms.ToolBarButton()
        Me.ToolBarButton6 = New System.Windows.Forms.ToolBarButton()
        Me.ToolBarButton7 = New System.Windows.Forms.ToolBarButton()
        Me.ToolBarButton8 = New System.Windows.Forms.ToolBarButton()
        Me.RibbonControl1 = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.btnPriceList = New DevExpress.XtraBars.BarButtonItem()
        Me.btnAccessories = New DevExpress.XtraBars.BarButtonItem()
        Me.btnUsedSpecs = New DevExpress.XtraBars.BarButtonItem()
        Me.btnWarranties = New DevExpress.XtraBars.BarButtonItem()
        Me.btnRfl = New DevExpress.XtraBars.BarButtonItem()
        Me.btnFinanceCo = New DevExpress.XtraBars.BarButtonItem()
        Me.btnStockList = New DevExpress.XtraBars.BarButtonItem()
        Me.btnClose = New DevExpress.XtraBars.BarButtonItem()
        Me.btnUserDefined = New DevExpress.XtraBars.BarButtonItem()
        Me.btnEnquiryManager = New DevExpress.XtraBars.BarButtonItem()
        Me.btnBonuses = New DevExpress.XtraBars.BarButtonItem()
        Me.btnReceiptsNominalCodes = New DevExpress.XtraBars.BarButtonItem()
        Me.btnVehicleTypes = New DevExpress.XtraBars.BarButtonItem()
        Me.btnEmailTemplate = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.BtnModelRemover = New DevExpress.XtraBars.BarButtonItem()
        Me.btnPrepBoardSetup = New DevExpress.XtraBars.BarButtonItem()
        Me.BtnPrepNominalConfig = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        btnAdditionalInvoicePages = New DevExpress.XtraBars.BarButtonItem()
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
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
        '
        'btnAdditionalInvoicePages
        '
        btnAdditionalInvoicePages.Caption = "Additional Invoice Pages"
        btnAdditionalInvoicePages.CausesValidation = True
        btnAdditionalInvoicePages.Id = 14
        btnAdditionalInvoicePages.ImageOptions.Image = CType(resources.GetObject("btnAdditionalInvoicePages.ImageOptions.Image"), System.Drawing.Image)
        btnAdditionalInvoicePages.ImageOptions.LargeImage = CType(resources.GetObject("btnAdditionalInvoicePages.ImageOptions.LargeImage"), System.Drawing.Image)
        btnAdditionalInvoicePages.ImageOptions.LargeImageIndex = 16
        btnAdditionalInvoicePages.Name = "btnAdditionalInvoicePages"
        AddHandler btnAdditionalInvoicePages.ItemClick, AddressOf Me.btnAdditionalInvoicePages_ItemClick
        '
        'tbModelCode
        '
        Me.tbModelCode.Name = "tbModelCode"
        Me.tbModelCode.Tag = "1"
        Me.tbModelCode.Text = "Price List"
        Me.tbModelCode.ToolTipText = "Vehicle Price Lists"
        '
        'tbMdodelCode
        '
        Me.tbMdodelCode.Name = "tbMdodelCode"
        Me.tbMdodelCode.Tag = "1"
        Me.tbMdodelCode.Text = "Price List"
        Me.tbMdodelCode.ToolTipText = "Maintain Vehicle Price List"
        '
        'tbFinCo
        '
        Me.tbFinCo.Name = "tbFinCo"
        Me.tbFinCo.Tag = "0"
        Me.tbFinCo.Text = "Finance Co"
        Me.tbFinCo.ToolTipText = "Maintain Finance Compaines"
        '
        'tbDealerOptions
        '
        Me.tbDealerOptions.Name = "tbDealerOptions"
        Me.tbDealerOptions.Tag = "2"
        Me.tbDealerOptions.Text = "Accessories"
        Me.tbDealerOptions.ToolTipText = "Maintain Dealer Accesory Pages"
        '
        'tbWarranty
        '
        Me.tbWarranty.Name = "tbWarranty"
        Me.tbWarranty.Tag = "3"
        Me.tbWarranty.Text = "Warranty"
        Me.tbWarranty.ToolTipText = "Warranty Maintenance"
        '
        'tbRFL
        '
        Me.tbRFL.Name = "tbRFL"
        Me.tbRFL.Tag = "5"
        Me.tbRFL.Text = "RFL"
        Me.tbRFL.ToolTipText = "Maintain Road Fund Licence Table"
        '
        'ToolBarButton1
        '
        Me.ToolBarButton1.Name = "ToolBarButton1"
        Me.ToolBarButton1.Tag = "1"
        Me.ToolBarButton1.Text = "Price List"
        '
        'ToolBarButton2
        '
        Me.ToolBarButton2.Name = "ToolBarButton2"
        Me.ToolBarButton2.Tag = "2"
        Me.ToolBarButton2.Text = "Accessories"
        '
        'ToolBarButton3
        '
        Me.ToolBarButton3.Name = "ToolBarButton3"
        Me.ToolBarButton3.Tag = "4"
        Me.ToolBarButton3.Text = "Used Specs"
        '
        'ToolBarButton4
        '
        Me.ToolBarButton4.Name = "ToolBarButton4"
        Me.ToolBarButton4.Tag = "3"
        Me.ToolBarButton4.Text = "Warranty"
        '
        'ToolBarButton5
        '
        Me.ToolBarButton5.Name = "ToolBarButton5"
        Me.ToolBarButton5.Tag = "5"
        Me.ToolBarButton5.Text = "RFL"
        '
        'ToolBarButton6
        '
        Me.ToolBarButton6.Name = "ToolBarButton6"
        Me.ToolBarButton6.Tag = "0"
        Me.ToolBarButton6.Text = "Finance Co"
        '
        'ToolBarButton7
        '
        Me.ToolBarButton7.Name = "ToolBarButton7"
        Me.ToolBarButton7.Tag = "99"
        Me.ToolBarButton7.Text = "Close"
        Me.ToolBarButton7.ToolTipText = "Close"
        '
        'ToolBarButton8
        '
        Me.ToolBarButton8.Name = "ToolBarButton8"
        Me.ToolBarButton8.Tag = "6"
        Me.ToolBarButton8.Text = "StockList"
        Me.ToolBarButton8.ToolTipText = "StockList Configuration"
        '
        'RibbonControl1
        '
        Me.RibbonControl1.ExpandCollapseItem.Id = 0
        Me.RibbonControl1.Images = Me.imgIcons
        Me.RibbonControl1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl1.ExpandCollapseItem, Me.btnPriceList, Me.btnAccessories, Me.btnUsedSpecs, Me.btnWarranties, Me.btnRfl, Me.btnFinanceCo, Me.btnStockList, Me.btnClose, Me.btnUserDefined, Me.btnEnquiryManager, Me.btnBonuses, Me.btnReceiptsNominalCodes, Me.btnVehicleTypes, btnAdditionalInvoicePages, Me.btnEmailTemplate, Me.BarButtonItem1, Me.BarButtonItem2, Me.BtnModelRemover, Me.btnPrepBoardSetup, Me.BtnPrepNominalConfig})
        Me.RibbonControl1.LargeImages = Me.imgIcons
        Me.RibbonControl1.Location = New System.Drawing.Point(5, 0)
        Me.RibbonControl1.MaxItemId = 23
        Me.RibbonControl1.Name = "RibbonControl1"
        Me.RibbonControl1.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage1})
        Me.RibbonControl1.ShowPageHeadersMode = DevExpress.XtraBars.Ribbon.ShowPageHeadersMode.Hide
        Me.RibbonControl1.Size = New System.Drawing.Size(1345, 114)
        Me.RibbonControl1.ToolbarLocation = DevExpress.XtraBars.Ribbon.RibbonQuickAccessToolbarLocation.Hidden
        '
        'btnPriceList
        '
        Me.btnPriceList.Caption = "Price List"
        Me.btnPriceList.CausesValidation = True
        Me.btnPriceList.Id = 0
        Me.btnPriceList.ImageOptions.Image = CType(resources.GetObject("btnPriceList.ImageOptions.Image"), System.Drawing.Image)
        Me.btnPriceList.ImageOptions.LargeImage = CType(resources.GetObject("btnPriceList.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnPriceList.ImageOptions.LargeImageIndex = 16
        Me.btnPriceList.Name = "btnPriceList"
        '
        'btnAccessories
        '
        Me.btnAccessories.Caption = "Accessories"
        Me.btnAccessories.CausesValidation = True
        Me.btnAccessories.Id = 1
        Me.btnAccessories.ImageOptions.Image = CType(resources.GetObject("btnAccessories.ImageOptions.Image"), System.Drawing.Image)
        Me.btnAccessories.ImageOptions.LargeImage = CType(resources.GetObject("btnAccessories.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnAccessories.ImageOptions.LargeImageIndex = 16
        Me.btnAccessories.Name = "btnAccessories"
        '
        'btnUsedSpecs
        '
        Me.btnUsedSpecs.Caption = "Used Specs"
        Me.btnUsedSpecs.CausesValidation = True
        Me.btnUsedSpecs.Id = 2
        Me.btnUsedSpecs.ImageOptions.Image = CType(resources.GetObject("btnUsedSpecs.ImageOptions.Image"), System.Drawing.Image)
        Me.btnUsedSpecs.ImageOptions.LargeImage = CType(resources.GetObject("btnUsedSpecs.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnUsedSpecs.ImageOptions.LargeImageIndex = 16
        Me.btnUsedSpecs.Name = "btnUsedSpecs"
        '
        'btnWarranties
        '
        Me.btnWarranties.Caption = "Warranty"
        Me.btnWarranties.CausesValidation = True
        Me.btnWarranties.Id = 3
        Me.btnWarranties.ImageOptions.Image = CType(resources.GetObject("btnWarranties.ImageOptions.Image"), System.Drawing.Image)
        Me.btnWarranties.ImageOptions.LargeImage = CType(resources.GetObject("btnWarranties.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnWarranties.ImageOptions.LargeImageIndex = 16
        Me.btnWarranties.Name = "btnWarranties"
        '
        'btnRfl
        '
        Me.btnRfl.Caption = "RFL"
        Me.btnRfl.CausesValidation = True
        Me.btnRfl.Id = 4
        Me.btnRfl.ImageOptions.Image = CType(resources.GetObject("btnRfl.ImageOptions.Image"), System.Drawing.Image)
        Me.btnRfl.ImageOptions.LargeImage = CType(resources.GetObject("btnRfl.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnRfl.ImageOptions.LargeImageIndex = 16
        Me.btnRfl.Name = "btnRfl"
        '
        'btnFinanceCo
        '
        Me.btnFinanceCo.Caption = "Finance Co"
        Me.btnFinanceCo.CausesValidation = True
        Me.btnFinanceCo.Id = 5
        Me.btnFinanceCo.ImageOptions.Image = CType(resources.GetObject("btnFinanceCo.ImageOptions.Image"), System.Drawing.Image)
        Me.btnFinanceCo.ImageOptions.LargeImage = CType(resources.GetObject("btnFinanceCo.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnFinanceCo.ImageOptions.LargeImageIndex = 16
        Me.btnFinanceCo.Name = "btnFinanceCo"
        '
        'btnStockList
        '
        Me.btnStockList.Caption = "Stock List"
        Me.btnStockList.CausesValidation = True
        Me.btnStockList.Id = 6
        Me.btnStockList.ImageOptions.Image = CType(resources.GetObject("btnStockList.ImageOptions.Image"), System.Drawing.Image)
        Me.btnStockList.ImageOptions.LargeImage = CType(resources.GetObject("btnStockList.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnStockList.ImageOptions.LargeImageIndex = 16
        Me.btnStockList.Name = "btnStockList"
        '
        'btnClose
        '
        Me.btnClose.Caption = "Close"
        Me.btnClose.CausesValidation = True
        Me.btnClose.Id = 7
        Me.btnClose.ImageOptions.Image = CType(resources.GetObject("btnClose.ImageOptions.Image"), System.Drawing.Image)
        Me.btnClose.ImageOptions.LargeImage = CType(resources.GetObject("btnClose.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnClose.ImageOptions.LargeImageIndex = 0
        Me.btnClose.Name = "btnClose"
        '
        'btnUserDefined
        '
        Me.btnUserDefined.Caption = "User Defined"
        Me.btnUserDefined.CausesValidation = True
        Me.btnUserDefined.Id = 8
        Me.btnUserDefined.ImageOptions.Image = CType(resources.GetObject("btnUserDefined.ImageOptions.Image"), System.Drawing.Image)
        Me.btnUserDefined.ImageOptions.LargeImage = CType(resources.GetObject("btnUserDefined.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnUserDefined.ImageOptions.LargeImageIndex = 16
        Me.btnUserDefined.Name = "btnUserDefined"
        '
        'btnEnquiryManager
        '
        Me.btnEnquiryManager.Caption = "Enquiry Manager"
        Me.btnEnquiryManager.CausesValidation = True
        Me.btnEnquiryManager.Id = 9
        Me.btnEnquiryManager.ImageOptions.Image = CType(resources.GetObject("btnEnquiryManager.ImageOptions.Image"), System.Drawing.Image)
        Me.btnEnquiryManager.ImageOptions.LargeImage = CType(resources.GetObject("btnEnquiryManager.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnEnquiryManager.ImageOptions.LargeImageIndex = 16
        Me.btnEnquiryManager.Name = "btnEnquiryManager"
        ToolTipTitleItem1.Text = "Enquiry Manager Parameters"
        ToolTipItem1.LeftIndent = 6
        ToolTipItem1.Text = "Setup Enquiry Manager parameters"
        SuperToolTip1.Items.Add(ToolTipTitleItem1)
        SuperToolTip1.Items.Add(ToolTipItem1)
        Me.btnEnquiryManager.SuperTip = SuperToolTip1
        '
        'btnBonuses
        '
        Me.btnBonuses.Caption = "Bonuses"
        Me.btnBonuses.CausesValidation = True
        Me.btnBonuses.Id = 10
        Me.btnBonuses.ImageOptions.Image = CType(resources.GetObject("btnBonuses.ImageOptions.Image"), System.Drawing.Image)
        Me.btnBonuses.ImageOptions.LargeImage = CType(resources.GetObject("btnBonuses.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnBonuses.ImageOptions.LargeImageIndex = 16
        Me.btnBonuses.Name = "btnBonuses"
        '
        'btnReceiptsNominalCodes
        '
        Me.btnReceiptsNominalCodes.Caption = "Receipts Nominal Codes"
        Me.btnReceiptsNominalCodes.CausesValidation = True
        Me.btnReceiptsNominalCodes.Id = 11
        Me.btnReceiptsNominalCodes.ImageOptions.Image = CType(resources.GetObject("btnReceiptsNominalCodes.ImageOptions.Image"), System.Drawing.Image)
        Me.btnReceiptsNominalCodes.ImageOptions.LargeImage = CType(resources.GetObject("btnReceiptsNominalCodes.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnReceiptsNominalCodes.ImageOptions.LargeImageIndex = 16
        Me.btnReceiptsNominalCodes.Name = "btnReceiptsNominalCodes"
        '
        'btnVehicleTypes
        '
        Me.btnVehicleTypes.Caption = "Vehicle Types"
        Me.btnVehicleTypes.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.btnVehicleTypes.CausesValidation = True
        Me.btnVehicleTypes.Id = 12
        Me.btnVehicleTypes.ImageOptions.Image = CType(resources.GetObject("btnVehicleTypes.ImageOptions.Image"), System.Drawing.Image)
        Me.btnVehicleTypes.ImageOptions.LargeImage = CType(resources.GetObject("btnVehicleTypes.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnVehicleTypes.ImageOptions.LargeImageIndex = 16
        Me.btnVehicleTypes.Name = "btnVehicleTypes"
        '
        'btnEmailTemplate
        '
        Me.btnEmailTemplate.Caption = "Payment Email Template"
        Me.btnEmailTemplate.Id = 17
        Me.btnEmailTemplate.ImageOptions.Image = CType(resources.GetObject("btnEmailTemplate.ImageOptions.Image"), System.Drawing.Image)
        Me.btnEmailTemplate.ImageOptions.LargeImage = CType(resources.GetObject("btnEmailTemplate.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnEmailTemplate.Name = "btnEmailTemplate"
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.Caption = "Setup Lead Notification"
        Me.BarButtonItem1.Id = 18
        Me.BarButtonItem1.ImageOptions.Image = CType(resources.GetObject("BarButtonItem1.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem1.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem1.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem1.Name = "BarButtonItem1"
        '
        'BarButtonItem2
        '
        Me.BarButtonItem2.Caption = "BarButtonItem2"
        Me.BarButtonItem2.Id = 19
        Me.BarButtonItem2.Name = "BarButtonItem2"
        '
        'BtnModelRemover
        '
        Me.BtnModelRemover.Caption = "Model Remover"
        Me.BtnModelRemover.Id = 20
        Me.BtnModelRemover.ImageOptions.SvgImage = CType(resources.GetObject("BtnModelRemover.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BtnModelRemover.Name = "BtnModelRemover"
        '
        'btnPrepBoardSetup
        '
        Me.btnPrepBoardSetup.Caption = "Prep Board Setup"
        Me.btnPrepBoardSetup.Id = 21
        Me.btnPrepBoardSetup.ImageOptions.Image = CType(resources.GetObject("btnPrepBoardSetup.ImageOptions.Image"), System.Drawing.Image)
        Me.btnPrepBoardSetup.ImageOptions.LargeImage = CType(resources.GetObject("btnPrepBoardSetup.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnPrepBoardSetup.Name = "btnPrepBoardSetup"
        '
        'BtnPrepNominalConfig
        '
        Me.BtnPrepNominalConfig.Caption = "Prep Nominal" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Configuration"
        Me.BtnPrepNominalConfig.Id = 22
        Me.BtnPrepNominalConfig.ImageOptions.Image = CType(resources.GetObject("BtnPrepNominalConfig.ImageOptions.Image"), System.Drawing.Image)
        Me.BtnPrepNominalConfig.ImageOptions.LargeImage = CType(resources.GetObject("BtnPrepNominalConfig.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BtnPrepNominalConfig.Name = "BtnPrepNominalConfig"
        '
        'RibbonPage1
        '
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup1, Me.RibbonPageGroup2})
        Me.RibbonPage1.Name = "RibbonPage1"
        Me.RibbonPage1.Text = "RibbonPage1"
        '
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnPriceList)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnAccessories)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnUsedSpecs)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnWarranties)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnRfl)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnFinanceCo)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnStockList)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnUserDefined)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnEnquiryManager)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnBonuses)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnReceiptsNominalCodes)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnVehicleTypes)
        Me.RibbonPageGroup1.ItemLinks.Add(btnAdditionalInvoicePages)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnEmailTemplate)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem1)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BtnModelRemover)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnPrepBoardSetup)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BtnPrepNominalConfig)
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        Me.RibbonPageGroup1.Text = "Parameters"
        '
        'RibbonPageGroup2
        '
        Me.RibbonPageGroup2.ItemLinks.Add(Me.btnClose)
        Me.RibbonPageGroup2.Name = "RibbonPageGroup2"
        Me.RibbonPageGroup2.Text = "Save & Exit"
        '
        'frmVehicleParams
        '
        Me.Appearance.BackColor = System.Drawing.Color.AliceBlue
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(1350, 693)
        Me.Controls.Add(Me.RibbonControl1)
        Me.IconOptions.SvgImage = CType(resources.GetObject("frmVehicleParams.IconOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.IsMdiContainer = True
        Me.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "frmVehicleParams"
        Me.Text = "Vehicle Parameter Maintenance [BR: 0 CO: ]"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Controls.SetChildIndex(Me.RibbonControl1, 0)
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
