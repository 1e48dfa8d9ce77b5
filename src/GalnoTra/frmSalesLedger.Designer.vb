<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSalesLedger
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

    Friend WithEvents tbAccountEnquiry As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbInvoicePosting As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbReceiptPosting As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbClose As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbDebtors As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbCopyBatch As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbStatements As System.Windows.Forms.ToolBarButton
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuTillRec As System.Windows.Forms.MenuItem
    Friend WithEvents RibbonControl1 As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnEnquiry As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btPostInvoice As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPostReceipt As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup3 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnDebtors As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnTillRec As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup4 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnClose As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPrintStatements As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnCustomerList As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup5 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnSetup As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup6 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnChangeBranch As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnJournal As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnTurnoverReport As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnSlDetailedDebtors As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnConsolidatedInvoices As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnImportInvoice As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnBatchReport As DevExpress.XtraBars.BarButtonItem

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSalesLedger))
        Dim SuperToolTip9 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem31 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem31 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip8 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem29 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem29 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip7 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem27 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem27 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip6 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem25 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem25 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip2 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem3 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem3 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip3 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem5 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem5 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip4 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem7 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem7 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip20 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem39 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem39 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip5 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem9 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem9 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Me.tbAccountEnquiry = New System.Windows.Forms.ToolBarButton()
        Me.tbInvoicePosting = New System.Windows.Forms.ToolBarButton()
        Me.tbReceiptPosting = New System.Windows.Forms.ToolBarButton()
        Me.tbClose = New System.Windows.Forms.ToolBarButton()
        Me.tbDebtors = New System.Windows.Forms.ToolBarButton()
        Me.tbCopyBatch = New System.Windows.Forms.ToolBarButton()
        Me.tbStatements = New System.Windows.Forms.ToolBarButton()
        Me.MenuItem2 = New System.Windows.Forms.MenuItem()
        Me.mnuTillRec = New System.Windows.Forms.MenuItem()
        Me.RibbonControl1 = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.btnEnquiry = New DevExpress.XtraBars.BarButtonItem()
        Me.btPostInvoice = New DevExpress.XtraBars.BarButtonItem()
        Me.btnPostReceipt = New DevExpress.XtraBars.BarButtonItem()
        Me.btnDebtors = New DevExpress.XtraBars.BarButtonItem()
        Me.btnPrintStatements = New DevExpress.XtraBars.BarButtonItem()
        Me.btnBatchReport = New DevExpress.XtraBars.BarButtonItem()
        Me.btnTillRec = New DevExpress.XtraBars.BarButtonItem()
        Me.btnClose = New DevExpress.XtraBars.BarButtonItem()
        Me.btnCustomerList = New DevExpress.XtraBars.BarButtonItem()
        Me.btnSetup = New DevExpress.XtraBars.BarButtonItem()
        Me.btnChangeBranch = New DevExpress.XtraBars.BarButtonItem()
        Me.btnJournal = New DevExpress.XtraBars.BarButtonItem()
        Me.btnTurnoverReport = New DevExpress.XtraBars.BarButtonItem()
        Me.btnSlDetailedDebtors = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.btnConsolidatedInvoices = New DevExpress.XtraBars.BarButtonItem()
        Me.btnImportInvoice = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup3 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup5 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup6 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup4 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(0, 685)
        Me.StatusBar1.Size = New System.Drawing.Size(0, 0)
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
        'tbAccountEnquiry
        '
        Me.tbAccountEnquiry.Name = "tbAccountEnquiry"
        Me.tbAccountEnquiry.Pushed = True
        Me.tbAccountEnquiry.Tag = "0"
        Me.tbAccountEnquiry.Text = "Enquiry"
        Me.tbAccountEnquiry.ToolTipText = "Sales Ledger Account Enquiry"
        '
        'tbInvoicePosting
        '
        Me.tbInvoicePosting.Name = "tbInvoicePosting"
        Me.tbInvoicePosting.Tag = "1"
        Me.tbInvoicePosting.Text = "Invoice Posting"
        Me.tbInvoicePosting.ToolTipText = "Invoice Posting"
        '
        'tbReceiptPosting
        '
        Me.tbReceiptPosting.Name = "tbReceiptPosting"
        Me.tbReceiptPosting.Tag = "2"
        Me.tbReceiptPosting.Text = "Receipts"
        Me.tbReceiptPosting.ToolTipText = "Post a Receipt"
        '
        'tbClose
        '
        Me.tbClose.Name = "tbClose"
        Me.tbClose.Tag = "99"
        Me.tbClose.Text = "Close"
        Me.tbClose.ToolTipText = "Exit"
        '
        'tbDebtors
        '
        Me.tbDebtors.Name = "tbDebtors"
        Me.tbDebtors.Tag = "3"
        Me.tbDebtors.Text = "Debtors"
        Me.tbDebtors.ToolTipText = "Debtors Report"
        '
        'tbCopyBatch
        '
        Me.tbCopyBatch.Name = "tbCopyBatch"
        Me.tbCopyBatch.Tag = "4"
        Me.tbCopyBatch.Text = "Copy Batch"
        '
        'tbStatements
        '
        Me.tbStatements.Name = "tbStatements"
        Me.tbStatements.Tag = "5"
        Me.tbStatements.Text = "Statements"
        '
        'MenuItem2
        '
        Me.MenuItem2.Index = -1
        Me.MenuItem2.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuTillRec})
        Me.MenuItem2.Text = "Reports"
        '
        'mnuTillRec
        '
        Me.mnuTillRec.Index = 0
        Me.mnuTillRec.Text = "Till Reconciliation"
        '
        'RibbonControl1
        '
        Me.RibbonControl1.ExpandCollapseItem.Id = 0
        Me.RibbonControl1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl1.ExpandCollapseItem, Me.btnEnquiry, Me.btPostInvoice, Me.btnPostReceipt, Me.btnDebtors, Me.btnPrintStatements, Me.btnBatchReport, Me.btnTillRec, Me.btnClose, Me.btnCustomerList, Me.btnSetup, Me.btnChangeBranch, Me.btnJournal, Me.btnTurnoverReport, Me.btnSlDetailedDebtors, Me.BarButtonItem1, Me.btnConsolidatedInvoices, Me.btnImportInvoice})
        Me.RibbonControl1.LargeImages = Me.imgIcons
        Me.RibbonControl1.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl1.MaxItemId = 18
        Me.RibbonControl1.Name = "RibbonControl1"
        Me.RibbonControl1.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage1})
        Me.RibbonControl1.ShowApplicationButton = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonControl1.ShowPageHeadersMode = DevExpress.XtraBars.Ribbon.ShowPageHeadersMode.ShowOnMultiplePages
        Me.RibbonControl1.Size = New System.Drawing.Size(1350, 116)
        Me.RibbonControl1.ToolbarLocation = DevExpress.XtraBars.Ribbon.RibbonQuickAccessToolbarLocation.Hidden
        '
        'btnEnquiry
        '
        Me.btnEnquiry.Caption = "Enquiry"
        Me.btnEnquiry.CausesValidation = True
        Me.btnEnquiry.Id = 0
        Me.btnEnquiry.ImageOptions.Image = CType(resources.GetObject("btnEnquiry.ImageOptions.Image"), System.Drawing.Image)
        Me.btnEnquiry.ImageOptions.LargeImage = CType(resources.GetObject("btnEnquiry.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnEnquiry.ImageOptions.LargeImageIndex = 5
        Me.btnEnquiry.Name = "btnEnquiry"
        ToolTipTitleItem31.Text = "Sales Ledger Enquiry"
        ToolTipItem31.LeftIndent = 6
        ToolTipItem31.Text = "View or Create a Sales Ledger Account"
        SuperToolTip9.Items.Add(ToolTipTitleItem31)
        SuperToolTip9.Items.Add(ToolTipItem31)
        Me.btnEnquiry.SuperTip = SuperToolTip9
        '
        'btPostInvoice
        '
        Me.btPostInvoice.Caption = "Invoice"
        Me.btPostInvoice.CausesValidation = True
        Me.btPostInvoice.Id = 1
        Me.btPostInvoice.ImageOptions.Image = CType(resources.GetObject("btPostInvoice.ImageOptions.Image"), System.Drawing.Image)
        Me.btPostInvoice.ImageOptions.LargeImage = CType(resources.GetObject("btPostInvoice.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btPostInvoice.ImageOptions.LargeImageIndex = 1
        Me.btPostInvoice.Name = "btPostInvoice"
        ToolTipTitleItem29.Text = "Invoice Post"
        ToolTipItem29.LeftIndent = 6
        ToolTipItem29.Text = "Post an Invoice (or ceredit note) to a Sales Ledger Account"
        SuperToolTip8.Items.Add(ToolTipTitleItem29)
        SuperToolTip8.Items.Add(ToolTipItem29)
        Me.btPostInvoice.SuperTip = SuperToolTip8
        '
        'btnPostReceipt
        '
        Me.btnPostReceipt.Caption = "Receipt"
        Me.btnPostReceipt.CausesValidation = True
        Me.btnPostReceipt.Id = 2
        Me.btnPostReceipt.ImageOptions.LargeImageIndex = 17
        Me.btnPostReceipt.Name = "btnPostReceipt"
        ToolTipTitleItem27.Text = "Post Receipt"
        ToolTipItem27.LeftIndent = 6
        ToolTipItem27.Text = "Post a Receipt to a Sales Ledger Account."
        SuperToolTip7.Items.Add(ToolTipTitleItem27)
        SuperToolTip7.Items.Add(ToolTipItem27)
        Me.btnPostReceipt.SuperTip = SuperToolTip7
        '
        'btnDebtors
        '
        Me.btnDebtors.Caption = "Debtors"
        Me.btnDebtors.CausesValidation = True
        Me.btnDebtors.Id = 3
        Me.btnDebtors.ImageOptions.Image = CType(resources.GetObject("btnDebtors.ImageOptions.Image"), System.Drawing.Image)
        Me.btnDebtors.ImageOptions.LargeImage = CType(resources.GetObject("btnDebtors.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnDebtors.ImageOptions.LargeImageIndex = 20
        Me.btnDebtors.Name = "btnDebtors"
        ToolTipTitleItem25.Text = "Debtors Report"
        ToolTipItem25.LeftIndent = 6
        ToolTipItem25.Text = "View Debtors List"
        SuperToolTip6.Items.Add(ToolTipTitleItem25)
        SuperToolTip6.Items.Add(ToolTipItem25)
        Me.btnDebtors.SuperTip = SuperToolTip6
        '
        'btnPrintStatements
        '
        Me.btnPrintStatements.Caption = "Statements"
        Me.btnPrintStatements.CausesValidation = True
        Me.btnPrintStatements.Id = 4
        Me.btnPrintStatements.ImageOptions.Image = CType(resources.GetObject("btnPrintStatements.ImageOptions.Image"), System.Drawing.Image)
        Me.btnPrintStatements.ImageOptions.LargeImage = CType(resources.GetObject("btnPrintStatements.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnPrintStatements.ImageOptions.LargeImageIndex = 16
        Me.btnPrintStatements.Name = "btnPrintStatements"
        ToolTipTitleItem3.Text = "Statements"
        ToolTipItem3.LeftIndent = 6
        ToolTipItem3.Text = "Print Statements to Customers"
        SuperToolTip2.Items.Add(ToolTipTitleItem3)
        SuperToolTip2.Items.Add(ToolTipItem3)
        Me.btnPrintStatements.SuperTip = SuperToolTip2
        '
        'btnBatchReport
        '
        Me.btnBatchReport.Caption = "Batch"
        Me.btnBatchReport.CausesValidation = True
        Me.btnBatchReport.Id = 5
        Me.btnBatchReport.ImageOptions.Image = CType(resources.GetObject("btnBatchReport.ImageOptions.Image"), System.Drawing.Image)
        Me.btnBatchReport.ImageOptions.LargeImage = CType(resources.GetObject("btnBatchReport.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnBatchReport.ImageOptions.LargeImageIndex = 22
        Me.btnBatchReport.Name = "btnBatchReport"
        ToolTipTitleItem5.Text = "Batch Report"
        ToolTipItem5.LeftIndent = 6
        ToolTipItem5.Text = "Print Copy Batch Report"
        SuperToolTip3.Items.Add(ToolTipTitleItem5)
        SuperToolTip3.Items.Add(ToolTipItem5)
        Me.btnBatchReport.SuperTip = SuperToolTip3
        '
        'btnTillRec
        '
        Me.btnTillRec.Caption = "Till Reconciliation"
        Me.btnTillRec.CausesValidation = True
        Me.btnTillRec.Id = 6
        Me.btnTillRec.ImageOptions.Image = CType(resources.GetObject("btnTillRec.ImageOptions.Image"), System.Drawing.Image)
        Me.btnTillRec.ImageOptions.LargeImage = CType(resources.GetObject("btnTillRec.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnTillRec.ImageOptions.LargeImageIndex = 8
        Me.btnTillRec.Name = "btnTillRec"
        ToolTipTitleItem7.Text = "Till Reconciliation"
        ToolTipItem7.LeftIndent = 6
        ToolTipItem7.Text = "Print Till Reconciliation Report"
        SuperToolTip4.Items.Add(ToolTipTitleItem7)
        SuperToolTip4.Items.Add(ToolTipItem7)
        Me.btnTillRec.SuperTip = SuperToolTip4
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
        ToolTipTitleItem39.Text = "Close"
        ToolTipItem39.LeftIndent = 6
        ToolTipItem39.Text = "Exit Sales Ledger"
        SuperToolTip20.Items.Add(ToolTipTitleItem39)
        SuperToolTip20.Items.Add(ToolTipItem39)
        Me.btnClose.SuperTip = SuperToolTip20
        '
        'btnCustomerList
        '
        Me.btnCustomerList.Caption = "Customer List"
        Me.btnCustomerList.CausesValidation = True
        Me.btnCustomerList.Id = 8
        Me.btnCustomerList.ImageOptions.Image = CType(resources.GetObject("btnCustomerList.ImageOptions.Image"), System.Drawing.Image)
        Me.btnCustomerList.ImageOptions.LargeImage = CType(resources.GetObject("btnCustomerList.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnCustomerList.ImageOptions.LargeImageIndex = 20
        Me.btnCustomerList.Name = "btnCustomerList"
        '
        'btnSetup
        '
        Me.btnSetup.Caption = "Setup"
        Me.btnSetup.CausesValidation = True
        Me.btnSetup.Id = 9
        Me.btnSetup.ImageOptions.Image = CType(resources.GetObject("btnSetup.ImageOptions.Image"), System.Drawing.Image)
        Me.btnSetup.ImageOptions.LargeImage = CType(resources.GetObject("btnSetup.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnSetup.ImageOptions.LargeImageIndex = 12
        Me.btnSetup.Name = "btnSetup"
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
        'btnJournal
        '
        Me.btnJournal.Caption = "Sales > Nominal Journal"
        Me.btnJournal.CausesValidation = True
        Me.btnJournal.Id = 11
        Me.btnJournal.ImageOptions.Image = CType(resources.GetObject("btnJournal.ImageOptions.Image"), System.Drawing.Image)
        Me.btnJournal.ImageOptions.LargeImage = CType(resources.GetObject("btnJournal.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnJournal.ImageOptions.LargeImageIndex = 13
        Me.btnJournal.Name = "btnJournal"
        '
        'btnTurnoverReport
        '
        Me.btnTurnoverReport.Caption = "Turnover Report"
        Me.btnTurnoverReport.CausesValidation = True
        Me.btnTurnoverReport.Id = 13
        Me.btnTurnoverReport.ImageOptions.Image = CType(resources.GetObject("btnTurnoverReport.ImageOptions.Image"), System.Drawing.Image)
        Me.btnTurnoverReport.ImageOptions.LargeImage = CType(resources.GetObject("btnTurnoverReport.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnTurnoverReport.ImageOptions.LargeImageIndex = 20
        Me.btnTurnoverReport.Name = "btnTurnoverReport"
        '
        'btnSlDetailedDebtors
        '
        Me.btnSlDetailedDebtors.Caption = "Detailed Debtors"
        Me.btnSlDetailedDebtors.CausesValidation = True
        Me.btnSlDetailedDebtors.Id = 14
        Me.btnSlDetailedDebtors.ImageOptions.Image = CType(resources.GetObject("btnSlDetailedDebtors.ImageOptions.Image"), System.Drawing.Image)
        Me.btnSlDetailedDebtors.ImageOptions.LargeImage = CType(resources.GetObject("btnSlDetailedDebtors.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnSlDetailedDebtors.ImageOptions.LargeImageIndex = 20
        Me.btnSlDetailedDebtors.Name = "btnSlDetailedDebtors"
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.Caption = "BarButtonItem1"
        Me.BarButtonItem1.Id = 15
        Me.BarButtonItem1.Name = "BarButtonItem1"
        '
        'btnConsolidatedInvoices
        '
        Me.btnConsolidatedInvoices.Caption = "Consolidated Invoices"
        Me.btnConsolidatedInvoices.CausesValidation = True
        Me.btnConsolidatedInvoices.Id = 16
        Me.btnConsolidatedInvoices.ImageOptions.Image = CType(resources.GetObject("btnConsolidatedInvoices.ImageOptions.Image"), System.Drawing.Image)
        Me.btnConsolidatedInvoices.ImageOptions.LargeImage = CType(resources.GetObject("btnConsolidatedInvoices.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnConsolidatedInvoices.ImageOptions.LargeImageIndex = 17
        Me.btnConsolidatedInvoices.Name = "btnConsolidatedInvoices"
        '
        'btnImportInvoice
        '
        Me.btnImportInvoice.Caption = "Import Invoices"
        Me.btnImportInvoice.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.btnImportInvoice.CausesValidation = True
        Me.btnImportInvoice.Id = 17
        Me.btnImportInvoice.ImageOptions.Image = CType(resources.GetObject("btnImportInvoice.ImageOptions.Image"), System.Drawing.Image)
        Me.btnImportInvoice.ImageOptions.LargeImage = CType(resources.GetObject("btnImportInvoice.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnImportInvoice.ImageOptions.LargeImageIndex = 8
        Me.btnImportInvoice.Name = "btnImportInvoice"
        '
        'RibbonPage1
        '
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup1, Me.RibbonPageGroup2, Me.RibbonPageGroup3, Me.RibbonPageGroup5, Me.RibbonPageGroup6, Me.RibbonPageGroup4})
        Me.RibbonPage1.Name = "RibbonPage1"
        Me.RibbonPage1.Text = "RibbonPage1"
        '
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnEnquiry)
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        Me.RibbonPageGroup1.Text = "Enquiry"
        '
        'RibbonPageGroup2
        '
        Me.RibbonPageGroup2.ItemLinks.Add(Me.btPostInvoice)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.btnPostReceipt)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.btnJournal)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.btnConsolidatedInvoices)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.btnImportInvoice)
        Me.RibbonPageGroup2.Name = "RibbonPageGroup2"
        Me.RibbonPageGroup2.Text = "Posting"
        '
        'RibbonPageGroup3
        '
        Me.RibbonPageGroup3.ItemLinks.Add(Me.btnDebtors)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.btnSlDetailedDebtors)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.btnPrintStatements)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.btnCustomerList)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.btnBatchReport)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.btnTillRec)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.btnTurnoverReport)
        Me.RibbonPageGroup3.Name = "RibbonPageGroup3"
        Me.RibbonPageGroup3.Text = "Reports"
        '
        'RibbonPageGroup5
        '
        Me.RibbonPageGroup5.ItemLinks.Add(Me.btnSetup)
        Me.RibbonPageGroup5.Name = "RibbonPageGroup5"
        Me.RibbonPageGroup5.Text = "Setup"
        '
        'RibbonPageGroup6
        '
        Me.RibbonPageGroup6.ItemLinks.Add(Me.btnChangeBranch)
        Me.RibbonPageGroup6.Name = "RibbonPageGroup6"
        Me.RibbonPageGroup6.Text = "Change Branch"
        '
        'RibbonPageGroup4
        '
        Me.RibbonPageGroup4.ItemLinks.Add(Me.btnClose)
        Me.RibbonPageGroup4.Name = "RibbonPageGroup4"
        Me.RibbonPageGroup4.Text = "Close"
        '
        'frmSalesLedger
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(1350, 709)
        Me.Controls.Add(Me.RibbonControl1)
        Me.IsMdiContainer = True
        Me.Name = "frmSalesLedger"
        Me.Text = "Sales Ledger"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Controls.SetChildIndex(Me.RibbonControl1, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
