<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmVhcToaster
    Inherits TalvoTia.frmDmsBase

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblTitle = New DorleVo.DmsLabel()
        Me.lblJob = New DorleVo.DmsLabel()
        Me.lblVehicle = New DorleVo.DmsLabel()
        Me.lblCustomer = New DorleVo.DmsLabel()
        Me.btnView = New DorleVo.DmsButton()
        Me.btnDismiss = New DorleVo.DmsButton()
        Me.SuspendLayout()
        '
        'lblTitle
        '
        Me.lblTitle.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitle.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblTitle.Appearance.Options.UseFont = True
        Me.lblTitle.Appearance.Options.UseForeColor = True
        Me.lblTitle.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblTitle.ImageAlign = Nothing
        Me.lblTitle.Location = New System.Drawing.Point(20, 14)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(380, 22)
        Me.lblTitle.TabIndex = 0
        Me.lblTitle.Text = "New VHC Submitted"
        Me.lblTitle.TextAlign = Nothing
        '
        'lblJob
        '
        Me.lblJob.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblJob.Appearance.Options.UseFont = True
        Me.lblJob.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblJob.ImageAlign = Nothing
        Me.lblJob.Location = New System.Drawing.Point(20, 48)
        Me.lblJob.Name = "lblJob"
        Me.lblJob.Size = New System.Drawing.Size(380, 18)
        Me.lblJob.TabIndex = 1
        Me.lblJob.Text = "Job"
        Me.lblJob.TextAlign = Nothing
        '
        'lblVehicle
        '
        Me.lblVehicle.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblVehicle.ImageAlign = Nothing
        Me.lblVehicle.Location = New System.Drawing.Point(20, 70)
        Me.lblVehicle.Name = "lblVehicle"
        Me.lblVehicle.Size = New System.Drawing.Size(380, 18)
        Me.lblVehicle.TabIndex = 2
        Me.lblVehicle.Text = ""
        Me.lblVehicle.TextAlign = Nothing
        '
        'lblCustomer
        '
        Me.lblCustomer.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblCustomer.ImageAlign = Nothing
        Me.lblCustomer.Location = New System.Drawing.Point(20, 92)
        Me.lblCustomer.Name = "lblCustomer"
        Me.lblCustomer.Size = New System.Drawing.Size(380, 18)
        Me.lblCustomer.TabIndex = 3
        Me.lblCustomer.Text = ""
        Me.lblCustomer.TextAlign = Nothing
        '
        'btnView
        '
        Me.btnView.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnView.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.btnView.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnView.Appearance.Options.UseBackColor = True
        Me.btnView.Appearance.Options.UseBorderColor = True
        Me.btnView.Appearance.Options.UseForeColor = True
        Me.btnView.Appearance.Options.UseTextOptions = True
        Me.btnView.AppearanceHovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.btnView.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.btnView.AppearanceHovered.Options.UseBackColor = True
        Me.btnView.AppearanceHovered.Options.UseForeColor = True
        Me.btnView.DefaultButton = False
        Me.btnView.DmsDataControl = Nothing
        Me.btnView.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnView.Location = New System.Drawing.Point(20, 122)
        Me.btnView.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnView.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnView.Name = "btnView"
        Me.btnView.Size = New System.Drawing.Size(150, 42)
        Me.btnView.TabIndex = 4
        Me.btnView.Text = "View VHCs"
        Me.btnView.UseVisualStyleBackColor = False
        '
        'btnDismiss
        '
        Me.btnDismiss.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnDismiss.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.btnDismiss.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnDismiss.Appearance.Options.UseBackColor = True
        Me.btnDismiss.Appearance.Options.UseBorderColor = True
        Me.btnDismiss.Appearance.Options.UseForeColor = True
        Me.btnDismiss.Appearance.Options.UseTextOptions = True
        Me.btnDismiss.AppearanceHovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.btnDismiss.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.btnDismiss.AppearanceHovered.Options.UseBackColor = True
        Me.btnDismiss.AppearanceHovered.Options.UseForeColor = True
        Me.btnDismiss.DefaultButton = False
        Me.btnDismiss.DmsDataControl = Nothing
        Me.btnDismiss.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDismiss.Location = New System.Drawing.Point(180, 122)
        Me.btnDismiss.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnDismiss.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnDismiss.Name = "btnDismiss"
        Me.btnDismiss.Size = New System.Drawing.Size(150, 42)
        Me.btnDismiss.TabIndex = 5
        Me.btnDismiss.Text = "Dismiss"
        Me.btnDismiss.UseVisualStyleBackColor = False
        '
        'frmVhcToaster
        '
        Me.Appearance.BackColor = System.Drawing.Color.AliceBlue
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(420, 180)
        Me.ControlBox = False
        Me.Controls.Add(Me.btnDismiss)
        Me.Controls.Add(Me.btnView)
        Me.Controls.Add(Me.lblCustomer)
        Me.Controls.Add(Me.lblVehicle)
        Me.Controls.Add(Me.lblJob)
        Me.Controls.Add(Me.lblTitle)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.HelpButton = False
        Me.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmVhcToaster"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Vehicle Health Check"
        Me.TopMost = True
        Me.Controls.SetChildIndex(Me.lblTitle, 0)
        Me.Controls.SetChildIndex(Me.lblJob, 0)
        Me.Controls.SetChildIndex(Me.lblVehicle, 0)
        Me.Controls.SetChildIndex(Me.lblCustomer, 0)
        Me.Controls.SetChildIndex(Me.btnView, 0)
        Me.Controls.SetChildIndex(Me.btnDismiss, 0)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents lblTitle As DorleVo.DmsLabel
    Friend WithEvents lblJob As DorleVo.DmsLabel
    Friend WithEvents lblVehicle As DorleVo.DmsLabel
    Friend WithEvents lblCustomer As DorleVo.DmsLabel
    Friend WithEvents btnView As DorleVo.DmsButton
    Friend WithEvents btnDismiss As DorleVo.DmsButton
End Class
