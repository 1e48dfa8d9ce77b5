<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DmsDateEditTablet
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
        Me.DmsDateEdit1 = New DevExpress.XtraEditors.DateEdit()
        CType(Me.DmsDateEdit1.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsDateEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DmsDateEdit1
        '
        Me.DmsDateEdit1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DmsDateEdit1.EditValue = New Date(2019, 6, 27, 16, 47, 38, 483)
        Me.DmsDateEdit1.Location = New System.Drawing.Point(0, 0)
        Me.DmsDateEdit1.Name = "DmsDateEdit1"
        Me.DmsDateEdit1.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        Me.DmsDateEdit1.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.DmsDateEdit1.Properties.Appearance.Options.UseFont = True
        Me.DmsDateEdit1.Properties.Appearance.Options.UseForeColor = True
        Me.DmsDateEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DmsDateEdit1.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DmsDateEdit1.Properties.CalendarTimeProperties.Mask.EditMask = ""
        Me.DmsDateEdit1.Properties.CalendarTimeProperties.PopupBorderStyle = DevExpress.XtraEditors.Controls.PopupBorderStyles.Default
        Me.DmsDateEdit1.Properties.CalendarTimeProperties.TimeEditStyle = DevExpress.XtraEditors.Repository.TimeEditStyle.TouchUI
        Me.DmsDateEdit1.Properties.CalendarView = DevExpress.XtraEditors.Repository.CalendarView.TouchUI
        Me.DmsDateEdit1.Properties.HighlightTodayCell = DevExpress.Utils.DefaultBoolean.[True]
        Me.DmsDateEdit1.Properties.Mask.EditMask = "dd/MM/yyyy"
        Me.DmsDateEdit1.Properties.Mask.IgnoreMaskBlank = False
        Me.DmsDateEdit1.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.DmsDateEdit1.Properties.MinValue = New Date(1967, 12, 31, 0, 0, 0, 0)
        Me.DmsDateEdit1.Properties.PopupBorderStyle = DevExpress.XtraEditors.Controls.PopupBorderStyles.Default
        Me.DmsDateEdit1.Properties.VistaDisplayMode = DevExpress.Utils.DefaultBoolean.[False]
        Me.DmsDateEdit1.Size = New System.Drawing.Size(142, 38)
        Me.DmsDateEdit1.TabIndex = 0
        '
        'DmsDateEditTablet
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.DmsDateEdit1)
        Me.Name = "DmsDateEditTablet"
        Me.Size = New System.Drawing.Size(142, 38)
        CType(Me.DmsDateEdit1.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsDateEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents DmsDateEdit1 As DevExpress.XtraEditors.DateEdit

End Class
