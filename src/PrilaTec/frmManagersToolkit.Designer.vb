Partial Class frmManagersToolkit
    Inherits TalvoTia.frmDmsBase

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Friend WithEvents tbClockCard As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbClose As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbTillRec As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbSalesSummary As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbTechnician As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbReports As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbContactLog As System.Windows.Forms.ToolBarButton
    Friend WithEvents RibbonControl1 As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnSalesSummary As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnTillRec As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnContactLog As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup3 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnAddTechnician As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnClockCard As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup4 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnClose As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPage2 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents btnInvoiceReport As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnLoanCarReport As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnLoanCarHistReport As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup5 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnTechniciansReport As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup6 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnJobUsageReport As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup7 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnTechsTimeAnalysis As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnWorksInvAnalysis As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup8 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnInternalAuthorise As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnClockCardReport As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup9 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnCourtesyCars As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnCloseClock As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents bbgMimeto As DevExpress.XtraBars.BarButtonGroup
    Friend WithEvents RibbonPageGroup10 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents bbiMimetoReps As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnGoodsInReport As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnOnlineBookingsReport As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem3 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BtnCancelledJobs As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem4 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents WorkshopController As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnBookingReport As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem5 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem6 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnTechsJobReport As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnUpcomingAppointments As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents bbtnCsi As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnConfigureTimeframes As DevExpress.XtraBars.BarButtonItem

