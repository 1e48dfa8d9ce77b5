<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TechnicianObj
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents txtTechniciansName As DorleVo.DmsLabel
    Friend WithEvents txtCurrentJob As DorleVo.DmsLabel
    Friend WithEvents txtNonProductive As DorleVo.DmsLabel
    Friend WithEvents txtTime As DorleVo.DmsLabel

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.txtTechniciansName = New DorleVo.DmsLabel()
        Me.txtCurrentJob = New DorleVo.DmsLabel()
        Me.txtNonProductive = New DorleVo.DmsLabel()
        Me.txtTime = New DorleVo.DmsLabel()
        Me.SuspendLayout()
        '
        'txtTechniciansName
        '
        Me.txtTechniciansName.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTechniciansName.Appearance.Options.UseFont = True
        Me.txtTechniciansName.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.txtTechniciansName.ImageAlign = Nothing
        Me.txtTechniciansName.Location = New System.Drawing.Point(1, 8)
        Me.txtTechniciansName.Name = "txtTechniciansName"
        Me.txtTechniciansName.Size = New System.Drawing.Size(45, 18)
        Me.txtTechniciansName.TabIndex = 0
        Me.txtTechniciansName.Text = "Name"
        Me.txtTechniciansName.TextAlign = Nothing
        '
        'txtCurrentJob
        '
        Me.txtCurrentJob.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCurrentJob.Appearance.Options.UseFont = True
        Me.txtCurrentJob.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.txtCurrentJob.ImageAlign = Nothing
        Me.txtCurrentJob.Location = New System.Drawing.Point(4, 51)
        Me.txtCurrentJob.Name = "txtCurrentJob"
        Me.txtCurrentJob.Size = New System.Drawing.Size(46, 12)
        Me.txtCurrentJob.TabIndex = 1
        Me.txtCurrentJob.Text = "CurrentJob"
        Me.txtCurrentJob.TextAlign = Nothing
        '
        'txtNonProductive
        '
        Me.txtNonProductive.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.txtNonProductive.ImageAlign = Nothing
        Me.txtNonProductive.Location = New System.Drawing.Point(5, 50)
        Me.txtNonProductive.Name = "txtNonProductive"
        Me.txtNonProductive.Size = New System.Drawing.Size(104, 13)
        Me.txtNonProductive.TabIndex = 2
        Me.txtNonProductive.Text = "Non ProductiveStatus"
        Me.txtNonProductive.TextAlign = Nothing
        '
        'txtTime
        '
        Me.txtTime.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTime.Appearance.Options.UseFont = True
        Me.txtTime.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.txtTime.ImageAlign = Nothing
        Me.txtTime.Location = New System.Drawing.Point(4, 69)
        Me.txtTime.Name = "txtTime"
        Me.txtTime.Size = New System.Drawing.Size(20, 12)
        Me.txtTime.TabIndex = 3
        Me.txtTime.Text = "Time"
        Me.txtTime.TextAlign = Nothing
        '
        'TechnicianObj
        '
        Me.Controls.Add(Me.txtTime)
        Me.Controls.Add(Me.txtTechniciansName)
        Me.Controls.Add(Me.txtCurrentJob)
        Me.Controls.Add(Me.txtNonProductive)
        Me.Name = "TechnicianObj"
        Me.Size = New System.Drawing.Size(178, 104)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
