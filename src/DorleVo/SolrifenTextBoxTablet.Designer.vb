<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DmsTextBoxTablet
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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
        Me.TextBox1 = New DevExpress.XtraEditors.TextEdit()
        CType(Me.TextBox1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TextBox1
        '
        Me.TextBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox1.Location = New System.Drawing.Point(0, 0)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        Me.TextBox1.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.TextBox1.Properties.Appearance.Options.UseFont = True
        Me.TextBox1.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        Me.TextBox1.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.TextBox1.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextBox1.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TextBox1.Properties.AppearanceFocused.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        Me.TextBox1.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.TextBox1.Properties.AppearanceFocused.Options.UseFont = True
        Me.TextBox1.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.TextBox1.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        Me.TextBox1.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.TextBox1.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.TextBox1.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.TextBox1.Size = New System.Drawing.Size(245, 38)
        Me.TextBox1.TabIndex = 0
        '
        'SolrifenTextBoxTablet
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.Transparent
        Me.Controls.Add(Me.TextBox1)
        Me.MaximumSize = New System.Drawing.Size(650, 38)
        Me.Name = "SolrifenTextBoxTablet"
        Me.Size = New System.Drawing.Size(245, 38)
        CType(Me.TextBox1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents TextBox1 As DevExpress.XtraEditors.TextEdit

End Class
