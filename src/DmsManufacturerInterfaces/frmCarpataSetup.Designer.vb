<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCarpataSetup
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCarpataSetup))
        Me.chkEnabled = New DorleVo.DmsCheckBox()
        Me.lblBaseUrl = New DorleVo.DmsLabel()
        Me.txtBaseUrl = New DorleVo.DmsTextBox()
        Me.lblToken = New DorleVo.DmsLabel()
        Me.txtToken = New DorleVo.DmsTextBox()
        Me.lblLocationId = New DorleVo.DmsLabel()
        Me.txtLocationId = New DorleVo.DmsTextBox()
        Me.lblSecret = New DorleVo.DmsLabel()
        Me.txtSecret = New DorleVo.DmsTextBox()
        Me.lblWebhook = New DorleVo.DmsLabel()
        Me.txtWebhook = New DorleVo.DmsTextBox()
        Me.btnSave = New DorleVo.DmsButton()
        Me.btnCancel = New DorleVo.DmsButton()
        CType(Me.chkEnabled.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'chkEnabled
        '
        Me.chkEnabled.Amc = 6
        Me.chkEnabled.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.chkEnabled.DmsDataControl = Nothing
        Me.chkEnabled.enabled = True
        Me.chkEnabled.FlatStyle = Nothing
        Me.chkEnabled.Location = New System.Drawing.Point(57, 44)
        Me.chkEnabled.Name = "chkEnabled"
        Me.chkEnabled.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkEnabled.Properties.Appearance.Options.UseFont = True
        Me.chkEnabled.Properties.Caption = "Carpata enabled"
        Me.chkEnabled.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.chkEnabled.RecordName = "Carpata"
        Me.chkEnabled.Size = New System.Drawing.Size(196, 19)
        Me.chkEnabled.Svmc = 0
        Me.chkEnabled.TabIndex = 0
        Me.chkEnabled.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.chkEnabled.TextImageRelation = Nothing
        Me.chkEnabled.UseVisualStyleBackColor = False
        Me.chkEnabled.Vmc = 0
        '
        'lblBaseUrl
        '
        Me.lblBaseUrl.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblBaseUrl.Appearance.Options.UseFont = True
        Me.lblBaseUrl.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblBaseUrl.ImageAlign = Nothing
        Me.lblBaseUrl.Location = New System.Drawing.Point(57, 76)
        Me.lblBaseUrl.Name = "lblBaseUrl"
        Me.lblBaseUrl.Size = New System.Drawing.Size(160, 13)
        Me.lblBaseUrl.TabIndex = 1
        Me.lblBaseUrl.Text = "API Base URL"
        Me.lblBaseUrl.TextAlign = Nothing
        '
        'txtBaseUrl
        '
        Me.txtBaseUrl.AIPrompt = ""
        Me.txtBaseUrl.Amc = 1
        Me.txtBaseUrl.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtBaseUrl.DmsDataControl = Nothing
        Me.txtBaseUrl.HintText = ""
        Me.txtBaseUrl.IsModified = False
        Me.txtBaseUrl.IsSage = False
        Me.txtBaseUrl.Location = New System.Drawing.Point(57, 95)
        Me.txtBaseUrl.MultiLine = False
        Me.txtBaseUrl.MultiLineSeperator = "ü"
        Me.txtBaseUrl.Name = "txtBaseUrl"
        Me.txtBaseUrl.Password = False
        Me.txtBaseUrl.ReadOnly = False
        Me.txtBaseUrl.RecordName = "Carpata"
        Me.txtBaseUrl.SelectionStart = CType(0, Object)
        Me.txtBaseUrl.Size = New System.Drawing.Size(451, 26)
        Me.txtBaseUrl.Svmc = 0
        Me.txtBaseUrl.TabIndex = 2
        Me.txtBaseUrl.Type = DorleVo.DmsTextBox.DataType.AlphaNumeric
        Me.txtBaseUrl.Vmc = 0
        Me.txtBaseUrl.WordWrap = False
        '
        'lblToken
        '
        Me.lblToken.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblToken.Appearance.Options.UseFont = True
        Me.lblToken.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblToken.ImageAlign = Nothing
        Me.lblToken.Location = New System.Drawing.Point(57, 133)
        Me.lblToken.Name = "lblToken"
        Me.lblToken.Size = New System.Drawing.Size(160, 13)
        Me.lblToken.TabIndex = 3
        Me.lblToken.Text = "API Token"
        Me.lblToken.TextAlign = Nothing
        '
        'txtToken
        '
        Me.txtToken.AIPrompt = ""
        Me.txtToken.Amc = 2
        Me.txtToken.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtToken.DmsDataControl = Nothing
        Me.txtToken.HintText = ""
        Me.txtToken.IsModified = False
        Me.txtToken.IsSage = False
        Me.txtToken.Location = New System.Drawing.Point(57, 152)
        Me.txtToken.MultiLine = False
        Me.txtToken.MultiLineSeperator = "ü"
        Me.txtToken.Name = "txtToken"
        Me.txtToken.Password = False
        Me.txtToken.ReadOnly = False
        Me.txtToken.RecordName = "Carpata"
        Me.txtToken.SelectionStart = CType(0, Object)
        Me.txtToken.Size = New System.Drawing.Size(451, 26)
        Me.txtToken.Svmc = 0
        Me.txtToken.TabIndex = 4
        Me.txtToken.Type = DorleVo.DmsTextBox.DataType.AlphaNumeric
        Me.txtToken.Vmc = 0
        Me.txtToken.WordWrap = False
        '
        'lblLocationId
        '
        Me.lblLocationId.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblLocationId.Appearance.Options.UseFont = True
        Me.lblLocationId.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblLocationId.ImageAlign = Nothing
        Me.lblLocationId.Location = New System.Drawing.Point(57, 190)
        Me.lblLocationId.Name = "lblLocationId"
        Me.lblLocationId.Size = New System.Drawing.Size(160, 13)
        Me.lblLocationId.TabIndex = 5
        Me.lblLocationId.Text = "Location Id"
        Me.lblLocationId.TextAlign = Nothing
        '
        'txtLocationId
        '
        Me.txtLocationId.AIPrompt = ""
        Me.txtLocationId.Amc = 4
        Me.txtLocationId.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtLocationId.DmsDataControl = Nothing
        Me.txtLocationId.HintText = ""
        Me.txtLocationId.IsModified = False
        Me.txtLocationId.IsSage = False
        Me.txtLocationId.Location = New System.Drawing.Point(57, 209)
        Me.txtLocationId.MultiLine = False
        Me.txtLocationId.MultiLineSeperator = "ü"
        Me.txtLocationId.Name = "txtLocationId"
        Me.txtLocationId.Password = False
        Me.txtLocationId.ReadOnly = False
        Me.txtLocationId.RecordName = "Carpata"
        Me.txtLocationId.SelectionStart = CType(0, Object)
        Me.txtLocationId.Size = New System.Drawing.Size(231, 26)
        Me.txtLocationId.Svmc = 0
        Me.txtLocationId.TabIndex = 6
        Me.txtLocationId.Type = DorleVo.DmsTextBox.DataType.AlphaNumeric
        Me.txtLocationId.Vmc = 0
        Me.txtLocationId.WordWrap = False
        '
        'lblSecret
        '
        Me.lblSecret.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblSecret.Appearance.Options.UseFont = True
        Me.lblSecret.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSecret.ImageAlign = Nothing
        Me.lblSecret.Location = New System.Drawing.Point(57, 247)
        Me.lblSecret.Name = "lblSecret"
        Me.lblSecret.Size = New System.Drawing.Size(160, 13)
        Me.lblSecret.TabIndex = 7
        Me.lblSecret.Text = "Webhook Secret"
        Me.lblSecret.TextAlign = Nothing
        '
        'txtSecret
        '
        Me.txtSecret.AIPrompt = ""
        Me.txtSecret.Amc = 3
        Me.txtSecret.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtSecret.DmsDataControl = Nothing
        Me.txtSecret.HintText = ""
        Me.txtSecret.IsModified = False
        Me.txtSecret.IsSage = False
        Me.txtSecret.Location = New System.Drawing.Point(57, 266)
        Me.txtSecret.MultiLine = False
        Me.txtSecret.MultiLineSeperator = "ü"
        Me.txtSecret.Name = "txtSecret"
        Me.txtSecret.Password = False
        Me.txtSecret.ReadOnly = False
        Me.txtSecret.RecordName = "Carpata"
        Me.txtSecret.SelectionStart = CType(0, Object)
        Me.txtSecret.Size = New System.Drawing.Size(451, 26)
        Me.txtSecret.Svmc = 0
        Me.txtSecret.TabIndex = 8
        Me.txtSecret.Type = DorleVo.DmsTextBox.DataType.AlphaNumeric
        Me.txtSecret.Vmc = 0
        Me.txtSecret.WordWrap = False
        '
        'lblWebhook
        '
        Me.lblWebhook.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblWebhook.Appearance.Options.UseFont = True
        Me.lblWebhook.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblWebhook.ImageAlign = Nothing
        Me.lblWebhook.Location = New System.Drawing.Point(57, 304)
        Me.lblWebhook.Name = "lblWebhook"
        Me.lblWebhook.Size = New System.Drawing.Size(160, 13)
        Me.lblWebhook.TabIndex = 9
        Me.lblWebhook.Text = "Webhook URL"
        Me.lblWebhook.TextAlign = Nothing
        '
        'txtWebhook
        '
        Me.txtWebhook.AIPrompt = ""
        Me.txtWebhook.Amc = 5
        Me.txtWebhook.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtWebhook.DmsDataControl = Nothing
        Me.txtWebhook.HintText = ""
        Me.txtWebhook.IsModified = False
        Me.txtWebhook.IsSage = False
        Me.txtWebhook.Location = New System.Drawing.Point(57, 323)
        Me.txtWebhook.MultiLine = False
        Me.txtWebhook.MultiLineSeperator = "ü"
        Me.txtWebhook.Name = "txtWebhook"
        Me.txtWebhook.Password = False
        Me.txtWebhook.ReadOnly = False
        Me.txtWebhook.RecordName = "Carpata"
        Me.txtWebhook.SelectionStart = CType(0, Object)
        Me.txtWebhook.Size = New System.Drawing.Size(451, 26)
        Me.txtWebhook.Svmc = 0
        Me.txtWebhook.TabIndex = 10
        Me.txtWebhook.Type = DorleVo.DmsTextBox.DataType.AlphaNumeric
        Me.txtWebhook.Vmc = 0
        Me.txtWebhook.WordWrap = False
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
        Me.btnSave.Location = New System.Drawing.Point(473, 375)
        Me.btnSave.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnSave.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(75, 23)
        Me.btnSave.TabIndex = 11
        Me.btnSave.Text = "Save"
        Me.btnSave.UseVisualStyleBackColor = False
        '
        'btnCancel
        '
        Me.btnCancel.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnCancel.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.btnCancel.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnCancel.Appearance.Options.UseBackColor = True
        Me.btnCancel.Appearance.Options.UseBorderColor = True
        Me.btnCancel.Appearance.Options.UseForeColor = True
        Me.btnCancel.Appearance.Options.UseTextOptions = True
        Me.btnCancel.AppearanceHovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.btnCancel.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.btnCancel.AppearanceHovered.Options.UseBackColor = True
        Me.btnCancel.AppearanceHovered.Options.UseForeColor = True
        Me.btnCancel.DefaultButton = False
        Me.btnCancel.DmsDataControl = Nothing
        Me.btnCancel.Location = New System.Drawing.Point(382, 375)
        Me.btnCancel.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnCancel.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 12
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'frmCarpataSetup
        '
        Me.Appearance.BackColor = System.Drawing.Color.AliceBlue
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(596, 437)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.txtWebhook)
        Me.Controls.Add(Me.lblWebhook)
        Me.Controls.Add(Me.txtSecret)
        Me.Controls.Add(Me.lblSecret)
        Me.Controls.Add(Me.txtLocationId)
        Me.Controls.Add(Me.lblLocationId)
        Me.Controls.Add(Me.txtToken)
        Me.Controls.Add(Me.lblToken)
        Me.Controls.Add(Me.txtBaseUrl)
        Me.Controls.Add(Me.lblBaseUrl)
        Me.Controls.Add(Me.chkEnabled)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.IconOptions.Icon = CType(resources.GetObject("frmCarpataSetup.IconOptions.Icon"), System.Drawing.Icon)
        Me.IconOptions.SvgImage = CType(resources.GetObject("frmCarpataSetup.IconOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "frmCarpataSetup"
        Me.Text = "Carpata Setup [BR: 0 CO: ]"
        Me.Controls.SetChildIndex(Me.chkEnabled, 0)
        Me.Controls.SetChildIndex(Me.lblBaseUrl, 0)
        Me.Controls.SetChildIndex(Me.txtBaseUrl, 0)
        Me.Controls.SetChildIndex(Me.lblToken, 0)
        Me.Controls.SetChildIndex(Me.txtToken, 0)
        Me.Controls.SetChildIndex(Me.lblLocationId, 0)
        Me.Controls.SetChildIndex(Me.txtLocationId, 0)
        Me.Controls.SetChildIndex(Me.lblSecret, 0)
        Me.Controls.SetChildIndex(Me.txtSecret, 0)
        Me.Controls.SetChildIndex(Me.lblWebhook, 0)
        Me.Controls.SetChildIndex(Me.txtWebhook, 0)
        Me.Controls.SetChildIndex(Me.btnSave, 0)
        Me.Controls.SetChildIndex(Me.btnCancel, 0)
        CType(Me.chkEnabled.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents chkEnabled As DorleVo.DmsCheckBox
    Friend WithEvents lblBaseUrl As DorleVo.DmsLabel
    Friend WithEvents txtBaseUrl As DorleVo.DmsTextBox
    Friend WithEvents lblToken As DorleVo.DmsLabel
    Friend WithEvents txtToken As DorleVo.DmsTextBox
    Friend WithEvents lblLocationId As DorleVo.DmsLabel
    Friend WithEvents txtLocationId As DorleVo.DmsTextBox
    Friend WithEvents lblSecret As DorleVo.DmsLabel
    Friend WithEvents txtSecret As DorleVo.DmsTextBox
    Friend WithEvents lblWebhook As DorleVo.DmsLabel
    Friend WithEvents txtWebhook As DorleVo.DmsTextBox
    Friend WithEvents btnSave As DorleVo.DmsButton
    Friend WithEvents btnCancel As DorleVo.DmsButton
End Class
