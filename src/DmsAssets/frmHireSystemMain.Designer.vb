<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmHireSystemMain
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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmHireSystemMain))
        Me.RibbonControl1 = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.btnLoanVehicle = New DevExpress.XtraBars.BarButtonItem()
        Me.btnLoanVehicleReport = New DevExpress.XtraBars.BarButtonItem()
        Me.btnChangerBranch = New DevExpress.XtraBars.BarButtonItem()
        Me.btnTillRec = New DevExpress.XtraBars.BarButtonItem()
        Me.btnCreateAgreement = New DevExpress.XtraBars.BarButtonItem()
        Me.btnLicenceUpdate = New DevExpress.XtraBars.BarButtonItem()
        Me.btnClose = New DevExpress.XtraBars.BarButtonItem()
        Me.btnInsurance = New DevExpress.XtraBars.BarButtonItem()
        Me.btnSearch = New DevExpress.XtraBars.BarButtonItem()
        Me.btnHireRates = New DevExpress.XtraBars.BarButtonItem()
        Me.btnViewDiary = New DevExpress.XtraBars.BarButtonItem()
        Me.btnLocateVehicle = New DevExpress.XtraBars.BarButtonItem()
        Me.btnUtilisationReport = New DevExpress.XtraBars.BarButtonItem()
        Me.btnInvoiceReport = New DevExpress.XtraBars.BarButtonItem()
        Me.btnSalesReport = New DevExpress.XtraBars.BarButtonItem()
        Me.btnSubContractCreate = New DevExpress.XtraBars.BarButtonItem()
        Me.btnFutureBookingsReport = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.ribbonPageReports = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.ribbonPageSubContract = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.ribbonPageLoan = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup3 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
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
        'RibbonControl1
        '
        Me.RibbonControl1.ExpandCollapseItem.Id = 0
        Me.RibbonControl1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl1.ExpandCollapseItem, Me.btnLoanVehicle, Me.btnLoanVehicleReport, Me.btnChangerBranch, Me.btnTillRec, Me.btnCreateAgreement, Me.btnLicenceUpdate, Me.btnClose, Me.btnInsurance, Me.btnSearch, Me.btnHireRates, Me.btnViewDiary, Me.btnLocateVehicle, Me.btnUtilisationReport, Me.btnInvoiceReport, Me.btnSalesReport, Me.btnSubContractCreate, Me.btnFutureBookingsReport})
        Me.RibbonControl1.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl1.MaxItemId = 14
        Me.RibbonControl1.Name = "RibbonControl1"
        Me.RibbonControl1.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage1})
        Me.RibbonControl1.ShowApplicationButton = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonControl1.ShowDisplayOptionsMenuButton = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonControl1.ShowExpandCollapseButton = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonControl1.ShowPageHeadersInFormCaption = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonControl1.ShowPageHeadersMode = DevExpress.XtraBars.Ribbon.ShowPageHeadersMode.Show
        Me.RibbonControl1.ShowToolbarCustomizeItem = False
        Me.RibbonControl1.Size = New System.Drawing.Size(1350, 116)
        Me.RibbonControl1.Toolbar.ShowCustomizeItem = False
        Me.RibbonControl1.ToolbarLocation = DevExpress.XtraBars.Ribbon.RibbonQuickAccessToolbarLocation.Hidden
        '
        'btnLoanVehicle
        '
        Me.btnLoanVehicle.Caption = "Book Transfer"
        Me.btnLoanVehicle.CausesValidation = True
        Me.btnLoanVehicle.Id = 8
        Me.btnLoanVehicle.ImageOptions.Image = CType(resources.GetObject("btnLoanVehicle.ImageOptions.Image"), System.Drawing.Image)
        Me.btnLoanVehicle.ImageOptions.LargeImage = CType(resources.GetObject("btnLoanVehicle.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnLoanVehicle.ImageOptions.LargeImageIndex = 20
        Me.btnLoanVehicle.Name = "btnLoanVehicle"
        '
        'btnLoanVehicleReport
        '
        Me.btnLoanVehicleReport.Caption = "Transfer Processed"
        Me.btnLoanVehicleReport.CausesValidation = True
        Me.btnLoanVehicleReport.Id = 9
        Me.btnLoanVehicleReport.ImageOptions.Image = CType(resources.GetObject("btnLoanVehicleReport.ImageOptions.Image"), System.Drawing.Image)
        Me.btnLoanVehicleReport.ImageOptions.LargeImage = CType(resources.GetObject("btnLoanVehicleReport.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnLoanVehicleReport.ImageOptions.LargeImageIndex = 22
        Me.btnLoanVehicleReport.Name = "btnLoanVehicleReport"
        '
        'btnChangerBranch
        '
        Me.btnChangerBranch.Caption = "Change Branch"
        Me.btnChangerBranch.CausesValidation = True
        Me.btnChangerBranch.Id = 10
        Me.btnChangerBranch.ImageOptions.Image = CType(resources.GetObject("btnChangerBranch.ImageOptions.Image"), System.Drawing.Image)
        Me.btnChangerBranch.ImageOptions.LargeImage = CType(resources.GetObject("btnChangerBranch.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnChangerBranch.ImageOptions.LargeImageIndex = 11
        Me.btnChangerBranch.Name = "btnChangerBranch"
        '
        'btnTillRec
        '
        Me.btnTillRec.Caption = "Till Reconciliation"
        Me.btnTillRec.CausesValidation = True
        Me.btnTillRec.Id = 11
        Me.btnTillRec.ImageOptions.Image = CType(resources.GetObject("btnTillRec.ImageOptions.Image"), System.Drawing.Image)
        Me.btnTillRec.ImageOptions.LargeImage = CType(resources.GetObject("btnTillRec.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnTillRec.ImageOptions.LargeImageIndex = 22
        Me.btnTillRec.Name = "btnTillRec"
        '
        'btnCreateAgreement
        '
        Me.btnCreateAgreement.Caption = "Create Agreement"
        Me.btnCreateAgreement.CausesValidation = True
        Me.btnCreateAgreement.Id = 4
        Me.btnCreateAgreement.ImageOptions.Image = CType(resources.GetObject("btnCreateAgreement.ImageOptions.Image"), System.Drawing.Image)
        Me.btnCreateAgreement.ImageOptions.LargeImage = CType(resources.GetObject("btnCreateAgreement.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnCreateAgreement.ImageOptions.LargeImageIndex = 1
        Me.btnCreateAgreement.Name = "btnCreateAgreement"
        '
        'btnLicenceUpdate
        '
        Me.btnLicenceUpdate.Caption = "Licence Update"
        Me.btnLicenceUpdate.CausesValidation = True
        Me.btnLicenceUpdate.Id = 1
        Me.btnLicenceUpdate.ImageOptions.Image = CType(resources.GetObject("btnLicenceUpdate.ImageOptions.Image"), System.Drawing.Image)
        Me.btnLicenceUpdate.ImageOptions.LargeImage = CType(resources.GetObject("btnLicenceUpdate.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnLicenceUpdate.ImageOptions.LargeImageIndex = 5
        Me.btnLicenceUpdate.Name = "btnLicenceUpdate"
        '
        'btnClose
        '
        Me.btnClose.Caption = "Close"
        Me.btnClose.CausesValidation = True
        Me.btnClose.Id = 2
        Me.btnClose.ImageOptions.Image = CType(resources.GetObject("btnClose.ImageOptions.Image"), System.Drawing.Image)
        Me.btnClose.ImageOptions.LargeImage = CType(resources.GetObject("btnClose.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnClose.ImageOptions.LargeImageIndex = 0
        Me.btnClose.Name = "btnClose"
        '
        'btnInsurance
        '
        Me.btnInsurance.Caption = "Insurance Co"
        Me.btnInsurance.CausesValidation = True
        Me.btnInsurance.Id = 3
        Me.btnInsurance.ImageOptions.Image = CType(resources.GetObject("btnInsurance.ImageOptions.Image"), System.Drawing.Image)
        Me.btnInsurance.ImageOptions.LargeImage = CType(resources.GetObject("btnInsurance.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnInsurance.ImageOptions.LargeImageIndex = 11
        Me.btnInsurance.Name = "btnInsurance"
        '
        'btnSearch
        '
        Me.btnSearch.Caption = "Search"
        Me.btnSearch.CausesValidation = True
        Me.btnSearch.Id = 5
        Me.btnSearch.ImageOptions.Image = CType(resources.GetObject("btnSearch.ImageOptions.Image"), System.Drawing.Image)
        Me.btnSearch.ImageOptions.LargeImage = CType(resources.GetObject("btnSearch.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnSearch.ImageOptions.LargeImageIndex = 18
        Me.btnSearch.Name = "btnSearch"
        '
        'btnHireRates
        '
        Me.btnHireRates.Caption = "Rates Tables"
        Me.btnHireRates.CausesValidation = True
        Me.btnHireRates.Id = 6
        Me.btnHireRates.ImageOptions.Image = CType(resources.GetObject("btnHireRates.ImageOptions.Image"), System.Drawing.Image)
        Me.btnHireRates.ImageOptions.LargeImage = CType(resources.GetObject("btnHireRates.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnHireRates.ImageOptions.LargeImageIndex = 12
        Me.btnHireRates.Name = "btnHireRates"
        '
        'btnViewDiary
        '
        Me.btnViewDiary.Caption = "View Diary"
        Me.btnViewDiary.CausesValidation = True
        Me.btnViewDiary.Id = 7
        Me.btnViewDiary.ImageOptions.Image = CType(resources.GetObject("btnViewDiary.ImageOptions.Image"), System.Drawing.Image)
        Me.btnViewDiary.ImageOptions.LargeImage = CType(resources.GetObject("btnViewDiary.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnViewDiary.ImageOptions.LargeImageIndex = 22
        Me.btnViewDiary.Name = "btnViewDiary"
        '
        'btnLocateVehicle
        '
        Me.btnLocateVehicle.Caption = "Locate Vehicle"
        Me.btnLocateVehicle.CausesValidation = True
        Me.btnLocateVehicle.Id = 10
        Me.btnLocateVehicle.ImageOptions.Image = CType(resources.GetObject("btnLocateVehicle.ImageOptions.Image"), System.Drawing.Image)
        Me.btnLocateVehicle.ImageOptions.LargeImage = CType(resources.GetObject("btnLocateVehicle.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnLocateVehicle.ImageOptions.LargeImageIndex = 18
        Me.btnLocateVehicle.Name = "btnLocateVehicle"
        '
        'btnUtilisationReport
        '
        Me.btnUtilisationReport.Caption = "Utilisation Report"
        Me.btnUtilisationReport.CausesValidation = True
        Me.btnUtilisationReport.Id = 11
        Me.btnUtilisationReport.ImageOptions.Image = CType(resources.GetObject("btnUtilisationReport.ImageOptions.Image"), System.Drawing.Image)
        Me.btnUtilisationReport.ImageOptions.LargeImage = CType(resources.GetObject("btnUtilisationReport.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnUtilisationReport.ImageOptions.LargeImageIndex = 20
        Me.btnUtilisationReport.Name = "btnUtilisationReport"
        '
        'btnInvoiceReport
        '
        Me.btnInvoiceReport.Caption = "Invoice Report"
        Me.btnInvoiceReport.CausesValidation = True
        Me.btnInvoiceReport.Id = 12
        Me.btnInvoiceReport.ImageOptions.Image = CType(resources.GetObject("btnInvoiceReport.ImageOptions.Image"), System.Drawing.Image)
        Me.btnInvoiceReport.ImageOptions.LargeImage = CType(resources.GetObject("btnInvoiceReport.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnInvoiceReport.ImageOptions.LargeImageIndex = 20
        Me.btnInvoiceReport.Name = "btnInvoiceReport"
        '
        'btnSalesReport
        '
        Me.btnSalesReport.Caption = "Sales Report"
        Me.btnSalesReport.CausesValidation = True
        Me.btnSalesReport.Id = 13
        Me.btnSalesReport.ImageOptions.Image = CType(resources.GetObject("btnSalesReport.ImageOptions.Image"), System.Drawing.Image)
        Me.btnSalesReport.ImageOptions.LargeImage = CType(resources.GetObject("btnSalesReport.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnSalesReport.ImageOptions.LargeImageIndex = 20
        Me.btnSalesReport.Name = "btnSalesReport"
        '
        'btnSubContractCreate
        '
        Me.btnSubContractCreate.Caption = "Create"
        Me.btnSubContractCreate.CausesValidation = True
        Me.btnSubContractCreate.Id = 12
        Me.btnSubContractCreate.ImageOptions.Image = CType(resources.GetObject("btnSubContractCreate.ImageOptions.Image"), System.Drawing.Image)
        Me.btnSubContractCreate.ImageOptions.LargeImage = CType(resources.GetObject("btnSubContractCreate.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnSubContractCreate.ImageOptions.LargeImageIndex = 4
        Me.btnSubContractCreate.Name = "btnSubContractCreate"
        '
        'btnFutureBookingsReport
        '
        Me.btnFutureBookingsReport.Caption = "Future Bookings"
        Me.btnFutureBookingsReport.CausesValidation = True
        Me.btnFutureBookingsReport.Id = 13
        Me.btnFutureBookingsReport.ImageOptions.Image = CType(resources.GetObject("btnFutureBookingsReport.ImageOptions.Image"), System.Drawing.Image)
        Me.btnFutureBookingsReport.ImageOptions.LargeImage = CType(resources.GetObject("btnFutureBookingsReport.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnFutureBookingsReport.Name = "btnFutureBookingsReport"
        '
        'RibbonPage1
        '
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup1, Me.RibbonPageGroup2, Me.ribbonPageReports, Me.ribbonPageSubContract, Me.ribbonPageLoan, Me.RibbonPageGroup3})
        Me.RibbonPage1.Name = "RibbonPage1"
        Me.RibbonPage1.Text = "Hire"
        '
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnCreateAgreement)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnSearch)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnViewDiary)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnChangerBranch)
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        Me.RibbonPageGroup1.Text = "Hire"
        '
        'RibbonPageGroup2
        '
        Me.RibbonPageGroup2.ItemLinks.Add(Me.btnLicenceUpdate)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.btnInsurance)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.btnHireRates)
        Me.RibbonPageGroup2.Name = "RibbonPageGroup2"
        Me.RibbonPageGroup2.Text = "Setup"
        '
        'ribbonPageReports
        '
        Me.ribbonPageReports.ItemLinks.Add(Me.btnTillRec)
        Me.ribbonPageReports.ItemLinks.Add(Me.btnLocateVehicle)
        Me.ribbonPageReports.ItemLinks.Add(Me.btnUtilisationReport)
        Me.ribbonPageReports.ItemLinks.Add(Me.btnInvoiceReport)
        Me.ribbonPageReports.ItemLinks.Add(Me.btnSalesReport)
        Me.ribbonPageReports.ItemLinks.Add(Me.btnFutureBookingsReport)
        Me.ribbonPageReports.Name = "ribbonPageReports"
        Me.ribbonPageReports.Text = "Reports"
        '
        'ribbonPageSubContract
        '
        Me.ribbonPageSubContract.ItemLinks.Add(Me.btnSubContractCreate)
        Me.ribbonPageSubContract.Name = "ribbonPageSubContract"
        Me.ribbonPageSubContract.Text = "Sub Contract"
        '
        'ribbonPageLoan
        '
        Me.ribbonPageLoan.ItemLinks.Add(Me.btnLoanVehicle)
        Me.ribbonPageLoan.ItemLinks.Add(Me.btnLoanVehicleReport)
        Me.ribbonPageLoan.Name = "ribbonPageLoan"
        Me.ribbonPageLoan.Text = "Loan"
        '
        'RibbonPageGroup3
        '
        Me.RibbonPageGroup3.ItemLinks.Add(Me.btnClose)
        Me.RibbonPageGroup3.Name = "RibbonPageGroup3"
        Me.RibbonPageGroup3.Text = "Exit"
        '
        'frmHireSystemMain
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1350, 729)
        Me.Controls.Add(Me.RibbonControl1)
        Me.IsMdiContainer = True
        Me.Name = "frmHireSystemMain"
        Me.Text = "Rental System"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.RibbonControl1, 0)
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents RibbonControl1 As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents btnLoanVehicle As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnLoanVehicleReport As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnChangerBranch As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnTillRec As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnCreateAgreement As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnLicenceUpdate As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnClose As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnInsurance As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnSearch As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnHireRates As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnViewDiary As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnLocateVehicle As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnUtilisationReport As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnInvoiceReport As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnSalesReport As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnSubContractCreate As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents ribbonPageReports As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents ribbonPageSubContract As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents ribbonPageLoan As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPageGroup3 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnFutureBookingsReport As DevExpress.XtraBars.BarButtonItem

End Class
