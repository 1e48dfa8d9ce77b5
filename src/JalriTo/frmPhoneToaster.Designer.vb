<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPhoneToaster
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
       Dim resources As ComponentModel.ComponentResourceManager = New ComponentModel.ComponentResourceManager(GetType(frmPhoneToaster))
       Me.DmsLabel1 = New DorleVo.DmsLabel()
       Me.DmsTextBox1 = New DorleVo.DmsTextBox()
       Me.DmsTextBox2 = New DorleVo.DmsTextBox()
       Me.DmsLabel2 = New DorleVo.DmsLabel()
       Me.DmsLabel3 = New DorleVo.DmsLabel()
       Me.btnView = New DorleVo.DmsButton()
       Me.btnViewEnquiry = New DorleVo.DmsButton()
       Me.btnViewJob = New DorleVo.DmsButton()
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
       Me.DmsLabel1.Location = New System.Drawing.Point(32, 58)
       Me.DmsLabel1.Name = "DmsLabel1"
       Me.DmsLabel1.Size = New System.Drawing.Size(46, 13)
       Me.DmsLabel1.TabIndex = 2
       Me.DmsLabel1.Text = "Phone No"
       Me.DmsLabel1.TextAlign = Nothing
       '
       'DmsTextBox1
       '
       Me.DmsTextBox1.AIPrompt = ""
       Me.DmsTextBox1.Amc = 1
       Me.DmsTextBox1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
       Me.DmsTextBox1.DmsDataControl = Nothing
       Me.DmsTextBox1.HintText = ""
       Me.DmsTextBox1.IsModified = False
       Me.DmsTextBox1.IsSage = False
       Me.DmsTextBox1.Location = New System.Drawing.Point(84, 50)
       Me.DmsTextBox1.MultiLine = False
       Me.DmsTextBox1.MultiLineSeperator = "ü"
       Me.DmsTextBox1.Name = "DmsTextBox1"
       Me.DmsTextBox1.Padding = New System.Windows.Forms.Padding(1)
       Me.DmsTextBox1.Password = False
       Me.DmsTextBox1.ReadOnly = False
       Me.DmsTextBox1.RecordName = "Customer"
       Me.DmsTextBox1.SelectionStart = 0
       Me.DmsTextBox1.Size = New System.Drawing.Size(154, 26)
       Me.DmsTextBox1.Svmc = 0
       Me.DmsTextBox1.TabIndex = 3
       Me.DmsTextBox1.Type = DorleVo.DmsTextBox.DataType.FreeText
       Me.DmsTextBox1.Vmc = 0
       Me.DmsTextBox1.WordWrap = False
       '
       'DmsTextBox2
       '
       Me.DmsTextBox2.AIPrompt = ""
       Me.DmsTextBox2.Amc = 2
       Me.DmsTextBox2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
       Me.DmsTextBox2.DmsDataControl = Nothing
       Me.DmsTextBox2.HintText = ""
       Me.DmsTextBox2.IsModified = False
       Me.DmsTextBox2.IsSage = False
       Me.DmsTextBox2.Location = New System.Drawing.Point(84, 82)
       Me.DmsTextBox2.MultiLine = False
       Me.DmsTextBox2.MultiLineSeperator = "ü"
       Me.DmsTextBox2.Name = "DmsTextBox2"
       Me.DmsTextBox2.Padding = New System.Windows.Forms.Padding(1)
       Me.DmsTextBox2.Password = False
       Me.DmsTextBox2.ReadOnly = False
       Me.DmsTextBox2.RecordName = "Customer"
       Me.DmsTextBox2.SelectionStart = 0
       Me.DmsTextBox2.Size = New System.Drawing.Size(284, 26)
       Me.DmsTextBox2.Svmc = 0
       Me.DmsTextBox2.TabIndex = 5
       Me.DmsTextBox2.Type = DorleVo.DmsTextBox.DataType.FreeText
       Me.DmsTextBox2.Vmc = 0
       Me.DmsTextBox2.WordWrap = False
       '
       'DmsLabel2
       '
       Me.DmsLabel2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
       Me.DmsLabel2.ImageAlign = Nothing
       Me.DmsLabel2.Location = New System.Drawing.Point(32, 90)
       Me.DmsLabel2.Name = "DmsLabel2"
       Me.DmsLabel2.Size = New System.Drawing.Size(46, 13)
       Me.DmsLabel2.TabIndex = 4
       Me.DmsLabel2.Text = "Customer"
       Me.DmsLabel2.TextAlign = Nothing
       '
       'DmsLabel3
       '
       Me.DmsLabel3.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
       Me.DmsLabel3.Appearance.Options.UseFont = True
       Me.DmsLabel3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
       Me.DmsLabel3.ImageAlign = Nothing
       Me.DmsLabel3.Location = New System.Drawing.Point(32, 12)
       Me.DmsLabel3.Name = "DmsLabel3"
       Me.DmsLabel3.Size = New System.Drawing.Size(86, 18)
       Me.DmsLabel3.TabIndex = 6
       Me.DmsLabel3.Text = "Incoming Call"
       Me.DmsLabel3.TextAlign = Nothing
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
       Me.btnView.ImageOptions.Image = CType(resources.GetObject("btnView.ImageOptions.Image"), System.Drawing.Image)
       Me.btnView.Location = New System.Drawing.Point(35, 125)
       Me.btnView.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
       Me.btnView.LookAndFeel.UseDefaultLookAndFeel = False
       Me.btnView.Name = "btnView"
       Me.btnView.Size = New System.Drawing.Size(100, 46)
       Me.btnView.TabIndex = 7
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
       Me.btnViewEnquiry.ImageOptions.Image = CType(resources.GetObject("btnViewEnquiry.ImageOptions.Image"), System.Drawing.Image)
       Me.btnViewEnquiry.Location = New System.Drawing.Point(256, 125)
       Me.btnViewEnquiry.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
       Me.btnViewEnquiry.LookAndFeel.UseDefaultLookAndFeel = False
       Me.btnViewEnquiry.Name = "btnViewEnquiry"
       Me.btnViewEnquiry.Size = New System.Drawing.Size(112, 46)
       Me.btnViewEnquiry.TabIndex = 8
       Me.btnViewEnquiry.Text = "View Enquiry"
       Me.btnViewEnquiry.UseVisualStyleBackColor = False
       Me.btnViewEnquiry.Visible = False
       '
       'btnViewJob
       '
       Me.btnViewJob.Appearance.BackColor = System.Drawing.Color.Transparent
       Me.btnViewJob.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(135, Byte), Integer))
       Me.btnViewJob.Appearance.ForeColor = System.Drawing.Color.Black
       Me.btnViewJob.Appearance.Options.UseBackColor = True
       Me.btnViewJob.Appearance.Options.UseBorderColor = True
       Me.btnViewJob.Appearance.Options.UseForeColor = True
       Me.btnViewJob.Appearance.Options.UseTextOptions = True
       Me.btnViewJob.AppearanceHovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(135, Byte), Integer))
       Me.btnViewJob.AppearanceHovered.ForeColor = System.Drawing.Color.White
       Me.btnViewJob.AppearanceHovered.Options.UseBackColor = True
       Me.btnViewJob.AppearanceHovered.Options.UseForeColor = True
       Me.btnViewJob.DefaultButton = False
       Me.btnViewJob.DmsDataControl = Nothing
       Me.btnViewJob.FlatStyle = System.Windows.Forms.FlatStyle.Flat
       Me.btnViewJob.ImageOptions.Image = CType(resources.GetObject("btnViewJob.ImageOptions.Image"), System.Drawing.Image)
       Me.btnViewJob.Location = New System.Drawing.Point(141, 125)
       Me.btnViewJob.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
       Me.btnViewJob.LookAndFeel.UseDefaultLookAndFeel = False
       Me.btnViewJob.Name = "btnViewJob"
       Me.btnViewJob.Size = New System.Drawing.Size(109, 46)
       Me.btnViewJob.TabIndex = 9
       Me.btnViewJob.Text = "View Job"
       Me.btnViewJob.UseVisualStyleBackColor = False
       Me.btnViewJob.Visible = False
       '
       'frmPhoneToaster
       '
       Me.Appearance.BackColor = System.Drawing.Color.AliceBlue
       Me.Appearance.Options.UseBackColor = True
       Me.Appearance.Options.UseFont = True
       Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
       Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
       Me.ClientSize = New System.Drawing.Size(426, 205)
       Me.ControlBox = False
       Me.Controls.Add(Me.btnViewJob)
       Me.Controls.Add(Me.btnViewEnquiry)
       Me.Controls.Add(Me.btnView)
       Me.Controls.Add(Me.DmsLabel3)
       Me.Controls.Add(Me.DmsTextBox2)
       Me.Controls.Add(Me.DmsLabel2)
       Me.Controls.Add(Me.DmsTextBox1)
       Me.Controls.Add(Me.DmsLabel1)
       Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
       Me.HelpButton = False
       Me.IconOptions.Icon = CType(resources.GetObject("frmPhoneToaster.IconOptions.Icon"), System.Drawing.Icon)
       Me.IconOptions.SvgImage = CType(resources.GetObject("frmPhoneToaster.IconOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
       Me.LookAndFeel.SkinName = "Office 2010 Blue"
       Me.LookAndFeel.UseDefaultLookAndFeel = False
       Me.MaximizeBox = False
       Me.MinimizeBox = False
       Me.Name = "frmPhoneToaster"
       Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
       Me.Text = "Phone Call....[BR: 0 CO: ]"
       Me.TopMost = True
       Me.Controls.SetChildIndex(Me.DmsLabel1, 0)
       Me.Controls.SetChildIndex(Me.DmsTextBox1, 0)
       Me.Controls.SetChildIndex(Me.DmsLabel2, 0)
       Me.Controls.SetChildIndex(Me.DmsTextBox2, 0)
       Me.Controls.SetChildIndex(Me.DmsLabel3, 0)
       Me.Controls.SetChildIndex(Me.btnView, 0)
       Me.Controls.SetChildIndex(Me.btnViewEnquiry, 0)
       Me.Controls.SetChildIndex(Me.btnViewJob, 0)
       Me.ResumeLayout(False)
       Me.PerformLayout()

    End Sub

    Friend WithEvents DmsLabel1 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox1 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox2 As DorleVo.DmsTextBox
    Friend WithEvents DmsLabel2 As DorleVo.DmsLabel
    Friend WithEvents DmsLabel3 As DorleVo.DmsLabel
    Friend WithEvents btnView As DorleVo.DmsButton
    Friend WithEvents btnViewEnquiry As DorleVo.DmsButton
    Friend WithEvents btnViewJob As DorleVo.DmsButton
End Class
