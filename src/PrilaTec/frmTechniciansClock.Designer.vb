<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTechniciansClock
    Inherits TalvoTia.frmDmsBase

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents tbAttendance As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbClockJob As System.Windows.Forms.ToolBarButton
    Friend WithEvents txClose As System.Windows.Forms.ToolBarButton

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents RibbonControl1 As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnAttendance As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnJob As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem3 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnClose As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnValet As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnManualClock As DevExpress.XtraBars.BarButtonItem
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmTechniciansClock))
        Me.tbAttendance = New System.Windows.Forms.ToolBarButton()
        Me.tbClockJob = New System.Windows.Forms.ToolBarButton()
        Me.txClose = New System.Windows.Forms.ToolBarButton()
        Me.RibbonControl1 = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.btnAttendance = New DevExpress.XtraBars.BarButtonItem()
        Me.btnJob = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem3 = New DevExpress.XtraBars.BarButtonItem()
        Me.btnClose = New DevExpress.XtraBars.BarButtonItem()
        Me.btnValet = New DevExpress.XtraBars.BarButtonItem()
        Me.btnManualClock = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(0, 710)
        Me.StatusBar1.Size = New System.Drawing.Size(1016, 24)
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
        'tbAttendance
        '
        Me.tbAttendance.Name = "tbAttendance"
        Me.tbAttendance.Tag = "0"
        Me.tbAttendance.Text = "Attendance"
        Me.tbAttendance.ToolTipText = "Clock in / out of the workshop"
        '
        'tbClockJob
        '
        Me.tbClockJob.Name = "tbClockJob"
        Me.tbClockJob.Tag = "1"
        Me.tbClockJob.Text = "Job"
        Me.tbClockJob.ToolTipText = "Clock on/off Jobcard"
        '
        'txClose
        '
        Me.txClose.Name = "txClose"
        Me.txClose.Tag = "2"
        Me.txClose.Text = "Close"
        Me.txClose.ToolTipText = "Close Technicians Screen"
        '
        'RibbonControl1
        '
        Me.RibbonControl1.ExpandCollapseItem.Id = 0
        Me.RibbonControl1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl1.ExpandCollapseItem, Me.btnAttendance, Me.btnJob, Me.BarButtonItem3, Me.btnClose, Me.btnValet, Me.btnManualClock})
        Me.RibbonControl1.LargeImages = Me.imgIcons
        Me.RibbonControl1.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl1.MaxItemId = 6
        Me.RibbonControl1.Name = "RibbonControl1"
        Me.RibbonControl1.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage1})
        Me.RibbonControl1.ShowPageHeadersMode = DevExpress.XtraBars.Ribbon.ShowPageHeadersMode.ShowOnMultiplePages
        Me.RibbonControl1.Size = New System.Drawing.Size(1016, 116)
        Me.RibbonControl1.ToolbarLocation = DevExpress.XtraBars.Ribbon.RibbonQuickAccessToolbarLocation.Hidden
        '
        'btnAttendance
        '
        Me.btnAttendance.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.Check
        Me.btnAttendance.Caption = "Attendance"
        Me.btnAttendance.CausesValidation = True
        Me.btnAttendance.Id = 0
        Me.btnAttendance.ImageOptions.LargeImageIndex = 5
        Me.btnAttendance.Name = "btnAttendance"
        '
        'btnJob
        '
        Me.btnJob.Caption = "Job"
        Me.btnJob.CausesValidation = True
        Me.btnJob.Id = 1
        Me.btnJob.ImageOptions.LargeImageIndex = 12
        Me.btnJob.Name = "btnJob"
        '
        'BarButtonItem3
        '
        Me.BarButtonItem3.Caption = "Touch Screen"
        Me.BarButtonItem3.CausesValidation = True
        Me.BarButtonItem3.Id = 2
        Me.BarButtonItem3.ImageOptions.LargeImageIndex = 3
        Me.BarButtonItem3.Name = "BarButtonItem3"
        '
        'btnClose
        '
        Me.btnClose.Caption = "Close"
        Me.btnClose.CausesValidation = True
        Me.btnClose.Id = 3
        Me.btnClose.ImageOptions.LargeImageIndex = 0
        Me.btnClose.Name = "btnClose"
        '
        'btnValet
        '
        Me.btnValet.Caption = "Valeters Screen"
        Me.btnValet.CausesValidation = True
        Me.btnValet.Id = 4
        Me.btnValet.ImageOptions.LargeImageIndex = 5
        Me.btnValet.Name = "btnValet"
        '
        'btnManualClock
        '
        Me.btnManualClock.Caption = "Manual Clock"
        Me.btnManualClock.CausesValidation = True
        Me.btnManualClock.Enabled = False
        Me.btnManualClock.Id = 5
        Me.btnManualClock.ImageOptions.LargeImageIndex = 14
        Me.btnManualClock.Name = "btnManualClock"
        '
        'RibbonPage1
        '
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup1})
        Me.RibbonPage1.Name = "RibbonPage1"
        Me.RibbonPage1.Text = "RibbonPage1"
        '
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnAttendance)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnJob)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem3)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnValet)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnManualClock)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnClose)
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        '
        'frmTechniciansClock
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Inherit
        Me.ClientSize = New System.Drawing.Size(1016, 734)
        Me.Controls.Add(Me.RibbonControl1)
        Me.IsMdiContainer = True
        Me.Name = "frmTechniciansClock"
        Me.Text = "Technicians Clock"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Controls.SetChildIndex(Me.RibbonControl1, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
