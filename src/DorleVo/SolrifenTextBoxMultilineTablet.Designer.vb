<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class DmsTextBoxMultilineTablet
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.TextBox1 = New DevExpress.XtraEditors.MemoEdit()
        CType(Me.TextBox1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TextBox1
        '
        Me.TextBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox1.Location = New System.Drawing.Point(0, 0)
        Me.TextBox1.Margin = New System.Windows.Forms.Padding(6, 7, 6, 7)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        Me.TextBox1.Properties.Appearance.Options.UseFont = True
        Me.TextBox1.Properties.LookAndFeel.SkinName = "Office 2016 Colorful"
        Me.TextBox1.Properties.LookAndFeel.UseDefaultLookAndFeel = True
        Me.TextBox1.Size = New System.Drawing.Size(415, 218)
        Me.TextBox1.TabIndex = 0
        '
        'SolrifenTextBoxMultilineTablet
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(12.0!, 31.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Transparent
        Me.Controls.Add(Me.TextBox1)
        Me.Font = New System.Drawing.Font("Segoe UI Light", 17.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(6, 7, 6, 7)
        Me.Name = "SolrifenTextBoxMultilineTablet"
        Me.Size = New System.Drawing.Size(415, 218)
        CType(Me.TextBox1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TextBox1 As DevExpress.XtraEditors.MemoEdit

End Class
