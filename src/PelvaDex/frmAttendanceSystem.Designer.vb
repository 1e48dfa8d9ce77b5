<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAttendanceSystem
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

    Friend WithEvents tbAuthorise As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbAttendanceReport As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbClose As System.Windows.Forms.ToolBarButton
    Friend WithEvents RibbonControl1 As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnMyTimesheet As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rptTimeSheets As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnClose As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnExportPayroll As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPayrollSetup As DevExpress.XtraBars.BarButtonItem

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAttendanceSystem))
        Dim SuperToolTip1 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem1 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem1 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip6 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem6 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem6 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip5 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem5 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem5 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip3 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem3 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem3 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Me.tbAuthorise = New System.Windows.Forms.ToolBarButton()
        Me.tbAttendanceReport = New System.Windows.Forms.ToolBarButton()
        Me.tbClose = New System.Windows.Forms.ToolBarButton()
        Me.RibbonControl1 = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.btnMyTimesheet = New DevExpress.XtraBars.BarButtonItem()
        Me.rptTimeSheets = New DevExpress.XtraBars.BarButtonItem()
        Me.btnClose = New DevExpress.XtraBars.BarButtonItem()
        Me.btnExportPayroll = New DevExpress.XtraBars.BarButtonItem()
        Me.btnPayrollSetup = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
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
        'tbAuthorise
        '
        Me.tbAuthorise.Name = "tbAuthorise"
        Me.tbAuthorise.Tag = "0"
        Me.tbAuthorise.Text = "Authorise"
        Me.tbAuthorise.ToolTipText = "Authorise Timesheets"
        '
        'tbAttendanceReport
        '
        Me.tbAttendanceReport.Name = "tbAttendanceReport"
        Me.tbAttendanceReport.Tag = "1"
        Me.tbAttendanceReport.Text = "TimeSheets"
        Me.tbAttendanceReport.ToolTipText = "Attendance Report"
        '
        'tbClose
        '
        Me.tbClose.Name = "tbClose"
        Me.tbClose.Tag = "99"
        Me.tbClose.Text = "Close"
        Me.tbClose.ToolTipText = "Close"
        '
        'RibbonControl1
        '
        Me.RibbonControl1.ExpandCollapseItem.Id = 0
        Me.RibbonControl1.Images = Me.imgIcons
        Me.RibbonControl1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl1.ExpandCollapseItem, Me.btnMyTimesheet, Me.rptTimeSheets, Me.btnClose, Me.btnExportPayroll, Me.btnPayrollSetup})
        Me.RibbonControl1.LargeImages = Me.imgIcons
        Me.RibbonControl1.Location = New System.Drawing.Point(5, 0)
        Me.RibbonControl1.MaxItemId = 6
        Me.RibbonControl1.Name = "RibbonControl1"
        Me.RibbonControl1.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage1})
        Me.RibbonControl1.ShowPageHeadersMode = DevExpress.XtraBars.Ribbon.ShowPageHeadersMode.Show
        Me.RibbonControl1.Size = New System.Drawing.Size(1155, 114)
        Me.RibbonControl1.ToolbarLocation = DevExpress.XtraBars.Ribbon.RibbonQuickAccessToolbarLocation.Hidden
        '
        'btnMyTimesheet
        '
        Me.btnMyTimesheet.Caption = "My Timesheet"
        Me.btnMyTimesheet.CausesValidation = True
        Me.btnMyTimesheet.Id = 0
        Me.btnMyTimesheet.ImageOptions.LargeImageIndex = 22
        Me.btnMyTimesheet.Name = "btnMyTimesheet"
        ToolTipTitleItem1.Text = "Authorise"
        ToolTipItem1.LeftIndent = 6
        ToolTipItem1.Text = "Used by managers to authorise their staff's timesheets."
        SuperToolTip1.Items.Add(ToolTipTitleItem1)
        SuperToolTip1.Items.Add(ToolTipItem1)
        Me.btnMyTimesheet.SuperTip = SuperToolTip1
        '
        'rptTimeSheets
        '
        Me.rptTimeSheets.Caption = "Timesheets Report"
        Me.rptTimeSheets.CausesValidation = True
        Me.rptTimeSheets.Enabled = False
        Me.rptTimeSheets.Id = 1
        Me.rptTimeSheets.ImageOptions.LargeImageIndex = 20
        Me.rptTimeSheets.Name = "rptTimeSheets"
        ToolTipTitleItem6.Text = "Timesheets Report"
        ToolTipItem6.LeftIndent = 6
        ToolTipItem6.Text = "Report on Timesheets"
        SuperToolTip6.Items.Add(ToolTipTitleItem6)
        SuperToolTip6.Items.Add(ToolTipItem6)
        Me.rptTimeSheets.SuperTip = SuperToolTip6
        '
        'btnClose
        '
        Me.btnClose.Caption = "Close"
        Me.btnClose.CausesValidation = True
        Me.btnClose.Id = 2
        Me.btnClose.ImageOptions.LargeImageIndex = 0
        Me.btnClose.Name = "btnClose"
        ToolTipTitleItem5.Text = "Close"
        ToolTipItem5.LeftIndent = 6
        ToolTipItem5.Text = "Exit Atendance System"
        SuperToolTip5.Items.Add(ToolTipTitleItem5)
        SuperToolTip5.Items.Add(ToolTipItem5)
        Me.btnClose.SuperTip = SuperToolTip5
        '
        'btnExportPayroll
        '
        Me.btnExportPayroll.Caption = "Export Payroll"
        Me.btnExportPayroll.CausesValidation = True
        Me.btnExportPayroll.Id = 3
        Me.btnExportPayroll.ImageOptions.ImageIndex = 8
        Me.btnExportPayroll.ImageOptions.LargeImageIndex = 8
        Me.btnExportPayroll.Name = "btnExportPayroll"
        '
        'btnPayrollSetup
        '
        Me.btnPayrollSetup.Caption = "Payroll Codes"
        Me.btnPayrollSetup.CausesValidation = True
        Me.btnPayrollSetup.Id = 4
        Me.btnPayrollSetup.ImageOptions.LargeImageIndex = 12
        Me.btnPayrollSetup.Name = "btnPayrollSetup"
        '
        'RibbonPage1
        '
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup1})
        Me.RibbonPage1.Name = "RibbonPage1"
        Me.RibbonPage1.Text = "RibbonPage1"
        '
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnMyTimesheet)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.rptTimeSheets)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnExportPayroll)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnPayrollSetup)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnClose)
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        '
        'frmAttendanceSystem
        '
        Me.Appearance.BackColor = System.Drawing.Color.AliceBlue
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(1160, 598)
        Me.Controls.Add(Me.RibbonControl1)
        Me.IconOptions.Icon = CType(resources.GetObject("frmAttendanceSystem.IconOptions.Icon"), System.Drawing.Icon)
        Me.IconOptions.SvgImage = CType(resources.GetObject("frmAttendanceSystem.IconOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.IsMdiContainer = True
        Me.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "frmAttendanceSystem"
        Me.Text = "Attendance System [BR: 0 CO: ]"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Controls.SetChildIndex(Me.RibbonControl1, 0)
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
