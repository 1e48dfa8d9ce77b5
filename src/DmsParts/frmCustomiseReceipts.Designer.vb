<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCustomiseReceipts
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCustomiseReceipts))
        Me.HeaderTextLabel = New System.Windows.Forms.Label()
        Me.FooterTextLabel = New System.Windows.Forms.Label()
        Me.HeaderTextTexbox = New DorleVo.DmsTextBox()
        Me.FooterTextTextbox = New DorleVo.DmsTextBox()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.DmsCheckBox2 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox1 = New DorleVo.DmsCheckBox()
        Me.FooterImageBeforeTextCheckbox = New DorleVo.DmsCheckBox()
        Me.HeaderImageBeforeTextCheckbox = New DorleVo.DmsCheckBox()
        Me.DisplayFooterImageCheckbox = New DorleVo.DmsCheckBox()
        Me.DisplayHeaderImageCheckbox = New DorleVo.DmsCheckBox()
        Me.DisplayFooterCheckbox = New DorleVo.DmsCheckBox()
        Me.DisplayHeaderCheckbox = New DorleVo.DmsCheckBox()
        Me.PreferencesLabel = New System.Windows.Forms.Label()
        Me.HeaderPictureBox = New System.Windows.Forms.PictureBox()
        Me.FooterPictureBox = New System.Windows.Forms.PictureBox()
        Me.HeaderImageLabel = New System.Windows.Forms.Label()
        Me.FooterImageLabel = New System.Windows.Forms.Label()
        Me.HeaderImageButton = New System.Windows.Forms.Button()
        Me.FooterImageButton = New System.Windows.Forms.Button()
        Me.lblAddress = New System.Windows.Forms.Label()
        Me.txtAddress = New DorleVo.DmsTextBox()
        Me.Panel1.SuspendLayout()
        CType(Me.DmsCheckBox2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FooterImageBeforeTextCheckbox.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HeaderImageBeforeTextCheckbox.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DisplayFooterImageCheckbox.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DisplayHeaderImageCheckbox.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DisplayFooterCheckbox.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DisplayHeaderCheckbox.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HeaderPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FooterPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'HeaderTextLabel
        '
        Me.HeaderTextLabel.AutoSize = True
        Me.HeaderTextLabel.Location = New System.Drawing.Point(29, 6)
        Me.HeaderTextLabel.Name = "HeaderTextLabel"
        Me.HeaderTextLabel.Size = New System.Drawing.Size(236, 13)
        Me.HeaderTextLabel.TabIndex = 2
        Me.HeaderTextLabel.Text = "Header Text (Press Enter For Text On New Line)"
        '
        'FooterTextLabel
        '
        Me.FooterTextLabel.AutoSize = True
        Me.FooterTextLabel.Location = New System.Drawing.Point(29, 76)
        Me.FooterTextLabel.Name = "FooterTextLabel"
        Me.FooterTextLabel.Size = New System.Drawing.Size(231, 13)
        Me.FooterTextLabel.TabIndex = 3
        Me.FooterTextLabel.Text = "Footer Text (Press Enter For Text On New Line)"
        '
        'HeaderTextTexbox
        '
        Me.HeaderTextTexbox.AIPrompt = ""
        Me.HeaderTextTexbox.Amc = 1
        Me.HeaderTextTexbox.Appearance.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.HeaderTextTexbox.Appearance.Options.UseFont = True
        Me.HeaderTextTexbox.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.HeaderTextTexbox.DmsDataControl = Nothing
        Me.HeaderTextTexbox.IsModified = False
        Me.HeaderTextTexbox.IsSage = False
        Me.HeaderTextTexbox.Location = New System.Drawing.Point(32, 22)
        Me.HeaderTextTexbox.MultiLine = True
        Me.HeaderTextTexbox.MultiLineSeperator = "ý"
        Me.HeaderTextTexbox.Name = "HeaderTextTexbox"
        Me.HeaderTextTexbox.Password = False
        Me.HeaderTextTexbox.RecordName = "CustomReceipt"
        Me.HeaderTextTexbox.SelectionStart = CType(0, Object)
        Me.HeaderTextTexbox.Size = New System.Drawing.Size(484, 51)
        Me.HeaderTextTexbox.Svmc = 0
        Me.HeaderTextTexbox.TabIndex = 4
        Me.HeaderTextTexbox.Type = DorleVo.DmsTextBox.DataType.Text
        Me.HeaderTextTexbox.Vmc = 0
        Me.HeaderTextTexbox.WordWrap = False
        '
        'FooterTextTextbox
        '
        Me.FooterTextTextbox.AIPrompt = ""
        Me.FooterTextTextbox.Amc = 2
        Me.FooterTextTextbox.Appearance.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.FooterTextTextbox.Appearance.Options.UseFont = True
        Me.FooterTextTextbox.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.FooterTextTextbox.DmsDataControl = Nothing
        Me.FooterTextTextbox.IsModified = False
        Me.FooterTextTextbox.IsSage = False
        Me.FooterTextTextbox.Location = New System.Drawing.Point(32, 92)
        Me.FooterTextTextbox.MultiLine = True
        Me.FooterTextTextbox.MultiLineSeperator = "ý"
        Me.FooterTextTextbox.Name = "FooterTextTextbox"
        Me.FooterTextTextbox.Password = False
        Me.FooterTextTextbox.RecordName = "CustomReceipt"
        Me.FooterTextTextbox.SelectionStart = CType(0, Object)
        Me.FooterTextTextbox.Size = New System.Drawing.Size(484, 51)
        Me.FooterTextTextbox.Svmc = 0
        Me.FooterTextTextbox.TabIndex = 5
        Me.FooterTextTextbox.Type = DorleVo.DmsTextBox.DataType.Text
        Me.FooterTextTextbox.Vmc = 0
        Me.FooterTextTextbox.WordWrap = False
        '
        'btnSave
        '
        Me.btnSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSave.Location = New System.Drawing.Point(789, 564)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(87, 31)
        Me.btnSave.TabIndex = 6
        Me.btnSave.Text = "Save"
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.DmsCheckBox2)
        Me.Panel1.Controls.Add(Me.DmsCheckBox1)
        Me.Panel1.Controls.Add(Me.FooterImageBeforeTextCheckbox)
        Me.Panel1.Controls.Add(Me.HeaderImageBeforeTextCheckbox)
        Me.Panel1.Controls.Add(Me.DisplayFooterImageCheckbox)
        Me.Panel1.Controls.Add(Me.DisplayHeaderImageCheckbox)
        Me.Panel1.Controls.Add(Me.DisplayFooterCheckbox)
        Me.Panel1.Controls.Add(Me.DisplayHeaderCheckbox)
        Me.Panel1.Controls.Add(Me.PreferencesLabel)
        Me.Panel1.Location = New System.Drawing.Point(684, 22)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(219, 256)
        Me.Panel1.TabIndex = 7
        '
        'DmsCheckBox2
        '
        Me.DmsCheckBox2.Amc = 15
        Me.DmsCheckBox2.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.DmsCheckBox2.DmsDataControl = Nothing
        Me.DmsCheckBox2.enabled = True
        Me.DmsCheckBox2.FlatStyle = Nothing
        Me.DmsCheckBox2.Location = New System.Drawing.Point(17, 228)
        Me.DmsCheckBox2.Name = "DmsCheckBox2"
        Me.DmsCheckBox2.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox2.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox2.Properties.Caption = "Display Custom Address?"
        Me.DmsCheckBox2.RecordName = "CustomReceipt"
        Me.DmsCheckBox2.Size = New System.Drawing.Size(146, 20)
        Me.DmsCheckBox2.Svmc = 0
        Me.DmsCheckBox2.TabIndex = 8
        Me.DmsCheckBox2.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DmsCheckBox2.TextImageRelation = Nothing
        Me.DmsCheckBox2.UseVisualStyleBackColor = False
        Me.DmsCheckBox2.Vmc = 0
        '
        'DmsCheckBox1
        '
        Me.DmsCheckBox1.Amc = 13
        Me.DmsCheckBox1.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.DmsCheckBox1.DmsDataControl = Nothing
        Me.DmsCheckBox1.enabled = True
        Me.DmsCheckBox1.FlatStyle = Nothing
        Me.DmsCheckBox1.Location = New System.Drawing.Point(17, 94)
        Me.DmsCheckBox1.Name = "DmsCheckBox1"
        Me.DmsCheckBox1.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox1.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox1.Properties.Caption = "Header Text Before RECEIPT Line?"
        Me.DmsCheckBox1.RecordName = "CustomReceipt"
        Me.DmsCheckBox1.Size = New System.Drawing.Size(199, 20)
        Me.DmsCheckBox1.Svmc = 0
        Me.DmsCheckBox1.TabIndex = 7
        Me.DmsCheckBox1.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DmsCheckBox1.TextImageRelation = Nothing
        Me.DmsCheckBox1.UseVisualStyleBackColor = False
        Me.DmsCheckBox1.Vmc = 0
        '
        'FooterImageBeforeTextCheckbox
        '
        Me.FooterImageBeforeTextCheckbox.Amc = 12
        Me.FooterImageBeforeTextCheckbox.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.FooterImageBeforeTextCheckbox.DmsDataControl = Nothing
        Me.FooterImageBeforeTextCheckbox.enabled = True
        Me.FooterImageBeforeTextCheckbox.FlatStyle = Nothing
        Me.FooterImageBeforeTextCheckbox.Location = New System.Drawing.Point(17, 201)
        Me.FooterImageBeforeTextCheckbox.Name = "FooterImageBeforeTextCheckbox"
        Me.FooterImageBeforeTextCheckbox.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FooterImageBeforeTextCheckbox.Properties.Appearance.Options.UseFont = True
        Me.FooterImageBeforeTextCheckbox.Properties.Caption = "Footer Image Before Text?"
        Me.FooterImageBeforeTextCheckbox.RecordName = "CustomReceipt"
        Me.FooterImageBeforeTextCheckbox.Size = New System.Drawing.Size(159, 20)
        Me.FooterImageBeforeTextCheckbox.Svmc = 0
        Me.FooterImageBeforeTextCheckbox.TabIndex = 6
        Me.FooterImageBeforeTextCheckbox.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.FooterImageBeforeTextCheckbox.TextImageRelation = Nothing
        Me.FooterImageBeforeTextCheckbox.UseVisualStyleBackColor = False
        Me.FooterImageBeforeTextCheckbox.Visible = False
        Me.FooterImageBeforeTextCheckbox.Vmc = 0
        '
        'HeaderImageBeforeTextCheckbox
        '
        Me.HeaderImageBeforeTextCheckbox.Amc = 11
        Me.HeaderImageBeforeTextCheckbox.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.HeaderImageBeforeTextCheckbox.DmsDataControl = Nothing
        Me.HeaderImageBeforeTextCheckbox.enabled = True
        Me.HeaderImageBeforeTextCheckbox.FlatStyle = Nothing
        Me.HeaderImageBeforeTextCheckbox.Location = New System.Drawing.Point(17, 174)
        Me.HeaderImageBeforeTextCheckbox.Name = "HeaderImageBeforeTextCheckbox"
        Me.HeaderImageBeforeTextCheckbox.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HeaderImageBeforeTextCheckbox.Properties.Appearance.Options.UseFont = True
        Me.HeaderImageBeforeTextCheckbox.Properties.Caption = "Header Image Before Text?"
        Me.HeaderImageBeforeTextCheckbox.RecordName = "CustomReceipt"
        Me.HeaderImageBeforeTextCheckbox.Size = New System.Drawing.Size(159, 20)
        Me.HeaderImageBeforeTextCheckbox.Svmc = 0
        Me.HeaderImageBeforeTextCheckbox.TabIndex = 5
        Me.HeaderImageBeforeTextCheckbox.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.HeaderImageBeforeTextCheckbox.TextImageRelation = Nothing
        Me.HeaderImageBeforeTextCheckbox.UseVisualStyleBackColor = False
        Me.HeaderImageBeforeTextCheckbox.Visible = False
        Me.HeaderImageBeforeTextCheckbox.Vmc = 0
        '
        'DisplayFooterImageCheckbox
        '
        Me.DisplayFooterImageCheckbox.Amc = 10
        Me.DisplayFooterImageCheckbox.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.DisplayFooterImageCheckbox.DmsDataControl = Nothing
        Me.DisplayFooterImageCheckbox.enabled = True
        Me.DisplayFooterImageCheckbox.FlatStyle = Nothing
        Me.DisplayFooterImageCheckbox.Location = New System.Drawing.Point(17, 147)
        Me.DisplayFooterImageCheckbox.Name = "DisplayFooterImageCheckbox"
        Me.DisplayFooterImageCheckbox.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DisplayFooterImageCheckbox.Properties.Appearance.Options.UseFont = True
        Me.DisplayFooterImageCheckbox.Properties.Caption = "Display Footer Image?"
        Me.DisplayFooterImageCheckbox.RecordName = "CustomReceipt"
        Me.DisplayFooterImageCheckbox.Size = New System.Drawing.Size(137, 20)
        Me.DisplayFooterImageCheckbox.Svmc = 0
        Me.DisplayFooterImageCheckbox.TabIndex = 4
        Me.DisplayFooterImageCheckbox.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DisplayFooterImageCheckbox.TextImageRelation = Nothing
        Me.DisplayFooterImageCheckbox.UseVisualStyleBackColor = False
        Me.DisplayFooterImageCheckbox.Visible = False
        Me.DisplayFooterImageCheckbox.Vmc = 0
        '
        'DisplayHeaderImageCheckbox
        '
        Me.DisplayHeaderImageCheckbox.Amc = 9
        Me.DisplayHeaderImageCheckbox.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.DisplayHeaderImageCheckbox.DmsDataControl = Nothing
        Me.DisplayHeaderImageCheckbox.enabled = True
        Me.DisplayHeaderImageCheckbox.FlatStyle = Nothing
        Me.DisplayHeaderImageCheckbox.Location = New System.Drawing.Point(17, 120)
        Me.DisplayHeaderImageCheckbox.Name = "DisplayHeaderImageCheckbox"
        Me.DisplayHeaderImageCheckbox.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DisplayHeaderImageCheckbox.Properties.Appearance.Options.UseFont = True
        Me.DisplayHeaderImageCheckbox.Properties.Caption = "Display Header Image?"
        Me.DisplayHeaderImageCheckbox.RecordName = "CustomReceipt"
        Me.DisplayHeaderImageCheckbox.Size = New System.Drawing.Size(137, 20)
        Me.DisplayHeaderImageCheckbox.Svmc = 0
        Me.DisplayHeaderImageCheckbox.TabIndex = 3
        Me.DisplayHeaderImageCheckbox.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DisplayHeaderImageCheckbox.TextImageRelation = Nothing
        Me.DisplayHeaderImageCheckbox.UseVisualStyleBackColor = False
        Me.DisplayHeaderImageCheckbox.Visible = False
        Me.DisplayHeaderImageCheckbox.Vmc = 0
        '
        'DisplayFooterCheckbox
        '
        Me.DisplayFooterCheckbox.Amc = 8
        Me.DisplayFooterCheckbox.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.DisplayFooterCheckbox.DmsDataControl = Nothing
        Me.DisplayFooterCheckbox.enabled = True
        Me.DisplayFooterCheckbox.FlatStyle = Nothing
        Me.DisplayFooterCheckbox.Location = New System.Drawing.Point(17, 67)
        Me.DisplayFooterCheckbox.Name = "DisplayFooterCheckbox"
        Me.DisplayFooterCheckbox.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DisplayFooterCheckbox.Properties.Appearance.Options.UseFont = True
        Me.DisplayFooterCheckbox.Properties.Caption = "Display Footer Text?"
        Me.DisplayFooterCheckbox.RecordName = "CustomReceipt"
        Me.DisplayFooterCheckbox.Size = New System.Drawing.Size(137, 20)
        Me.DisplayFooterCheckbox.Svmc = 0
        Me.DisplayFooterCheckbox.TabIndex = 2
        Me.DisplayFooterCheckbox.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DisplayFooterCheckbox.TextImageRelation = Nothing
        Me.DisplayFooterCheckbox.UseVisualStyleBackColor = False
        Me.DisplayFooterCheckbox.Vmc = 0
        '
        'DisplayHeaderCheckbox
        '
        Me.DisplayHeaderCheckbox.Amc = 7
        Me.DisplayHeaderCheckbox.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.DisplayHeaderCheckbox.DmsDataControl = Nothing
        Me.DisplayHeaderCheckbox.enabled = True
        Me.DisplayHeaderCheckbox.FlatStyle = Nothing
        Me.DisplayHeaderCheckbox.Location = New System.Drawing.Point(17, 40)
        Me.DisplayHeaderCheckbox.Name = "DisplayHeaderCheckbox"
        Me.DisplayHeaderCheckbox.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DisplayHeaderCheckbox.Properties.Appearance.Options.UseFont = True
        Me.DisplayHeaderCheckbox.Properties.Caption = "Display Header Text?"
        Me.DisplayHeaderCheckbox.RecordName = "CustomReceipt"
        Me.DisplayHeaderCheckbox.Size = New System.Drawing.Size(137, 20)
        Me.DisplayHeaderCheckbox.Svmc = 0
        Me.DisplayHeaderCheckbox.TabIndex = 1
        Me.DisplayHeaderCheckbox.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DisplayHeaderCheckbox.TextImageRelation = Nothing
        Me.DisplayHeaderCheckbox.UseVisualStyleBackColor = False
        Me.DisplayHeaderCheckbox.Vmc = 0
        '
        'PreferencesLabel
        '
        Me.PreferencesLabel.AutoSize = True
        Me.PreferencesLabel.Location = New System.Drawing.Point(70, 10)
        Me.PreferencesLabel.Name = "PreferencesLabel"
        Me.PreferencesLabel.Size = New System.Drawing.Size(64, 13)
        Me.PreferencesLabel.TabIndex = 0
        Me.PreferencesLabel.Text = "Preferences"
        '
        'HeaderPictureBox
        '
        Me.HeaderPictureBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.HeaderPictureBox.Location = New System.Drawing.Point(31, 327)
        Me.HeaderPictureBox.Name = "HeaderPictureBox"
        Me.HeaderPictureBox.Size = New System.Drawing.Size(257, 193)
        Me.HeaderPictureBox.TabIndex = 8
        Me.HeaderPictureBox.TabStop = False
        Me.HeaderPictureBox.Visible = False
        '
        'FooterPictureBox
        '
        Me.FooterPictureBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.FooterPictureBox.Location = New System.Drawing.Point(305, 327)
        Me.FooterPictureBox.Name = "FooterPictureBox"
        Me.FooterPictureBox.Size = New System.Drawing.Size(257, 193)
        Me.FooterPictureBox.TabIndex = 9
        Me.FooterPictureBox.TabStop = False
        Me.FooterPictureBox.Visible = False
        '
        'HeaderImageLabel
        '
        Me.HeaderImageLabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.HeaderImageLabel.AutoSize = True
        Me.HeaderImageLabel.Location = New System.Drawing.Point(28, 300)
        Me.HeaderImageLabel.Name = "HeaderImageLabel"
        Me.HeaderImageLabel.Size = New System.Drawing.Size(74, 13)
        Me.HeaderImageLabel.TabIndex = 10
        Me.HeaderImageLabel.Text = "Header Image"
        Me.HeaderImageLabel.Visible = False
        '
        'FooterImageLabel
        '
        Me.FooterImageLabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.FooterImageLabel.AutoSize = True
        Me.FooterImageLabel.Location = New System.Drawing.Point(302, 304)
        Me.FooterImageLabel.Name = "FooterImageLabel"
        Me.FooterImageLabel.Size = New System.Drawing.Size(69, 13)
        Me.FooterImageLabel.TabIndex = 11
        Me.FooterImageLabel.Text = "Footer Image"
        Me.FooterImageLabel.Visible = False
        '
        'HeaderImageButton
        '
        Me.HeaderImageButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.HeaderImageButton.Location = New System.Drawing.Point(97, 537)
        Me.HeaderImageButton.Name = "HeaderImageButton"
        Me.HeaderImageButton.Size = New System.Drawing.Size(109, 23)
        Me.HeaderImageButton.TabIndex = 12
        Me.HeaderImageButton.Text = "Add Header Image"
        Me.HeaderImageButton.UseVisualStyleBackColor = True
        Me.HeaderImageButton.Visible = False
        '
        'FooterImageButton
        '
        Me.FooterImageButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.FooterImageButton.Location = New System.Drawing.Point(376, 537)
        Me.FooterImageButton.Name = "FooterImageButton"
        Me.FooterImageButton.Size = New System.Drawing.Size(109, 23)
        Me.FooterImageButton.TabIndex = 13
        Me.FooterImageButton.Text = "Add Footer Image"
        Me.FooterImageButton.UseVisualStyleBackColor = True
        Me.FooterImageButton.Visible = False
        '
        'lblAddress
        '
        Me.lblAddress.AutoSize = True
        Me.lblAddress.Location = New System.Drawing.Point(29, 163)
        Me.lblAddress.Name = "lblAddress"
        Me.lblAddress.Size = New System.Drawing.Size(69, 13)
        Me.lblAddress.TabIndex = 14
        Me.lblAddress.Text = "Address Text"
        '
        'txtAddress
        '
        Me.txtAddress.AIPrompt = ""
        Me.txtAddress.Amc = 14
        Me.txtAddress.Appearance.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.txtAddress.Appearance.Options.UseFont = True
        Me.txtAddress.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtAddress.DmsDataControl = Nothing
        Me.txtAddress.IsModified = False
        Me.txtAddress.IsSage = False
        Me.txtAddress.Location = New System.Drawing.Point(32, 179)
        Me.txtAddress.MultiLine = True
        Me.txtAddress.MultiLineSeperator = "ý"
        Me.txtAddress.Name = "txtAddress"
        Me.txtAddress.Password = False
        Me.txtAddress.RecordName = "CustomReceipt"
        Me.txtAddress.SelectionStart = CType(0, Object)
        Me.txtAddress.Size = New System.Drawing.Size(484, 99)
        Me.txtAddress.Svmc = 0
        Me.txtAddress.TabIndex = 15
        Me.txtAddress.Type = DorleVo.DmsTextBox.DataType.Text
        Me.txtAddress.Vmc = 0
        Me.txtAddress.WordWrap = False
        '
        'frmCustomiseReceipts
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(915, 618)
        Me.Controls.Add(Me.txtAddress)
        Me.Controls.Add(Me.lblAddress)
        Me.Controls.Add(Me.FooterImageButton)
        Me.Controls.Add(Me.HeaderImageButton)
        Me.Controls.Add(Me.FooterImageLabel)
        Me.Controls.Add(Me.HeaderImageLabel)
        Me.Controls.Add(Me.FooterPictureBox)
        Me.Controls.Add(Me.HeaderPictureBox)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.FooterTextTextbox)
        Me.Controls.Add(Me.HeaderTextTexbox)
        Me.Controls.Add(Me.FooterTextLabel)
        Me.Controls.Add(Me.HeaderTextLabel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.IconOptions.Icon = CType(resources.GetObject("frmCustomiseReceipts.IconOptions.Icon"), System.Drawing.Icon)
        Me.Name = "frmCustomiseReceipts"
        Me.Text = "frmCustomiseReceipts"
        Me.Controls.SetChildIndex(Me.HeaderTextLabel, 0)
        Me.Controls.SetChildIndex(Me.FooterTextLabel, 0)
        Me.Controls.SetChildIndex(Me.HeaderTextTexbox, 0)
        Me.Controls.SetChildIndex(Me.FooterTextTextbox, 0)
        Me.Controls.SetChildIndex(Me.btnSave, 0)
        Me.Controls.SetChildIndex(Me.Panel1, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.HeaderPictureBox, 0)
        Me.Controls.SetChildIndex(Me.FooterPictureBox, 0)
        Me.Controls.SetChildIndex(Me.HeaderImageLabel, 0)
        Me.Controls.SetChildIndex(Me.FooterImageLabel, 0)
        Me.Controls.SetChildIndex(Me.HeaderImageButton, 0)
        Me.Controls.SetChildIndex(Me.FooterImageButton, 0)
        Me.Controls.SetChildIndex(Me.lblAddress, 0)
        Me.Controls.SetChildIndex(Me.txtAddress, 0)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.DmsCheckBox2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FooterImageBeforeTextCheckbox.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HeaderImageBeforeTextCheckbox.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DisplayFooterImageCheckbox.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DisplayHeaderImageCheckbox.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DisplayFooterCheckbox.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DisplayHeaderCheckbox.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HeaderPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FooterPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents HeaderTextLabel As Label
    Friend WithEvents FooterTextLabel As Label
    Friend WithEvents HeaderTextTexbox As DorleVo.DmsTextBox
    Friend WithEvents FooterTextTextbox As DorleVo.DmsTextBox
    Friend WithEvents btnSave As Button
    Friend WithEvents Panel1 As Panel
    Friend WithEvents DisplayFooterImageCheckbox As DorleVo.DmsCheckBox
    Friend WithEvents DisplayHeaderImageCheckbox As DorleVo.DmsCheckBox
    Friend WithEvents DisplayFooterCheckbox As DorleVo.DmsCheckBox
    Friend WithEvents DisplayHeaderCheckbox As DorleVo.DmsCheckBox
    Friend WithEvents PreferencesLabel As Label
    Friend WithEvents FooterImageBeforeTextCheckbox As DorleVo.DmsCheckBox
    Friend WithEvents HeaderImageBeforeTextCheckbox As DorleVo.DmsCheckBox
    Friend WithEvents HeaderPictureBox As PictureBox
    Friend WithEvents FooterPictureBox As PictureBox
    Friend WithEvents HeaderImageLabel As Label
    Friend WithEvents FooterImageLabel As Label
    Friend WithEvents HeaderImageButton As Button
    Friend WithEvents FooterImageButton As Button
    Friend WithEvents DmsCheckBox1 As DorleVo.DmsCheckBox
    Friend WithEvents lblAddress As Label
    Friend WithEvents txtAddress As DorleVo.DmsTextBox
    Friend WithEvents DmsCheckBox2 As DorleVo.DmsCheckBox
End Class
