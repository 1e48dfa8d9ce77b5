<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DmsAccountListTablet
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
        Me.btnSearch = New DevExpress.XtraEditors.SimpleButton()
        Me.TextBox1 = New DevExpress.XtraEditors.TextEdit()
        CType(Me.TextBox1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnSearch
        '
        Me.btnSearch.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        Me.btnSearch.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.btnSearch.Appearance.Options.UseFont = True
        Me.btnSearch.Appearance.Options.UseForeColor = False
        Me.btnSearch.Location = New System.Drawing.Point(352, 1)
        Me.btnSearch.LookAndFeel.UseDefaultLookAndFeel = True
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.Size = New System.Drawing.Size(125, 38)
        Me.btnSearch.TabIndex = 1
        Me.btnSearch.Text = "Search"
        '
        'TextBox1
        '
        Me.TextBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox1.Location = New System.Drawing.Point(1, 1)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        Me.TextBox1.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.TextBox1.Properties.Appearance.Options.UseFont = True
        Me.TextBox1.Properties.Appearance.Options.UseForeColor = False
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
        Me.TextBox1.Size = New System.Drawing.Size(327, 38)
        Me.TextBox1.TabIndex = 2
        '
        'DmsAccountListTablet
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.btnSearch)
        Me.Name = "DmsAccountListTablet"
        Me.Size = New System.Drawing.Size(479, 40)
        CType(Me.TextBox1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents btnSearch As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents TextBox1 As DevExpress.XtraEditors.TextEdit
End Class
