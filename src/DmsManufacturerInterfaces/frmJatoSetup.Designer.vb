<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmJatoSetup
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmJatoSetup))
        Me.lblDomain = New DorleVo.DmsLabel()
        Me.tbSiteDomain = New DorleVo.DmsTextBox()
        Me.tbDays = New DorleVo.DmsTextBox()
        Me.lblDays = New DorleVo.DmsLabel()
        Me.tbUsername = New DorleVo.DmsTextBox()
        Me.lblUsername = New DorleVo.DmsLabel()
        Me.tbJatoCode = New DorleVo.DmsTextBox()
        Me.lblJatoCode = New DorleVo.DmsLabel()
        Me.tbDestinationDirectory = New DorleVo.DmsTextBox()
        Me.lblDestinationDirectory = New DorleVo.DmsLabel()
        Me.tbPassword = New DorleVo.DmsTextBox()
        Me.lblPassword = New DorleVo.DmsLabel()
        Me.tbHostKey = New DorleVo.DmsTextBox()
        Me.lblHostKey = New DorleVo.DmsLabel()
        Me.btnCancel = New DorleVo.DmsButton()
        Me.btnSave = New DorleVo.DmsButton()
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
        'lblDomain
        '
        Me.lblDomain.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblDomain.Appearance.Options.UseFont = True
        Me.lblDomain.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblDomain.ImageAlign = Nothing
        Me.lblDomain.Location = New System.Drawing.Point(47, 41)
        Me.lblDomain.Name = "lblDomain"
        Me.lblDomain.Size = New System.Drawing.Size(22, 13)
        Me.lblDomain.TabIndex = 3
        Me.lblDomain.Text = "Site"
        Me.lblDomain.TextAlign = Nothing
        '
        'tbSiteDomain
        '
        Me.tbSiteDomain.AIPrompt = ""
        Me.tbSiteDomain.Amc = 1
        Me.tbSiteDomain.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.tbSiteDomain.DmsDataControl = Nothing
        Me.tbSiteDomain.HintText = ""
        Me.tbSiteDomain.IsModified = False
        Me.tbSiteDomain.IsSage = False
        Me.tbSiteDomain.Location = New System.Drawing.Point(49, 65)
        Me.tbSiteDomain.MultiLine = False
        Me.tbSiteDomain.MultiLineSeperator = "ü"
        Me.tbSiteDomain.Name = "tbSiteDomain"
        Me.tbSiteDomain.Password = False
        Me.tbSiteDomain.ReadOnly = False
        Me.tbSiteDomain.RecordName = "tmp"
        Me.tbSiteDomain.SelectionStart = 0
        Me.tbSiteDomain.Size = New System.Drawing.Size(336, 26)
        Me.tbSiteDomain.Svmc = 0
        Me.tbSiteDomain.TabIndex = 0
        Me.tbSiteDomain.Type = DorleVo.DmsTextBox.DataType.Ascii
        Me.tbSiteDomain.Vmc = 0
        Me.tbSiteDomain.WordWrap = False
        '
        'tbDays
        '
        Me.tbDays.AIPrompt = ""
        Me.tbDays.Amc = 2
        Me.tbDays.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.tbDays.DmsDataControl = Nothing
        Me.tbDays.HintText = ""
        Me.tbDays.IsModified = False
        Me.tbDays.IsSage = False
        Me.tbDays.Location = New System.Drawing.Point(49, 125)
        Me.tbDays.MultiLine = False
        Me.tbDays.MultiLineSeperator = "ü"
        Me.tbDays.Name = "tbDays"
        Me.tbDays.Password = False
        Me.tbDays.ReadOnly = False
        Me.tbDays.RecordName = "tmp"
        Me.tbDays.SelectionStart = 0
        Me.tbDays.Size = New System.Drawing.Size(58, 26)
        Me.tbDays.Svmc = 0
        Me.tbDays.TabIndex = 4
        Me.tbDays.Type = DorleVo.DmsTextBox.DataType.Integer
        Me.tbDays.Vmc = 0
        Me.tbDays.WordWrap = False
        '
        'lblDays
        '
        Me.lblDays.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblDays.Appearance.Options.UseFont = True
        Me.lblDays.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblDays.ImageAlign = Nothing
        Me.lblDays.Location = New System.Drawing.Point(47, 101)
        Me.lblDays.Name = "lblDays"
        Me.lblDays.Size = New System.Drawing.Size(28, 13)
        Me.lblDays.TabIndex = 5
        Me.lblDays.Text = "Days"
        Me.lblDays.TextAlign = Nothing
        '
        'tbUsername
        '
        Me.tbUsername.AIPrompt = ""
        Me.tbUsername.Amc = 4
        Me.tbUsername.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.tbUsername.DmsDataControl = Nothing
        Me.tbUsername.HintText = ""
        Me.tbUsername.IsModified = False
        Me.tbUsername.IsSage = False
        Me.tbUsername.Location = New System.Drawing.Point(49, 248)
        Me.tbUsername.MultiLine = False
        Me.tbUsername.MultiLineSeperator = "ü"
        Me.tbUsername.Name = "tbUsername"
        Me.tbUsername.Password = False
        Me.tbUsername.ReadOnly = False
        Me.tbUsername.RecordName = "tmp"
        Me.tbUsername.SelectionStart = 0
        Me.tbUsername.Size = New System.Drawing.Size(194, 26)
        Me.tbUsername.Svmc = 0
        Me.tbUsername.TabIndex = 8
        Me.tbUsername.Type = DorleVo.DmsTextBox.DataType.Ascii
        Me.tbUsername.Vmc = 0
        Me.tbUsername.WordWrap = False
        '
        'lblUsername
        '
        Me.lblUsername.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblUsername.Appearance.Options.UseFont = True
        Me.lblUsername.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblUsername.ImageAlign = Nothing
        Me.lblUsername.Location = New System.Drawing.Point(47, 224)
        Me.lblUsername.Name = "lblUsername"
        Me.lblUsername.Size = New System.Drawing.Size(58, 13)
        Me.lblUsername.TabIndex = 9
        Me.lblUsername.Text = "Username"
        Me.lblUsername.TextAlign = Nothing
        '
        'tbJatoCode
        '
        Me.tbJatoCode.AIPrompt = ""
        Me.tbJatoCode.Amc = 3
        Me.tbJatoCode.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.tbJatoCode.DmsDataControl = Nothing
        Me.tbJatoCode.HintText = ""
        Me.tbJatoCode.IsModified = False
        Me.tbJatoCode.IsSage = False
        Me.tbJatoCode.Location = New System.Drawing.Point(49, 188)
        Me.tbJatoCode.MultiLine = False
        Me.tbJatoCode.MultiLineSeperator = "ü"
        Me.tbJatoCode.Name = "tbJatoCode"
        Me.tbJatoCode.Password = False
        Me.tbJatoCode.ReadOnly = False
        Me.tbJatoCode.RecordName = "tmp"
        Me.tbJatoCode.SelectionStart = 0
        Me.tbJatoCode.Size = New System.Drawing.Size(119, 26)
        Me.tbJatoCode.Svmc = 0
        Me.tbJatoCode.TabIndex = 6
        Me.tbJatoCode.Type = DorleVo.DmsTextBox.DataType.Ascii
        Me.tbJatoCode.Vmc = 0
        Me.tbJatoCode.WordWrap = False
        '
        'lblJatoCode
        '
        Me.lblJatoCode.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblJatoCode.Appearance.Options.UseFont = True
        Me.lblJatoCode.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblJatoCode.ImageAlign = Nothing
        Me.lblJatoCode.Location = New System.Drawing.Point(47, 164)
        Me.lblJatoCode.Name = "lblJatoCode"
        Me.lblJatoCode.Size = New System.Drawing.Size(56, 13)
        Me.lblJatoCode.TabIndex = 7
        Me.lblJatoCode.Text = "Jato Code"
        Me.lblJatoCode.TextAlign = Nothing
        '
        'tbDestinationDirectory
        '
        Me.tbDestinationDirectory.AIPrompt = ""
        Me.tbDestinationDirectory.Amc = 6
        Me.tbDestinationDirectory.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.tbDestinationDirectory.DmsDataControl = Nothing
        Me.tbDestinationDirectory.HintText = ""
        Me.tbDestinationDirectory.IsModified = False
        Me.tbDestinationDirectory.IsSage = False
        Me.tbDestinationDirectory.Location = New System.Drawing.Point(49, 368)
        Me.tbDestinationDirectory.MultiLine = False
        Me.tbDestinationDirectory.MultiLineSeperator = "ü"
        Me.tbDestinationDirectory.Name = "tbDestinationDirectory"
        Me.tbDestinationDirectory.Password = False
        Me.tbDestinationDirectory.ReadOnly = False
        Me.tbDestinationDirectory.RecordName = "tmp"
        Me.tbDestinationDirectory.SelectionStart = 0
        Me.tbDestinationDirectory.Size = New System.Drawing.Size(231, 26)
        Me.tbDestinationDirectory.Svmc = 0
        Me.tbDestinationDirectory.TabIndex = 12
        Me.tbDestinationDirectory.Type = DorleVo.DmsTextBox.DataType.Ascii
        Me.tbDestinationDirectory.Vmc = 0
        Me.tbDestinationDirectory.WordWrap = False
        '
        'lblDestinationDirectory
        '
        Me.lblDestinationDirectory.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblDestinationDirectory.Appearance.Options.UseFont = True
        Me.lblDestinationDirectory.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblDestinationDirectory.ImageAlign = Nothing
        Me.lblDestinationDirectory.Location = New System.Drawing.Point(47, 344)
        Me.lblDestinationDirectory.Name = "lblDestinationDirectory"
        Me.lblDestinationDirectory.Size = New System.Drawing.Size(121, 13)
        Me.lblDestinationDirectory.TabIndex = 13
        Me.lblDestinationDirectory.Text = "Destination Directory"
        Me.lblDestinationDirectory.TextAlign = Nothing
        '
        'tbPassword
        '
        Me.tbPassword.AIPrompt = ""
        Me.tbPassword.Amc = 5
        Me.tbPassword.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.tbPassword.DmsDataControl = Nothing
        Me.tbPassword.HintText = ""
        Me.tbPassword.IsModified = False
        Me.tbPassword.IsSage = False
        Me.tbPassword.Location = New System.Drawing.Point(49, 308)
        Me.tbPassword.MultiLine = False
        Me.tbPassword.MultiLineSeperator = "ü"
        Me.tbPassword.Name = "tbPassword"
        Me.tbPassword.Password = False
        Me.tbPassword.ReadOnly = False
        Me.tbPassword.RecordName = "tmp"
        Me.tbPassword.SelectionStart = 0
        Me.tbPassword.Size = New System.Drawing.Size(194, 26)
        Me.tbPassword.Svmc = 0
        Me.tbPassword.TabIndex = 10
        Me.tbPassword.Type = DorleVo.DmsTextBox.DataType.Ascii
        Me.tbPassword.Vmc = 0
        Me.tbPassword.WordWrap = False
        '
        'lblPassword
        '
        Me.lblPassword.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblPassword.Appearance.Options.UseFont = True
        Me.lblPassword.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblPassword.ImageAlign = Nothing
        Me.lblPassword.Location = New System.Drawing.Point(47, 284)
        Me.lblPassword.Name = "lblPassword"
        Me.lblPassword.Size = New System.Drawing.Size(54, 13)
        Me.lblPassword.TabIndex = 11
        Me.lblPassword.Text = "Password"
        Me.lblPassword.TextAlign = Nothing
        '
        'tbHostKey
        '
        Me.tbHostKey.AIPrompt = ""
        Me.tbHostKey.Amc = 7
        Me.tbHostKey.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.tbHostKey.DmsDataControl = Nothing
        Me.tbHostKey.HintText = ""
        Me.tbHostKey.IsModified = False
        Me.tbHostKey.IsSage = False
        Me.tbHostKey.Location = New System.Drawing.Point(49, 433)
        Me.tbHostKey.MultiLine = False
        Me.tbHostKey.MultiLineSeperator = "ü"
        Me.tbHostKey.Name = "tbHostKey"
        Me.tbHostKey.Password = False
        Me.tbHostKey.ReadOnly = False
        Me.tbHostKey.RecordName = "tmp"
        Me.tbHostKey.SelectionStart = 0
        Me.tbHostKey.Size = New System.Drawing.Size(418, 26)
        Me.tbHostKey.Svmc = 0
        Me.tbHostKey.TabIndex = 14
        Me.tbHostKey.Type = DorleVo.DmsTextBox.DataType.Ascii
        Me.tbHostKey.Vmc = 0
        Me.tbHostKey.WordWrap = False
        '
        'lblHostKey
        '
        Me.lblHostKey.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblHostKey.Appearance.Options.UseFont = True
        Me.lblHostKey.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblHostKey.ImageAlign = Nothing
        Me.lblHostKey.Location = New System.Drawing.Point(47, 409)
        Me.lblHostKey.Name = "lblHostKey"
        Me.lblHostKey.Size = New System.Drawing.Size(50, 13)
        Me.lblHostKey.TabIndex = 15
        Me.lblHostKey.Text = "Host Key"
        Me.lblHostKey.TextAlign = Nothing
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
        Me.btnCancel.Location = New System.Drawing.Point(182, 488)
        Me.btnCancel.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnCancel.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 17
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = False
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
        Me.btnSave.Location = New System.Drawing.Point(273, 488)
        Me.btnSave.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnSave.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(75, 23)
        Me.btnSave.TabIndex = 16
        Me.btnSave.Text = "Save"
        Me.btnSave.UseVisualStyleBackColor = False
        '
        'frmJatoSetup
        '
        Me.Appearance.BackColor = System.Drawing.Color.AliceBlue
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(541, 556)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.tbHostKey)
        Me.Controls.Add(Me.lblHostKey)
        Me.Controls.Add(Me.tbDestinationDirectory)
        Me.Controls.Add(Me.lblDestinationDirectory)
        Me.Controls.Add(Me.tbPassword)
        Me.Controls.Add(Me.lblPassword)
        Me.Controls.Add(Me.tbUsername)
        Me.Controls.Add(Me.lblUsername)
        Me.Controls.Add(Me.tbJatoCode)
        Me.Controls.Add(Me.lblJatoCode)
        Me.Controls.Add(Me.tbDays)
        Me.Controls.Add(Me.lblDays)
        Me.Controls.Add(Me.tbSiteDomain)
        Me.Controls.Add(Me.lblDomain)
        Me.IconOptions.Icon = CType(resources.GetObject("frmJatoSetup.IconOptions.Icon"), System.Drawing.Icon)
        Me.IconOptions.SvgImage = CType(resources.GetObject("frmJatoSetup.IconOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "frmJatoSetup"
        Me.Text = "frmJatoSetup [BR: 0 CO: ]"
        Me.Controls.SetChildIndex(Me.lblDomain, 0)
        Me.Controls.SetChildIndex(Me.tbSiteDomain, 0)
        Me.Controls.SetChildIndex(Me.lblDays, 0)
        Me.Controls.SetChildIndex(Me.tbDays, 0)
        Me.Controls.SetChildIndex(Me.lblJatoCode, 0)
        Me.Controls.SetChildIndex(Me.tbJatoCode, 0)
        Me.Controls.SetChildIndex(Me.lblUsername, 0)
        Me.Controls.SetChildIndex(Me.tbUsername, 0)
        Me.Controls.SetChildIndex(Me.lblPassword, 0)
        Me.Controls.SetChildIndex(Me.tbPassword, 0)
        Me.Controls.SetChildIndex(Me.lblDestinationDirectory, 0)
        Me.Controls.SetChildIndex(Me.tbDestinationDirectory, 0)
        Me.Controls.SetChildIndex(Me.lblHostKey, 0)
        Me.Controls.SetChildIndex(Me.tbHostKey, 0)
        Me.Controls.SetChildIndex(Me.btnSave, 0)
        Me.Controls.SetChildIndex(Me.btnCancel, 0)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblDomain As DorleVo.DmsLabel
    Friend WithEvents tbSiteDomain As DorleVo.DmsTextBox
    Friend WithEvents tbDays As DorleVo.DmsTextBox
    Friend WithEvents lblDays As DorleVo.DmsLabel
    Friend WithEvents tbUsername As DorleVo.DmsTextBox
    Friend WithEvents lblUsername As DorleVo.DmsLabel
    Friend WithEvents tbJatoCode As DorleVo.DmsTextBox
    Friend WithEvents lblJatoCode As DorleVo.DmsLabel
    Friend WithEvents tbDestinationDirectory As DorleVo.DmsTextBox
    Friend WithEvents lblDestinationDirectory As DorleVo.DmsLabel
    Friend WithEvents tbPassword As DorleVo.DmsTextBox
    Friend WithEvents lblPassword As DorleVo.DmsLabel
    Friend WithEvents tbHostKey As DorleVo.DmsTextBox
    Friend WithEvents lblHostKey As DorleVo.DmsLabel
    Friend WithEvents btnCancel As DorleVo.DmsButton
    Friend WithEvents btnSave As DorleVo.DmsButton
End Class
