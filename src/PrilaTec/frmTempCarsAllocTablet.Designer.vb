<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTempCarsAllocTablet
    Inherits TalvoTia.frmDmsBaseTouch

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
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.dmsTxtVrm = New DorleVo.DmsTextBoxTablet()
        Me.DmsModel1 = New DorleVo.DmsTextBoxTablet()
        Me.dmsBtnVrmLookUp = New DevExpress.XtraEditors.SimpleButton()
        Me.dmsBtnConfirm = New DevExpress.XtraEditors.SimpleButton()
        Me.dmsBtnCancel = New DevExpress.XtraEditors.SimpleButton()
        Me.SuspendLayout()
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Segoe UI Semilight", 24.0!)
        Me.LabelControl9.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.LabelControl9.Appearance.Options.UseFont = True
        Me.LabelControl9.Location = New System.Drawing.Point(51, 27)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(373, 45)
        Me.LabelControl9.TabIndex = 2
        Me.LabelControl9.Text = "Allocate Temporary Vehicle"
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        Me.LabelControl7.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.LabelControl7.Appearance.Options.UseFont = True
        Me.LabelControl7.Location = New System.Drawing.Point(61, 104)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(46, 31)
        Me.LabelControl7.TabIndex = 3
        Me.LabelControl7.Text = "VRM"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(60, 167)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(122, 31)
        Me.LabelControl1.TabIndex = 4
        Me.LabelControl1.Text = "Make/Model"
        '
        'dmsTxtVrm
        '
        Me.dmsTxtVrm.Amc = 1
        Me.dmsTxtVrm.BackColor = System.Drawing.SystemColors.Control
        Me.dmsTxtVrm.Location = New System.Drawing.Point(210, 104)
        Me.dmsTxtVrm.MaximumSize = New System.Drawing.Size(650, 38)
        Me.dmsTxtVrm.Name = "dmsTxtVrm"
        Me.dmsTxtVrm.RecordName = "tempcar"
        Me.dmsTxtVrm.SelectionStart = 0
        Me.dmsTxtVrm.Size = New System.Drawing.Size(199, 38)
        Me.dmsTxtVrm.Svmc = 0
        Me.dmsTxtVrm.TabIndex = 5
        Me.dmsTxtVrm.Type = DorleVo.DmsTextBoxTablet.DataType.Reg
        Me.dmsTxtVrm.Vmc = 0
        '
        'DmsModel1
        '
        Me.DmsModel1.Amc = 2
        Me.DmsModel1.BackColor = System.Drawing.SystemColors.Control
        Me.DmsModel1.Location = New System.Drawing.Point(210, 167)
        Me.DmsModel1.MaximumSize = New System.Drawing.Size(650, 38)
        Me.DmsModel1.Name = "DmsModel1"
        Me.DmsModel1.RecordName = "tempcar"
        Me.DmsModel1.SelectionStart = 0
        Me.DmsModel1.Size = New System.Drawing.Size(360, 38)
        Me.DmsModel1.Svmc = 0
        Me.DmsModel1.TabIndex = 6
        Me.DmsModel1.Type = DorleVo.DmsTextBoxTablet.DataType.None
        Me.DmsModel1.Vmc = 0
        '
        'dmsBtnVrmLookUp
        '
        Me.dmsBtnVrmLookUp.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        Me.dmsBtnVrmLookUp.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.dmsBtnVrmLookUp.Appearance.Options.UseFont = True
        Me.dmsBtnVrmLookUp.Location = New System.Drawing.Point(448, 104)
        Me.dmsBtnVrmLookUp.LookAndFeel.SkinMaskColor = System.Drawing.Color.Aqua
        Me.dmsBtnVrmLookUp.LookAndFeel.UseDefaultLookAndFeel = True
        Me.dmsBtnVrmLookUp.Name = "dmsBtnVrmLookUp"
        Me.dmsBtnVrmLookUp.Size = New System.Drawing.Size(122, 39)
        Me.dmsBtnVrmLookUp.TabIndex = 8
        Me.dmsBtnVrmLookUp.Text = "Look Up"
        '
        'dmsBtnConfirm
        '
        Me.dmsBtnConfirm.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        Me.dmsBtnConfirm.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.dmsBtnConfirm.Appearance.Options.UseFont = True
        Me.dmsBtnConfirm.Location = New System.Drawing.Point(422, 254)
        Me.dmsBtnConfirm.LookAndFeel.SkinMaskColor = System.Drawing.Color.Lime
        Me.dmsBtnConfirm.LookAndFeel.UseDefaultLookAndFeel = True
        Me.dmsBtnConfirm.Name = "dmsBtnConfirm"
        Me.dmsBtnConfirm.Size = New System.Drawing.Size(148, 39)
        Me.dmsBtnConfirm.TabIndex = 9
        Me.dmsBtnConfirm.Text = "Confirm"
        '
        'dmsBtnCancel
        '
        Me.dmsBtnCancel.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        Me.dmsBtnCancel.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.dmsBtnCancel.Appearance.Options.UseFont = True
        Me.dmsBtnCancel.Location = New System.Drawing.Point(237, 254)
        Me.dmsBtnCancel.LookAndFeel.SkinMaskColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.dmsBtnCancel.LookAndFeel.UseDefaultLookAndFeel = True
        Me.dmsBtnCancel.Name = "dmsBtnCancel"
        Me.dmsBtnCancel.Size = New System.Drawing.Size(148, 39)
        Me.dmsBtnCancel.TabIndex = 10
        Me.dmsBtnCancel.Text = "Cancel"
        '
        'frmTempCarsAllocTablet
        '
        Me.Appearance.BackColor = System.Drawing.SystemColors.Control
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(661, 345)
        Me.ControlBox = False
        Me.Controls.Add(Me.dmsBtnCancel)
        Me.Controls.Add(Me.dmsBtnConfirm)
        Me.Controls.Add(Me.dmsBtnVrmLookUp)
        Me.Controls.Add(Me.DmsModel1)
        Me.Controls.Add(Me.dmsTxtVrm)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.LabelControl7)
        Me.Controls.Add(Me.LabelControl9)
        Me.LookAndFeel.SkinName = "Office 2016 Colorful"
        Me.LookAndFeel.TouchScaleFactor = 1.0!
        Me.LookAndFeel.TouchUIMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.LookAndFeel.UseDefaultLookAndFeel = True
        Me.Name = "frmTempCarsAllocTablet"
        Me.ShowIcon = False
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dmsTxtVrm As DorleVo.DmsTextBoxTablet
    Friend WithEvents DmsModel1 As DorleVo.DmsTextBoxTablet
    Friend WithEvents dmsBtnVrmLookUp As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents dmsBtnConfirm As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents dmsBtnCancel As DevExpress.XtraEditors.SimpleButton
End Class
