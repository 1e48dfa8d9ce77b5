Partial Class frmCustomerMain
    Inherits TalvoTia.frmDmsBase

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Win Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents btnViewVehicles As DorleVo.DmsButton
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnViewCIS As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem3 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents mnuProfiles As System.Windows.Forms.ContextMenu
    Friend WithEvents mnuPartsProfile As System.Windows.Forms.MenuItem
    Friend WithEvents mnuServiceProfile As System.Windows.Forms.MenuItem
    Friend WithEvents mnuSalesProfile As System.Windows.Forms.MenuItem
    Friend WithEvents mnuMarketing As System.Windows.Forms.MenuItem
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents mnuActions As System.Windows.Forms.ContextMenu
    Friend WithEvents mnuSalesOrder As System.Windows.Forms.MenuItem
    Friend WithEvents mnuWorkshopAppointment As System.Windows.Forms.MenuItem

    Friend WithEvents RibbonControl1 As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnPersonal As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnBusiness As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnVehicle As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnHistory As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnRecordContact As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPrint As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup3 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPageGroup4 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnCancel As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnClose As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPage2 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup5 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnPartsProfile As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnServiceProfile As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnSalesProfile As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnMarketingProfile As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup6 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPage3 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup7 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnServiceAppointment As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup8 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnCreateEnquiry As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup9 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPageGroup10 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnUserDefined As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnVehicleRequired As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnCreateQuote As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup11 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnDeleteCustomer As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ribbonGrpLoyaltyCard As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnLoyaltyCard As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnAudit As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents bbtnJoinCust As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents lblFleetSize As DorleVo.DmsLabel

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCustomerMain))
        Dim SuperToolTip1 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem1 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem1 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Me.mnuProfiles = New System.Windows.Forms.ContextMenu()
        Me.mnuSalesProfile = New System.Windows.Forms.MenuItem()
        Me.mnuPartsProfile = New System.Windows.Forms.MenuItem()
        Me.mnuServiceProfile = New System.Windows.Forms.MenuItem()
        Me.mnuMarketing = New System.Windows.Forms.MenuItem()
        Me.mnuActions = New System.Windows.Forms.ContextMenu()
        Me.mnuSalesOrder = New System.Windows.Forms.MenuItem()
        Me.mnuWorkshopAppointment = New System.Windows.Forms.MenuItem()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.MainMenu1 = New System.Windows.Forms.MainMenu(Me.components)
        Me.RibbonControl1 = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.btnPersonal = New DevExpress.XtraBars.BarButtonItem()
        Me.btnBusiness = New DevExpress.XtraBars.BarButtonItem()
        Me.btnVehicle = New DevExpress.XtraBars.BarButtonItem()
        Me.btnHistory = New DevExpress.XtraBars.BarButtonItem()
        Me.btnRecordContact = New DevExpress.XtraBars.BarButtonItem()
        Me.btnPrint = New DevExpress.XtraBars.BarButtonItem()
        Me.btnCancel = New DevExpress.XtraBars.BarButtonItem()
        Me.btnClose = New DevExpress.XtraBars.BarButtonItem()
        Me.btnPartsProfile = New DevExpress.XtraBars.BarButtonItem()
        Me.btnServiceProfile = New DevExpress.XtraBars.BarButtonItem()
        Me.btnSalesProfile = New DevExpress.XtraBars.BarButtonItem()
        Me.btnMarketingProfile = New DevExpress.XtraBars.BarButtonItem()
        Me.btnServiceAppointment = New DevExpress.XtraBars.BarButtonItem()
        Me.btnCreateEnquiry = New DevExpress.XtraBars.BarButtonItem()
        Me.btnUserDefined = New DevExpress.XtraBars.BarButtonItem()
        Me.btnVehicleRequired = New DevExpress.XtraBars.BarButtonItem()
        Me.btnCreateQuote = New DevExpress.XtraBars.BarButtonItem()
        Me.btnDeleteCustomer = New DevExpress.XtraBars.BarButtonItem()
        Me.btnLoyaltyCard = New DevExpress.XtraBars.BarButtonItem()
        Me.btnAudit = New DevExpress.XtraBars.BarButtonItem()
        Me.bbtnJoinCust = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.btnViewCIS = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup10 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup3 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup6 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPage2 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup5 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.ribbonGrpLoyaltyCard = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup4 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPage3 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup7 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup8 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup11 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup9 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.lblFleetSize = New DorleVo.DmsLabel()
        Me.btnViewVehicles = New DorleVo.DmsButton()
        Me.BarButtonItem3 = New DevExpress.XtraBars.BarButtonItem()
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
        Me.imgIcons.Images.SetKeyName(21, "")
        Me.imgIcons.Images.SetKeyName(22, "")
        Me.imgIcons.Images.SetKeyName(23, "")
        '
        'mnuProfiles
        '
        Me.mnuProfiles.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuSalesProfile, Me.mnuPartsProfile, Me.mnuServiceProfile, Me.mnuMarketing})
        '
        'mnuSalesProfile
        '
        Me.mnuSalesProfile.Index = 0
        Me.mnuSalesProfile.Text = "Sales"
        '
        'mnuPartsProfile
        '
        Me.mnuPartsProfile.Index = 1
        Me.mnuPartsProfile.Text = "Parts"
        '
        'mnuServiceProfile
        '
        Me.mnuServiceProfile.Index = 2
        Me.mnuServiceProfile.Text = "Service"
        '
        'mnuMarketing
        '
        Me.mnuMarketing.Index = 3
        Me.mnuMarketing.Text = "Marketing"
        '
        'mnuActions
        '
        Me.mnuActions.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuSalesOrder, Me.mnuWorkshopAppointment})
        '
        'mnuSalesOrder
        '
        Me.mnuSalesOrder.Index = 0
        Me.mnuSalesOrder.Text = "Sales Order"
        '
        'mnuWorkshopAppointment
        '
        Me.mnuWorkshopAppointment.Index = 1
        Me.mnuWorkshopAppointment.Text = "Workshop Appointment"
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.White
        Me.ImageList1.Images.SetKeyName(0, "")
        Me.ImageList1.Images.SetKeyName(1, "")
        Me.ImageList1.Images.SetKeyName(2, "")
        Me.ImageList1.Images.SetKeyName(3, "")
        Me.ImageList1.Images.SetKeyName(4, "")
        Me.ImageList1.Images.SetKeyName(5, "")
        Me.ImageList1.Images.SetKeyName(6, "")
        '
        'RibbonControl1
        '
        Me.RibbonControl1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RibbonControl1.ExpandCollapseItem.Id = 0
        Me.RibbonControl1.Images = Me.imgIcons
        Me.RibbonControl1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl1.ExpandCollapseItem, Me.btnPersonal, Me.btnBusiness, Me.btnVehicle, Me.btnHistory, Me.btnRecordContact, Me.btnPrint, Me.btnCancel, Me.btnClose, Me.btnPartsProfile, Me.btnServiceProfile, Me.btnSalesProfile, Me.btnMarketingProfile, Me.btnServiceAppointment, Me.btnCreateEnquiry, Me.btnUserDefined, Me.btnVehicleRequired, Me.btnCreateQuote, Me.btnDeleteCustomer, Me.btnLoyaltyCard, Me.btnAudit, Me.bbtnJoinCust, Me.BarButtonItem1, Me.BarButtonItem2, Me.btnViewCIS, Me.BarButtonItem3})
        Me.RibbonControl1.LargeImages = Me.imgIcons
        Me.RibbonControl1.Location = New System.Drawing.Point(5, 0)
        Me.RibbonControl1.MaxItemId = 28
        Me.RibbonControl1.Name = "RibbonControl1"
        Me.RibbonControl1.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage1, Me.RibbonPage2, Me.RibbonPage3})
        Me.RibbonControl1.ShowApplicationButton = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonControl1.Size = New System.Drawing.Size(1345, 114)
        Me.RibbonControl1.ToolbarLocation = DevExpress.XtraBars.Ribbon.RibbonQuickAccessToolbarLocation.Hidden
        '
        'btnPersonal
        '
        Me.btnPersonal.Caption = "Personal"
        Me.btnPersonal.CausesValidation = True
        Me.btnPersonal.Id = 0
        Me.btnPersonal.ImageOptions.Image = CType(resources.GetObject("btnPersonal.ImageOptions.Image"), System.Drawing.Image)
        Me.btnPersonal.ImageOptions.LargeImage = CType(resources.GetObject("btnPersonal.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnPersonal.ImageOptions.LargeImageIndex = 5
        Me.btnPersonal.Name = "btnPersonal"
        '
        'btnBusiness
        '
        Me.btnBusiness.Caption = "Business"
        Me.btnBusiness.CausesValidation = True
        Me.btnBusiness.Id = 1
        Me.btnBusiness.ImageOptions.Image = CType(resources.GetObject("btnBusiness.ImageOptions.Image"), System.Drawing.Image)
        Me.btnBusiness.ImageOptions.LargeImage = CType(resources.GetObject("btnBusiness.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnBusiness.ImageOptions.LargeImageIndex = 11
        Me.btnBusiness.Name = "btnBusiness"
        '
        'btnVehicle
        '
        Me.btnVehicle.Caption = "Vehicle"
        Me.btnVehicle.CausesValidation = True
        Me.btnVehicle.Id = 2
        Me.btnVehicle.ImageOptions.Image = CType(resources.GetObject("btnVehicle.ImageOptions.Image"), System.Drawing.Image)
        Me.btnVehicle.ImageOptions.LargeImage = CType(resources.GetObject("btnVehicle.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnVehicle.ImageOptions.LargeImageIndex = 16
        Me.btnVehicle.Name = "btnVehicle"
        '
        'btnHistory
        '
        Me.btnHistory.Caption = "History"
        Me.btnHistory.CausesValidation = True
        Me.btnHistory.Id = 3
        Me.btnHistory.ImageOptions.Image = CType(resources.GetObject("btnHistory.ImageOptions.Image"), System.Drawing.Image)
        Me.btnHistory.ImageOptions.LargeImage = CType(resources.GetObject("btnHistory.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnHistory.ImageOptions.LargeImageIndex = 20
        Me.btnHistory.Name = "btnHistory"
        '
        'btnRecordContact
        '
        Me.btnRecordContact.Caption = "Create Contact"
        Me.btnRecordContact.CausesValidation = True
        Me.btnRecordContact.Id = 4
        Me.btnRecordContact.ImageOptions.Image = CType(resources.GetObject("btnRecordContact.ImageOptions.Image"), System.Drawing.Image)
        Me.btnRecordContact.ImageOptions.LargeImage = CType(resources.GetObject("btnRecordContact.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnRecordContact.ImageOptions.LargeImageIndex = 19
        Me.btnRecordContact.Name = "btnRecordContact"
        '
        'btnPrint
        '
        Me.btnPrint.Caption = "Print Details"
        Me.btnPrint.CausesValidation = True
        Me.btnPrint.Id = 5
        Me.btnPrint.ImageOptions.Image = CType(resources.GetObject("btnPrint.ImageOptions.Image"), System.Drawing.Image)
        Me.btnPrint.ImageOptions.LargeImage = CType(resources.GetObject("btnPrint.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnPrint.ImageOptions.LargeImageIndex = 15
        Me.btnPrint.Name = "btnPrint"
        '
        'btnCancel
        '
        Me.btnCancel.Caption = "Reject Updates"
        Me.btnCancel.CausesValidation = True
        Me.btnCancel.Id = 6
        Me.btnCancel.ImageOptions.Image = CType(resources.GetObject("btnCancel.ImageOptions.Image"), System.Drawing.Image)
        Me.btnCancel.ImageOptions.LargeImage = CType(resources.GetObject("btnCancel.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnCancel.ImageOptions.LargeImageIndex = 2
        Me.btnCancel.Name = "btnCancel"
        '
        'btnClose
        '
        Me.btnClose.Caption = "Save && Close"
        Me.btnClose.CausesValidation = True
        Me.btnClose.Id = 7
        Me.btnClose.ImageOptions.Image = CType(resources.GetObject("btnClose.ImageOptions.Image"), System.Drawing.Image)
        Me.btnClose.ImageOptions.LargeImage = CType(resources.GetObject("btnClose.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnClose.ImageOptions.LargeImageIndex = 0
        Me.btnClose.Name = "btnClose"
        '
        'btnPartsProfile
        '
        Me.btnPartsProfile.Caption = "Parts/Retail Profile"
        Me.btnPartsProfile.CausesValidation = True
        Me.btnPartsProfile.Id = 8
        Me.btnPartsProfile.ImageOptions.Image = CType(resources.GetObject("btnPartsProfile.ImageOptions.Image"), System.Drawing.Image)
        Me.btnPartsProfile.ImageOptions.LargeImage = CType(resources.GetObject("btnPartsProfile.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnPartsProfile.ImageOptions.LargeImageIndex = 16
        Me.btnPartsProfile.Name = "btnPartsProfile"
        '
        'btnServiceProfile
        '
        Me.btnServiceProfile.Caption = "Service Profile"
        Me.btnServiceProfile.CausesValidation = True
        Me.btnServiceProfile.Id = 9
        Me.btnServiceProfile.ImageOptions.Image = CType(resources.GetObject("btnServiceProfile.ImageOptions.Image"), System.Drawing.Image)
        Me.btnServiceProfile.ImageOptions.LargeImage = CType(resources.GetObject("btnServiceProfile.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnServiceProfile.ImageOptions.LargeImageIndex = 16
        Me.btnServiceProfile.Name = "btnServiceProfile"
        '
        'btnSalesProfile
        '
        Me.btnSalesProfile.Caption = "Sales Profile"
        Me.btnSalesProfile.CausesValidation = True
        Me.btnSalesProfile.Id = 10
        Me.btnSalesProfile.ImageOptions.Image = CType(resources.GetObject("btnSalesProfile.ImageOptions.Image"), System.Drawing.Image)
        Me.btnSalesProfile.ImageOptions.LargeImage = CType(resources.GetObject("btnSalesProfile.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnSalesProfile.ImageOptions.LargeImageIndex = 16
        Me.btnSalesProfile.Name = "btnSalesProfile"
        '
        'btnMarketingProfile
        '
        Me.btnMarketingProfile.Caption = "Marketing Profile"
        Me.btnMarketingProfile.CausesValidation = True
        Me.btnMarketingProfile.Id = 11
        Me.btnMarketingProfile.ImageOptions.Image = CType(resources.GetObject("btnMarketingProfile.ImageOptions.Image"), System.Drawing.Image)
        Me.btnMarketingProfile.ImageOptions.LargeImage = CType(resources.GetObject("btnMarketingProfile.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnMarketingProfile.ImageOptions.LargeImageIndex = 16
        Me.btnMarketingProfile.Name = "btnMarketingProfile"
        '
        'btnServiceAppointment
        '
        Me.btnServiceAppointment.Caption = "Create Appointment"
        Me.btnServiceAppointment.CausesValidation = True
        Me.btnServiceAppointment.Id = 12
        Me.btnServiceAppointment.ImageOptions.Image = CType(resources.GetObject("btnServiceAppointment.ImageOptions.Image"), System.Drawing.Image)
        Me.btnServiceAppointment.ImageOptions.LargeImage = CType(resources.GetObject("btnServiceAppointment.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnServiceAppointment.ImageOptions.LargeImageIndex = 1
        Me.btnServiceAppointment.Name = "btnServiceAppointment"
        '
        'btnCreateEnquiry
        '
        Me.btnCreateEnquiry.Caption = "Create Enquiry"
        Me.btnCreateEnquiry.CausesValidation = True
        Me.btnCreateEnquiry.Id = 14
        Me.btnCreateEnquiry.ImageOptions.Image = CType(resources.GetObject("btnCreateEnquiry.ImageOptions.Image"), System.Drawing.Image)
        Me.btnCreateEnquiry.ImageOptions.LargeImage = CType(resources.GetObject("btnCreateEnquiry.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnCreateEnquiry.ImageOptions.LargeImageIndex = 1
        Me.btnCreateEnquiry.Name = "btnCreateEnquiry"
        '
        'btnUserDefined
        '
        Me.btnUserDefined.Caption = "User Defined Pages"
        Me.btnUserDefined.CausesValidation = True
        Me.btnUserDefined.Id = 16
        Me.btnUserDefined.ImageOptions.Image = CType(resources.GetObject("btnUserDefined.ImageOptions.Image"), System.Drawing.Image)
        Me.btnUserDefined.ImageOptions.LargeImage = CType(resources.GetObject("btnUserDefined.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnUserDefined.ImageOptions.LargeImageIndex = 16
        Me.btnUserDefined.Name = "btnUserDefined"
        '
        'btnVehicleRequired
        '
        Me.btnVehicleRequired.Caption = "Vehicle Required"
        Me.btnVehicleRequired.CausesValidation = True
        Me.btnVehicleRequired.Id = 17
        Me.btnVehicleRequired.ImageOptions.Image = CType(resources.GetObject("btnVehicleRequired.ImageOptions.Image"), System.Drawing.Image)
        Me.btnVehicleRequired.ImageOptions.LargeImage = CType(resources.GetObject("btnVehicleRequired.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnVehicleRequired.ImageOptions.LargeImageIndex = 16
        Me.btnVehicleRequired.Name = "btnVehicleRequired"
        '
        'btnCreateQuote
        '
        Me.btnCreateQuote.Caption = "Quote/Order Vehicle"
        Me.btnCreateQuote.CausesValidation = True
        Me.btnCreateQuote.Id = 18
        Me.btnCreateQuote.ImageOptions.Image = CType(resources.GetObject("btnCreateQuote.ImageOptions.Image"), System.Drawing.Image)
        Me.btnCreateQuote.ImageOptions.LargeImage = CType(resources.GetObject("btnCreateQuote.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnCreateQuote.ImageOptions.LargeImageIndex = 1
        Me.btnCreateQuote.Name = "btnCreateQuote"
        '
        'btnDeleteCustomer
        '
        Me.btnDeleteCustomer.Caption = "Delete Customer"
        Me.btnDeleteCustomer.CausesValidation = True
        Me.btnDeleteCustomer.Id = 19
        Me.btnDeleteCustomer.ImageOptions.Image = CType(resources.GetObject("btnDeleteCustomer.ImageOptions.Image"), System.Drawing.Image)
        Me.btnDeleteCustomer.ImageOptions.LargeImage = CType(resources.GetObject("btnDeleteCustomer.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnDeleteCustomer.ImageOptions.LargeImageIndex = 21
        Me.btnDeleteCustomer.Name = "btnDeleteCustomer"
        ToolTipTitleItem1.Text = "Delete Customer"
        ToolTipItem1.LeftIndent = 6
        ToolTipItem1.Text = "Deletes the customer record - this is not reversible." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        SuperToolTip1.Items.Add(ToolTipTitleItem1)
        SuperToolTip1.Items.Add(ToolTipItem1)
        Me.btnDeleteCustomer.SuperTip = SuperToolTip1
        '
        'btnLoyaltyCard
        '
        Me.btnLoyaltyCard.Caption = "Loyalty Card"
        Me.btnLoyaltyCard.CausesValidation = True
        Me.btnLoyaltyCard.Id = 20
        Me.btnLoyaltyCard.ImageOptions.LargeImageIndex = 17
        Me.btnLoyaltyCard.Name = "btnLoyaltyCard"
        '
        'btnAudit
        '
        Me.btnAudit.Caption = "Audit"
        Me.btnAudit.CausesValidation = True
        Me.btnAudit.Id = 21
        Me.btnAudit.ImageOptions.Image = CType(resources.GetObject("btnAudit.ImageOptions.Image"), System.Drawing.Image)
        Me.btnAudit.ImageOptions.LargeImage = CType(resources.GetObject("btnAudit.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnAudit.ImageOptions.LargeImageIndex = 20
        Me.btnAudit.Name = "btnAudit"
        '
        'bbtnJoinCust
        '
        Me.bbtnJoinCust.Caption = "Merge Customer"
        Me.bbtnJoinCust.CausesValidation = True
        Me.bbtnJoinCust.Id = 22
        Me.bbtnJoinCust.ImageOptions.Image = CType(resources.GetObject("bbtnJoinCust.ImageOptions.Image"), System.Drawing.Image)
        Me.bbtnJoinCust.ImageOptions.LargeImage = CType(resources.GetObject("bbtnJoinCust.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.bbtnJoinCust.ImageOptions.LargeImageIndex = 23
        Me.bbtnJoinCust.Name = "bbtnJoinCust"
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.Caption = "Attachments"
        Me.BarButtonItem1.CausesValidation = True
        Me.BarButtonItem1.Id = 24
        Me.BarButtonItem1.ImageOptions.Image = CType(resources.GetObject("BarButtonItem1.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem1.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem1.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem1.ImageOptions.LargeImageIndex = 16
        Me.BarButtonItem1.Name = "BarButtonItem1"
        '
        'BarButtonItem2
        '
        Me.BarButtonItem2.Caption = "Call History"
        Me.BarButtonItem2.CausesValidation = True
        Me.BarButtonItem2.Id = 25
        Me.BarButtonItem2.ImageOptions.Image = CType(resources.GetObject("BarButtonItem2.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem2.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem2.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem2.ImageOptions.LargeImageIndex = 20
        Me.BarButtonItem2.Name = "BarButtonItem2"
        '
        'btnViewCIS
        '
        Me.btnViewCIS.Caption = "Information Sheet"
        Me.btnViewCIS.Enabled = False
        Me.btnViewCIS.Id = 26
        Me.btnViewCIS.ImageOptions.Image = CType(resources.GetObject("btnViewCIS.ImageOptions.Image"), System.Drawing.Image)
        Me.btnViewCIS.ImageOptions.LargeImage = CType(resources.GetObject("btnViewCIS.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnViewCIS.Name = "btnViewCIS"
        '
        'RibbonPage1
        '
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup1, Me.RibbonPageGroup2, Me.RibbonPageGroup10, Me.RibbonPageGroup3, Me.RibbonPageGroup6})
        Me.RibbonPage1.Name = "RibbonPage1"
        Me.RibbonPage1.Text = "Details"
        '
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnPersonal)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnBusiness)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnVehicle)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem1)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnViewCIS)
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        Me.RibbonPageGroup1.Text = "Basic Details"
        '
        'RibbonPageGroup2
        '
        Me.RibbonPageGroup2.ItemLinks.Add(Me.btnHistory)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.btnAudit)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.btnRecordContact)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.BarButtonItem2)
        Me.RibbonPageGroup2.Name = "RibbonPageGroup2"
        Me.RibbonPageGroup2.Text = "Contact History"
        '
        'RibbonPageGroup10
        '
        Me.RibbonPageGroup10.ItemLinks.Add(Me.btnUserDefined)
        Me.RibbonPageGroup10.Name = "RibbonPageGroup10"
        Me.RibbonPageGroup10.Text = "User Defined"
        '
        'RibbonPageGroup3
        '
        Me.RibbonPageGroup3.ItemLinks.Add(Me.btnPrint)
        Me.RibbonPageGroup3.Name = "RibbonPageGroup3"
        Me.RibbonPageGroup3.Text = "Print"
        '
        'RibbonPageGroup6
        '
        Me.RibbonPageGroup6.ItemLinks.Add(Me.btnCancel)
        Me.RibbonPageGroup6.ItemLinks.Add(Me.btnClose)
        Me.RibbonPageGroup6.Name = "RibbonPageGroup6"
        Me.RibbonPageGroup6.Text = "Save && Exit"
        '
        'RibbonPage2
        '
        Me.RibbonPage2.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup5, Me.ribbonGrpLoyaltyCard, Me.RibbonPageGroup4})
        Me.RibbonPage2.Name = "RibbonPage2"
        Me.RibbonPage2.Text = "Profiles"
        '
        'RibbonPageGroup5
        '
        Me.RibbonPageGroup5.ItemLinks.Add(Me.btnPartsProfile)
        Me.RibbonPageGroup5.ItemLinks.Add(Me.btnServiceProfile)
        Me.RibbonPageGroup5.ItemLinks.Add(Me.btnSalesProfile)
        Me.RibbonPageGroup5.ItemLinks.Add(Me.btnMarketingProfile)
        Me.RibbonPageGroup5.Name = "RibbonPageGroup5"
        Me.RibbonPageGroup5.Text = "Profiles"
        '
        'ribbonGrpLoyaltyCard
        '
        Me.ribbonGrpLoyaltyCard.ItemLinks.Add(Me.btnLoyaltyCard)
        Me.ribbonGrpLoyaltyCard.Name = "ribbonGrpLoyaltyCard"
        Me.ribbonGrpLoyaltyCard.Text = "Loyalty Card"
        '
        'RibbonPageGroup4
        '
        Me.RibbonPageGroup4.ItemLinks.Add(Me.btnCancel)
        Me.RibbonPageGroup4.ItemLinks.Add(Me.btnClose)
        Me.RibbonPageGroup4.Name = "RibbonPageGroup4"
        Me.RibbonPageGroup4.Text = "Save && Exit"
        '
        'RibbonPage3
        '
        Me.RibbonPage3.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup7, Me.RibbonPageGroup8, Me.RibbonPageGroup11, Me.RibbonPageGroup9})
        Me.RibbonPage3.Name = "RibbonPage3"
        Me.RibbonPage3.Text = "Actions"
        '
        'RibbonPageGroup7
        '
        Me.RibbonPageGroup7.ItemLinks.Add(Me.btnServiceAppointment)
        Me.RibbonPageGroup7.Name = "RibbonPageGroup7"
        Me.RibbonPageGroup7.Text = "Service"
        '
        'RibbonPageGroup8
        '
        Me.RibbonPageGroup8.ItemLinks.Add(Me.btnCreateEnquiry)
        Me.RibbonPageGroup8.ItemLinks.Add(Me.btnCreateQuote)
        Me.RibbonPageGroup8.ItemLinks.Add(Me.btnVehicleRequired)
        Me.RibbonPageGroup8.Name = "RibbonPageGroup8"
        Me.RibbonPageGroup8.Text = "CRM"
        '
        'RibbonPageGroup11
        '
        Me.RibbonPageGroup11.ItemLinks.Add(Me.btnDeleteCustomer)
        Me.RibbonPageGroup11.ItemLinks.Add(Me.bbtnJoinCust)
        Me.RibbonPageGroup11.Name = "RibbonPageGroup11"
        Me.RibbonPageGroup11.Text = "Delete/Merge"
        '
        'RibbonPageGroup9
        '
        Me.RibbonPageGroup9.ItemLinks.Add(Me.btnCancel)
        Me.RibbonPageGroup9.ItemLinks.Add(Me.btnClose)
        Me.RibbonPageGroup9.Name = "RibbonPageGroup9"
        Me.RibbonPageGroup9.Text = "Save && Exit"
        '
        'lblFleetSize
        '
        Me.lblFleetSize.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.lblFleetSize.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFleetSize.Appearance.ForeColor = System.Drawing.Color.DarkRed
        Me.lblFleetSize.Appearance.Options.UseBackColor = True
        Me.lblFleetSize.Appearance.Options.UseFont = True
        Me.lblFleetSize.Appearance.Options.UseForeColor = True
        Me.lblFleetSize.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblFleetSize.ImageAlign = Nothing
        Me.lblFleetSize.Location = New System.Drawing.Point(775, 40)
        Me.lblFleetSize.Name = "lblFleetSize"
        Me.lblFleetSize.Size = New System.Drawing.Size(0, 19)
        Me.lblFleetSize.TabIndex = 3
        Me.lblFleetSize.TextAlign = "MiddleCenter"
        Me.lblFleetSize.Visible = False
        '
        'btnViewVehicles
        '
        Me.btnViewVehicles.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnViewVehicles.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnViewVehicles.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnViewVehicles.Appearance.Options.UseBackColor = True
        Me.btnViewVehicles.Appearance.Options.UseFont = True
        Me.btnViewVehicles.Appearance.Options.UseForeColor = True
        Me.btnViewVehicles.DefaultButton = False
        Me.btnViewVehicles.DmsDataControl = Nothing
        Me.btnViewVehicles.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnViewVehicles.Location = New System.Drawing.Point(770, 82)
        Me.btnViewVehicles.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnViewVehicles.Name = "btnViewVehicles"
        Me.btnViewVehicles.Size = New System.Drawing.Size(89, 23)
        Me.btnViewVehicles.TabIndex = 6
        Me.btnViewVehicles.Text = "View Vehicles"
        Me.btnViewVehicles.UseVisualStyleBackColor = False
        Me.btnViewVehicles.Visible = False
        '
        'BarButtonItem3
        '
        Me.BarButtonItem3.Caption = "BarButtonItem3"
        Me.BarButtonItem3.Id = 27
        Me.BarButtonItem3.Name = "BarButtonItem3"
        '
        'frmCustomerMain
        '
        Me.Appearance.BackColor = System.Drawing.Color.White
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(1350, 1068)
        Me.Controls.Add(Me.btnViewVehicles)
        Me.Controls.Add(Me.lblFleetSize)
        Me.Controls.Add(Me.RibbonControl1)
        Me.IconOptions.Icon = CType(resources.GetObject("frmCustomerMain.IconOptions.Icon"), System.Drawing.Icon)
        Me.IconOptions.SvgImage = CType(resources.GetObject("frmCustomerMain.IconOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.IsMdiContainer = True
        Me.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Menu = Me.MainMenu1
        Me.Name = "frmCustomerMain"
        Me.Text = "Customer [BR: 0 CO: ]"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Controls.SetChildIndex(Me.RibbonControl1, 0)
        Me.Controls.SetChildIndex(Me.lblFleetSize, 0)
        Me.Controls.SetChildIndex(Me.btnViewVehicles, 0)
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
