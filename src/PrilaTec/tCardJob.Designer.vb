<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class tCardJob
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

    Friend WithEvents lblTag As DorleVo.DmsLabel
    Friend WithEvents lblReg As DorleVo.DmsLabel
    Friend WithEvents lblName As DorleVo.DmsLabel
    Friend WithEvents lblStatus As DorleVo.DmsLabel
    Friend WithEvents txtWaiting As DorleVo.DmsLabel
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblTag = New DorleVo.DmsLabel()
        Me.lblReg = New DorleVo.DmsLabel()
        Me.lblStatus = New DorleVo.DmsLabel()
        Me.lblName = New DorleVo.DmsLabel()
        Me.txtWaiting = New DorleVo.DmsLabel()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip()
        Me.SuspendLayout()
        '
        'lblTag
        '
        Me.lblTag.Appearance.BackColor = System.Drawing.Color.Blue
        Me.lblTag.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTag.Appearance.ForeColor = System.Drawing.Color.White
        Me.lblTag.Appearance.Options.UseBackColor = True
        Me.lblTag.Appearance.Options.UseFont = True
        Me.lblTag.Appearance.Options.UseForeColor = True
        Me.lblTag.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblTag.ImageAlign = Nothing
        Me.lblTag.Location = New System.Drawing.Point(1, 1)
        Me.lblTag.Name = "lblTag"
        Me.lblTag.Size = New System.Drawing.Size(15, 13)
        Me.lblTag.TabIndex = 0
        Me.lblTag.Text = "tag"
        Me.lblTag.TextAlign = "MiddleLeft"
        '
        'lblReg
        '
        Me.lblReg.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblReg.Appearance.BackColor = System.Drawing.Color.White
        Me.lblReg.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblReg.Appearance.Options.UseBackColor = True
        Me.lblReg.Appearance.Options.UseFont = True
        Me.lblReg.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblReg.ImageAlign = Nothing
        Me.lblReg.Location = New System.Drawing.Point(24, 1)
        Me.lblReg.Name = "lblReg"
        Me.lblReg.Size = New System.Drawing.Size(17, 12)
        Me.lblReg.TabIndex = 1
        Me.lblReg.Text = "Reg"
        Me.lblReg.TextAlign = "MiddleLeft"
        '
        'lblStatus
        '
        Me.lblStatus.Appearance.BackColor = System.Drawing.Color.Blue
        Me.lblStatus.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatus.Appearance.ForeColor = System.Drawing.Color.White
        Me.lblStatus.Appearance.Options.UseBackColor = True
        Me.lblStatus.Appearance.Options.UseFont = True
        Me.lblStatus.Appearance.Options.UseForeColor = True
        Me.lblStatus.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblStatus.ImageAlign = Nothing
        Me.lblStatus.Location = New System.Drawing.Point(0, 16)
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Size = New System.Drawing.Size(30, 13)
        Me.lblStatus.TabIndex = 2
        Me.lblStatus.Text = "Status"
        Me.lblStatus.TextAlign = "MiddleLeft"
        '
        'lblName
        '
        Me.lblName.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblName.Appearance.BackColor = System.Drawing.Color.Green
        Me.lblName.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblName.Appearance.ForeColor = System.Drawing.Color.White
        Me.lblName.Appearance.Options.UseBackColor = True
        Me.lblName.Appearance.Options.UseFont = True
        Me.lblName.Appearance.Options.UseForeColor = True
        Me.lblName.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblName.ImageAlign = Nothing
        Me.lblName.Location = New System.Drawing.Point(1, 32)
        Me.lblName.Name = "lblName"
        Me.lblName.Size = New System.Drawing.Size(53, 15)
        Me.lblName.TabIndex = 3
        Me.lblName.Text = "Customer"
        Me.lblName.TextAlign = "MiddleLeft"
        '
        'txtWaiting
        '
        Me.txtWaiting.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtWaiting.Appearance.BackColor = System.Drawing.Color.Blue
        Me.txtWaiting.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWaiting.Appearance.ForeColor = System.Drawing.Color.White
        Me.txtWaiting.Appearance.Options.UseBackColor = True
        Me.txtWaiting.Appearance.Options.UseFont = True
        Me.txtWaiting.Appearance.Options.UseForeColor = True
        Me.txtWaiting.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.txtWaiting.ImageAlign = Nothing
        Me.txtWaiting.Location = New System.Drawing.Point(101, 16)
        Me.txtWaiting.Name = "txtWaiting"
        Me.txtWaiting.Size = New System.Drawing.Size(11, 13)
        Me.txtWaiting.TabIndex = 4
        Me.txtWaiting.Text = "W"
        Me.txtWaiting.TextAlign = "MiddleLeft"
        '
        'tCardJob
        '
        Me.BackColor = System.Drawing.Color.Black
        Me.Controls.Add(Me.txtWaiting)
        Me.Controls.Add(Me.lblName)
        Me.Controls.Add(Me.lblStatus)
        Me.Controls.Add(Me.lblReg)
        Me.Controls.Add(Me.lblTag)
        Me.Name = "tCardJob"
        Me.Size = New System.Drawing.Size(120, 50)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
