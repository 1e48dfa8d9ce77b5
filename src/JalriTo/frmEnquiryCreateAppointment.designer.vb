<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEnquiryCreateAppointment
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmEnquiryCreateAppointment))
        Dim TimeRuler1 As DevExpress.XtraScheduler.TimeRuler = New DevExpress.XtraScheduler.TimeRuler()
        Dim TimeRuler2 As DevExpress.XtraScheduler.TimeRuler = New DevExpress.XtraScheduler.TimeRuler()
        Dim TimeRuler3 As DevExpress.XtraScheduler.TimeRuler = New DevExpress.XtraScheduler.TimeRuler()
        Me.calAppointment = New DevExpress.XtraScheduler.SchedulerControl()
        Me.calAppStorage = New DevExpress.XtraScheduler.SchedulerStorage(Me.components)
        CType(Me.calAppointment, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.calAppStorage, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(0, 890)
        Me.StatusBar1.Size = New System.Drawing.Size(1524, 24)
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
        'calAppointment
        '
        Me.calAppointment.ActiveViewType = DevExpress.XtraScheduler.SchedulerViewType.FullWeek
        Me.calAppointment.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.calAppointment.DataStorage = Me.calAppStorage
        Me.calAppointment.Location = New System.Drawing.Point(0, 3)
        Me.calAppointment.Name = "calAppointment"
        Me.calAppointment.Size = New System.Drawing.Size(1022, 703)
        Me.calAppointment.Start = New Date(2017, 8, 14, 0, 0, 0, 0)
        Me.calAppointment.TabIndex = 1
        Me.calAppointment.Text = "SchedulerControl1"
        Me.calAppointment.Views.DayView.TimeRulers.Add(TimeRuler1)
        Me.calAppointment.Views.FullWeekView.Enabled = True
        CType(Me.calAppointment.Views.FullWeekView, DevExpress.XtraScheduler.DayView).TimeRulers.Add(TimeRuler2)
        Me.calAppointment.Views.TimelineView.Enabled = False
        Me.calAppointment.Views.WeekView.Enabled = False
        Me.calAppointment.Views.WorkWeekView.Enabled = False
        CType(Me.calAppointment.Views.WorkWeekView, DevExpress.XtraScheduler.DayView).TimeRulers.Add(TimeRuler3)
        '
        'frmEnquiryCreateAppointment
        '
        Me.Appearance.Options.UseFont = True
        Me.ClientSize = New System.Drawing.Size(1022, 736)
        Me.Controls.Add(Me.calAppointment)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.IconOptions.Icon = CType(resources.GetObject("frmEnquiryCreateAppointment.IconOptions.Icon"), System.Drawing.Icon)
        Me.Name = "frmEnquiryCreateAppointment"
        Me.Text = "Create Appointment"
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.calAppointment, 0)
        CType(Me.calAppointment, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.calAppStorage, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents calAppointment As DevExpress.XtraScheduler.SchedulerControl
    Friend WithEvents calAppStorage As DevExpress.XtraScheduler.SchedulerStorage
End Class
