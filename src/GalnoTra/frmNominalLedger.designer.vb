<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmNominalLedger
    Inherits TalvoTia.frmDmsBase

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    Friend WithEvents tabJournal As System.Windows.Forms.ToolBarButton
    Friend WithEvents tabClose As System.Windows.Forms.ToolBarButton
    Friend WithEvents tabTrialBalance As System.Windows.Forms.ToolBarButton
    Friend WithEvents tabTransactionReport As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbCopyBatch As System.Windows.Forms.ToolBarButton
    Friend WithEvents tabPeriodEnd As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbDayBooks As System.Windows.Forms.ToolBarButton

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmNominalLedger))
        Dim SuperToolTip31 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem31 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem31 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip32 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem32 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem32 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip33 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem33 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem33 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip34 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem34 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem34 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip35 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem35 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem35 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip36 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem36 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem36 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip37 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem37 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem37 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip38 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem38 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem38 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip39 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem39 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem39 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip40 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem40 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem40 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip41 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem41 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem41 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip42 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem42 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem42 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip43 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem43 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem43 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip44 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem44 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem44 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip45 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem45 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem45 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Me.tabJournal = New System.Windows.Forms.ToolBarButton()
        Me.tabClose = New System.Windows.Forms.ToolBarButton()
        Me.tabTrialBalance = New System.Windows.Forms.ToolBarButton()
        Me.tabTransactionReport = New System.Windows.Forms.ToolBarButton()
        Me.tbCopyBatch = New System.Windows.Forms.ToolBarButton()
        Me.tabPeriodEnd = New System.Windows.Forms.ToolBarButton()
        Me.tbDayBooks = New System.Windows.Forms.ToolBarButton()
        Me.RibbonControl1 = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.btnJournal = New DevExpress.XtraBars.BarButtonItem()
        Me.btnLedgerReports = New DevExpress.XtraBars.BarButtonItem()
        Me.btnTransactionRpt = New DevExpress.XtraBars.BarButtonItem()
        Me.btnCopyBatch = New DevExpress.XtraBars.BarButtonItem()
        Me.btnDayBooks = New DevExpress.XtraBars.BarButtonItem()
        Me.btnSetup = New DevExpress.XtraBars.BarButtonItem()
        Me.btnClose = New DevExpress.XtraBars.BarButtonItem()
        Me.btnViewNominalAccount = New DevExpress.XtraBars.BarButtonItem()
        Me.btnScheduleAccount = New DevExpress.XtraBars.BarButtonItem()
        Me.btnReconcileBalanceSheet = New DevExpress.XtraBars.BarButtonItem()
        Me.btnReverseJournal = New DevExpress.XtraBars.BarButtonItem()
        Me.btnChangeBranch = New DevExpress.XtraBars.BarButtonItem()
        Me.btnSalesJournal = New DevExpress.XtraBars.BarButtonItem()
        Me.btnPurchaseJournal = New DevExpress.XtraBars.BarButtonItem()
        Me.btnSlPlJournal = New DevExpress.XtraBars.BarButtonItem()
        Me.btnCreateRecurringJournal = New DevExpress.XtraBars.BarButtonItem()
        Me.btnRecurringJournalList = New DevExpress.XtraBars.BarButtonItem()
        Me.btnPostRecurringJournals = New DevExpress.XtraBars.BarButtonItem()
        Me.btnCompositeExport = New DevExpress.XtraBars.BarButtonItem()
        Me.btnExportManAccs = New DevExpress.XtraBars.BarButtonItem()
        Me.btnLinkNominal = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup10 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup4 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPage2 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup6 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup8 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPage3 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup5 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup7 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup3 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup9 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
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
        'tabJournal
        '
        Me.tabJournal.Name = "tabJournal"
        Me.tabJournal.Tag = "0"
        Me.tabJournal.Text = "Journal"
        Me.tabJournal.ToolTipText = "Nominal Ledger Journal"
        '
        'tabClose
        '
        Me.tabClose.Name = "tabClose"
        Me.tabClose.Tag = "99"
        Me.tabClose.Text = "Close"
        '
        'tabTrialBalance
        '
        Me.tabTrialBalance.Name = "tabTrialBalance"
        Me.tabTrialBalance.Tag = "1"
        Me.tabTrialBalance.Text = "Ledger Reports"
        Me.tabTrialBalance.ToolTipText = "Ledger Reports"
        '
        'tabTransactionReport
        '
        Me.tabTransactionReport.Name = "tabTransactionReport"
        Me.tabTransactionReport.Tag = "2"
        Me.tabTransactionReport.Text = "Transactions"
        Me.tabTransactionReport.ToolTipText = "Transaction Report"
        '
        'tbCopyBatch
        '
        Me.tbCopyBatch.Name = "tbCopyBatch"
        Me.tbCopyBatch.Tag = "3"
        Me.tbCopyBatch.Text = "Copy Batch"
        '
        'tabPeriodEnd
        '
        Me.tabPeriodEnd.Name = "tabPeriodEnd"
        Me.tabPeriodEnd.Tag = "4"
        Me.tabPeriodEnd.Text = "Setup"
        Me.tabPeriodEnd.ToolTipText = "Setup"
        '
        'tbDayBooks
        '
        Me.tbDayBooks.Name = "tbDayBooks"
        Me.tbDayBooks.Tag = "5"
        Me.tbDayBooks.Text = "Day Books"
        '
        'RibbonControl1
        '
        Me.RibbonControl1.ExpandCollapseItem.Id = 0
        Me.RibbonControl1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl1.ExpandCollapseItem, Me.btnJournal, Me.btnLedgerReports, Me.btnTransactionRpt, Me.btnCopyBatch, Me.btnDayBooks, Me.btnSetup, Me.btnClose, Me.btnViewNominalAccount, Me.btnScheduleAccount, Me.btnReconcileBalanceSheet, Me.btnReverseJournal, Me.btnChangeBranch, Me.btnSalesJournal, Me.btnPurchaseJournal, Me.btnSlPlJournal, Me.btnCreateRecurringJournal, Me.btnRecurringJournalList, Me.btnPostRecurringJournals, Me.btnCompositeExport, Me.btnExportManAccs, Me.btnLinkNominal})
        Me.RibbonControl1.LargeImages = Me.imgIcons
        Me.RibbonControl1.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl1.MaxItemId = 23
        Me.RibbonControl1.Name = "RibbonControl1"
        Me.RibbonControl1.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage1, Me.RibbonPage2, Me.RibbonPage3})
        Me.RibbonControl1.ShowPageHeadersMode = DevExpress.XtraBars.Ribbon.ShowPageHeadersMode.ShowOnMultiplePages
        Me.RibbonControl1.Size = New System.Drawing.Size(1350, 116)
        Me.RibbonControl1.ToolbarLocation = DevExpress.XtraBars.Ribbon.RibbonQuickAccessToolbarLocation.Hidden
        '
        'btnJournal
        '
        Me.btnJournal.Caption = "Post Journal"
        Me.btnJournal.CausesValidation = True
        Me.btnJournal.Id = 0
        Me.btnJournal.ImageOptions.Image = CType(resources.GetObject("btnJournal.ImageOptions.Image"), System.Drawing.Image)
        Me.btnJournal.ImageOptions.LargeImage = CType(resources.GetObject("btnJournal.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnJournal.ImageOptions.LargeImageIndex = 1
        Me.btnJournal.Name = "btnJournal"
        ToolTipTitleItem31.Text = "Post Journal"
        ToolTipItem31.LeftIndent = 6
        ToolTipItem31.Text = "Post Nominal Ledger Journal"
        SuperToolTip31.Items.Add(ToolTipTitleItem31)
        SuperToolTip31.Items.Add(ToolTipItem31)
        Me.btnJournal.SuperTip = SuperToolTip31
        '
        'btnLedgerReports
        '
        Me.btnLedgerReports.Caption = "Ledger Reports"
        Me.btnLedgerReports.CausesValidation = True
        Me.btnLedgerReports.Id = 1
        Me.btnLedgerReports.ImageOptions.Image = CType(resources.GetObject("btnLedgerReports.ImageOptions.Image"), System.Drawing.Image)
        Me.btnLedgerReports.ImageOptions.LargeImage = CType(resources.GetObject("btnLedgerReports.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnLedgerReports.ImageOptions.LargeImageIndex = 20
        Me.btnLedgerReports.Name = "btnLedgerReports"
        ToolTipTitleItem32.Text = "Ledger Reports"
        ToolTipItem32.LeftIndent = 6
        ToolTipItem32.Text = "Ledger Reports (eg Trial Balance / Profit Report)"
        SuperToolTip32.Items.Add(ToolTipTitleItem32)
        SuperToolTip32.Items.Add(ToolTipItem32)
        Me.btnLedgerReports.SuperTip = SuperToolTip32
        '
        'btnTransactionRpt
        '
        Me.btnTransactionRpt.Caption = "Transaction Report"
        Me.btnTransactionRpt.CausesValidation = True
        Me.btnTransactionRpt.Id = 2
        Me.btnTransactionRpt.ImageOptions.Image = CType(resources.GetObject("btnTransactionRpt.ImageOptions.Image"), System.Drawing.Image)
        Me.btnTransactionRpt.ImageOptions.LargeImage = CType(resources.GetObject("btnTransactionRpt.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnTransactionRpt.ImageOptions.LargeImageIndex = 20
        Me.btnTransactionRpt.Name = "btnTransactionRpt"
        '
        'btnCopyBatch
        '
        Me.btnCopyBatch.Caption = "Copy Batch"
        Me.btnCopyBatch.CausesValidation = True
        Me.btnCopyBatch.Id = 3
        Me.btnCopyBatch.ImageOptions.Image = CType(resources.GetObject("btnCopyBatch.ImageOptions.Image"), System.Drawing.Image)
        Me.btnCopyBatch.ImageOptions.LargeImage = CType(resources.GetObject("btnCopyBatch.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnCopyBatch.ImageOptions.LargeImageIndex = 22
        Me.btnCopyBatch.Name = "btnCopyBatch"
        ToolTipTitleItem33.Text = "Copy Batch"
        ToolTipItem33.LeftIndent = 6
        ToolTipItem33.Text = "View Copy Batch Report"
        SuperToolTip33.Items.Add(ToolTipTitleItem33)
        SuperToolTip33.Items.Add(ToolTipItem33)
        Me.btnCopyBatch.SuperTip = SuperToolTip33
        '
        'btnDayBooks
        '
        Me.btnDayBooks.Caption = "Day Books"
        Me.btnDayBooks.CausesValidation = True
        Me.btnDayBooks.Id = 4
        Me.btnDayBooks.ImageOptions.Image = CType(resources.GetObject("btnDayBooks.ImageOptions.Image"), System.Drawing.Image)
        Me.btnDayBooks.ImageOptions.LargeImage = CType(resources.GetObject("btnDayBooks.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnDayBooks.ImageOptions.LargeImageIndex = 16
        Me.btnDayBooks.Name = "btnDayBooks"
        ToolTipTitleItem34.Text = "Day Books"
        ToolTipItem34.LeftIndent = 6
        ToolTipItem34.Text = "View Day Book Reports"
        SuperToolTip34.Items.Add(ToolTipTitleItem34)
        SuperToolTip34.Items.Add(ToolTipItem34)
        Me.btnDayBooks.SuperTip = SuperToolTip34
        '
        'btnSetup
        '
        Me.btnSetup.Caption = "Setup"
        Me.btnSetup.CausesValidation = True
        Me.btnSetup.Id = 5
        Me.btnSetup.ImageOptions.Image = CType(resources.GetObject("btnSetup.ImageOptions.Image"), System.Drawing.Image)
        Me.btnSetup.ImageOptions.LargeImage = CType(resources.GetObject("btnSetup.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnSetup.ImageOptions.LargeImageIndex = 12
        Me.btnSetup.Name = "btnSetup"
        ToolTipTitleItem35.Text = "Setup"
        ToolTipItem35.LeftIndent = 6
        ToolTipItem35.Text = "Setup Nominal Ledger Parameters"
        SuperToolTip35.Items.Add(ToolTipTitleItem35)
        SuperToolTip35.Items.Add(ToolTipItem35)
        Me.btnSetup.SuperTip = SuperToolTip35
        '
        'btnClose
        '
        Me.btnClose.Caption = "Close"
        Me.btnClose.CausesValidation = True
        Me.btnClose.Id = 6
        Me.btnClose.ImageOptions.Image = CType(resources.GetObject("btnClose.ImageOptions.Image"), System.Drawing.Image)
        Me.btnClose.ImageOptions.LargeImage = CType(resources.GetObject("btnClose.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnClose.ImageOptions.LargeImageIndex = 0
        Me.btnClose.Name = "btnClose"
        ToolTipTitleItem36.Text = "Close"
        ToolTipItem36.LeftIndent = 6
        ToolTipItem36.Text = "Exit Nominal Ledger"
        SuperToolTip36.Items.Add(ToolTipTitleItem36)
        SuperToolTip36.Items.Add(ToolTipItem36)
        Me.btnClose.SuperTip = SuperToolTip36
        '
        'btnViewNominalAccount
        '
        Me.btnViewNominalAccount.Caption = "View Account"
        Me.btnViewNominalAccount.CausesValidation = True
        Me.btnViewNominalAccount.Id = 7
        Me.btnViewNominalAccount.ImageOptions.Image = CType(resources.GetObject("btnViewNominalAccount.ImageOptions.Image"), System.Drawing.Image)
        Me.btnViewNominalAccount.ImageOptions.LargeImage = CType(resources.GetObject("btnViewNominalAccount.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnViewNominalAccount.ImageOptions.LargeImageIndex = 22
        Me.btnViewNominalAccount.Name = "btnViewNominalAccount"
        '
        'btnScheduleAccount
        '
        Me.btnScheduleAccount.Caption = "Schedule Nominal"
        Me.btnScheduleAccount.CausesValidation = True
        Me.btnScheduleAccount.Id = 10
        Me.btnScheduleAccount.ImageOptions.Image = CType(resources.GetObject("btnScheduleAccount.ImageOptions.Image"), System.Drawing.Image)
        Me.btnScheduleAccount.ImageOptions.LargeImage = CType(resources.GetObject("btnScheduleAccount.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnScheduleAccount.ImageOptions.LargeImageIndex = 20
        Me.btnScheduleAccount.Name = "btnScheduleAccount"
        ToolTipTitleItem37.Text = "Schedule Nominal Code"
        ToolTipItem37.LeftIndent = 6
        ToolTipItem37.Text = "Provides a scheduled break-down of nominal code by item - works for Balance Sheet" &
    " and Suspense accounts for vehicles as well as Sales Ledger Control, Purchase Le" &
    "dger Control and CYRONIA Nominal Accounts"
        SuperToolTip37.Items.Add(ToolTipTitleItem37)
        SuperToolTip37.Items.Add(ToolTipItem37)
        Me.btnScheduleAccount.SuperTip = SuperToolTip37
        '
        'btnReconcileBalanceSheet
        '
        Me.btnReconcileBalanceSheet.Caption = "Reconcile"
        Me.btnReconcileBalanceSheet.CausesValidation = True
        Me.btnReconcileBalanceSheet.Id = 11
        Me.btnReconcileBalanceSheet.ImageOptions.Image = CType(resources.GetObject("btnReconcileBalanceSheet.ImageOptions.Image"), System.Drawing.Image)
        Me.btnReconcileBalanceSheet.ImageOptions.LargeImage = CType(resources.GetObject("btnReconcileBalanceSheet.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnReconcileBalanceSheet.ImageOptions.LargeImageIndex = 22
        Me.btnReconcileBalanceSheet.Name = "btnReconcileBalanceSheet"
        ToolTipTitleItem38.Text = "Reconcile"
        ToolTipItem38.LeftIndent = 6
        ToolTipItem38.Text = "Reconciles key balance sheet accounts to ledger reports and highlights difference" &
    "s."
        SuperToolTip38.Items.Add(ToolTipTitleItem38)
        SuperToolTip38.Items.Add(ToolTipItem38)
        Me.btnReconcileBalanceSheet.SuperTip = SuperToolTip38
        '
        'btnReverseJournal
        '
        Me.btnReverseJournal.Caption = "Reverse Journal"
        Me.btnReverseJournal.CausesValidation = True
        Me.btnReverseJournal.Id = 12
        Me.btnReverseJournal.ImageOptions.Image = CType(resources.GetObject("btnReverseJournal.ImageOptions.Image"), System.Drawing.Image)
        Me.btnReverseJournal.ImageOptions.LargeImage = CType(resources.GetObject("btnReverseJournal.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnReverseJournal.ImageOptions.LargeImageIndex = 22
        Me.btnReverseJournal.Name = "btnReverseJournal"
        ToolTipTitleItem39.Text = "Reverse Journal"
        ToolTipItem39.LeftIndent = 6
        ToolTipItem39.Text = "Reverses a Journal by either entry of a batch or invoice no."
        SuperToolTip39.Items.Add(ToolTipTitleItem39)
        SuperToolTip39.Items.Add(ToolTipItem39)
        Me.btnReverseJournal.SuperTip = SuperToolTip39
        '
        'btnChangeBranch
        '
        Me.btnChangeBranch.Caption = "Change Branch"
        Me.btnChangeBranch.CausesValidation = True
        Me.btnChangeBranch.Id = 13
        Me.btnChangeBranch.ImageOptions.Image = CType(resources.GetObject("btnChangeBranch.ImageOptions.Image"), System.Drawing.Image)
        Me.btnChangeBranch.ImageOptions.LargeImage = CType(resources.GetObject("btnChangeBranch.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnChangeBranch.ImageOptions.LargeImageIndex = 11
        Me.btnChangeBranch.Name = "btnChangeBranch"
        '
        'btnSalesJournal
        '
        Me.btnSalesJournal.Caption = "Sales>Nominal Journal"
        Me.btnSalesJournal.CausesValidation = True
        Me.btnSalesJournal.Id = 14
        Me.btnSalesJournal.ImageOptions.Image = CType(resources.GetObject("btnSalesJournal.ImageOptions.Image"), System.Drawing.Image)
        Me.btnSalesJournal.ImageOptions.LargeImage = CType(resources.GetObject("btnSalesJournal.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnSalesJournal.ImageOptions.LargeImageIndex = 13
        Me.btnSalesJournal.Name = "btnSalesJournal"
        ToolTipTitleItem40.Text = "Sales>Nominal Journal"
        ToolTipItem40.LeftIndent = 6
        ToolTipItem40.Text = "Processes a journal from the Sales Ledger to a nominal ledger account."
        SuperToolTip40.Items.Add(ToolTipTitleItem40)
        SuperToolTip40.Items.Add(ToolTipItem40)
        Me.btnSalesJournal.SuperTip = SuperToolTip40
        '
        'btnPurchaseJournal
        '
        Me.btnPurchaseJournal.Caption = "Purchase>Nominal Journal"
        Me.btnPurchaseJournal.CausesValidation = True
        Me.btnPurchaseJournal.Id = 15
        Me.btnPurchaseJournal.ImageOptions.Image = CType(resources.GetObject("btnPurchaseJournal.ImageOptions.Image"), System.Drawing.Image)
        Me.btnPurchaseJournal.ImageOptions.LargeImage = CType(resources.GetObject("btnPurchaseJournal.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnPurchaseJournal.ImageOptions.LargeImageIndex = 13
        Me.btnPurchaseJournal.Name = "btnPurchaseJournal"
        ToolTipTitleItem41.Text = "Purchase>Nominal Journal"
        ToolTipItem41.LeftIndent = 6
        ToolTipItem41.Text = "Processes a Purchase Ledger to Nominal Ledger journal."
        SuperToolTip41.Items.Add(ToolTipTitleItem41)
        SuperToolTip41.Items.Add(ToolTipItem41)
        Me.btnPurchaseJournal.SuperTip = SuperToolTip41
        '
        'btnSlPlJournal
        '
        Me.btnSlPlJournal.Caption = "Sales > Purchase Journal"
        Me.btnSlPlJournal.CausesValidation = True
        Me.btnSlPlJournal.Id = 16
        Me.btnSlPlJournal.ImageOptions.Image = CType(resources.GetObject("btnSlPlJournal.ImageOptions.Image"), System.Drawing.Image)
        Me.btnSlPlJournal.ImageOptions.LargeImage = CType(resources.GetObject("btnSlPlJournal.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnSlPlJournal.ImageOptions.LargeImageIndex = 13
        Me.btnSlPlJournal.Name = "btnSlPlJournal"
        ToolTipTitleItem42.Text = "Sales > Purchase Journal"
        ToolTipItem42.LeftIndent = 6
        ToolTipItem42.Text = "Posts a journal between the Sales and Purchase Ledgers"
        SuperToolTip42.Items.Add(ToolTipTitleItem42)
        SuperToolTip42.Items.Add(ToolTipItem42)
        Me.btnSlPlJournal.SuperTip = SuperToolTip42
        '
        'btnCreateRecurringJournal
        '
        Me.btnCreateRecurringJournal.Caption = "Create"
        Me.btnCreateRecurringJournal.CausesValidation = True
        Me.btnCreateRecurringJournal.Id = 17
        Me.btnCreateRecurringJournal.ImageOptions.Image = CType(resources.GetObject("btnCreateRecurringJournal.ImageOptions.Image"), System.Drawing.Image)
        Me.btnCreateRecurringJournal.ImageOptions.LargeImage = CType(resources.GetObject("btnCreateRecurringJournal.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnCreateRecurringJournal.ImageOptions.LargeImageIndex = 1
        Me.btnCreateRecurringJournal.Name = "btnCreateRecurringJournal"
        ToolTipTitleItem43.Text = "Create "
        ToolTipItem43.LeftIndent = 6
        ToolTipItem43.Text = "Creates Recurring Journal Template"
        SuperToolTip43.Items.Add(ToolTipTitleItem43)
        SuperToolTip43.Items.Add(ToolTipItem43)
        Me.btnCreateRecurringJournal.SuperTip = SuperToolTip43
        '
        'btnRecurringJournalList
        '
        Me.btnRecurringJournalList.Caption = "List Journals"
        Me.btnRecurringJournalList.CausesValidation = True
        Me.btnRecurringJournalList.Id = 18
        Me.btnRecurringJournalList.ImageOptions.Image = CType(resources.GetObject("btnRecurringJournalList.ImageOptions.Image"), System.Drawing.Image)
        Me.btnRecurringJournalList.ImageOptions.LargeImage = CType(resources.GetObject("btnRecurringJournalList.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnRecurringJournalList.ImageOptions.LargeImageIndex = 20
        Me.btnRecurringJournalList.Name = "btnRecurringJournalList"
        ToolTipTitleItem44.Text = "List Recurring Journals"
        ToolTipItem44.LeftIndent = 6
        ToolTipItem44.Text = "Provides a list of recurring journals, which can be editting by double clicking o" &
    "n a line"
        SuperToolTip44.Items.Add(ToolTipTitleItem44)
        SuperToolTip44.Items.Add(ToolTipItem44)
        Me.btnRecurringJournalList.SuperTip = SuperToolTip44
        '
        'btnPostRecurringJournals
        '
        Me.btnPostRecurringJournals.Caption = "Post Recurring Journals"
        Me.btnPostRecurringJournals.CausesValidation = True
        Me.btnPostRecurringJournals.Id = 19
        Me.btnPostRecurringJournals.ImageOptions.Image = CType(resources.GetObject("btnPostRecurringJournals.ImageOptions.Image"), System.Drawing.Image)
        Me.btnPostRecurringJournals.ImageOptions.LargeImage = CType(resources.GetObject("btnPostRecurringJournals.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnPostRecurringJournals.ImageOptions.LargeImageIndex = 13
        Me.btnPostRecurringJournals.Name = "btnPostRecurringJournals"
        ToolTipTitleItem45.Text = "Post Recurring Journals"
        ToolTipItem45.LeftIndent = 6
        ToolTipItem45.Text = "Posts Recurring Journals"
        SuperToolTip45.Items.Add(ToolTipTitleItem45)
        SuperToolTip45.Items.Add(ToolTipItem45)
        Me.btnPostRecurringJournals.SuperTip = SuperToolTip45
        '
        'btnCompositeExport
        '
        Me.btnCompositeExport.Caption = "Export to Composite"
        Me.btnCompositeExport.CausesValidation = True
        Me.btnCompositeExport.Description = "Creates File summarised by Composite Code"
        Me.btnCompositeExport.Id = 20
        Me.btnCompositeExport.ImageOptions.Image = CType(resources.GetObject("btnCompositeExport.ImageOptions.Image"), System.Drawing.Image)
        Me.btnCompositeExport.ImageOptions.LargeImage = CType(resources.GetObject("btnCompositeExport.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnCompositeExport.ImageOptions.LargeImageIndex = 9
        Me.btnCompositeExport.Name = "btnCompositeExport"
        '
        'btnExportManAccs
        '
        Me.btnExportManAccs.Caption = "Management Accounts"
        Me.btnExportManAccs.CausesValidation = True
        Me.btnExportManAccs.Id = 21
        Me.btnExportManAccs.ImageOptions.Image = CType(resources.GetObject("btnExportManAccs.ImageOptions.Image"), System.Drawing.Image)
        Me.btnExportManAccs.ImageOptions.LargeImage = CType(resources.GetObject("btnExportManAccs.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnExportManAccs.ImageOptions.LargeImageIndex = 8
        Me.btnExportManAccs.Name = "btnExportManAccs"
        '
        'btnLinkNominal
        '
        Me.btnLinkNominal.Caption = "Nominal Linking"
        Me.btnLinkNominal.CausesValidation = True
        Me.btnLinkNominal.Id = 22
        Me.btnLinkNominal.ImageOptions.Image = CType(resources.GetObject("btnLinkNominal.ImageOptions.Image"), System.Drawing.Image)
        Me.btnLinkNominal.ImageOptions.LargeImage = CType(resources.GetObject("btnLinkNominal.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnLinkNominal.ImageOptions.LargeImageIndex = 6
        Me.btnLinkNominal.Name = "btnLinkNominal"
        '
        'RibbonPage1
        '
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup1, Me.RibbonPageGroup10, Me.RibbonPageGroup4})
        Me.RibbonPage1.Name = "RibbonPage1"
        Me.RibbonPage1.Text = "Journals"
        '
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnJournal)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnReverseJournal)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnSalesJournal)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnPurchaseJournal)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnSlPlJournal)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnLinkNominal)
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        Me.RibbonPageGroup1.Text = "Post"
        '
        'RibbonPageGroup10
        '
        Me.RibbonPageGroup10.ItemLinks.Add(Me.btnCreateRecurringJournal)
        Me.RibbonPageGroup10.ItemLinks.Add(Me.btnRecurringJournalList)
        Me.RibbonPageGroup10.ItemLinks.Add(Me.btnPostRecurringJournals)
        Me.RibbonPageGroup10.Name = "RibbonPageGroup10"
        Me.RibbonPageGroup10.Text = "Recurring Journals"
        '
        'RibbonPageGroup4
        '
        Me.RibbonPageGroup4.ItemLinks.Add(Me.btnClose)
        Me.RibbonPageGroup4.Name = "RibbonPageGroup4"
        Me.RibbonPageGroup4.Text = "Close"
        '
        'RibbonPage2
        '
        Me.RibbonPage2.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup2, Me.RibbonPageGroup6, Me.RibbonPageGroup8})
        Me.RibbonPage2.Name = "RibbonPage2"
        Me.RibbonPage2.Text = "Reports"
        '
        'RibbonPageGroup2
        '
        Me.RibbonPageGroup2.ItemLinks.Add(Me.btnLedgerReports)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.btnTransactionRpt)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.btnCopyBatch)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.btnDayBooks)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.btnViewNominalAccount)
        Me.RibbonPageGroup2.Name = "RibbonPageGroup2"
        Me.RibbonPageGroup2.Text = "Reports"
        '
        'RibbonPageGroup6
        '
        Me.RibbonPageGroup6.ItemLinks.Add(Me.btnReconcileBalanceSheet)
        Me.RibbonPageGroup6.ItemLinks.Add(Me.btnScheduleAccount)
        Me.RibbonPageGroup6.Name = "RibbonPageGroup6"
        Me.RibbonPageGroup6.Text = "Reconciliation"
        '
        'RibbonPageGroup8
        '
        Me.RibbonPageGroup8.ItemLinks.Add(Me.btnClose)
        Me.RibbonPageGroup8.Name = "RibbonPageGroup8"
        Me.RibbonPageGroup8.Text = "Close"
        '
        'RibbonPage3
        '
        Me.RibbonPage3.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup5, Me.RibbonPageGroup7, Me.RibbonPageGroup3, Me.RibbonPageGroup9})
        Me.RibbonPage3.Name = "RibbonPage3"
        Me.RibbonPage3.Text = "Utilities"
        '
        'RibbonPageGroup5
        '
        Me.RibbonPageGroup5.ItemLinks.Add(Me.btnExportManAccs)
        Me.RibbonPageGroup5.ItemLinks.Add(Me.btnCompositeExport)
        Me.RibbonPageGroup5.Name = "RibbonPageGroup5"
        Me.RibbonPageGroup5.Text = "Management Accounts"
        '
        'RibbonPageGroup7
        '
        Me.RibbonPageGroup7.ItemLinks.Add(Me.btnChangeBranch)
        Me.RibbonPageGroup7.Name = "RibbonPageGroup7"
        Me.RibbonPageGroup7.Text = "Change Branch"
        '
        'RibbonPageGroup3
        '
        Me.RibbonPageGroup3.ItemLinks.Add(Me.btnSetup)
        Me.RibbonPageGroup3.Name = "RibbonPageGroup3"
        Me.RibbonPageGroup3.Text = "Setup"
        '
        'RibbonPageGroup9
        '
        Me.RibbonPageGroup9.ItemLinks.Add(Me.btnClose)
        Me.RibbonPageGroup9.Name = "RibbonPageGroup9"
        Me.RibbonPageGroup9.Text = "Close"
        '
        'frmNominalLedger
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(1350, 709)
        Me.Controls.Add(Me.RibbonControl1)
        Me.IsMdiContainer = True
        Me.Name = "frmNominalLedger"
        Me.Text = "Nominal Ledger"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Controls.SetChildIndex(Me.RibbonControl1, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents RibbonControl1 As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnJournal As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnLedgerReports As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnTransactionRpt As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnCopyBatch As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnDayBooks As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup3 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnSetup As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup4 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnClose As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnViewNominalAccount As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup5 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnScheduleAccount As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup6 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnReconcileBalanceSheet As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnReverseJournal As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup7 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnChangeBranch As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnSalesJournal As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPurchaseJournal As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPage2 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPage3 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup8 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPageGroup9 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnSlPlJournal As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup10 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnCreateRecurringJournal As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnRecurringJournalList As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPostRecurringJournals As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnCompositeExport As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnExportManAccs As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnLinkNominal As DevExpress.XtraBars.BarButtonItem

End Class
