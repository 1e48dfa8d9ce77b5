<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DmsLookup
    Inherits DevExpress.XtraEditors.XtraUserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Friend WithEvents Button1 As DmsButton
    Friend WithEvents Panel1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents txtLookup As DerivedLookup
    Friend WithEvents txtLookupnewcombo As DevExpress.XtraEditors.ComboBoxEdit

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.txtLookup = New DorleVo.DerivedLookup()
        Me.Panel1 = New DevExpress.XtraEditors.PanelControl()
        Me.Button1 = New DorleVo.DmsButton()
        CType(Me.txtLookup.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Panel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'txtLookup
        '
        Me.txtLookup.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtLookup.Location = New System.Drawing.Point(1, 1)
        Me.txtLookup.Name = "txtLookup"
        Me.txtLookup.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.25!)
        Me.txtLookup.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtLookup.Properties.Appearance.Options.UseFont = True
        Me.txtLookup.Properties.Appearance.Options.UseForeColor = True
        Me.txtLookup.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.25!)
        Me.txtLookup.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtLookup.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 9.25!)
        Me.txtLookup.Properties.AppearanceDropDown.Options.UseFont = True
        Me.txtLookup.Properties.AppearanceDropDownHeader.Font = New System.Drawing.Font("Tahoma", 9.25!)
        Me.txtLookup.Properties.AppearanceDropDownHeader.Options.UseFont = True
        Me.txtLookup.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 9.25!)
        Me.txtLookup.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtLookup.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Tahoma", 9.25!)
        Me.txtLookup.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtLookup.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtLookup.Properties.NullText = ""
        Me.txtLookup.Properties.ShowHeader = False
        Me.txtLookup.Size = New System.Drawing.Size(376, 20)
        Me.txtLookup.TabIndex = 1
        '
        'Panel1
        '
        Me.Panel1.Appearance.BackColor = System.Drawing.Color.Black
        Me.Panel1.Appearance.Options.UseBackColor = True
        Me.Panel1.Controls.Add(Me.txtLookup)
        Me.Panel1.Location = New System.Drawing.Point(1, 1)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(378, 23)
        Me.Panel1.TabIndex = 2
        '
        'Button1
        '
        Me.Button1.Appearance.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Appearance.ForeColor = System.Drawing.Color.White
        Me.Button1.Appearance.Options.UseFont = True
        Me.Button1.Appearance.Options.UseForeColor = True
        Me.Button1.DefaultButton = False
        Me.Button1.DmsDataControl = Nothing
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Location = New System.Drawing.Point(384, 0)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(30, 24)
        Me.Button1.TabIndex = 1
        Me.Button1.TabStop = False
        Me.Button1.Text = "+"
        Me.Button1.UseVisualStyleBackColor = False
        Me.Button1.Visible = False
        '
        'DmsLookup
        '
        Me.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Appearance.Options.UseFont = True
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Button1)
        Me.Name = "DmsLookup"
        Me.Size = New System.Drawing.Size(456, 24)
        CType(Me.txtLookup.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Panel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
