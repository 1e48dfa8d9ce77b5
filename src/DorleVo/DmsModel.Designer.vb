<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DmsModel
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents PageSetupDialog1 As System.Windows.Forms.PageSetupDialog
    Friend WithEvents textbox1 As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents Button1 As DmsButton

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.PageSetupDialog1 = New System.Windows.Forms.PageSetupDialog()
        Me.Button1 = New DorleVo.DmsButton()
        Me.textbox1 = New DevExpress.XtraEditors.MemoEdit()
        CType(Me.textbox1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.DefaultButton = False
        Me.Button1.DmsDataControl = Nothing
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Location = New System.Drawing.Point(336, 0)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(77, 23)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "&Change"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'textbox1
        '
        Me.textbox1.Dock = System.Windows.Forms.DockStyle.Left
        Me.textbox1.Location = New System.Drawing.Point(0, 0)
        Me.textbox1.Name = "textbox1"
        Me.textbox1.Properties.Appearance.ForeColor = System.Drawing.Color.MidnightBlue
        Me.textbox1.Properties.Appearance.Options.UseForeColor = True
        Me.textbox1.Properties.Appearance.Options.UseTextOptions = True
        Me.textbox1.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.textbox1.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.textbox1.Properties.AppearanceDisabled.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.textbox1.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.textbox1.Properties.AppearanceReadOnly.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.textbox1.Properties.LinesCount = 2
        Me.textbox1.Size = New System.Drawing.Size(326, 24)
        Me.textbox1.TabIndex = 2
        '
        'DmsModel
        '
        Me.BackColor = System.Drawing.Color.Transparent
        Me.Controls.Add(Me.textbox1)
        Me.Controls.Add(Me.Button1)
        Me.Name = "DmsModel"
        Me.Size = New System.Drawing.Size(416, 24)
        CType(Me.textbox1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
