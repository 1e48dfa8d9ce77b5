Partial Class frmMotDiary
    Inherits TalvoTia.frmDmsBase

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    Friend WithEvents schMotDiaryStorage1 As DevExpress.XtraScheduler.SchedulerStorage
    Friend WithEvents MENUnew As System.Windows.Forms.ContextMenuStrip
    Private WithEvents Move As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Park As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents schMotDiaryStorage2 As DevExpress.XtraScheduler.SchedulerStorage
    Friend WithEvents schMotDiaryStorage3 As DevExpress.XtraScheduler.SchedulerStorage
    Friend WithEvents SchedulerDataStorage1 As DevExpress.XtraScheduler.SchedulerDataStorage
    Friend WithEvents SchedulerDataStorage2 As DevExpress.XtraScheduler.SchedulerDataStorage
    Friend WithEvents Timer1 As System.Timers.Timer

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMotDiary))
        Me.Timer1 = New System.Timers.Timer
        Me.MENUnew = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.Move = New System.Windows.Forms.ToolStripMenuItem
        Me.Park = New System.Windows.Forms.ToolStripMenuItem
        Me.schMotDiaryStorage1 = New DevExpress.XtraScheduler.SchedulerStorage(Me.components)
        Me.schMotDiaryStorage2 = New DevExpress.XtraScheduler.SchedulerStorage(Me.components)
        Me.schMotDiaryStorage3 = New DevExpress.XtraScheduler.SchedulerStorage(Me.components)
        Me.SchedulerDataStorage1 = New DevExpress.XtraScheduler.SchedulerDataStorage(Me.components)
        Me.SchedulerDataStorage2 = New DevExpress.XtraScheduler.SchedulerDataStorage(Me.components)
        CType(Me.Timer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MENUnew.SuspendLayout()
        CType(Me.schMotDiaryStorage1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.schMotDiaryStorage2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.schMotDiaryStorage3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SchedulerDataStorage1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SchedulerDataStorage2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.StatusBar1.Location = New System.Drawing.Point(0, 730)
        Me.StatusBar1.Size = New System.Drawing.Size(855, 0)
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
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 30000
        Me.Timer1.SynchronizingObject = Me
        '
        'MENUnew
        '
        Me.MENUnew.AllowDrop = True
        Me.MENUnew.ImageScalingSize = New System.Drawing.Size(24, 24)
        Me.MENUnew.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Move, Me.Park})
        Me.MENUnew.Name = "ContextMenuStrip1"
        Me.MENUnew.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.MENUnew.Size = New System.Drawing.Size(105, 48)
        Me.MENUnew.Text = "Change Date"
        '
        'Move
        '
        Me.Move.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Move.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Move.Name = "Cut"
        Me.Move.Size = New System.Drawing.Size(104, 22)
        Me.Move.Text = "Cut"
        '
        'Park
        '
        Me.Park.Enabled = False
        Me.Park.Name = "Paste"
        Me.Park.Size = New System.Drawing.Size(104, 22)
        Me.Park.Text = "Paste"
        '
        'SchedulerDataStorage1
        '
        Me.SchedulerDataStorage1.AppointmentDependencies.AutoReload = False
        '
        'SchedulerDataStorage2
        '
        Me.SchedulerDataStorage2.AppointmentDependencies.AutoReload = False
        '
        'frmMotDiary
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(855, 730)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.IconOptions.Icon = CType(resources.GetObject("frmMotDiary.IconOptions.Icon"), System.Drawing.Icon)
        Me.Name = "frmMotDiary"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "MOT"
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        CType(Me.Timer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MENUnew.ResumeLayout(False)
        CType(Me.schMotDiaryStorage1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.schMotDiaryStorage2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.schMotDiaryStorage3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SchedulerDataStorage1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SchedulerDataStorage2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
