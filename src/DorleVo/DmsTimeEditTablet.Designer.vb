<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DmsTimeEditTablet
    Inherits DevExpress.XtraEditors.XtraUserControl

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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.DmsTimeEdit1 = New DevExpress.XtraEditors.TimeEdit()
        CType(Me.DmsTimeEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DmsTimeEdit1
        '
        Me.DmsTimeEdit1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DmsTimeEdit1.EditValue = New Date(2017, 7, 3, 12, 50, 37, 0)
        Me.DmsTimeEdit1.Location = New System.Drawing.Point(0, 0)
        Me.DmsTimeEdit1.Name = "DmsTimeEdit1"
        Me.DmsTimeEdit1.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        Me.DmsTimeEdit1.Properties.Appearance.Options.UseFont = True
        Me.DmsTimeEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph)})
        Me.DmsTimeEdit1.Properties.LookAndFeel.SkinName = "Office 2016 Colorful"
        Me.DmsTimeEdit1.Properties.LookAndFeel.UseDefaultLookAndFeel = True
        Me.DmsTimeEdit1.Properties.Mask.EditMask = "HH:mm"
        Me.DmsTimeEdit1.Properties.TimeEditStyle = DevExpress.XtraEditors.Repository.TimeEditStyle.TouchUI
        Me.DmsTimeEdit1.Size = New System.Drawing.Size(118, 38)
        Me.DmsTimeEdit1.TabIndex = 0
        '
        'DmsTimeEditTablet
        '
        Me.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.Controls.Add(Me.DmsTimeEdit1)
        Me.LookAndFeel.TouchScaleFactor = 1.0!
        Me.LookAndFeel.TouchUIMode = DevExpress.Utils.DefaultBoolean.True
        Me.Margin = New System.Windows.Forms.Padding(6, 7, 6, 7)
        Me.Name = "DmsTimeEditTablet"
        Me.Size = New System.Drawing.Size(118, 38)
        CType(Me.DmsTimeEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DmsTimeEdit1 As DevExpress.XtraEditors.TimeEdit
End Class
