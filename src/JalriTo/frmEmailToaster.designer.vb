<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEmailToaster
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmEmailToaster))
        Me.DmsLabelTitle = New DorleVo.DmsLabel()
        Me.DmsLabelEmail = New DorleVo.DmsLabel()
        Me.DmsTextBoxEmail = New DorleVo.DmsTextBox()
        Me.btnView = New DorleVo.DmsButton()
        Me.btnViewEnquiry = New DorleVo.DmsButton()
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
        'DmsLabelTitle
        '
        Me.DmsLabelTitle.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLabelTitle.Appearance.Options.UseFont = True
        Me.DmsLabelTitle.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabelTitle.ImageAlign = Nothing
        Me.DmsLabelTitle.Location = New System.Drawing.Point(32, 12)
        Me.DmsLabelTitle.Name = "DmsLabelTitle"
        Me.DmsLabelTitle.Size = New System.Drawing.Size(98, 18)
        Me.DmsLabelTitle.TabIndex = 0
        Me.DmsLabelTitle.Text = "Incoming Email"
        Me.DmsLabelTitle.TextAlign = Nothing
        '
        'DmsLabelEmail
        '
        Me.DmsLabelEmail.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabelEmail.ImageAlign = Nothing
        Me.DmsLabelEmail.Location = New System.Drawing.Point(32, 58)
        Me.DmsLabelEmail.Name = "DmsLabelEmail"
        Me.DmsLabelEmail.Size = New System.Drawing.Size(24, 13)
        Me.DmsLabelEmail.TabIndex = 1
        Me.DmsLabelEmail.Text = "Email"
        Me.DmsLabelEmail.TextAlign = Nothing
        '
        'DmsTextBoxEmail
        '
        Me.DmsTextBoxEmail.AIPrompt = ""
        Me.DmsTextBoxEmail.Amc = 1
        Me.DmsTextBoxEmail.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBoxEmail.DmsDataControl = Nothing
        Me.DmsTextBoxEmail.HintText = ""
        Me.DmsTextBoxEmail.IsModified = False
        Me.DmsTextBoxEmail.IsSage = False
        Me.DmsTextBoxEmail.Location = New System.Drawing.Point(84, 50)
        Me.DmsTextBoxEmail.MultiLine = False
        Me.DmsTextBoxEmail.MultiLineSeperator = "ü"
        Me.DmsTextBoxEmail.Name = "DmsTextBoxEmail"
        Me.DmsTextBoxEmail.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBoxEmail.Password = False
        Me.DmsTextBoxEmail.ReadOnly = False
        Me.DmsTextBoxEmail.RecordName = "EmailCustomer"
        Me.DmsTextBoxEmail.SelectionStart = 0
        Me.DmsTextBoxEmail.Size = New System.Drawing.Size(284, 26)
        Me.DmsTextBoxEmail.Svmc = 0
        Me.DmsTextBoxEmail.TabIndex = 2
        Me.DmsTextBoxEmail.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBoxEmail.Vmc = 0
        Me.DmsTextBoxEmail.WordWrap = False
        '
        'btnView
        '
        Me.btnView.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnView.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.btnView.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnView.Appearance.Options.UseBackColor = True
        Me.btnView.Appearance.Options.UseBorderColor = True
        Me.btnView.Appearance.Options.UseForeColor = True
        Me.btnView.Appearance.Options.UseTextOptions = True
        Me.btnView.AppearanceHovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.btnView.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.btnView.AppearanceHovered.Options.UseBackColor = True
        Me.btnView.AppearanceHovered.Options.UseForeColor = True
        Me.btnView.DefaultButton = False
        Me.btnView.DmsDataControl = Nothing
        Me.btnView.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnView.Location = New System.Drawing.Point(35, 100)
        Me.btnView.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnView.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnView.Name = "btnView"
        Me.btnView.Size = New System.Drawing.Size(100, 46)
        Me.btnView.TabIndex = 3
        Me.btnView.Text = "View"
        Me.btnView.UseVisualStyleBackColor = False
        '
        'btnViewEnquiry
        '
        Me.btnViewEnquiry.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnViewEnquiry.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.btnViewEnquiry.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnViewEnquiry.Appearance.Options.UseBackColor = True
        Me.btnViewEnquiry.Appearance.Options.UseBorderColor = True
        Me.btnViewEnquiry.Appearance.Options.UseForeColor = True
        Me.btnViewEnquiry.Appearance.Options.UseTextOptions = True
        Me.btnViewEnquiry.AppearanceHovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.btnViewEnquiry.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.btnViewEnquiry.AppearanceHovered.Options.UseBackColor = True
        Me.btnViewEnquiry.AppearanceHovered.Options.UseForeColor = True
        Me.btnViewEnquiry.DefaultButton = False
        Me.btnViewEnquiry.DmsDataControl = Nothing
        Me.btnViewEnquiry.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnViewEnquiry.Location = New System.Drawing.Point(141, 100)
        Me.btnViewEnquiry.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnViewEnquiry.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnViewEnquiry.Name = "btnViewEnquiry"
        Me.btnViewEnquiry.Size = New System.Drawing.Size(112, 46)
        Me.btnViewEnquiry.TabIndex = 4
        Me.btnViewEnquiry.Text = "View Enquiry"
        Me.btnViewEnquiry.UseVisualStyleBackColor = False
        Me.btnViewEnquiry.Visible = False
        '
        'Appearance
        '
        Me.Appearance.BackColor = System.Drawing.Color.AliceBlue
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(426, 175)
        Me.ControlBox = False
        Me.Controls.Add(Me.btnViewEnquiry)
        Me.Controls.Add(Me.btnView)
        Me.Controls.Add(Me.DmsTextBoxEmail)
        Me.Controls.Add(Me.DmsLabelEmail)
        Me.Controls.Add(Me.DmsLabelTitle)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.HelpButton = False
        Me.IconOptions.Icon = CType(resources.GetObject("frmEmailToaster.IconOptions.Icon"), System.Drawing.Icon)
        Me.IconOptions.SvgImage = CType(resources.GetObject("frmEmailToaster.IconOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmEmailToaster"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Email... [BR: 0 CO: ]"
        Me.TopMost = True
        Me.Controls.SetChildIndex(Me.DmsLabelTitle, 0)
        Me.Controls.SetChildIndex(Me.DmsLabelEmail, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBoxEmail, 0)
        Me.Controls.SetChildIndex(Me.btnView, 0)
        Me.Controls.SetChildIndex(Me.btnViewEnquiry, 0)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents DmsLabelTitle As DorleVo.DmsLabel
    Friend WithEvents DmsLabelEmail As DorleVo.DmsLabel
    Friend WithEvents DmsTextBoxEmail As DorleVo.DmsTextBox
    Friend WithEvents btnView As DorleVo.DmsButton
    Friend WithEvents btnViewEnquiry As DorleVo.DmsButton
End Class