#Region " Windows Form Designer generated code "

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmManagersToolkit))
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
        Dim SuperToolTip8 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem8 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem8 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip9 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem9 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem9 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip10 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem10 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem10 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip11 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem11 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem11 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip12 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem12 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem12 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip13 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem13 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem13 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Me.tbTillRec = New System.Windows.Forms.ToolBarButton()
        Me.tbClockCard = New System.Windows.Forms.ToolBarButton()
        Me.tbClose = New System.Windows.Forms.ToolBarButton()
        Me.tbSalesSummary = New System.Windows.Forms.ToolBarButton()
        Me.tbTechnician = New System.Windows.Forms.ToolBarButton()
        Me.tbReports = New System.Windows.Forms.ToolBarButton()
        Me.tbContactLog = New System.Windows.Forms.ToolBarButton()
        Me.RibbonControl1 = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.btnSalesSummary = New DevExpress.XtraBars.BarButtonItem()
        Me.btnTillRec = New DevExpress.XtraBars.BarButtonItem()
        Me.btnContactLog = New DevExpress.XtraBars.BarButtonItem()
        Me.btnAddTechnician = New DevExpress.XtraBars.BarButtonItem()
        Me.btnClockCard = New DevExpress.XtraBars.BarButtonItem()
        Me.btnClose = New DevExpress.XtraBars.BarButtonItem()
        Me.btnInvoiceReport = New DevExpress.XtraBars.BarButtonItem()
        Me.btnTechniciansReport = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.btnJobUsageReport = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.btnTechsTimeAnalysis = New DevExpress.XtraBars.BarButtonItem()
        Me.btnWorksInvAnalysis = New DevExpress.XtraBars.BarButtonItem()
        Me.btnInternalAuthorise = New DevExpress.XtraBars.BarButtonItem()
        Me.btnClockCardReport = New DevExpress.XtraBars.BarButtonItem()
        Me.btnCourtesyCars = New DevExpress.XtraBars.BarButtonItem()
        Me.btnLoanCarReport = New DevExpress.XtraBars.BarButtonItem()
        Me.btnLoanCarHistReport = New DevExpress.XtraBars.BarButtonItem()
        Me.btnCloseClock = New DevExpress.XtraBars.BarButtonItem()
        Me.bbgMimeto = New DevExpress.XtraBars.BarButtonGroup()
        Me.bbiMimetoReps = New DevExpress.XtraBars.BarButtonItem()
        Me.btnGoodsInReport = New DevExpress.XtraBars.BarButtonItem()
        Me.btnOnlineBookingsReport = New DevExpress.XtraBars.BarButtonItem()
        Me.bbtnCsi = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem3 = New DevExpress.XtraBars.BarButtonItem()
        Me.BtnCancelledJobs = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem4 = New DevExpress.XtraBars.BarButtonItem()
        Me.WorkshopController = New DevExpress.XtraBars.BarButtonItem()
        Me.btnBookingReport = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem5 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem6 = New DevExpress.XtraBars.BarButtonItem()
        Me.btnTechsJobReport = New DevExpress.XtraBars.BarButtonItem()
        Me.btnUpcomingAppointments = New DevExpress.XtraBars.BarButtonItem()
        Me.btnConfigureTimeframes = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup3 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup9 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup10 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup8 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup4 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPage2 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup5 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup6 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup7 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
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
        '
        'tbTillRec
        '
        Me.tbTillRec.Name = "tbTillRec"
        Me.tbTillRec.Tag = "0"
        Me.tbTillRec.Text = "Till Rec."
        Me.tbTillRec.ToolTipText = "Till Reconciliation Report"
        '
        'tbClockCard
        '
        Me.tbClockCard.Name = "tbClockCard"
        Me.tbClockCard.Tag = "3"
        Me.tbClockCard.Text = "Clock Card"
        Me.tbClockCard.ToolTipText = "View/Update Technicians Clock Card"
        '
        'tbClose
        '
        Me.tbClose.Name = "tbClose"
        Me.tbClose.Tag = "99"
        Me.tbClose.Text = "Close"
        Me.tbClose.ToolTipText = "Exit"
        '
        'tbSalesSummary
        '
        Me.tbSalesSummary.Name = "tbSalesSummary"
        Me.tbSalesSummary.Tag = "5"
        Me.tbSalesSummary.Text = "Sales Summary"
        Me.tbSalesSummary.ToolTipText = "Sales Summary"
        '
        'tbTechnician
        '
        Me.tbTechnician.Name = "tbTechnician"
        Me.tbTechnician.Tag = "6"
        Me.tbTechnician.Text = "Technician"
        Me.tbTechnician.ToolTipText = "Update Technicians Information"
        '
        'tbReports
        '
        Me.tbReports.Name = "tbReports"
        Me.tbReports.Style = System.Windows.Forms.ToolBarButtonStyle.DropDownButton
        Me.tbReports.Tag = "7"
        Me.tbReports.Text = "Reports"
        Me.tbReports.ToolTipText = "Reports"
        '
        'tbContactLog
        '
        Me.tbContactLog.Name = "tbContactLog"
        Me.tbContactLog.Tag = "8"
        Me.tbContactLog.Text = "Contact Log"
        Me.tbContactLog.ToolTipText = "Customer Contact Log"
        '
        'RibbonControl1
        '
        Me.RibbonControl1.ExpandCollapseItem.Id = 0
        Me.RibbonControl1.Images = Me.imgIcons
        Me.RibbonControl1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl1.ExpandCollapseItem, Me.btnSalesSummary, Me.btnTillRec, Me.btnContactLog, Me.btnAddTechnician, Me.btnClockCard, Me.btnClose, Me.btnInvoiceReport, Me.btnTechniciansReport, Me.BarButtonItem1, Me.btnJobUsageReport, Me.BarButtonItem2, Me.btnTechsTimeAnalysis, Me.btnWorksInvAnalysis, Me.btnInternalAuthorise, Me.btnClockCardReport, Me.btnCourtesyCars, Me.btnLoanCarReport, Me.btnLoanCarHistReport, Me.btnCloseClock, Me.bbgMimeto, Me.bbiMimetoReps, Me.btnGoodsInReport, Me.btnOnlineBookingsReport, Me.bbtnCsi, Me.BarButtonItem3, Me.BtnCancelledJobs, Me.BarButtonItem4, Me.WorkshopController, Me.btnBookingReport, Me.BarButtonItem5, Me.BarButtonItem6, Me.btnTechsJobReport, Me.btnUpcomingAppointments, Me.btnConfigureTimeframes})
        Me.RibbonControl1.LargeImages = Me.imgIcons
        Me.RibbonControl1.Location = New System.Drawing.Point(5, 0)
        Me.RibbonControl1.MaxItemId = 34
        Me.RibbonControl1.Name = "RibbonControl1"
        Me.RibbonControl1.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage1, Me.RibbonPage2})
        Me.RibbonControl1.ShowPageHeadersMode = DevExpress.XtraBars.Ribbon.ShowPageHeadersMode.ShowOnMultiplePages
        Me.RibbonControl1.Size = New System.Drawing.Size(1345, 114)
        Me.RibbonControl1.ToolbarLocation = DevExpress.XtraBars.Ribbon.RibbonQuickAccessToolbarLocation.Hidden
        '
        'btnSalesSummary
        '
        Me.btnSalesSummary.Caption = "Sales Summary"
        Me.btnSalesSummary.CausesValidation = True
        Me.btnSalesSummary.Id = 0
        Me.btnSalesSummary.ImageOptions.Image = CType(resources.GetObject("btnSalesSummary.ImageOptions.Image"), System.Drawing.Image)
        Me.btnSalesSummary.ImageOptions.LargeImage = CType(resources.GetObject("btnSalesSummary.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnSalesSummary.ImageOptions.LargeImageIndex = 7
        Me.btnSalesSummary.Name = "btnSalesSummary"
        ToolTipTitleItem1.Text = "Sales Summary"
        ToolTipItem1.LeftIndent = 6
        ToolTipItem1.Text = "Summary of Daily/Weekly/Monthly Sales"
        SuperToolTip1.Items.Add(ToolTipTitleItem1)
        SuperToolTip1.Items.Add(ToolTipItem1)
        Me.btnSalesSummary.SuperTip = SuperToolTip1
        '
        'btnTillRec
        '
        Me.btnTillRec.Caption = "Till Reconciliation"
        Me.btnTillRec.CausesValidation = True
        Me.btnTillRec.Id = 1
        Me.btnTillRec.ImageOptions.Image = CType(resources.GetObject("btnTillRec.ImageOptions.Image"), System.Drawing.Image)
        Me.btnTillRec.ImageOptions.LargeImage = CType(resources.GetObject("btnTillRec.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnTillRec.ImageOptions.LargeImageIndex = 20
        Me.btnTillRec.Name = "btnTillRec"
        ToolTipTitleItem2.Text = "Till Reconciliation Report"
        ToolTipItem2.LeftIndent = 6
        ToolTipItem2.Text = "Prints report of all monies received by the Service Department within a day"
        SuperToolTip2.Items.Add(ToolTipTitleItem2)
        SuperToolTip2.Items.Add(ToolTipItem2)
        Me.btnTillRec.SuperTip = SuperToolTip2
        '
        'btnContactLog
        '
        Me.btnContactLog.Caption = "Contact Log"
        Me.btnContactLog.CausesValidation = True
        Me.btnContactLog.Id = 2
        Me.btnContactLog.ImageOptions.Image = CType(resources.GetObject("btnContactLog.ImageOptions.Image"), System.Drawing.Image)
        Me.btnContactLog.ImageOptions.LargeImage = CType(resources.GetObject("btnContactLog.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnContactLog.ImageOptions.LargeImageIndex = 19
        Me.btnContactLog.Name = "btnContactLog"
        ToolTipTitleItem3.Text = "Contact Log"
        ToolTipItem3.LeftIndent = 6
        ToolTipItem3.Text = "Reports on all Customer Contacts by all Workshop Staff within a date range"
        SuperToolTip3.Items.Add(ToolTipTitleItem3)
        SuperToolTip3.Items.Add(ToolTipItem3)
        Me.btnContactLog.SuperTip = SuperToolTip3
        '
        'btnAddTechnician
        '
        Me.btnAddTechnician.Caption = "Update"
        Me.btnAddTechnician.CausesValidation = True
        Me.btnAddTechnician.Id = 3
        Me.btnAddTechnician.ImageOptions.Image = CType(resources.GetObject("btnAddTechnician.ImageOptions.Image"), System.Drawing.Image)
        Me.btnAddTechnician.ImageOptions.LargeImage = CType(resources.GetObject("btnAddTechnician.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnAddTechnician.ImageOptions.LargeImageIndex = 4
        Me.btnAddTechnician.Name = "btnAddTechnician"
        ToolTipTitleItem4.Text = "Technicians"
        ToolTipItem4.LeftIndent = 6
        ToolTipItem4.Text = "Add/Update Technicians List"
        SuperToolTip4.Items.Add(ToolTipTitleItem4)
        SuperToolTip4.Items.Add(ToolTipItem4)
        Me.btnAddTechnician.SuperTip = SuperToolTip4
        '
        'btnClockCard
        '
        Me.btnClockCard.Caption = "Clock Card"
        Me.btnClockCard.CausesValidation = True
        Me.btnClockCard.Id = 4
        Me.btnClockCard.ImageOptions.Image = CType(resources.GetObject("btnClockCard.ImageOptions.Image"), System.Drawing.Image)
        Me.btnClockCard.ImageOptions.LargeImage = CType(resources.GetObject("btnClockCard.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnClockCard.ImageOptions.LargeImageIndex = 22
        Me.btnClockCard.Name = "btnClockCard"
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
        ToolTipTitleItem5.Text = "Close"
        ToolTipItem5.LeftIndent = 6
        ToolTipItem5.Text = "Exit and Close Workshop Managers Toolkit"
        SuperToolTip5.Items.Add(ToolTipTitleItem5)
        SuperToolTip5.Items.Add(ToolTipItem5)
        Me.btnClose.SuperTip = SuperToolTip5
        '
        'btnInvoiceReport
        '
        Me.btnInvoiceReport.Caption = "Invoice Report"
        Me.btnInvoiceReport.CausesValidation = True
        Me.btnInvoiceReport.Id = 6
        Me.btnInvoiceReport.ImageOptions.Image = CType(resources.GetObject("btnInvoiceReport.ImageOptions.Image"), System.Drawing.Image)
        Me.btnInvoiceReport.ImageOptions.LargeImage = CType(resources.GetObject("btnInvoiceReport.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnInvoiceReport.ImageOptions.LargeImageIndex = 20
        Me.btnInvoiceReport.Name = "btnInvoiceReport"
        ToolTipTitleItem6.Text = "Invoice Report"
        ToolTipItem6.LeftIndent = 6
        ToolTipItem6.Text = "Reports on all invoices raised within the workshop between two dates"
        SuperToolTip6.Items.Add(ToolTipTitleItem6)
        SuperToolTip6.Items.Add(ToolTipItem6)
        Me.btnInvoiceReport.SuperTip = SuperToolTip6
        '
        'btnTechniciansReport
        '
        Me.btnTechniciansReport.Caption = "Technician"
        Me.btnTechniciansReport.CausesValidation = True
        Me.btnTechniciansReport.Id = 7
        Me.btnTechniciansReport.ImageOptions.Image = CType(resources.GetObject("btnTechniciansReport.ImageOptions.Image"), System.Drawing.Image)
        Me.btnTechniciansReport.ImageOptions.LargeImage = CType(resources.GetObject("btnTechniciansReport.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnTechniciansReport.ImageOptions.LargeImageIndex = 20
        Me.btnTechniciansReport.Name = "btnTechniciansReport"
        ToolTipTitleItem7.Text = "Technicians Report"
        ToolTipItem7.LeftIndent = 6
        ToolTipItem7.Text = "Reports on all jobs invoiced between two dates, by technician"
        SuperToolTip7.Items.Add(ToolTipTitleItem7)
        SuperToolTip7.Items.Add(ToolTipItem7)
        Me.btnTechniciansReport.SuperTip = SuperToolTip7
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.Caption = "WIP"
        Me.BarButtonItem1.CausesValidation = True
        Me.BarButtonItem1.Id = 8
        Me.BarButtonItem1.ImageOptions.Image = CType(resources.GetObject("BarButtonItem1.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem1.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem1.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem1.ImageOptions.LargeImageIndex = 20
        Me.BarButtonItem1.Name = "BarButtonItem1"
        ToolTipTitleItem8.Text = "Work In Progress"
        ToolTipItem8.LeftIndent = 6
        ToolTipItem8.Text = "Shows the status and value of all jobs in Work In Progress"
        SuperToolTip8.Items.Add(ToolTipTitleItem8)
        SuperToolTip8.Items.Add(ToolTipItem8)
        Me.BarButtonItem1.SuperTip = SuperToolTip8
        '
        'btnJobUsageReport
        '
        Me.btnJobUsageReport.Caption = "Job Usage"
        Me.btnJobUsageReport.CausesValidation = True
        Me.btnJobUsageReport.Id = 9
        Me.btnJobUsageReport.ImageOptions.Image = CType(resources.GetObject("btnJobUsageReport.ImageOptions.Image"), System.Drawing.Image)
        Me.btnJobUsageReport.ImageOptions.LargeImage = CType(resources.GetObject("btnJobUsageReport.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnJobUsageReport.ImageOptions.LargeImageIndex = 16
        Me.btnJobUsageReport.Name = "btnJobUsageReport"
        ToolTipTitleItem9.Text = "Job Usage Report"
        ToolTipItem9.LeftIndent = 6
        ToolTipItem9.Text = "Reports on the use of a specific operation code within all workshop jobs between " &
    "dates"
        SuperToolTip9.Items.Add(ToolTipTitleItem9)
        SuperToolTip9.Items.Add(ToolTipItem9)
        Me.btnJobUsageReport.SuperTip = SuperToolTip9
        '
        'BarButtonItem2
        '
        Me.BarButtonItem2.Caption = "Parc Analysis"
        Me.BarButtonItem2.CausesValidation = True
        Me.BarButtonItem2.Id = 10
        Me.BarButtonItem2.ImageOptions.Image = CType(resources.GetObject("BarButtonItem2.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem2.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem2.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem2.ImageOptions.LargeImageIndex = 16
        Me.BarButtonItem2.Name = "BarButtonItem2"
        ToolTipTitleItem10.Text = "Parc Analysis"
        ToolTipItem10.LeftIndent = 6
        ToolTipItem10.Text = "Reports on all customers with certain post code areas, and age of vehicles, showi" &
    "ng how any of each age, within each area have been into the workshop over a times" &
    "pan"
        SuperToolTip10.Items.Add(ToolTipTitleItem10)
        SuperToolTip10.Items.Add(ToolTipItem10)
        Me.BarButtonItem2.SuperTip = SuperToolTip10
        '
        'btnTechsTimeAnalysis
        '
        Me.btnTechsTimeAnalysis.Caption = "Techs Time Analysis "
        Me.btnTechsTimeAnalysis.CausesValidation = True
        Me.btnTechsTimeAnalysis.Id = 11
        Me.btnTechsTimeAnalysis.ImageOptions.Image = CType(resources.GetObject("btnTechsTimeAnalysis.ImageOptions.Image"), System.Drawing.Image)
        Me.btnTechsTimeAnalysis.ImageOptions.LargeImage = CType(resources.GetObject("btnTechsTimeAnalysis.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnTechsTimeAnalysis.ImageOptions.LargeImageIndex = 16
        Me.btnTechsTimeAnalysis.Name = "btnTechsTimeAnalysis"
        ToolTipTitleItem11.Text = "Technicians Time Analysis"
        ToolTipItem11.LeftIndent = 6
        ToolTipItem11.Text = "Produces a report analysing Technicians time in detail."
        SuperToolTip11.Items.Add(ToolTipTitleItem11)
        SuperToolTip11.Items.Add(ToolTipItem11)
        Me.btnTechsTimeAnalysis.SuperTip = SuperToolTip11
        '
        'btnWorksInvAnalysis
        '
        Me.btnWorksInvAnalysis.Caption = "Invoice Analysis"
        Me.btnWorksInvAnalysis.CausesValidation = True
        Me.btnWorksInvAnalysis.Id = 12
        Me.btnWorksInvAnalysis.ImageOptions.Image = CType(resources.GetObject("btnWorksInvAnalysis.ImageOptions.Image"), System.Drawing.Image)
        Me.btnWorksInvAnalysis.ImageOptions.LargeImage = CType(resources.GetObject("btnWorksInvAnalysis.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnWorksInvAnalysis.ImageOptions.LargeImageIndex = 16
        Me.btnWorksInvAnalysis.Name = "btnWorksInvAnalysis"
        ToolTipTitleItem12.Text = "Workshop Invoice Analysis"
        ToolTipItem12.LeftIndent = 6
        ToolTipItem12.Text = "Detailed analysis on Workshop Invoices."
        SuperToolTip12.Items.Add(ToolTipTitleItem12)
        SuperToolTip12.Items.Add(ToolTipItem12)
        Me.btnWorksInvAnalysis.SuperTip = SuperToolTip12
        '
        'btnInternalAuthorise
        '
        Me.btnInternalAuthorise.Caption = "Internal Authorise"
        Me.btnInternalAuthorise.CausesValidation = True
        Me.btnInternalAuthorise.Id = 13
        Me.btnInternalAuthorise.ImageOptions.Image = CType(resources.GetObject("btnInternalAuthorise.ImageOptions.Image"), System.Drawing.Image)
        Me.btnInternalAuthorise.ImageOptions.LargeImage = CType(resources.GetObject("btnInternalAuthorise.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnInternalAuthorise.ImageOptions.LargeImageIndex = 17
        Me.btnInternalAuthorise.Name = "btnInternalAuthorise"
        '
        'btnClockCardReport
        '
        Me.btnClockCardReport.Caption = "Clock Card Report"
        Me.btnClockCardReport.CausesValidation = True
        Me.btnClockCardReport.Id = 14
        Me.btnClockCardReport.ImageOptions.Image = CType(resources.GetObject("btnClockCardReport.ImageOptions.Image"), System.Drawing.Image)
        Me.btnClockCardReport.ImageOptions.LargeImage = CType(resources.GetObject("btnClockCardReport.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnClockCardReport.ImageOptions.LargeImageIndex = 20
        Me.btnClockCardReport.Name = "btnClockCardReport"
        '
        'btnCourtesyCars
        '
        Me.btnCourtesyCars.Caption = "Courtesy Cars"
        Me.btnCourtesyCars.CausesValidation = True
        Me.btnCourtesyCars.Id = 15
        Me.btnCourtesyCars.ImageOptions.Image = CType(resources.GetObject("btnCourtesyCars.ImageOptions.Image"), System.Drawing.Image)
        Me.btnCourtesyCars.ImageOptions.LargeImage = CType(resources.GetObject("btnCourtesyCars.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnCourtesyCars.ImageOptions.LargeImageIndex = 12
        Me.btnCourtesyCars.Name = "btnCourtesyCars"
        '
        'btnLoanCarReport
        '
        Me.btnLoanCarReport.Caption = "Loan Car Report"
        Me.btnLoanCarReport.CausesValidation = True
        Me.btnLoanCarReport.Id = 99
        Me.btnLoanCarReport.ImageOptions.Image = CType(resources.GetObject("btnLoanCarReport.ImageOptions.Image"), System.Drawing.Image)
        Me.btnLoanCarReport.ImageOptions.LargeImage = CType(resources.GetObject("btnLoanCarReport.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnLoanCarReport.ImageOptions.LargeImageIndex = 20
        Me.btnLoanCarReport.Name = "btnLoanCarReport"
        '
        'btnLoanCarHistReport
        '
        Me.btnLoanCarHistReport.Caption = "Loan Car History"
        Me.btnLoanCarHistReport.CausesValidation = True
        Me.btnLoanCarHistReport.Id = 98
        Me.btnLoanCarHistReport.ImageOptions.Image = CType(resources.GetObject("btnLoanCarHistReport.ImageOptions.Image"), System.Drawing.Image)
        Me.btnLoanCarHistReport.ImageOptions.LargeImage = CType(resources.GetObject("btnLoanCarHistReport.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnLoanCarHistReport.ImageOptions.LargeImageIndex = 20
        Me.btnLoanCarHistReport.Name = "btnLoanCarHistReport"
        '
        'btnCloseClock
        '
        Me.btnCloseClock.Caption = "Signoff Clock Card"
        Me.btnCloseClock.CausesValidation = True
        Me.btnCloseClock.Id = 16
        Me.btnCloseClock.ImageOptions.Image = CType(resources.GetObject("btnCloseClock.ImageOptions.Image"), System.Drawing.Image)
        Me.btnCloseClock.ImageOptions.LargeImage = CType(resources.GetObject("btnCloseClock.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnCloseClock.ImageOptions.LargeImageIndex = 14
        Me.btnCloseClock.Name = "btnCloseClock"
        '
        'bbgMimeto
        '
        Me.bbgMimeto.Caption = "Aftersales Contact Management"
        Me.bbgMimeto.Id = 17
        Me.bbgMimeto.Name = "bbgMimeto"
        '
        'bbiMimetoReps
        '
        Me.bbiMimetoReps.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.bbiMimetoReps.Caption = "MIMETO Date Report"
        Me.bbiMimetoReps.CausesValidation = True
        Me.bbiMimetoReps.Id = 18
        Me.bbiMimetoReps.ImageOptions.Image = CType(resources.GetObject("bbiMimetoReps.ImageOptions.Image"), System.Drawing.Image)
        Me.bbiMimetoReps.ImageOptions.LargeImage = CType(resources.GetObject("bbiMimetoReps.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.bbiMimetoReps.ImageOptions.LargeImageIndex = 16
        Me.bbiMimetoReps.Name = "bbiMimetoReps"
        '
        'btnGoodsInReport
        '
        Me.btnGoodsInReport.Caption = "Goods In History"
        Me.btnGoodsInReport.CausesValidation = True
        Me.btnGoodsInReport.Id = 19
        Me.btnGoodsInReport.ImageOptions.Image = CType(resources.GetObject("btnGoodsInReport.ImageOptions.Image"), System.Drawing.Image)
        Me.btnGoodsInReport.ImageOptions.LargeImage = CType(resources.GetObject("btnGoodsInReport.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnGoodsInReport.ImageOptions.LargeImageIndex = 20
        Me.btnGoodsInReport.Name = "btnGoodsInReport"
        '
        'btnOnlineBookingsReport
        '
        Me.btnOnlineBookingsReport.Caption = "Online Bookings"
        Me.btnOnlineBookingsReport.CausesValidation = True
        Me.btnOnlineBookingsReport.Id = 21
        Me.btnOnlineBookingsReport.ImageOptions.Image = CType(resources.GetObject("btnOnlineBookingsReport.ImageOptions.Image"), System.Drawing.Image)
        Me.btnOnlineBookingsReport.ImageOptions.LargeImage = CType(resources.GetObject("btnOnlineBookingsReport.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnOnlineBookingsReport.ImageOptions.LargeImageIndex = 20
        Me.btnOnlineBookingsReport.Name = "btnOnlineBookingsReport"
        ToolTipTitleItem13.Text = "Online Bookings Report"
        ToolTipItem13.LeftIndent = 6
        ToolTipItem13.Text = "Reports on all bookings created from web sites between two dates"
        SuperToolTip13.Items.Add(ToolTipTitleItem13)
        SuperToolTip13.Items.Add(ToolTipItem13)
        Me.btnOnlineBookingsReport.SuperTip = SuperToolTip13
        '
        'bbtnCsi
        '
        Me.bbtnCsi.Caption = "CSI"
        Me.bbtnCsi.CausesValidation = True
        Me.bbtnCsi.Id = 22
        Me.bbtnCsi.ImageOptions.Image = CType(resources.GetObject("bbtnCsi.ImageOptions.Image"), System.Drawing.Image)
        Me.bbtnCsi.ImageOptions.LargeImage = CType(resources.GetObject("bbtnCsi.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.bbtnCsi.ImageOptions.LargeImageIndex = 16
        Me.bbtnCsi.Name = "bbtnCsi"
        '
        'BarButtonItem3
        '
        Me.BarButtonItem3.Caption = "Change Branch"
        Me.BarButtonItem3.CausesValidation = True
        Me.BarButtonItem3.Id = 23
        Me.BarButtonItem3.ImageOptions.Image = CType(resources.GetObject("BarButtonItem3.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem3.ImageOptions.ImageIndex = 11
        Me.BarButtonItem3.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem3.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem3.ImageOptions.LargeImageIndex = 11
        Me.BarButtonItem3.Name = "BarButtonItem3"
        '
        'BtnCancelledJobs
        '
        Me.BtnCancelledJobs.Caption = "Cancelled Jobs"
        Me.BtnCancelledJobs.Id = 25
        Me.BtnCancelledJobs.ImageOptions.Image = CType(resources.GetObject("BtnCancelledJobs.ImageOptions.Image"), System.Drawing.Image)
        Me.BtnCancelledJobs.ImageOptions.LargeImage = CType(resources.GetObject("BtnCancelledJobs.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BtnCancelledJobs.Name = "BtnCancelledJobs"
        '
        'BarButtonItem4
        '
        Me.BarButtonItem4.Caption = "Pay Link Refunf Report"
        Me.BarButtonItem4.Id = 26
        Me.BarButtonItem4.ImageOptions.Image = CType(resources.GetObject("BarButtonItem4.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem4.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem4.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem4.Name = "BarButtonItem4"
        '
        'WorkshopController
        '
        Me.WorkshopController.Caption = "Workshop Controller"
        Me.WorkshopController.Enabled = False
        Me.WorkshopController.Id = 27
        Me.WorkshopController.ImageOptions.Image = CType(resources.GetObject("WorkshopController.ImageOptions.Image"), System.Drawing.Image)
        Me.WorkshopController.ImageOptions.LargeImage = CType(resources.GetObject("WorkshopController.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.WorkshopController.Name = "WorkshopController"
        '
        'btnBookingReport
        '
        Me.btnBookingReport.Caption = "Booking Report"
        Me.btnBookingReport.Id = 28
        Me.btnBookingReport.ImageOptions.LargeImage = CType(resources.GetObject("btnBookingReport.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnBookingReport.Name = "btnBookingReport"
        '
        'BarButtonItem5
        '
        Me.BarButtonItem5.Caption = "More Reports"
        Me.BarButtonItem5.Id = 29
        Me.BarButtonItem5.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem5.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem5.Name = "BarButtonItem5"
        '
        'BarButtonItem6
        '
        Me.BarButtonItem6.Caption = "Parts WIP"
        Me.BarButtonItem6.Id = 30
        Me.BarButtonItem6.ImageOptions.Image = CType(resources.GetObject("BarButtonItem6.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem6.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem6.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem6.Name = "BarButtonItem6"
        '
        'btnTechsJobReport
        '
        Me.btnTechsJobReport.Caption = "Techs Job Report"
        Me.btnTechsJobReport.Id = 31
        Me.btnTechsJobReport.ImageOptions.SvgImage = CType(resources.GetObject("btnTechsJobReport.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnTechsJobReport.Name = "btnTechsJobReport"
        '
        'btnUpcomingAppointments
        '
        Me.btnUpcomingAppointments.Caption = "Upcoming Appointments"
        Me.btnUpcomingAppointments.Id = 32
        Me.btnUpcomingAppointments.ImageOptions.Image = CType(resources.GetObject("btnUpcomingAppointments.ImageOptions.Image"), System.Drawing.Image)
        Me.btnUpcomingAppointments.ImageOptions.LargeImage = CType(resources.GetObject("btnUpcomingAppointments.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnUpcomingAppointments.Name = "btnUpcomingAppointments"
        '
        'btnConfigureTimeframes
        '
        Me.btnConfigureTimeframes.Caption = "Time Aware Diary"
        Me.btnConfigureTimeframes.CausesValidation = True
        Me.btnConfigureTimeframes.Id = 34
        Me.btnConfigureTimeframes.ImageOptions.Image = CType(resources.GetObject("btnConfigureTimeframes.ImageOptions.Image"), System.Drawing.Image)
        Me.btnConfigureTimeframes.ImageOptions.LargeImage = CType(resources.GetObject("btnConfigureTimeframes.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnConfigureTimeframes.Name = "btnConfigureTimeframes"
        '
        'RibbonPage1
        '
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup1, Me.RibbonPageGroup3, Me.RibbonPageGroup9, Me.RibbonPageGroup10, Me.RibbonPageGroup8, Me.RibbonPageGroup2, Me.RibbonPageGroup4})
        Me.RibbonPage1.Name = "RibbonPage1"
        Me.RibbonPage1.Text = "Managers"
        '
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnSalesSummary)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnTillRec)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem4)
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        Me.RibbonPageGroup1.Text = "Day End"
        '
        'RibbonPageGroup3
        '
        Me.RibbonPageGroup3.ItemLinks.Add(Me.btnAddTechnician)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.btnClockCard)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.btnClockCardReport)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.btnCloseClock)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.WorkshopController)
        Me.RibbonPageGroup3.Name = "RibbonPageGroup3"
        Me.RibbonPageGroup3.Text = "Technicians"
        '
        'RibbonPageGroup9
        '
        Me.RibbonPageGroup9.ItemLinks.Add(Me.btnCourtesyCars)
        Me.RibbonPageGroup9.ItemLinks.Add(Me.btnLoanCarReport)
        Me.RibbonPageGroup9.ItemLinks.Add(Me.btnLoanCarHistReport)
        Me.RibbonPageGroup9.Name = "RibbonPageGroup9"
        Me.RibbonPageGroup9.Text = "Courtesy Cars"
        '
        'RibbonPageGroup10
        '
        Me.RibbonPageGroup10.AllowTextClipping = False
        Me.RibbonPageGroup10.ItemLinks.Add(Me.bbiMimetoReps)
        Me.RibbonPageGroup10.ItemLinks.Add(Me.btnContactLog)
        Me.RibbonPageGroup10.ItemLinks.Add(Me.btnOnlineBookingsReport)
        Me.RibbonPageGroup10.ItemLinks.Add(Me.bbtnCsi)
        Me.RibbonPageGroup10.Name = "RibbonPageGroup10"
        Me.RibbonPageGroup10.Text = "Marketing Reports"
        '
        'RibbonPageGroup8
        '
        Me.RibbonPageGroup8.ItemLinks.Add(Me.btnInternalAuthorise)
        Me.RibbonPageGroup8.ItemLinks.Add(Me.BarButtonItem3)
        Me.RibbonPageGroup8.ItemLinks.Add(Me.btnConfigureTimeframes)
        Me.RibbonPageGroup8.Name = "RibbonPageGroup8"
        Me.RibbonPageGroup8.Text = "Utilities"
        '
        'RibbonPageGroup2
        '
        Me.RibbonPageGroup2.ItemLinks.Add(Me.BarButtonItem5)
        Me.RibbonPageGroup2.Name = "RibbonPageGroup2"
        Me.RibbonPageGroup2.Text = "More Reports"
        '
        'RibbonPageGroup4
        '
        Me.RibbonPageGroup4.ItemLinks.Add(Me.btnClose)
        Me.RibbonPageGroup4.Name = "RibbonPageGroup4"
        Me.RibbonPageGroup4.Text = "Close"
        '
        'RibbonPage2
        '
        Me.RibbonPage2.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup5, Me.RibbonPageGroup6, Me.RibbonPageGroup7})
        Me.RibbonPage2.Name = "RibbonPage2"
        Me.RibbonPage2.Text = "Reports"
        '
        'RibbonPageGroup5
        '
        Me.RibbonPageGroup5.ItemLinks.Add(Me.btnInvoiceReport)
        Me.RibbonPageGroup5.ItemLinks.Add(Me.btnTechniciansReport)
        Me.RibbonPageGroup5.ItemLinks.Add(Me.BarButtonItem1)
        Me.RibbonPageGroup5.ItemLinks.Add(Me.btnGoodsInReport)
        Me.RibbonPageGroup5.ItemLinks.Add(Me.btnBookingReport)
        Me.RibbonPageGroup5.ItemLinks.Add(Me.BarButtonItem6)
        Me.RibbonPageGroup5.ItemLinks.Add(Me.btnUpcomingAppointments)
        Me.RibbonPageGroup5.Name = "RibbonPageGroup5"
        Me.RibbonPageGroup5.Text = "Invoice and Jobs"
        '
        'RibbonPageGroup6
        '
        Me.RibbonPageGroup6.ItemLinks.Add(Me.btnJobUsageReport)
        Me.RibbonPageGroup6.ItemLinks.Add(Me.BarButtonItem2)
        Me.RibbonPageGroup6.ItemLinks.Add(Me.btnTechsTimeAnalysis)
        Me.RibbonPageGroup6.ItemLinks.Add(Me.btnWorksInvAnalysis)
        Me.RibbonPageGroup6.ItemLinks.Add(Me.BtnCancelledJobs)
        Me.RibbonPageGroup6.ItemLinks.Add(Me.btnTechsJobReport)
        Me.RibbonPageGroup6.Name = "RibbonPageGroup6"
        Me.RibbonPageGroup6.Text = "Analysis"
        '
        'RibbonPageGroup7
        '
        Me.RibbonPageGroup7.ItemLinks.Add(Me.btnClose)
        Me.RibbonPageGroup7.Name = "RibbonPageGroup7"
        Me.RibbonPageGroup7.Text = "Close"
        '
        'frmManagersToolkit
        '
        Me.Appearance.BackColor = System.Drawing.Color.AliceBlue
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(1350, 709)
        Me.Controls.Add(Me.RibbonControl1)
        Me.IconOptions.Icon = CType(resources.GetObject("frmManagersToolkit.IconOptions.Icon"), System.Drawing.Icon)
        Me.IconOptions.SvgImage = CType(resources.GetObject("frmManagersToolkit.IconOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.IsMdiContainer = True
        Me.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "frmManagersToolkit"
        Me.Text = "Service Managers Toolkit [BR: 0 CO: ]"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Controls.SetChildIndex(Me.RibbonControl1, 0)
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

#End Region

End Class
