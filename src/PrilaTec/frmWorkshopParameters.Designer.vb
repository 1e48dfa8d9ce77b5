<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmWorkshopParameters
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents RibbonControl1 As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnLabourRates As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnStdJobCodes As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnNonLabourCodes As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnMotBays As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnNonProductive As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnHoliday As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnOpeningTimes As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup3 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnWarrantySetup As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnEmailSms As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnBodyshop As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnJobStatus As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup4 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnOnlineBooking As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnCsiSetup As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup5 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents DefaultJobLine As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents VhcTemplateDesigner As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnNextServiceDate As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnClose As DevExpress.XtraBars.BarButtonItem

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmWorkshopParameters))
        Me.RibbonControl1 = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.btnLabourRates = New DevExpress.XtraBars.BarButtonItem()
        Me.btnStdJobCodes = New DevExpress.XtraBars.BarButtonItem()
        Me.btnNonLabourCodes = New DevExpress.XtraBars.BarButtonItem()
        Me.btnMotBays = New DevExpress.XtraBars.BarButtonItem()
        Me.btnNonProductive = New DevExpress.XtraBars.BarButtonItem()
        Me.btnHoliday = New DevExpress.XtraBars.BarButtonItem()
        Me.btnOpeningTimes = New DevExpress.XtraBars.BarButtonItem()
        Me.btnWarrantySetup = New DevExpress.XtraBars.BarButtonItem()
        Me.btnEmailSms = New DevExpress.XtraBars.BarButtonItem()
        Me.btnBodyshop = New DevExpress.XtraBars.BarButtonItem()
        Me.btnJobStatus = New DevExpress.XtraBars.BarButtonItem()
        Me.btnOnlineBooking = New DevExpress.XtraBars.BarButtonItem()
        Me.btnCsiSetup = New DevExpress.XtraBars.BarButtonItem()
        Me.btnClose = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.DefaultJobLine = New DevExpress.XtraBars.BarButtonItem()
        Me.VhcTemplateDesigner = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup3 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup4 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup5 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.btnNextServiceDate = New DevExpress.XtraBars.BarButtonItem()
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
        Me.RibbonControl1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl1.ExpandCollapseItem, Me.btnLabourRates, Me.btnStdJobCodes, Me.btnNonLabourCodes, Me.btnMotBays, Me.btnNonProductive, Me.btnHoliday, Me.btnOpeningTimes, Me.btnWarrantySetup, Me.btnEmailSms, Me.btnBodyshop, Me.btnJobStatus, Me.btnOnlineBooking, Me.btnCsiSetup, Me.btnClose, Me.BarButtonItem1, Me.DefaultJobLine, Me.VhcTemplateDesigner, Me.btnNextServiceDate})
        Me.RibbonControl1.LargeImages = Me.imgIcons
        Me.RibbonControl1.Location = New System.Drawing.Point(5, 0)
        Me.RibbonControl1.MaxItemId = 18
        Me.RibbonControl1.Name = "RibbonControl1"
        Me.RibbonControl1.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage1})
        Me.RibbonControl1.ShowPageHeadersMode = DevExpress.XtraBars.Ribbon.ShowPageHeadersMode.Show
        Me.RibbonControl1.Size = New System.Drawing.Size(1345, 114)
        Me.RibbonControl1.ToolbarLocation = DevExpress.XtraBars.Ribbon.RibbonQuickAccessToolbarLocation.Hidden
        '
        'btnLabourRates
        '
        Me.btnLabourRates.Caption = "Labour Rates"
        Me.btnLabourRates.CausesValidation = True
        Me.btnLabourRates.Id = 0
        Me.btnLabourRates.ImageOptions.LargeImageIndex = 17
        Me.btnLabourRates.Name = "btnLabourRates"
        '
        'btnStdJobCodes
        '
        Me.btnStdJobCodes.Caption = "Standard Jobs"
        Me.btnStdJobCodes.CausesValidation = True
        Me.btnStdJobCodes.Id = 1
        Me.btnStdJobCodes.ImageOptions.LargeImageIndex = 22
        Me.btnStdJobCodes.Name = "btnStdJobCodes"
        '
        'btnNonLabourCodes
        '
        Me.btnNonLabourCodes.Caption = "Non Labour Charges"
        Me.btnNonLabourCodes.CausesValidation = True
        Me.btnNonLabourCodes.Id = 2
        Me.btnNonLabourCodes.ImageOptions.LargeImageIndex = 16
        Me.btnNonLabourCodes.Name = "btnNonLabourCodes"
        '
        'btnMotBays
        '
        Me.btnMotBays.Caption = "Bays"
        Me.btnMotBays.CausesValidation = True
        Me.btnMotBays.Id = 3
        Me.btnMotBays.ImageOptions.LargeImageIndex = 5
        Me.btnMotBays.Name = "btnMotBays"
        '
        'btnNonProductive
        '
        Me.btnNonProductive.Caption = "Non Productive Codes"
        Me.btnNonProductive.CausesValidation = True
        Me.btnNonProductive.Id = 4
        Me.btnNonProductive.ImageOptions.LargeImageIndex = 12
        Me.btnNonProductive.Name = "btnNonProductive"
        '
        'btnHoliday
        '
        Me.btnHoliday.Caption = "Holiday Reasons"
        Me.btnHoliday.CausesValidation = True
        Me.btnHoliday.Id = 5
        Me.btnHoliday.ImageOptions.LargeImageIndex = 11
        Me.btnHoliday.Name = "btnHoliday"
        '
        'btnOpeningTimes
        '
        Me.btnOpeningTimes.Caption = "Opening Times"
        Me.btnOpeningTimes.CausesValidation = True
        Me.btnOpeningTimes.Id = 6
        Me.btnOpeningTimes.ImageOptions.LargeImageIndex = 19
        Me.btnOpeningTimes.Name = "btnOpeningTimes"
        '
        'btnWarrantySetup
        '
        Me.btnWarrantySetup.Caption = "Warranty Setup"
        Me.btnWarrantySetup.CausesValidation = True
        Me.btnWarrantySetup.Id = 7
        Me.btnWarrantySetup.ImageOptions.LargeImageIndex = 12
        Me.btnWarrantySetup.Name = "btnWarrantySetup"
        '
        'btnEmailSms
        '
        Me.btnEmailSms.Caption = "Email/SMS"
        Me.btnEmailSms.CausesValidation = True
        Me.btnEmailSms.Id = 8
        Me.btnEmailSms.ImageOptions.LargeImageIndex = 13
        Me.btnEmailSms.Name = "btnEmailSms"
        '
        'btnBodyshop
        '
        Me.btnBodyshop.Caption = "Bodyshop"
        Me.btnBodyshop.CausesValidation = True
        Me.btnBodyshop.Id = 9
        Me.btnBodyshop.ImageOptions.LargeImageIndex = 11
        Me.btnBodyshop.Name = "btnBodyshop"
        '
        'btnJobStatus
        '
        Me.btnJobStatus.Caption = "Addl Job Status"
        Me.btnJobStatus.CausesValidation = True
        Me.btnJobStatus.Id = 10
        Me.btnJobStatus.ImageOptions.LargeImageIndex = 8
        Me.btnJobStatus.Name = "btnJobStatus"
        '
        'btnOnlineBooking
        '
        Me.btnOnlineBooking.Caption = "Online Booking Setup"
        Me.btnOnlineBooking.CausesValidation = True
        Me.btnOnlineBooking.Id = 11
        Me.btnOnlineBooking.ImageOptions.LargeImageIndex = 21
        Me.btnOnlineBooking.Name = "btnOnlineBooking"
        '
        'btnCsiSetup
        '
        Me.btnCsiSetup.Caption = "Online CSI Setup"
        Me.btnCsiSetup.CausesValidation = True
        Me.btnCsiSetup.Id = 13
        Me.btnCsiSetup.ImageOptions.LargeImageIndex = 21
        Me.btnCsiSetup.Name = "btnCsiSetup"
        '
        'btnClose
        '
        Me.btnClose.Caption = "Close"
        Me.btnClose.CausesValidation = True
        Me.btnClose.Id = 12
        Me.btnClose.ImageOptions.LargeImageIndex = 0
        Me.btnClose.Name = "btnClose"
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.Caption = "Change Branch"
        Me.BarButtonItem1.CausesValidation = True
        Me.BarButtonItem1.Id = 13
        Me.BarButtonItem1.ImageOptions.ImageIndex = 11
        Me.BarButtonItem1.ImageOptions.LargeImageIndex = 11
        Me.BarButtonItem1.Name = "BarButtonItem1"
        '
        'DefaultJobLine
        '
        Me.DefaultJobLine.Caption = "Default Job Line Setup"
        Me.DefaultJobLine.Id = 15
        Me.DefaultJobLine.ImageOptions.Image = CType(resources.GetObject("DefaultJobLine.ImageOptions.Image"), System.Drawing.Image)
        Me.DefaultJobLine.ImageOptions.LargeImage = CType(resources.GetObject("DefaultJobLine.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.DefaultJobLine.Name = "DefaultJobLine"
        '
        'VhcTemplateDesigner
        '
        Me.VhcTemplateDesigner.Caption = "VHC Template Designer"
        Me.VhcTemplateDesigner.Id = 16
        Me.VhcTemplateDesigner.ImageOptions.Image = CType(resources.GetObject("VhcTemplateDesigner.ImageOptions.Image"), System.Drawing.Image)
        Me.VhcTemplateDesigner.ImageOptions.LargeImage = CType(resources.GetObject("VhcTemplateDesigner.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.VhcTemplateDesigner.Name = "VhcTemplateDesigner"
        '
        'RibbonPage1
        '
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup1, Me.RibbonPageGroup2, Me.RibbonPageGroup3, Me.RibbonPageGroup4, Me.RibbonPageGroup5})
        Me.RibbonPage1.Name = "RibbonPage1"
        Me.RibbonPage1.Text = "RibbonPage1"
        '
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnLabourRates)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnStdJobCodes)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnNonLabourCodes)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnWarrantySetup)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.DefaultJobLine)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.VhcTemplateDesigner)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnNextServiceDate)
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        Me.RibbonPageGroup1.Text = "Job Codes/Rates"
        '
        'RibbonPageGroup2
        '
        Me.RibbonPageGroup2.ItemLinks.Add(Me.btnMotBays)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.btnNonProductive)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.btnHoliday)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.btnOpeningTimes)
        Me.RibbonPageGroup2.Name = "RibbonPageGroup2"
        Me.RibbonPageGroup2.Text = "Technicians/Diary"
        '
        'RibbonPageGroup3
        '
        Me.RibbonPageGroup3.ItemLinks.Add(Me.btnEmailSms)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.btnBodyshop)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.btnJobStatus)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.BarButtonItem1)
        Me.RibbonPageGroup3.Name = "RibbonPageGroup3"
        Me.RibbonPageGroup3.Text = "Other"
        '
        'RibbonPageGroup4
        '
        Me.RibbonPageGroup4.ItemLinks.Add(Me.btnOnlineBooking)
        Me.RibbonPageGroup4.ItemLinks.Add(Me.btnCsiSetup)
        Me.RibbonPageGroup4.Name = "RibbonPageGroup4"
        Me.RibbonPageGroup4.Text = "Online"
        '
        'RibbonPageGroup5
        '
        Me.RibbonPageGroup5.ItemLinks.Add(Me.btnClose)
        Me.RibbonPageGroup5.Name = "RibbonPageGroup5"
        Me.RibbonPageGroup5.Text = "Close"
        '
        'btnNextServiceDate
        '
        Me.btnNextServiceDate.Caption = "Service Dates"
        Me.btnNextServiceDate.Id = 17
        Me.btnNextServiceDate.ImageOptions.Image = CType(resources.GetObject("btnNextServiceDate.ImageOptions.Image"), System.Drawing.Image)
        Me.btnNextServiceDate.ImageOptions.LargeImage = CType(resources.GetObject("btnNextServiceDate.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnNextServiceDate.Name = "btnNextServiceDate"
        '
        'frmWorkshopParameters
        '
        Me.Appearance.BackColor = System.Drawing.Color.AliceBlue
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(1350, 709)
        Me.Controls.Add(Me.RibbonControl1)
        Me.IconOptions.Icon = CType(resources.GetObject("frmWorkshopParameters.IconOptions.Icon"), System.Drawing.Icon)
        Me.IconOptions.LargeImage = CType(resources.GetObject("frmWorkshopParameters.IconOptions.LargeImage"), System.Drawing.Image)
        Me.IconOptions.SvgImage = CType(resources.GetObject("frmWorkshopParameters.IconOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.IsMdiContainer = True
        Me.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "frmWorkshopParameters"
        Me.Text = "Service Parameters [BR: 0 CO: ]"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Controls.SetChildIndex(Me.RibbonControl1, 0)
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
