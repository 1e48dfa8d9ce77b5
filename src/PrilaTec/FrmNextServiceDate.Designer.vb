<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmNextServiceDate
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmNextServiceDate))
        Me.DmsLabel1 = New DorleVo.DmsLabel()
        Me.tbxYears = New DorleVo.DmsTextBox()
        Me.tbxMonths = New DorleVo.DmsTextBox()
        Me.DmsLabel2 = New DorleVo.DmsLabel()
        Me.cbxEnabled = New DorleVo.DmsCheckBox()
        Me.btnSave = New DorleVo.DmsButton()
        Me.btnClose = New DorleVo.DmsButton()
        CType(Me.cbxEnabled.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'imgIcons
        '
        Me.imgIcons.ImageStream = CType(resources.GetObject("imgIcons.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imgIcons.Images.SetKeyName(0, "")
        Me.imgIcons.Images.SetKeyName(1, "")
        Me.imgIcons.Images.SetKeyName(2, "")
        Me.imgIcons.Images.SetKeyName(3, "")
        Me.imgIcons.Images.SetKeyName(4, "")
        Me.imgIcons.Images.SetKeyName(5, "")
        Me.imgIcons.Images.SetKeyName(6, "")
        Me.imgIcons.Images.SetKeyName(7, "")
        Me.imgIcons.Images.SetKeyName(8, "")
        Me.imgIcons.Images.SetKeyName(9, "")
        Me.imgIcons.Images.SetKeyName(10, "")
        Me.imgIcons.Images.SetKeyName(11, "")
        Me.imgIcons.Images.SetKeyName(12, "")
        Me.imgIcons.Images.SetKeyName(13, "")
        Me.imgIcons.Images.SetKeyName(14, "")
        Me.imgIcons.Images.SetKeyName(15, "")
        Me.imgIcons.Images.SetKeyName(16, "")
        Me.imgIcons.Images.SetKeyName(17, "")
        Me.imgIcons.Images.SetKeyName(18, "")
        Me.imgIcons.Images.SetKeyName(19, "")
        Me.imgIcons.Images.SetKeyName(20, "")
        Me.imgIcons.Images.SetKeyName(21, "")
        Me.imgIcons.Images.SetKeyName(22, "")
        '
        'DmsLabel1
        '
        Me.DmsLabel1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel1.ImageAlign = Nothing
        Me.DmsLabel1.Location = New System.Drawing.Point(12, 55)
        Me.DmsLabel1.Name = "DmsLabel1"
        Me.DmsLabel1.Size = New System.Drawing.Size(27, 13)
        Me.DmsLabel1.TabIndex = 2
        Me.DmsLabel1.Text = "Years"
        Me.DmsLabel1.TextAlign = Nothing
        '
        'tbxYears
        '
        Me.tbxYears.AIPrompt = ""
        Me.tbxYears.Amc = 2
        Me.tbxYears.DmsDataControl = Nothing
        Me.tbxYears.HintText = ""
        Me.tbxYears.IsModified = False
        Me.tbxYears.IsSage = False
        Me.tbxYears.Location = New System.Drawing.Point(12, 74)
        Me.tbxYears.MultiLine = False
        Me.tbxYears.MultiLineSeperator = "ü"
        Me.tbxYears.Name = "tbxYears"
        Me.tbxYears.Padding = New System.Windows.Forms.Padding(1)
        Me.tbxYears.Password = False
        Me.tbxYears.ReadOnly = False
        Me.tbxYears.RecordName = "ServiceDateParams"
        Me.tbxYears.SelectionStart = 0
        Me.tbxYears.Size = New System.Drawing.Size(92, 26)
        Me.tbxYears.Svmc = 0
        Me.tbxYears.TabIndex = 3
        Me.tbxYears.Type = DorleVo.DmsTextBox.DataType.dtNumeric
        Me.tbxYears.Vmc = 1
        Me.tbxYears.WordWrap = False
        '
        'tbxMonths
        '
        Me.tbxMonths.AIPrompt = ""
        Me.tbxMonths.Amc = 3
        Me.tbxMonths.DmsDataControl = Nothing
        Me.tbxMonths.HintText = ""
        Me.tbxMonths.IsModified = False
        Me.tbxMonths.IsSage = False
        Me.tbxMonths.Location = New System.Drawing.Point(164, 74)
        Me.tbxMonths.MultiLine = False
        Me.tbxMonths.MultiLineSeperator = "ü"
        Me.tbxMonths.Name = "tbxMonths"
        Me.tbxMonths.Padding = New System.Windows.Forms.Padding(1)
        Me.tbxMonths.Password = False
        Me.tbxMonths.ReadOnly = False
        Me.tbxMonths.RecordName = "ServiceDateParams"
        Me.tbxMonths.SelectionStart = 0
        Me.tbxMonths.Size = New System.Drawing.Size(92, 26)
        Me.tbxMonths.Svmc = 0
        Me.tbxMonths.TabIndex = 5
        Me.tbxMonths.Type = DorleVo.DmsTextBox.DataType.dtNumeric
        Me.tbxMonths.Vmc = 1
        Me.tbxMonths.WordWrap = False
        '
        'DmsLabel2
        '
        Me.DmsLabel2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel2.ImageAlign = Nothing
        Me.DmsLabel2.Location = New System.Drawing.Point(164, 55)
        Me.DmsLabel2.Name = "DmsLabel2"
        Me.DmsLabel2.Size = New System.Drawing.Size(35, 13)
        Me.DmsLabel2.TabIndex = 4
        Me.DmsLabel2.Text = "Months"
        Me.DmsLabel2.TextAlign = Nothing
        '
        'cbxEnabled
        '
        Me.cbxEnabled.Amc = 1
        Me.cbxEnabled.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.cbxEnabled.DmsDataControl = Nothing
        Me.cbxEnabled.enabled = True
        Me.cbxEnabled.FlatStyle = Nothing
        Me.cbxEnabled.Location = New System.Drawing.Point(12, 12)
        Me.cbxEnabled.Name = "cbxEnabled"
        Me.cbxEnabled.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbxEnabled.Properties.Appearance.Options.UseFont = True
        Me.cbxEnabled.Properties.Caption = "Use custom advance service date"
        Me.cbxEnabled.Properties.CheckBoxOptions.Style = CType(3, DevExpress.XtraEditors.Controls.CheckBoxStyle)
        Me.cbxEnabled.Properties.ImageOptions.ImageChecked = CType(resources.GetObject("DmsCheckBox1.Properties.ImageOptions.ImageChecked"), System.Drawing.Image)
        Me.cbxEnabled.Properties.ImageOptions.ImageUnchecked = CType(resources.GetObject("DmsCheckBox1.Properties.ImageOptions.ImageUnchecked"), System.Drawing.Image)
        Me.cbxEnabled.RecordName = "ServiceDateParams"
        Me.cbxEnabled.Size = New System.Drawing.Size(212, 20)
        Me.cbxEnabled.Svmc = 0
        Me.cbxEnabled.TabIndex = 6
        Me.cbxEnabled.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.cbxEnabled.TextImageRelation = Nothing
        Me.cbxEnabled.UseVisualStyleBackColor = False
        Me.cbxEnabled.Vmc = 1
        '
        'btnSave
        '
        Me.btnSave.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnSave.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.btnSave.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnSave.Appearance.Options.UseBackColor = True
        Me.btnSave.Appearance.Options.UseBorderColor = True
        Me.btnSave.Appearance.Options.UseForeColor = True
        Me.btnSave.Appearance.Options.UseTextOptions = True
        Me.btnSave.AppearanceHovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.btnSave.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.btnSave.AppearanceHovered.Options.UseBackColor = True
        Me.btnSave.AppearanceHovered.Options.UseForeColor = True
        Me.btnSave.DefaultButton = False
        Me.btnSave.DmsDataControl = Nothing
        Me.btnSave.Location = New System.Drawing.Point(212, 181)
        Me.btnSave.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnSave.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(75, 23)
        Me.btnSave.TabIndex = 7
        Me.btnSave.Text = "Save"
        Me.btnSave.UseVisualStyleBackColor = False
        '
        'btnClose
        '
        Me.btnClose.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnClose.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.btnClose.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnClose.Appearance.Options.UseBackColor = True
        Me.btnClose.Appearance.Options.UseBorderColor = True
        Me.btnClose.Appearance.Options.UseForeColor = True
        Me.btnClose.Appearance.Options.UseTextOptions = True
        Me.btnClose.AppearanceHovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.btnClose.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.btnClose.AppearanceHovered.Options.UseBackColor = True
        Me.btnClose.AppearanceHovered.Options.UseForeColor = True
        Me.btnClose.DefaultButton = False
        Me.btnClose.DmsDataControl = Nothing
        Me.btnClose.Location = New System.Drawing.Point(131, 181)
        Me.btnClose.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnClose.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 23)
        Me.btnClose.TabIndex = 8
        Me.btnClose.Text = "Close"
        Me.btnClose.UseVisualStyleBackColor = False
        '
        'frmNextServiceDate
        '
        Me.Appearance.BackColor = System.Drawing.Color.AliceBlue
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(299, 229)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.cbxEnabled)
        Me.Controls.Add(Me.tbxMonths)
        Me.Controls.Add(Me.DmsLabel2)
        Me.Controls.Add(Me.tbxYears)
        Me.Controls.Add(Me.DmsLabel1)
        Me.IconOptions.Icon = CType(resources.GetObject("frmNextServiceDate.IconOptions.Icon"), System.Drawing.Icon)
        Me.IconOptions.SvgImage = CType(resources.GetObject("frmNextServiceDate.IconOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "frmNextServiceDate"
        Me.Text = "Next Service Date [BR: 0 CO: ]"
        Me.Controls.SetChildIndex(Me.DmsLabel1, 0)
        Me.Controls.SetChildIndex(Me.tbxYears, 0)
        Me.Controls.SetChildIndex(Me.DmsLabel2, 0)
        Me.Controls.SetChildIndex(Me.tbxMonths, 0)
        Me.Controls.SetChildIndex(Me.cbxEnabled, 0)
        Me.Controls.SetChildIndex(Me.btnSave, 0)
        Me.Controls.SetChildIndex(Me.btnClose, 0)
        CType(Me.cbxEnabled.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DmsLabel1 As DorleVo.DmsLabel
    Friend WithEvents tbxYears As DorleVo.DmsTextBox
    Friend WithEvents tbxMonths As DorleVo.DmsTextBox
    Friend WithEvents DmsLabel2 As DorleVo.DmsLabel
    Friend WithEvents cbxEnabled As DorleVo.DmsCheckBox
    Friend WithEvents btnSave As DorleVo.DmsButton
    Friend WithEvents btnClose As DorleVo.DmsButton
End Class
