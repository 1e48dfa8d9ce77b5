<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPurchaseLedger
    Inherits TalvoTia.frmDmsBase

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents tabAccountEnquiry As System.Windows.Forms.ToolBarButton
    Friend WithEvents tabPostInvoice As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButton5 As System.Windows.Forms.ToolBarButton
    Friend WithEvents tabClose As System.Windows.Forms.ToolBarButton
    Friend WithEvents tabPayment As System.Windows.Forms.ToolBarButton
    Friend WithEvents tabCreditors As System.Windows.Forms.ToolBarButton
    Friend WithEvents RibbonControl1 As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnAccountEnquiry As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barTransactions As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnPostInvoice As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnCreditors As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPageGroup3 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnClose As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPoPost As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnSupplierList As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnDetailedCreditors As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup4 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnChangeBranch As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnHeldInvoiceReport As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnTurnoverReport As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnSuggestedPayments As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnSetup As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPostPayment As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnImportInvoices As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnImportInvoice As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RepositoryItemCalcEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemCalcEdit
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnImportFromFile As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnRebuildBACS As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnCyroniaReport As DevExpress.XtraBars.BarButtonItem

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPurchaseLedger))
        Dim SuperToolTip1 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem1 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem1 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip2 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem2 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem2 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip3 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem3 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem3 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip4 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem4 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem4 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip5 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem5 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem5 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip6 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem6 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem6 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip7 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem7 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem7 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Me.tabAccountEnquiry = New System.Windows.Forms.ToolBarButton()
        Me.tabPostInvoice = New System.Windows.Forms.ToolBarButton()
        Me.tabPayment = New System.Windows.Forms.ToolBarButton()
        Me.tabCreditors = New System.Windows.Forms.ToolBarButton()
        Me.ToolBarButton5 = New System.Windows.Forms.ToolBarButton()
        Me.tabClose = New System.Windows.Forms.ToolBarButton()
        Me.RibbonControl1 = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.btnAccountEnquiry = New DevExpress.XtraBars.BarButtonItem()
        Me.btnPostInvoice = New DevExpress.XtraBars.BarButtonItem()
        Me.btnPostPayment = New DevExpress.XtraBars.BarButtonItem()
        Me.btnCreditors = New DevExpress.XtraBars.BarButtonItem()
        Me.btnCyroniaReport = New DevExpress.XtraBars.BarButtonItem()
        Me.btnClose = New DevExpress.XtraBars.BarButtonItem()
        Me.btnPoPost = New DevExpress.XtraBars.BarButtonItem()
        Me.btnSupplierList = New DevExpress.XtraBars.BarButtonItem()
        Me.btnDetailedCreditors = New DevExpress.XtraBars.BarButtonItem()
        Me.btnChangeBranch = New DevExpress.XtraBars.BarButtonItem()
        Me.btnHeldInvoiceReport = New DevExpress.XtraBars.BarButtonItem()
        Me.btnTurnoverReport = New DevExpress.XtraBars.BarButtonItem()
        Me.btnSuggestedPayments = New DevExpress.XtraBars.BarButtonItem()
        Me.btnSetup = New DevExpress.XtraBars.BarButtonItem()
        Me.btnImportInvoices = New DevExpress.XtraBars.BarButtonItem()
        Me.btnImportInvoice = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.btnImportFromFile = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.barTransactions = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup4 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup3 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RepositoryItemCalcEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCalcEdit()
        Me.btnRebuildBACS = New DevExpress.XtraBars.BarButtonItem()
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCalcEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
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
        '
        'tabAccountEnquiry
        '
        Me.tabAccountEnquiry.Name = "tabAccountEnquiry"
        Me.tabAccountEnquiry.Pushed = True
        Me.tabAccountEnquiry.Tag = "0"
        Me.tabAccountEnquiry.Text = "Account Enquiry"
        Me.tabAccountEnquiry.ToolTipText = "Account Enquiry"
        '
        'tabPostInvoice
        '
        Me.tabPostInvoice.Name = "tabPostInvoice"
        Me.tabPostInvoice.Tag = "1"
        Me.tabPostInvoice.Text = "Post Invoice"
        Me.tabPostInvoice.ToolTipText = "Post Purchase Invoice"
        '
        'tabPayment
        '
        Me.tabPayment.Name = "tabPayment"
        Me.tabPayment.Tag = "2"
        Me.tabPayment.Text = "Payments"
        Me.tabPayment.ToolTipText = "Process Purchase Ledger Payments"
        '
        'tabCreditors
        '
        Me.tabCreditors.Name = "tabCreditors"
        Me.tabCreditors.Tag = "3"
        Me.tabCreditors.Text = "Creditors"
        Me.tabCreditors.ToolTipText = "Creditors List"
        '
        'ToolBarButton5
        '
        Me.ToolBarButton5.Name = "ToolBarButton5"
        '
        'tabClose
        '
        Me.tabClose.Name = "tabClose"
        Me.tabClose.Tag = "99"
        Me.tabClose.Text = "Close"
        Me.tabClose.ToolTipText = "Close & Exit"
        '
        'RibbonControl1
        '
        Me.RibbonControl1.AllowMinimizeRibbon = False
        Me.RibbonControl1.AutoSizeItems = True
        Me.RibbonControl1.ExpandCollapseItem.Id = 0
        Me.RibbonControl1.Images = Me.imgIcons
        Me.RibbonControl1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl1.ExpandCollapseItem, Me.btnAccountEnquiry, Me.btnPostInvoice, Me.btnPostPayment, Me.btnCreditors, Me.btnCyroniaReport, Me.btnClose, Me.btnPoPost, Me.btnSupplierList, Me.btnDetailedCreditors, Me.btnChangeBranch, Me.btnHeldInvoiceReport, Me.btnTurnoverReport, Me.btnSuggestedPayments, Me.btnSetup, Me.btnImportInvoices, Me.btnImportInvoice, Me.BarButtonItem1, Me.btnImportFromFile, Me.btnRebuildBACS})
        Me.RibbonControl1.LargeImages = Me.imgIcons
        Me.RibbonControl1.Location = New System.Drawing.Point(5, 0)
        Me.RibbonControl1.MaxItemId = 21
        Me.RibbonControl1.Name = "RibbonControl1"
        Me.RibbonControl1.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage1})
        Me.RibbonControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCalcEdit1})
        Me.RibbonControl1.ShowApplicationButton = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonControl1.ShowDisplayOptionsMenuButton = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonControl1.ShowPageHeadersMode = DevExpress.XtraBars.Ribbon.ShowPageHeadersMode.Show
        Me.RibbonControl1.Size = New System.Drawing.Size(1345, 114)
        Me.RibbonControl1.ToolbarLocation = DevExpress.XtraBars.Ribbon.RibbonQuickAccessToolbarLocation.Hidden
        '
        'btnAccountEnquiry
        '
        Me.btnAccountEnquiry.Caption = "Account Enquiry"
        Me.btnAccountEnquiry.CausesValidation = True
        Me.btnAccountEnquiry.Id = 0
        Me.btnAccountEnquiry.ImageOptions.Image = CType(resources.GetObject("btnAccountEnquiry.ImageOptions.Image"), System.Drawing.Image)
        Me.btnAccountEnquiry.ImageOptions.LargeImage = CType(resources.GetObject("btnAccountEnquiry.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnAccountEnquiry.ImageOptions.LargeImageIndex = 5
        Me.btnAccountEnquiry.Name = "btnAccountEnquiry"
        ToolTipTitleItem1.Text = "Account Enquiry"
        ToolTipItem1.LeftIndent = 6
        ToolTipItem1.Text = "Views or creates a purchase ledger supplier account."
        SuperToolTip1.Items.Add(ToolTipTitleItem1)
        SuperToolTip1.Items.Add(ToolTipItem1)
        Me.btnAccountEnquiry.SuperTip = SuperToolTip1
        '
        'btnPostInvoice
        '
        Me.btnPostInvoice.Caption = "Post Invoice"
        Me.btnPostInvoice.CausesValidation = True
        Me.btnPostInvoice.Id = 1
        Me.btnPostInvoice.ImageOptions.Image = CType(resources.GetObject("btnPostInvoice.ImageOptions.Image"), System.Drawing.Image)
        Me.btnPostInvoice.ImageOptions.LargeImage = CType(resources.GetObject("btnPostInvoice.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnPostInvoice.ImageOptions.LargeImageIndex = 13
        Me.btnPostInvoice.Name = "btnPostInvoice"
        ToolTipTitleItem2.Text = "Post Invoice"
        ToolTipItem2.LeftIndent = 6
        ToolTipItem2.Text = "Post Suppliers Invoice to a Suppliers Account."
        SuperToolTip2.Items.Add(ToolTipTitleItem2)
        SuperToolTip2.Items.Add(ToolTipItem2)
        Me.btnPostInvoice.SuperTip = SuperToolTip2
        '
        'btnPostPayment
        '
        Me.btnPostPayment.Caption = "Payments"
        Me.btnPostPayment.CausesValidation = True
        Me.btnPostPayment.Id = 2
        Me.btnPostPayment.ImageOptions.LargeImageIndex = 17
        Me.btnPostPayment.Name = "btnPostPayment"
        ToolTipTitleItem3.Text = "Post Payments"
        ToolTipItem3.LeftIndent = 6
        ToolTipItem3.Text = "Post a payment to a supplier account"
        SuperToolTip3.Items.Add(ToolTipTitleItem3)
        SuperToolTip3.Items.Add(ToolTipItem3)
        Me.btnPostPayment.SuperTip = SuperToolTip3
        '
        'btnCreditors
        '
        Me.btnCreditors.Caption = "Creditors"
        Me.btnCreditors.CausesValidation = True
        Me.btnCreditors.Id = 3
        Me.btnCreditors.ImageOptions.Image = CType(resources.GetObject("btnCreditors.ImageOptions.Image"), System.Drawing.Image)
        Me.btnCreditors.ImageOptions.LargeImage = CType(resources.GetObject("btnCreditors.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnCreditors.ImageOptions.LargeImageIndex = 20
        Me.btnCreditors.Name = "btnCreditors"
        ToolTipTitleItem4.Text = "Creditors"
        ToolTipItem4.LeftIndent = 6
        ToolTipItem4.Text = "Displays a Creditors list "
        SuperToolTip4.Items.Add(ToolTipTitleItem4)
        SuperToolTip4.Items.Add(ToolTipItem4)
        Me.btnCreditors.SuperTip = SuperToolTip4
        '
        'btnCyroniaReport
        '
        Me.btnCyroniaReport.Caption = "CYRONIA"
        Me.btnCyroniaReport.CausesValidation = True
        Me.btnCyroniaReport.Id = 4
        Me.btnCyroniaReport.ImageOptions.Image = CType(resources.GetObject("btnCyroniaReport.ImageOptions.Image"), System.Drawing.Image)
        Me.btnCyroniaReport.ImageOptions.LargeImage = CType(resources.GetObject("btnCyroniaReport.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnCyroniaReport.ImageOptions.LargeImageIndex = 20
        Me.btnCyroniaReport.Name = "btnCyroniaReport"
        ToolTipTitleItem5.Text = "Cyronia Report"
        ToolTipItem5.LeftIndent = 6
        ToolTipItem5.Text = "Produces a schedule of all CYRONIA entries up to a certain date"
        SuperToolTip5.Items.Add(ToolTipTitleItem5)
        SuperToolTip5.Items.Add(ToolTipItem5)
        Me.btnCyroniaReport.SuperTip = SuperToolTip5
        '
        'btnClose
        '
        Me.btnClose.Caption = "Close"
        Me.btnClose.CausesValidation = True
        Me.btnClose.Id = 5
        Me.btnClose.ImageOptions.Image = CType(resources.GetObject("btnClose.ImageOptions.Image"), System.Drawing.Image)
        Me.btnClose.ImageOptions.LargeImage = CType(resources.GetObject("btnClose.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnClose.ImageOptions.LargeImageIndex = 0
        Me.btnClose.Name = "btnClose"
        ToolTipTitleItem6.Text = "Close"
        ToolTipItem6.LeftIndent = 6
        ToolTipItem6.Text = "Exits Purchase Ledger"
        SuperToolTip6.Items.Add(ToolTipTitleItem6)
        SuperToolTip6.Items.Add(ToolTipItem6)
        Me.btnClose.SuperTip = SuperToolTip6
        '
        'btnPoPost
        '
        Me.btnPoPost.Caption = "Post Invoice from PO"
        Me.btnPoPost.Id = 7
        Me.btnPoPost.ImageOptions.LargeImageIndex = 22
        Me.btnPoPost.Name = "btnPoPost"
        '
        'btnSupplierList
        '
        Me.btnSupplierList.Caption = "Supplier List"
        Me.btnSupplierList.CausesValidation = True
        Me.btnSupplierList.Id = 8
        Me.btnSupplierList.ImageOptions.Image = CType(resources.GetObject("btnSupplierList.ImageOptions.Image"), System.Drawing.Image)
        Me.btnSupplierList.ImageOptions.LargeImage = CType(resources.GetObject("btnSupplierList.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnSupplierList.ImageOptions.LargeImageIndex = 20
        Me.btnSupplierList.Name = "btnSupplierList"
        '
        'btnDetailedCreditors
        '
        Me.btnDetailedCreditors.Caption = "Detailed Creditors"
        Me.btnDetailedCreditors.CausesValidation = True
        Me.btnDetailedCreditors.Id = 9
        Me.btnDetailedCreditors.ImageOptions.Image = CType(resources.GetObject("btnDetailedCreditors.ImageOptions.Image"), System.Drawing.Image)
        Me.btnDetailedCreditors.ImageOptions.LargeImage = CType(resources.GetObject("btnDetailedCreditors.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnDetailedCreditors.ImageOptions.LargeImageIndex = 20
        Me.btnDetailedCreditors.Name = "btnDetailedCreditors"
        ToolTipTitleItem7.Text = "Detailed Creditors"
        ToolTipItem7.LeftIndent = 6
        ToolTipItem7.Text = "Detailed invoice by Invoice creditors list"
        SuperToolTip7.Items.Add(ToolTipTitleItem7)
        SuperToolTip7.Items.Add(ToolTipItem7)
        Me.btnDetailedCreditors.SuperTip = SuperToolTip7
        '
        'btnChangeBranch
        '
        Me.btnChangeBranch.Caption = "Change Branch"
        Me.btnChangeBranch.CausesValidation = True
        Me.btnChangeBranch.Id = 10
        Me.btnChangeBranch.ImageOptions.Image = CType(resources.GetObject("btnChangeBranch.ImageOptions.Image"), System.Drawing.Image)
        Me.btnChangeBranch.ImageOptions.LargeImage = CType(resources.GetObject("btnChangeBranch.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnChangeBranch.ImageOptions.LargeImageIndex = 11
        Me.btnChangeBranch.Name = "btnChangeBranch"
        '
        'btnHeldInvoiceReport
        '
        Me.btnHeldInvoiceReport.Caption = "Held Invoices"
        Me.btnHeldInvoiceReport.CausesValidation = True
        Me.btnHeldInvoiceReport.Id = 11
        Me.btnHeldInvoiceReport.ImageOptions.Image = CType(resources.GetObject("btnHeldInvoiceReport.ImageOptions.Image"), System.Drawing.Image)
        Me.btnHeldInvoiceReport.ImageOptions.LargeImage = CType(resources.GetObject("btnHeldInvoiceReport.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnHeldInvoiceReport.ImageOptions.LargeImageIndex = 20
        Me.btnHeldInvoiceReport.Name = "btnHeldInvoiceReport"
        '
        'btnTurnoverReport
        '
        Me.btnTurnoverReport.Caption = "Turnover Report"
        Me.btnTurnoverReport.CausesValidation = True
        Me.btnTurnoverReport.Id = 12
        Me.btnTurnoverReport.ImageOptions.Image = CType(resources.GetObject("btnTurnoverReport.ImageOptions.Image"), System.Drawing.Image)
        Me.btnTurnoverReport.ImageOptions.LargeImage = CType(resources.GetObject("btnTurnoverReport.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnTurnoverReport.ImageOptions.LargeImageIndex = 20
        Me.btnTurnoverReport.Name = "btnTurnoverReport"
        '
        'btnSuggestedPayments
        '
        Me.btnSuggestedPayments.Caption = "Suggested Payments"
        Me.btnSuggestedPayments.CausesValidation = True
        Me.btnSuggestedPayments.Id = 13
        Me.btnSuggestedPayments.ImageOptions.Image = CType(resources.GetObject("btnSuggestedPayments.ImageOptions.Image"), System.Drawing.Image)
        Me.btnSuggestedPayments.ImageOptions.LargeImage = CType(resources.GetObject("btnSuggestedPayments.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnSuggestedPayments.ImageOptions.LargeImageIndex = 16
        Me.btnSuggestedPayments.Name = "btnSuggestedPayments"
        '
        'btnSetup
        '
        Me.btnSetup.Caption = "Setup"
        Me.btnSetup.CausesValidation = True
        Me.btnSetup.Id = 14
        Me.btnSetup.ImageOptions.Image = CType(resources.GetObject("btnSetup.ImageOptions.Image"), System.Drawing.Image)
        Me.btnSetup.ImageOptions.LargeImage = CType(resources.GetObject("btnSetup.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnSetup.ImageOptions.LargeImageIndex = 12
        Me.btnSetup.Name = "btnSetup"
        '
        'btnImportInvoices
        '
        Me.btnImportInvoices.Caption = "Import Invoices"
        Me.btnImportInvoices.Id = 15
        Me.btnImportInvoices.ImageOptions.SvgImage = CType(resources.GetObject("btnImportInvoices.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnImportInvoices.Name = "btnImportInvoices"
        '
        'btnImportInvoice
        '
        Me.btnImportInvoice.Caption = "Post from Archive"
        Me.btnImportInvoice.Id = 16
        Me.btnImportInvoice.ImageOptions.SvgImage = CType(resources.GetObject("btnImportInvoice.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnImportInvoice.Name = "btnImportInvoice"
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.Caption = "Import Invoices"
        Me.BarButtonItem1.Id = 18
        Me.BarButtonItem1.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem1.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem1.Name = "BarButtonItem1"
        '
        'btnImportFromFile
        '
        Me.btnImportFromFile.Caption = "Import Invoices"
        Me.btnImportFromFile.Id = 19
        Me.btnImportFromFile.ImageOptions.SvgImage = CType(resources.GetObject("btnImportFromFile.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnImportFromFile.Name = "btnImportFromFile"
        '
        'RibbonPage1
        '
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup1, Me.barTransactions, Me.RibbonPageGroup2, Me.RibbonPageGroup4, Me.RibbonPageGroup3})
        Me.RibbonPage1.Name = "RibbonPage1"
        Me.RibbonPage1.Text = "RibbonPage1"
        '
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnAccountEnquiry)
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        Me.RibbonPageGroup1.Text = "Supplier"
        '
        'barTransactions
        '
        Me.barTransactions.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.barTransactions.ItemLinks.Add(Me.btnPostInvoice)
        Me.barTransactions.ItemLinks.Add(Me.btnPostPayment)
        Me.barTransactions.ItemLinks.Add(Me.btnImportInvoice)
        Me.barTransactions.ItemLinks.Add(Me.btnImportFromFile)
        Me.barTransactions.Name = "barTransactions"
        Me.barTransactions.Text = "Transactions"
        '
        'RibbonPageGroup2
        '
        Me.RibbonPageGroup2.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonPageGroup2.ItemLinks.Add(Me.btnCreditors)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.btnDetailedCreditors)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.btnCyroniaReport)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.btnSupplierList)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.btnHeldInvoiceReport)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.btnTurnoverReport)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.btnSuggestedPayments)
        Me.RibbonPageGroup2.Name = "RibbonPageGroup2"
        Me.RibbonPageGroup2.Text = "Reports"
        '
        'RibbonPageGroup4
        '
        Me.RibbonPageGroup4.ItemLinks.Add(Me.btnChangeBranch)
        Me.RibbonPageGroup4.ItemLinks.Add(Me.btnSetup)
        Me.RibbonPageGroup4.ItemLinks.Add(Me.btnRebuildBACS)
        Me.RibbonPageGroup4.Name = "RibbonPageGroup4"
        Me.RibbonPageGroup4.Text = "Utilities"
        '
        'RibbonPageGroup3
        '
        Me.RibbonPageGroup3.ItemLinks.Add(Me.btnClose)
        Me.RibbonPageGroup3.Name = "RibbonPageGroup3"
        Me.RibbonPageGroup3.Text = "Close and Exit"
        '
        'RepositoryItemCalcEdit1
        '
        Me.RepositoryItemCalcEdit1.AutoHeight = False
        Me.RepositoryItemCalcEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCalcEdit1.Name = "RepositoryItemCalcEdit1"
        '
        'btnRebuildBACS
        '
        Me.btnRebuildBACS.Caption = "Rebuild BACS"
        Me.btnRebuildBACS.Id = 20
        Me.btnRebuildBACS.ImageOptions.Image = CType(resources.GetObject("btnRebuildBACS.ImageOptions.Image"), System.Drawing.Image)
        Me.btnRebuildBACS.ImageOptions.LargeImage = CType(resources.GetObject("btnRebuildBACS.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnRebuildBACS.Name = "btnRebuildBACS"
        '
        'frmPurchaseLedger
        '
        Me.Appearance.BackColor = System.Drawing.Color.AliceBlue
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(1350, 709)
        Me.Controls.Add(Me.RibbonControl1)
        Me.IconOptions.Icon = CType(resources.GetObject("frmPurchaseLedger.IconOptions.Icon"), System.Drawing.Icon)
        Me.IconOptions.SvgImage = CType(resources.GetObject("frmPurchaseLedger.IconOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.IsMdiContainer = True
        Me.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "frmPurchaseLedger"
        Me.Text = "Purchase Ledger [BR: 0 CO: ]"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Controls.SetChildIndex(Me.RibbonControl1, 0)
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCalcEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
