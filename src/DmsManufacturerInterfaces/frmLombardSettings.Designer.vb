<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmLombardSettings
#Region "Windows Form Designer generated code "
	'Form overrides dispose to clean up the component list.
	Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
		If disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(disposing)
	End Sub

	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer

	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmLombardSettings))
		Me.GroupBox1 = New DorleVo.DmsGroupControl
		Me.DmsTextBox2 = New DorleVo.DmsTextBox
		Me.DmsTextBox1 = New DorleVo.DmsTextBox
		Me.Label2 = New DorleVo.DmsLabel
		Me.Label1 = New DorleVo.DmsLabel
		Me.GroupBox2 = New DorleVo.DmsGroupControl
		Me.rbPanel = New System.Windows.Forms.Panel
		Me.rbInvoiced = New System.Windows.Forms.RadioButton
		Me.rbDelivered = New System.Windows.Forms.RadioButton
		Me.lblWhenRemoved = New DorleVo.DmsLabel
		Me.DmsTextBox8 = New DorleVo.DmsTextBox
		Me.Label8 = New DorleVo.DmsLabel
		Me.DmsTextBox7 = New DorleVo.DmsTextBox
		Me.DmsTextBox6 = New DorleVo.DmsTextBox
		Me.DmsTextBox5 = New DorleVo.DmsTextBox
		Me.DmsTextBox4 = New DorleVo.DmsTextBox
		Me.DmsTextBox3 = New DorleVo.DmsTextBox
		Me.Label7 = New DorleVo.DmsLabel
		Me.Label6 = New DorleVo.DmsLabel
		Me.Label5 = New DorleVo.DmsLabel
		Me.Label4 = New DorleVo.DmsLabel
		Me.Label3 = New DorleVo.DmsLabel
		Me.DmsButton1 = New DorleVo.DmsButton
		CType(Me.GroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.GroupBox1.SuspendLayout()
		CType(Me.GroupBox2, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.GroupBox2.SuspendLayout()
		Me.rbPanel.SuspendLayout()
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
		'GroupBox1
		'
		Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
				Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.GroupBox1.Appearance.BackColor = System.Drawing.Color.AliceBlue
		Me.GroupBox1.Appearance.Options.UseBackColor = True
		Me.GroupBox1.Controls.Add(Me.DmsTextBox2)
		Me.GroupBox1.Controls.Add(Me.DmsTextBox1)
		Me.GroupBox1.Controls.Add(Me.Label2)
		Me.GroupBox1.Controls.Add(Me.Label1)
		Me.GroupBox1.Location = New System.Drawing.Point(16, 16)
		Me.GroupBox1.Name = "GroupBox1"
		Me.GroupBox1.Padding = New System.Windows.Forms.Padding(2)
		Me.GroupBox1.Size = New System.Drawing.Size(434, 100)
		Me.GroupBox1.TabIndex = 1
		Me.GroupBox1.Text = "Main Settings"
		'
		'DmsTextBox2
		'
		Me.DmsTextBox2.AIPrompt = ""
		Me.DmsTextBox2.Amc = 2
		Me.DmsTextBox2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.DmsTextBox2.Appearance.Options.UseFont = True
		Me.DmsTextBox2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
		Me.DmsTextBox2.DmsDataControl = Nothing
		Me.DmsTextBox2.HintText = ""
		Me.DmsTextBox2.IsModified = False
		Me.DmsTextBox2.IsSage = False
		Me.DmsTextBox2.Location = New System.Drawing.Point(104, 64)
		Me.DmsTextBox2.MultiLine = False
		Me.DmsTextBox2.MultiLineSeperator = "ü"
		Me.DmsTextBox2.Name = "DmsTextBox2"
		Me.DmsTextBox2.Password = False
		Me.DmsTextBox2.ReadOnly = False
		Me.DmsTextBox2.RecordName = "settings"
		Me.DmsTextBox2.SelectionStart = 0
		Me.DmsTextBox2.Size = New System.Drawing.Size(320, 24)
		Me.DmsTextBox2.Svmc = 0
		Me.DmsTextBox2.TabIndex = 1
		Me.DmsTextBox2.Type = DorleVo.DmsTextBox.DataType.Textbox
		Me.DmsTextBox2.Vmc = 0
		Me.DmsTextBox2.WordWrap = False
		'
		'DmsTextBox1
		'
		Me.DmsTextBox1.AIPrompt = ""
		Me.DmsTextBox1.Amc = 1
		Me.DmsTextBox1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.DmsTextBox1.Appearance.Options.UseFont = True
		Me.DmsTextBox1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
		Me.DmsTextBox1.DmsDataControl = Nothing
		Me.DmsTextBox1.HintText = ""
		Me.DmsTextBox1.IsModified = False
		Me.DmsTextBox1.IsSage = False
		Me.DmsTextBox1.Location = New System.Drawing.Point(104, 32)
		Me.DmsTextBox1.MultiLine = False
		Me.DmsTextBox1.MultiLineSeperator = "ü"
		Me.DmsTextBox1.Name = "DmsTextBox1"
		Me.DmsTextBox1.Password = False
		Me.DmsTextBox1.ReadOnly = False
		Me.DmsTextBox1.RecordName = "settings"
		Me.DmsTextBox1.SelectionStart = 0
		Me.DmsTextBox1.Size = New System.Drawing.Size(320, 24)
		Me.DmsTextBox1.Svmc = 0
		Me.DmsTextBox1.TabIndex = 0
		Me.DmsTextBox1.Type = DorleVo.DmsTextBox.DataType.Textbox
		Me.DmsTextBox1.Vmc = 0
		Me.DmsTextBox1.WordWrap = False
		'
		'Label2
		'
		Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.Label2.ImageAlign = Nothing
		Me.Label2.Location = New System.Drawing.Point(8, 64)
		Me.Label2.Name = "Label2"
		Me.Label2.Size = New System.Drawing.Size(72, 13)
		Me.Label2.TabIndex = 1
		Me.Label2.Text = "Credit Line Ref"
		Me.Label2.TextAlign = "MiddleLeft"
		'
		'Label1
		'
		Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.Label1.ImageAlign = Nothing
		Me.Label1.Location = New System.Drawing.Point(8, 32)
		Me.Label1.Name = "Label1"
		Me.Label1.Size = New System.Drawing.Size(59, 13)
		Me.Label1.TabIndex = 0
		Me.Label1.Text = "Supplier Ref"
		Me.Label1.TextAlign = "MiddleLeft"
		'
		'GroupBox2
		'
		Me.GroupBox2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
				Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.GroupBox2.Appearance.BackColor = System.Drawing.Color.AliceBlue
		Me.GroupBox2.Appearance.Options.UseBackColor = True
		Me.GroupBox2.Controls.Add(Me.rbPanel)
		Me.GroupBox2.Controls.Add(Me.lblWhenRemoved)
		Me.GroupBox2.Controls.Add(Me.DmsTextBox8)
		Me.GroupBox2.Controls.Add(Me.Label8)
		Me.GroupBox2.Controls.Add(Me.DmsTextBox7)
		Me.GroupBox2.Controls.Add(Me.DmsTextBox6)
		Me.GroupBox2.Controls.Add(Me.DmsTextBox5)
		Me.GroupBox2.Controls.Add(Me.DmsTextBox4)
		Me.GroupBox2.Controls.Add(Me.DmsTextBox3)
		Me.GroupBox2.Controls.Add(Me.Label7)
		Me.GroupBox2.Controls.Add(Me.Label6)
		Me.GroupBox2.Controls.Add(Me.Label5)
		Me.GroupBox2.Controls.Add(Me.Label4)
		Me.GroupBox2.Controls.Add(Me.Label3)
		Me.GroupBox2.Location = New System.Drawing.Point(16, 145)
		Me.GroupBox2.Name = "GroupBox2"
		Me.GroupBox2.Padding = New System.Windows.Forms.Padding(2)
		Me.GroupBox2.Size = New System.Drawing.Size(434, 254)
		Me.GroupBox2.TabIndex = 2
		Me.GroupBox2.Text = "Transmission Settings"
		'
		'rbPanel
		'
		Me.rbPanel.Controls.Add(Me.rbInvoiced)
		Me.rbPanel.Controls.Add(Me.rbDelivered)
		Me.rbPanel.Location = New System.Drawing.Point(200, 190)
		Me.rbPanel.Name = "rbPanel"
		Me.rbPanel.Size = New System.Drawing.Size(166, 43)
		Me.rbPanel.TabIndex = 11
		'
		'rbInvoiced
		'
		Me.rbInvoiced.AutoSize = True
		Me.rbInvoiced.Location = New System.Drawing.Point(3, 10)
		Me.rbInvoiced.Name = "rbInvoiced"
		Me.rbInvoiced.Size = New System.Drawing.Size(66, 17)
		Me.rbInvoiced.TabIndex = 9
		Me.rbInvoiced.TabStop = True
		Me.rbInvoiced.Text = "Invoiced"
		Me.rbInvoiced.UseVisualStyleBackColor = True
		'
		'rbDelivered
		'
		Me.rbDelivered.AutoSize = True
		Me.rbDelivered.Location = New System.Drawing.Point(91, 10)
		Me.rbDelivered.Name = "rbDelivered"
		Me.rbDelivered.Size = New System.Drawing.Size(70, 17)
		Me.rbDelivered.TabIndex = 10
		Me.rbDelivered.TabStop = True
		Me.rbDelivered.Text = "Delivered"
		Me.rbDelivered.UseVisualStyleBackColor = True
		'
		'lblWhenRemoved
		'
		Me.lblWhenRemoved.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.lblWhenRemoved.ImageAlign = Nothing
		Me.lblWhenRemoved.Location = New System.Drawing.Point(8, 200)
		Me.lblWhenRemoved.Name = "lblWhenRemoved"
		Me.lblWhenRemoved.Size = New System.Drawing.Size(160, 13)
		Me.lblWhenRemoved.TabIndex = 8
		Me.lblWhenRemoved.Text = "When To Be Removed From Feed"
		Me.lblWhenRemoved.TextAlign = Nothing
		'
		'DmsTextBox8
		'
		Me.DmsTextBox8.AIPrompt = ""
		Me.DmsTextBox8.Amc = 7
		Me.DmsTextBox8.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.DmsTextBox8.Appearance.Options.UseFont = True
		Me.DmsTextBox8.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
		Me.DmsTextBox8.DmsDataControl = Nothing
		Me.DmsTextBox8.HintText = ""
		Me.DmsTextBox8.IsModified = False
		Me.DmsTextBox8.IsSage = False
		Me.DmsTextBox8.Location = New System.Drawing.Point(104, 160)
		Me.DmsTextBox8.MultiLine = False
		Me.DmsTextBox8.MultiLineSeperator = "ü"
		Me.DmsTextBox8.Name = "DmsTextBox8"
		Me.DmsTextBox8.Password = False
		Me.DmsTextBox8.ReadOnly = False
		Me.DmsTextBox8.RecordName = "settings"
		Me.DmsTextBox8.SelectionStart = 0
		Me.DmsTextBox8.Size = New System.Drawing.Size(320, 24)
		Me.DmsTextBox8.Svmc = 0
		Me.DmsTextBox8.TabIndex = 7
		Me.DmsTextBox8.Type = DorleVo.DmsTextBox.DataType.Textbox
		Me.DmsTextBox8.Vmc = 0
		Me.DmsTextBox8.WordWrap = False
		'
		'Label8
		'
		Me.Label8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.Label8.ImageAlign = Nothing
		Me.Label8.Location = New System.Drawing.Point(8, 160)
		Me.Label8.Name = "Label8"
		Me.Label8.Size = New System.Drawing.Size(42, 13)
		Me.Label8.TabIndex = 7
		Me.Label8.Text = "Filename"
		Me.Label8.TextAlign = "MiddleLeft"
		'
		'DmsTextBox7
		'
		Me.DmsTextBox7.AIPrompt = ""
		Me.DmsTextBox7.Amc = 8
		Me.DmsTextBox7.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.DmsTextBox7.Appearance.Options.UseFont = True
		Me.DmsTextBox7.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
		Me.DmsTextBox7.DmsDataControl = Nothing
		Me.DmsTextBox7.HintText = ""
		Me.DmsTextBox7.IsModified = False
		Me.DmsTextBox7.IsSage = False
		Me.DmsTextBox7.Location = New System.Drawing.Point(104, 128)
		Me.DmsTextBox7.MultiLine = False
		Me.DmsTextBox7.MultiLineSeperator = "ü"
		Me.DmsTextBox7.Name = "DmsTextBox7"
		Me.DmsTextBox7.Password = False
		Me.DmsTextBox7.ReadOnly = False
		Me.DmsTextBox7.RecordName = "settings"
		Me.DmsTextBox7.SelectionStart = 0
		Me.DmsTextBox7.Size = New System.Drawing.Size(320, 24)
		Me.DmsTextBox7.Svmc = 0
		Me.DmsTextBox7.TabIndex = 6
		Me.DmsTextBox7.Type = DorleVo.DmsTextBox.DataType.Textbox
		Me.DmsTextBox7.Vmc = 0
		Me.DmsTextBox7.WordWrap = False
		'
		'DmsTextBox6
		'
		Me.DmsTextBox6.AIPrompt = ""
		Me.DmsTextBox6.Amc = 6
		Me.DmsTextBox6.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.DmsTextBox6.Appearance.Options.UseFont = True
		Me.DmsTextBox6.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
		Me.DmsTextBox6.DmsDataControl = Nothing
		Me.DmsTextBox6.HintText = ""
		Me.DmsTextBox6.IsModified = False
		Me.DmsTextBox6.IsSage = False
		Me.DmsTextBox6.Location = New System.Drawing.Point(104, 96)
		Me.DmsTextBox6.MultiLine = False
		Me.DmsTextBox6.MultiLineSeperator = "ü"
		Me.DmsTextBox6.Name = "DmsTextBox6"
		Me.DmsTextBox6.Password = False
		Me.DmsTextBox6.ReadOnly = False
		Me.DmsTextBox6.RecordName = "settings"
		Me.DmsTextBox6.SelectionStart = 0
		Me.DmsTextBox6.Size = New System.Drawing.Size(320, 24)
		Me.DmsTextBox6.Svmc = 0
		Me.DmsTextBox6.TabIndex = 5
		Me.DmsTextBox6.Type = DorleVo.DmsTextBox.DataType.Textbox
		Me.DmsTextBox6.Vmc = 0
		Me.DmsTextBox6.WordWrap = False
		'
		'DmsTextBox5
		'
		Me.DmsTextBox5.AIPrompt = ""
		Me.DmsTextBox5.Amc = 5
		Me.DmsTextBox5.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.DmsTextBox5.Appearance.Options.UseFont = True
		Me.DmsTextBox5.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
		Me.DmsTextBox5.DmsDataControl = Nothing
		Me.DmsTextBox5.HintText = ""
		Me.DmsTextBox5.IsModified = False
		Me.DmsTextBox5.IsSage = False
		Me.DmsTextBox5.Location = New System.Drawing.Point(272, 64)
		Me.DmsTextBox5.MultiLine = False
		Me.DmsTextBox5.MultiLineSeperator = "ü"
		Me.DmsTextBox5.Name = "DmsTextBox5"
		Me.DmsTextBox5.Password = False
		Me.DmsTextBox5.ReadOnly = False
		Me.DmsTextBox5.RecordName = "settings"
		Me.DmsTextBox5.SelectionStart = 0
		Me.DmsTextBox5.Size = New System.Drawing.Size(152, 24)
		Me.DmsTextBox5.Svmc = 0
		Me.DmsTextBox5.TabIndex = 4
		Me.DmsTextBox5.Type = DorleVo.DmsTextBox.DataType.Textbox
		Me.DmsTextBox5.Vmc = 0
		Me.DmsTextBox5.WordWrap = False
		'
		'DmsTextBox4
		'
		Me.DmsTextBox4.AIPrompt = ""
		Me.DmsTextBox4.Amc = 4
		Me.DmsTextBox4.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.DmsTextBox4.Appearance.Options.UseFont = True
		Me.DmsTextBox4.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
		Me.DmsTextBox4.DmsDataControl = Nothing
		Me.DmsTextBox4.HintText = ""
		Me.DmsTextBox4.IsModified = False
		Me.DmsTextBox4.IsSage = False
		Me.DmsTextBox4.Location = New System.Drawing.Point(104, 64)
		Me.DmsTextBox4.MultiLine = False
		Me.DmsTextBox4.MultiLineSeperator = "ü"
		Me.DmsTextBox4.Name = "DmsTextBox4"
		Me.DmsTextBox4.Password = False
		Me.DmsTextBox4.ReadOnly = False
		Me.DmsTextBox4.RecordName = "settings"
		Me.DmsTextBox4.SelectionStart = 0
		Me.DmsTextBox4.Size = New System.Drawing.Size(104, 24)
		Me.DmsTextBox4.Svmc = 0
		Me.DmsTextBox4.TabIndex = 3
		Me.DmsTextBox4.Type = DorleVo.DmsTextBox.DataType.Textbox
		Me.DmsTextBox4.Vmc = 0
		Me.DmsTextBox4.WordWrap = False
		'
		'DmsTextBox3
		'
		Me.DmsTextBox3.AIPrompt = ""
		Me.DmsTextBox3.Amc = 3
		Me.DmsTextBox3.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.DmsTextBox3.Appearance.Options.UseFont = True
		Me.DmsTextBox3.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
		Me.DmsTextBox3.DmsDataControl = Nothing
		Me.DmsTextBox3.HintText = ""
		Me.DmsTextBox3.IsModified = False
		Me.DmsTextBox3.IsSage = False
		Me.DmsTextBox3.Location = New System.Drawing.Point(104, 32)
		Me.DmsTextBox3.MultiLine = False
		Me.DmsTextBox3.MultiLineSeperator = "ü"
		Me.DmsTextBox3.Name = "DmsTextBox3"
		Me.DmsTextBox3.Password = False
		Me.DmsTextBox3.ReadOnly = False
		Me.DmsTextBox3.RecordName = "settings"
		Me.DmsTextBox3.SelectionStart = 0
		Me.DmsTextBox3.Size = New System.Drawing.Size(320, 24)
		Me.DmsTextBox3.Svmc = 0
		Me.DmsTextBox3.TabIndex = 2
		Me.DmsTextBox3.Type = DorleVo.DmsTextBox.DataType.Textbox
		Me.DmsTextBox3.Vmc = 0
		Me.DmsTextBox3.WordWrap = False
		'
		'Label7
		'
		Me.Label7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.Label7.ImageAlign = Nothing
		Me.Label7.Location = New System.Drawing.Point(8, 128)
		Me.Label7.Name = "Label7"
		Me.Label7.Size = New System.Drawing.Size(43, 13)
		Me.Label7.TabIndex = 5
		Me.Label7.Text = "Host Key"
		Me.Label7.TextAlign = "MiddleLeft"
		'
		'Label6
		'
		Me.Label6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.Label6.ImageAlign = Nothing
		Me.Label6.Location = New System.Drawing.Point(8, 96)
		Me.Label6.Name = "Label6"
		Me.Label6.Size = New System.Drawing.Size(84, 13)
		Me.Label6.TabIndex = 4
		Me.Label6.Text = "Remote Directory"
		Me.Label6.TextAlign = "MiddleLeft"
		'
		'Label5
		'
		Me.Label5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.Label5.ImageAlign = Nothing
		Me.Label5.Location = New System.Drawing.Point(216, 64)
		Me.Label5.Name = "Label5"
		Me.Label5.Size = New System.Drawing.Size(46, 13)
		Me.Label5.TabIndex = 3
		Me.Label5.Text = "Password"
		Me.Label5.TextAlign = "MiddleLeft"
		'
		'Label4
		'
		Me.Label4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.Label4.ImageAlign = Nothing
		Me.Label4.Location = New System.Drawing.Point(8, 64)
		Me.Label4.Name = "Label4"
		Me.Label4.Size = New System.Drawing.Size(48, 13)
		Me.Label4.TabIndex = 2
		Me.Label4.Text = "Username"
		Me.Label4.TextAlign = "MiddleLeft"
		'
		'Label3
		'
		Me.Label3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.Label3.ImageAlign = Nothing
		Me.Label3.Location = New System.Drawing.Point(8, 32)
		Me.Label3.Name = "Label3"
		Me.Label3.Size = New System.Drawing.Size(74, 13)
		Me.Label3.TabIndex = 1
		Me.Label3.Text = "Server Address"
		Me.Label3.TextAlign = "MiddleLeft"
		'
		'DmsButton1
		'
		Me.DmsButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.DmsButton1.Appearance.BackColor = System.Drawing.Color.Transparent
		Me.DmsButton1.Appearance.ForeColor = System.Drawing.Color.Black
		Me.DmsButton1.Appearance.Options.UseBackColor = True
		Me.DmsButton1.Appearance.Options.UseForeColor = True
		Me.DmsButton1.DefaultButton = False
		Me.DmsButton1.DmsDataControl = Nothing
		Me.DmsButton1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.DmsButton1.Location = New System.Drawing.Point(362, 405)
		Me.DmsButton1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
		Me.DmsButton1.Name = "DmsButton1"
		Me.DmsButton1.Size = New System.Drawing.Size(88, 24)
		Me.DmsButton1.TabIndex = 8
		Me.DmsButton1.Text = "Close"
		Me.DmsButton1.UseVisualStyleBackColor = False
		'
		'frmLombardSettings
		'
		Me.Appearance.BackColor = System.Drawing.Color.AliceBlue
		Me.Appearance.Options.UseBackColor = True
		Me.Appearance.Options.UseFont = True
		Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
		Me.ClientSize = New System.Drawing.Size(462, 467)
		Me.Controls.Add(Me.DmsButton1)
		Me.Controls.Add(Me.GroupBox2)
		Me.Controls.Add(Me.GroupBox1)
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
		Me.IconOptions.Icon = CType(resources.GetObject("frmLombardSettings.IconOptions.Icon"), System.Drawing.Icon)
		Me.IconOptions.SvgImage = CType(resources.GetObject("frmLombardSettings.IconOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
		Me.LookAndFeel.SkinName = "Office 2010 Blue"
		Me.LookAndFeel.UseDefaultLookAndFeel = False
		Me.Name = "frmLombardSettings"
		Me.Text = "Lombard Funding Branch Settings [BR: 0 CO: ]"
		Me.Controls.SetChildIndex(Me.GroupBox1, 0)
		Me.Controls.SetChildIndex(Me.GroupBox2, 0)
		Me.Controls.SetChildIndex(Me.DmsButton1, 0)
		CType(Me.GroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
		Me.GroupBox1.ResumeLayout(False)
		Me.GroupBox1.PerformLayout()
		CType(Me.GroupBox2, System.ComponentModel.ISupportInitialize).EndInit()
		Me.GroupBox2.ResumeLayout(False)
		Me.GroupBox2.PerformLayout()
		Me.rbPanel.ResumeLayout(False)
		Me.rbPanel.PerformLayout()
		Me.ResumeLayout(False)
		Me.PerformLayout()
	End Sub
	Friend WithEvents GroupBox1 As DorleVo.DmsGroupControl
	Friend WithEvents GroupBox2 As DorleVo.DmsGroupControl
	Friend WithEvents DmsButton1 As DorleVo.DmsButton
	Friend WithEvents Label1 As DorleVo.DmsLabel
	Friend WithEvents Label2 As DorleVo.DmsLabel
	Friend WithEvents DmsTextBox1 As DorleVo.DmsTextBox
	Friend WithEvents DmsTextBox2 As DorleVo.DmsTextBox
	Friend WithEvents Label3 As DorleVo.DmsLabel
	Friend WithEvents Label4 As DorleVo.DmsLabel
	Friend WithEvents Label5 As DorleVo.DmsLabel
	Friend WithEvents Label6 As DorleVo.DmsLabel
	Friend WithEvents Label7 As DorleVo.DmsLabel
	Friend WithEvents DmsTextBox3 As DorleVo.DmsTextBox
	Friend WithEvents DmsTextBox4 As DorleVo.DmsTextBox
	Friend WithEvents DmsTextBox5 As DorleVo.DmsTextBox
	Friend WithEvents DmsTextBox6 As DorleVo.DmsTextBox
	Friend WithEvents DmsTextBox7 As DorleVo.DmsTextBox
	Friend WithEvents Label8 As DorleVo.DmsLabel
	Friend WithEvents DmsTextBox8 As DorleVo.DmsTextBox
	Friend WithEvents lblWhenRemoved As DorleVo.DmsLabel
	Friend WithEvents rbDelivered As System.Windows.Forms.RadioButton
	Friend WithEvents rbInvoiced As System.Windows.Forms.RadioButton
	Friend WithEvents rbPanel As System.Windows.Forms.Panel
#End Region

End Class
