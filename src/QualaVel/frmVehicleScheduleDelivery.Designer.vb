<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmVehicleScheduleDelivery
    Inherits TalvoTia.frmDmsBase

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Friend WithEvents Calendar1 As MindFusion.Scheduling.WinForms.Calendar
    Friend WithEvents Calendar2 As MindFusion.Scheduling.WinForms.Calendar
    Friend WithEvents Label1 As DorleVo.DmsLabel

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmVehicleScheduleDelivery))
        Me.Calendar1 = New MindFusion.Scheduling.WinForms.Calendar()
        Me.Calendar2 = New MindFusion.Scheduling.WinForms.Calendar()
        Me.Label1 = New DorleVo.DmsLabel()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(24, 710)
        Me.StatusBar1.Name = "StatusBar1"
        Me.StatusBar1.Size = New System.Drawing.Size(1016, 24)
        '
        'imgIcons
        '
        Me.imgIcons.ImageStream = CType(resources.GetObject("imgIcons.ImageStream"), System.Windows.Forms.ImageListStreamer)
        '
        'Calendar1
        '
        Me.Calendar1.Date = New Date(2008, 5, 6, 0, 0, 0, 0)
        Me.Calendar1.DateTimeFormat = CType(resources.GetObject("Calendar1.DateTimeFormat"), System.Globalization.DateTimeFormatInfo)
        Me.Calendar1.EndDate = New Date(2008, 6, 5, 0, 0, 0, 0)
        Me.Calendar1.Location = New System.Drawing.Point(8, 480)
        Me.Calendar1.Name = "Calendar1"
        Me.Calendar1.Size = New System.Drawing.Size(496, 224)
        Me.Calendar1.TabIndex = 2
        '
        'Calendar2
        '
        Me.Calendar2.CurrentView = MindFusion.Scheduling.WinForms.CalendarView.Weeks
        Me.Calendar2.Date = New Date(2008, 5, 6, 0, 0, 0, 0)
        Me.Calendar2.DateTimeFormat = CType(resources.GetObject("Calendar2.DateTimeFormat"), System.Globalization.DateTimeFormatInfo)
        Me.Calendar2.EndDate = New Date(2008, 6, 5, 0, 0, 0, 0)
        Me.Calendar2.Location = New System.Drawing.Point(512, 0)
        Me.Calendar2.Name = "Calendar2"
        Me.Calendar2.Size = New System.Drawing.Size(504, 712)
        Me.Calendar2.TabIndex = 3
        '
        'Label1
        '
        Me.Label1.ForeColor = System.Drawing.Color.Empty
        Me.Label1.Location = New System.Drawing.Point(8, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(184, 23)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "Vehicles to Schedule"
        '
        'frmVehicleScheduleDelivery
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(1016, 734)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Calendar2)
        Me.Controls.Add(Me.Calendar1)
        Me.Name = "frmVehicleScheduleDelivery"
        Me.Text = "Schedule Delivery"
        Me.Controls.SetChildIndex(Me.Calendar1, 0)
        Me.Controls.SetChildIndex(Me.Calendar2, 0)
        Me.Controls.SetChildIndex(Me.Label1, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.ResumeLayout(False)

    End Sub
End Class
