<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSageManualResend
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSageManualResend))
        Me.tbResendDate = New DorleVo.DmsTextBox()
        Me.btnResendSage = New DorleVo.DmsButton()
        Me.lblResendDate = New DorleVo.DmsLabel()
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
        'tbResendDate
        '
        Me.tbResendDate.AIPrompt = ""
        Me.tbResendDate.Amc = 1
        Me.tbResendDate.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.tbResendDate.DmsDataControl = Nothing
        Me.tbResendDate.HintText = ""
        Me.tbResendDate.IsModified = False
        Me.tbResendDate.IsSage = False
        Me.tbResendDate.Location = New System.Drawing.Point(24, 42)
        Me.tbResendDate.MultiLine = False
        Me.tbResendDate.MultiLineSeperator = "ü"
        Me.tbResendDate.Name = "tbResendDate"
        Me.tbResendDate.Password = False
        Me.tbResendDate.ReadOnly = False
        Me.tbResendDate.RecordName = "Resend"
        Me.tbResendDate.SelectionStart = CType(0, Object)
        Me.tbResendDate.Size = New System.Drawing.Size(96, 26)
        Me.tbResendDate.Svmc = 0
        Me.tbResendDate.TabIndex = 2
        Me.tbResendDate.Type = DorleVo.DmsTextBox.DataType.DateField
        Me.tbResendDate.Vmc = 0
        Me.tbResendDate.WordWrap = False
        '
        'btnResendSage
        '
        Me.btnResendSage.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnResendSage.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.btnResendSage.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnResendSage.Appearance.Options.UseBackColor = True
        Me.btnResendSage.Appearance.Options.UseBorderColor = True
        Me.btnResendSage.Appearance.Options.UseForeColor = True
        Me.btnResendSage.Appearance.Options.UseTextOptions = True
        Me.btnResendSage.AppearanceHovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.btnResendSage.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.btnResendSage.AppearanceHovered.Options.UseBackColor = True
        Me.btnResendSage.AppearanceHovered.Options.UseForeColor = True
        Me.btnResendSage.DefaultButton = False
        Me.btnResendSage.DmsDataControl = Nothing
        Me.btnResendSage.Location = New System.Drawing.Point(45, 93)
        Me.btnResendSage.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnResendSage.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnResendSage.Name = "btnResendSage"
        Me.btnResendSage.Size = New System.Drawing.Size(75, 23)
        Me.btnResendSage.TabIndex = 3
        Me.btnResendSage.Text = "Resend"
        Me.btnResendSage.UseVisualStyleBackColor = False
        '
        'lblResendDate
        '
        Me.lblResendDate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblResendDate.ImageAlign = Nothing
        Me.lblResendDate.Location = New System.Drawing.Point(24, 22)
        Me.lblResendDate.Name = "lblResendDate"
        Me.lblResendDate.Size = New System.Drawing.Size(62, 13)
        Me.lblResendDate.TabIndex = 4
        Me.lblResendDate.Text = "Resend Date"
        Me.lblResendDate.TextAlign = Nothing
        '
        'frmSageManualResend
        '
        Me.Appearance.BackColor = System.Drawing.Color.AliceBlue
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(212, 231)
        Me.Controls.Add(Me.lblResendDate)
        Me.Controls.Add(Me.btnResendSage)
        Me.Controls.Add(Me.tbResendDate)
        Me.IconOptions.Icon = CType(resources.GetObject("frmSageManualResend.IconOptions.Icon"), System.Drawing.Icon)
        Me.IconOptions.SvgImage = CType(resources.GetObject("frmSageManualResend.IconOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "frmSageManualResend"
        Me.Text = "Sage Manual Resend [BR: 0 CO: ]"
        Me.Controls.SetChildIndex(Me.tbResendDate, 0)
        Me.Controls.SetChildIndex(Me.btnResendSage, 0)
        Me.Controls.SetChildIndex(Me.lblResendDate, 0)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents tbResendDate As DorleVo.DmsTextBox
    Friend WithEvents btnResendSage As DorleVo.DmsButton
    Friend WithEvents lblResendDate As DorleVo.DmsLabel
End Class
