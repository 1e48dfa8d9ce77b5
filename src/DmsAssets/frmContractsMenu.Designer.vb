<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmContractsMenu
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
    Friend WithEvents RibbonControl1 As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnCustomer As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnContract As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnSearchContract As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnClose As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup3 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnInvoicing As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnMonthlyAccounting As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnContractsSchedule As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnContractsExpiry As DevExpress.XtraBars.BarButtonItem
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmContractsMenu))
        Me.RibbonControl1 = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.btnCustomer = New DevExpress.XtraBars.BarButtonItem()
        Me.btnContract = New DevExpress.XtraBars.BarButtonItem()
        Me.btnSearchContract = New DevExpress.XtraBars.BarButtonItem()
        Me.btnClose = New DevExpress.XtraBars.BarButtonItem()
        Me.btnInvoicing = New DevExpress.XtraBars.BarButtonItem()
        Me.btnMonthlyAccounting = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup3 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.btnContractsSchedule = New DevExpress.XtraBars.BarButtonItem()
        Me.btnContractsExpiry = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(24, 685)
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
        'RibbonControl1
        '
        Me.RibbonControl1.ExpandCollapseItem.Id = 0
        Me.RibbonControl1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl1.ExpandCollapseItem, Me.btnCustomer, Me.btnContract, Me.btnSearchContract, Me.btnClose, Me.btnInvoicing, Me.btnMonthlyAccounting})
        Me.RibbonControl1.LargeImages = Me.imgIcons
        Me.RibbonControl1.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl1.MaxItemId = 6
        Me.RibbonControl1.Name = "RibbonControl1"
        Me.RibbonControl1.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage1})
        Me.RibbonControl1.ShowApplicationButton = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonControl1.ShowDisplayOptionsMenuButton = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonControl1.ShowExpandCollapseButton = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonControl1.ShowPageHeadersMode = DevExpress.XtraBars.Ribbon.ShowPageHeadersMode.Show
        Me.RibbonControl1.Size = New System.Drawing.Size(1350, 116)
        Me.RibbonControl1.ToolbarLocation = DevExpress.XtraBars.Ribbon.RibbonQuickAccessToolbarLocation.Hidden
        '
        'btnCustomer
        '
        Me.btnCustomer.Caption = "Customer"
        Me.btnCustomer.CausesValidation = True
        Me.btnCustomer.Id = 0
        Me.btnCustomer.ImageOptions.Image = CType(resources.GetObject("btnCustomer.ImageOptions.Image"), System.Drawing.Image)
        Me.btnCustomer.ImageOptions.LargeImage = CType(resources.GetObject("btnCustomer.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnCustomer.ImageOptions.LargeImageIndex = 5
        Me.btnCustomer.Name = "btnCustomer"
        '
        'btnContract
        '
        Me.btnContract.Caption = "Create Contract"
        Me.btnContract.CausesValidation = True
        Me.btnContract.Id = 1
        Me.btnContract.ImageOptions.Image = CType(resources.GetObject("btnContract.ImageOptions.Image"), System.Drawing.Image)
        Me.btnContract.ImageOptions.LargeImage = CType(resources.GetObject("btnContract.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnContract.ImageOptions.LargeImageIndex = 1
        Me.btnContract.Name = "btnContract"
        '
        'btnSearchContract
        '
        Me.btnSearchContract.Caption = "Search Contract"
        Me.btnSearchContract.CausesValidation = True
        Me.btnSearchContract.Id = 2
        Me.btnSearchContract.ImageOptions.Image = CType(resources.GetObject("btnSearchContract.ImageOptions.Image"), System.Drawing.Image)
        Me.btnSearchContract.ImageOptions.LargeImage = CType(resources.GetObject("btnSearchContract.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnSearchContract.ImageOptions.LargeImageIndex = 18
        Me.btnSearchContract.Name = "btnSearchContract"
        '
        'btnClose
        '
        Me.btnClose.Caption = "Close"
        Me.btnClose.CausesValidation = True
        Me.btnClose.Id = 3
        Me.btnClose.ImageOptions.Image = CType(resources.GetObject("btnClose.ImageOptions.Image"), System.Drawing.Image)
        Me.btnClose.ImageOptions.LargeImage = CType(resources.GetObject("btnClose.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnClose.ImageOptions.LargeImageIndex = 0
        Me.btnClose.Name = "btnClose"
        '
        'btnInvoicing
        '
        Me.btnInvoicing.Caption = "Invoicing"
        Me.btnInvoicing.CausesValidation = True
        Me.btnInvoicing.Id = 4
        Me.btnInvoicing.ImageOptions.LargeImageIndex = 17
        Me.btnInvoicing.Name = "btnInvoicing"
        '
        'btnMonthlyAccounting
        '
        Me.btnMonthlyAccounting.Caption = "Monthly Accounting"
        Me.btnMonthlyAccounting.CausesValidation = True
        Me.btnMonthlyAccounting.Id = 5
        Me.btnMonthlyAccounting.ImageOptions.Image = CType(resources.GetObject("btnMonthlyAccounting.ImageOptions.Image"), System.Drawing.Image)
        Me.btnMonthlyAccounting.ImageOptions.LargeImage = CType(resources.GetObject("btnMonthlyAccounting.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnMonthlyAccounting.ImageOptions.LargeImageIndex = 9
        Me.btnMonthlyAccounting.Name = "btnMonthlyAccounting"
        '
        'RibbonPage1
        '
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup1, Me.RibbonPageGroup3, Me.RibbonPageGroup2})
        Me.RibbonPage1.Name = "RibbonPage1"
        '
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnCustomer)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnContract)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnSearchContract)
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        Me.RibbonPageGroup1.Text = "Maintenance"
        '
        'RibbonPageGroup3
        '
        Me.RibbonPageGroup3.ItemLinks.Add(Me.btnInvoicing)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.btnMonthlyAccounting)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.btnContractsSchedule)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.btnContractsExpiry)
        Me.RibbonPageGroup3.Name = "RibbonPageGroup3"
        Me.RibbonPageGroup3.Text = "Invoicing"
        '
        'btnContractsSchedule
        '
        Me.btnContractsSchedule.Caption = "Accounting Schedule"
        Me.btnContractsSchedule.CausesValidation = True
        Me.btnContractsSchedule.Id = 6
        Me.btnContractsSchedule.ImageOptions.Image = CType(resources.GetObject("btnContractsSchedule.ImageOptions.Image"), System.Drawing.Image)
        Me.btnContractsSchedule.ImageOptions.LargeImage = CType(resources.GetObject("btnContractsSchedule.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnContractsSchedule.ImageOptions.LargeImageIndex = 20
        Me.btnContractsSchedule.Name = "btnContractsSchedule"
        '
        'btnContractsExpiry
        '
        Me.btnContractsExpiry.Caption = "Expiry Report"
        Me.btnContractsExpiry.CausesValidation = True
        Me.btnContractsExpiry.Id = 7
        Me.btnContractsExpiry.ImageOptions.Image = CType(resources.GetObject("btnContractsExpiry.ImageOptions.Image"), System.Drawing.Image)
        Me.btnContractsExpiry.ImageOptions.LargeImage = CType(resources.GetObject("btnContractsExpiry.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnContractsExpiry.ImageOptions.LargeImageIndex = 20
        Me.btnContractsExpiry.Name = "btnContractsExpiry"
        '
        'RibbonPageGroup2
        '
        Me.RibbonPageGroup2.ItemLinks.Add(Me.btnClose)
        Me.RibbonPageGroup2.Name = "RibbonPageGroup2"
        Me.RibbonPageGroup2.Text = "Close"
        '
        'frmContractsMenu
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(1350, 709)
        Me.Controls.Add(Me.RibbonControl1)
        Me.IsMdiContainer = True
        Me.Name = "frmContractsMenu"
        Me.Text = "Contracts Maintenance Menu"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Controls.SetChildIndex(Me.RibbonControl1, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
