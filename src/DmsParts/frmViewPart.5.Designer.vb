Partial Class frmViewPart
    Inherits TalvoTia.frmDmsBase

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Me.DmsTextBox8.Location = New System.Drawing.Point(104, 58)
        Me.DmsTextBox8.MultiLine = False
        Me.DmsTextBox8.MultiLineSeperator = Global.Microsoft.VisualBasic.ChrW(252)
        Me.DmsTextBox8.Name = "DmsTextBox8"
        Me.DmsTextBox8.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox8.Password = False
        Me.DmsTextBox8.ReadOnly = False
        Me.DmsTextBox8.RecordName = "Part"
        Me.DmsTextBox8.SelectionStart = 0
        Me.DmsTextBox8.Size = New System.Drawing.Size(72, 24)
        Me.DmsTextBox8.Svmc = 0
        Me.DmsTextBox8.TabIndex = 13
        Me.DmsTextBox8.Type = DorleVo.DmsTextBox.DataType.gcNumeric_Normal
        Me.DmsTextBox8.Vmc = 0
        Me.DmsTextBox8.WordWrap = False
        '
        'Label9
        '
        Me.Label9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label9.ImageAlign = Nothing
        Me.Label9.Location = New System.Drawing.Point(16, 93)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(32, 13)
        Me.Label9.TabIndex = 12
        Me.Label9.Text = "Price 3"
        Me.Label9.TextAlign = Nothing
        '
        'DmsTextBox7
        '
        Me.DmsTextBox7.AIPrompt = ""
        Me.DmsTextBox7.Amc = 12
        Me.DmsTextBox7.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox7.Appearance.Options.UseFont = True
        Me.DmsTextBox7.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox7.DmsDataControl = Nothing
        Me.DmsTextBox7.HintText = ""
        Me.DmsTextBox7.IsModified = False
        Me.DmsTextBox7.IsSage = False
        Me.DmsTextBox7.Location = New System.Drawing.Point(104, 122)
        Me.DmsTextBox7.MultiLine = False
        Me.DmsTextBox7.MultiLineSeperator = Global.Microsoft.VisualBasic.ChrW(252)
        Me.DmsTextBox7.Name = "DmsTextBox7"
        Me.DmsTextBox7.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox7.Password = False
        Me.DmsTextBox7.ReadOnly = False
        Me.DmsTextBox7.RecordName = "Part"
        Me.DmsTextBox7.SelectionStart = 0
        Me.DmsTextBox7.Size = New System.Drawing.Size(72, 24)
        Me.DmsTextBox7.Svmc = 0
        Me.DmsTextBox7.TabIndex = 11
        Me.DmsTextBox7.Type = DorleVo.DmsTextBox.DataType.gcNumeric_Normal
        Me.DmsTextBox7.Vmc = 0
        Me.DmsTextBox7.WordWrap = False
        '
        'Label8
        '
        Me.Label8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label8.ImageAlign = Nothing
        Me.Label8.Location = New System.Drawing.Point(16, 125)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(32, 13)
        Me.Label8.TabIndex = 10
        Me.Label8.Text = "Price 4"
        Me.Label8.TextAlign = Nothing
        '
        'DmsTextBox6
        '
        Me.DmsTextBox6.AIPrompt = ""
        Me.DmsTextBox6.Amc = 11
        Me.DmsTextBox6.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox6.Appearance.Options.UseFont = True
        Me.DmsTextBox6.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox6.DmsDataControl = Nothing
        Me.DmsTextBox6.HintText = ""
        Me.DmsTextBox6.IsModified = False
        Me.DmsTextBox6.IsSage = False
        Me.DmsTextBox6.Location = New System.Drawing.Point(104, 90)
        Me.DmsTextBox6.MultiLine = False
        Me.DmsTextBox6.MultiLineSeperator = Global.Microsoft.VisualBasic.ChrW(252)
        Me.DmsTextBox6.Name = "DmsTextBox6"
        Me.DmsTextBox6.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox6.Password = False
        Me.DmsTextBox6.ReadOnly = False
        Me.DmsTextBox6.RecordName = "Part"
        Me.DmsTextBox6.SelectionStart = 0
        Me.DmsTextBox6.Size = New System.Drawing.Size(72, 24)
        Me.DmsTextBox6.Svmc = 0
        Me.DmsTextBox6.TabIndex = 9
        Me.DmsTextBox6.Type = DorleVo.DmsTextBox.DataType.gcNumeric_Normal
        Me.DmsTextBox6.Vmc = 0
        Me.DmsTextBox6.WordWrap = False
        '
        'Label7
        '
        Me.Label7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label7.ImageAlign = Nothing
        Me.Label7.Location = New System.Drawing.Point(16, 61)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(32, 13)
        Me.Label7.TabIndex = 8
        Me.Label7.Text = "Price 2"
        Me.Label7.TextAlign = Nothing
        '
        'DmsTextBox5
        '
        Me.DmsTextBox5.AIPrompt = ""
        Me.DmsTextBox5.Amc = 9
        Me.DmsTextBox5.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox5.Appearance.Options.UseFont = True
        Me.DmsTextBox5.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox5.DmsDataControl = Nothing
        Me.DmsTextBox5.HintText = ""
        Me.DmsTextBox5.IsModified = False
        Me.DmsTextBox5.IsSage = False
        Me.DmsTextBox5.Location = New System.Drawing.Point(104, 26)
        Me.DmsTextBox5.MultiLine = False
        Me.DmsTextBox5.MultiLineSeperator = Global.Microsoft.VisualBasic.ChrW(252)
        Me.DmsTextBox5.Name = "DmsTextBox5"
        Me.DmsTextBox5.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox5.Password = False
        Me.DmsTextBox5.ReadOnly = False
        Me.DmsTextBox5.RecordName = "Part"
        Me.DmsTextBox5.SelectionStart = 0
        Me.DmsTextBox5.Size = New System.Drawing.Size(72, 24)
        Me.DmsTextBox5.Svmc = 0
        Me.DmsTextBox5.TabIndex = 7
        Me.DmsTextBox5.Type = DorleVo.DmsTextBox.DataType.gcNumeric_Normal
        Me.DmsTextBox5.Vmc = 0
        Me.DmsTextBox5.WordWrap = False
        '
        'Label6
        '
        Me.Label6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label6.ImageAlign = Nothing
        Me.Label6.Location = New System.Drawing.Point(16, 29)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(32, 13)
        Me.Label6.TabIndex = 6
        Me.Label6.Text = "Price 1"
        Me.Label6.TextAlign = Nothing
        '
        'Label5
        '
        Me.Label5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label5.ImageAlign = Nothing
        Me.Label5.Location = New System.Drawing.Point(227, 48)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(69, 13)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "Discount Code"
        Me.Label5.TextAlign = Nothing
        '
        'txtRetail
        '
        Me.txtRetail.AIPrompt = ""
        Me.txtRetail.Amc = 6
        Me.txtRetail.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRetail.Appearance.Options.UseFont = True
        Me.txtRetail.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtRetail.DmsDataControl = Nothing
        Me.txtRetail.HintText = ""
        Me.txtRetail.IsModified = False
        Me.txtRetail.IsSage = False
        Me.txtRetail.Location = New System.Drawing.Point(120, 48)
        Me.txtRetail.MultiLine = False
        Me.txtRetail.MultiLineSeperator = Global.Microsoft.VisualBasic.ChrW(252)
        Me.txtRetail.Name = "txtRetail"
        Me.txtRetail.Padding = New System.Windows.Forms.Padding(1)
        Me.txtRetail.Password = False
        Me.txtRetail.ReadOnly = False
        Me.txtRetail.RecordName = "Part"
        Me.txtRetail.SelectionStart = 0
        Me.txtRetail.Size = New System.Drawing.Size(72, 24)
        Me.txtRetail.Svmc = 0
        Me.txtRetail.TabIndex = 3
        Me.txtRetail.Type = DorleVo.DmsTextBox.DataType.gcNumeric_Normal
        Me.txtRetail.Vmc = 0
        Me.txtRetail.WordWrap = False
        '
        'Label4
        '
        Me.Label4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label4.ImageAlign = Nothing
        Me.Label4.Location = New System.Drawing.Point(16, 48)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(53, 13)
        Me.Label4.TabIndex = 2
        Me.Label4.Text = "Retail Price"
        Me.Label4.TextAlign = Nothing
        '
        'Label3
        '
        Me.Label3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label3.ImageAlign = Nothing
        Me.Label3.Location = New System.Drawing.Point(16, 16)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(46, 13)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "Franchise"
        Me.Label3.TextAlign = Nothing
        '
        'tbDealer
        '
        Me.tbDealer.Appearance.PageClient.BackColor = System.Drawing.Color.White
        Me.tbDealer.Appearance.PageClient.Options.UseBackColor = True
        Me.tbDealer.Controls.Add(Me.grpMisc)
        Me.tbDealer.Controls.Add(Me.DmsTextBox20)
        Me.tbDealer.Controls.Add(Me.DmsTextBox16)
        Me.tbDealer.Controls.Add(Me.Label43)
        Me.tbDealer.Controls.Add(Me.DmsTextBox14)
        Me.tbDealer.Controls.Add(Me.Label40)
        Me.tbDealer.Controls.Add(Me.grpAwning)
        Me.tbDealer.Controls.Add(Me.txtDealerGroup)
        Me.tbDealer.Controls.Add(Me.Label29)
        Me.tbDealer.Controls.Add(Me.DmsTextBox26)
        Me.tbDealer.Controls.Add(Me.Label28)
        Me.tbDealer.Controls.Add(Me.DmsTextBox25)
        Me.tbDealer.Controls.Add(Me.Label27)
        Me.tbDealer.Controls.Add(Me.DmsTextBox24)
        Me.tbDealer.Controls.Add(Me.Label26)
        Me.tbDealer.Controls.Add(Me.GroupBox4)
        Me.tbDealer.Controls.Add(Me.GroupBox3)
        Me.tbDealer.Name = "tbDealer"
        Me.tbDealer.Size = New System.Drawing.Size(1326, 575)
        Me.tbDealer.Text = "Dealer"
        '
        'grpMisc
        '
        Me.grpMisc.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.grpMisc.Appearance.Options.UseBackColor = True
        Me.grpMisc.Controls.Add(Me.DmsCheckBox1)
        Me.grpMisc.Controls.Add(Me.DmsCheckBox2)
        Me.grpMisc.Controls.Add(Me.DmsCheckBox3)
        Me.grpMisc.Controls.Add(Me.DmsCheckBox5)
        Me.grpMisc.Controls.Add(Me.DmsCheckBox4)
        Me.grpMisc.Location = New System.Drawing.Point(518, 8)
        Me.grpMisc.Name = "grpMisc"
        Me.grpMisc.Padding = New System.Windows.Forms.Padding(2)
        Me.grpMisc.Size = New System.Drawing.Size(432, 128)
        Me.grpMisc.TabIndex = 24
        Me.grpMisc.Text = "Misc"
        '
        'DmsCheckBox1
        '
        Me.DmsCheckBox1.Amc = 41
        Me.DmsCheckBox1.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.DmsCheckBox1.DmsDataControl = Nothing
        Me.DmsCheckBox1.enabled = True
        Me.DmsCheckBox1.FlatStyle = "Flat"
        Me.DmsCheckBox1.Location = New System.Drawing.Point(17, 28)
        Me.DmsCheckBox1.Name = "DmsCheckBox1"
        Me.DmsCheckBox1.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox1.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox1.Properties.Caption = "Allow to be Discounted at P.O.S?"
        Me.DmsCheckBox1.RecordName = "Part"
        Me.DmsCheckBox1.Size = New System.Drawing.Size(192, 19)
        Me.DmsCheckBox1.Svmc = 0
        Me.DmsCheckBox1.TabIndex = 8
        Me.DmsCheckBox1.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DmsCheckBox1.TextImageRelation = Nothing
        Me.DmsCheckBox1.UseVisualStyleBackColor = False
        Me.DmsCheckBox1.Vmc = 0
        '
        'DmsCheckBox2
        '
        Me.DmsCheckBox2.Amc = 43
        Me.DmsCheckBox2.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.DmsCheckBox2.DmsDataControl = Nothing
        Me.DmsCheckBox2.enabled = True
        Me.DmsCheckBox2.FlatStyle = "Flat"
        Me.DmsCheckBox2.Location = New System.Drawing.Point(17, 62)
        Me.DmsCheckBox2.Name = "DmsCheckBox2"
        Me.DmsCheckBox2.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox2.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox2.Properties.Caption = "Hazardous?"
        Me.DmsCheckBox2.RecordName = "Part"
        Me.DmsCheckBox2.Size = New System.Drawing.Size(192, 19)
        Me.DmsCheckBox2.Svmc = 0
        Me.DmsCheckBox2.TabIndex = 9
        Me.DmsCheckBox2.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DmsCheckBox2.TextImageRelation = Nothing
        Me.DmsCheckBox2.UseVisualStyleBackColor = False
        Me.DmsCheckBox2.Vmc = 0
        '
        'DmsCheckBox3
        '
        Me.DmsCheckBox3.Amc = 42
        Me.DmsCheckBox3.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.DmsCheckBox3.DmsDataControl = Nothing
        Me.DmsCheckBox3.enabled = True
        Me.DmsCheckBox3.FlatStyle = "Flat"
        Me.DmsCheckBox3.Location = New System.Drawing.Point(17, 96)
        Me.DmsCheckBox3.Name = "DmsCheckBox3"
        Me.DmsCheckBox3.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox3.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox3.Properties.Caption = "Original Equipment?"
        Me.DmsCheckBox3.RecordName = "Part"
        Me.DmsCheckBox3.Size = New System.Drawing.Size(192, 19)
        Me.DmsCheckBox3.Svmc = 0
        Me.DmsCheckBox3.TabIndex = 10
        Me.DmsCheckBox3.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DmsCheckBox3.TextImageRelation = Nothing
        Me.DmsCheckBox3.UseVisualStyleBackColor = False
        Me.DmsCheckBox3.Vmc = 0
        '
        'DmsCheckBox5
        '
        Me.DmsCheckBox5.Amc = 27
        Me.DmsCheckBox5.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.DmsCheckBox5.DmsDataControl = Nothing
        Me.DmsCheckBox5.enabled = True
        Me.DmsCheckBox5.FlatStyle = "Flat"
        Me.DmsCheckBox5.Location = New System.Drawing.Point(240, 28)
        Me.DmsCheckBox5.Name = "DmsCheckBox5"
        Me.DmsCheckBox5.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox5.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox5.Properties.Caption = "Part has ""Sell By"" Date ?"
        Me.DmsCheckBox5.RecordName = "Part"
        Me.DmsCheckBox5.Size = New System.Drawing.Size(160, 19)
        Me.DmsCheckBox5.Svmc = 0
        Me.DmsCheckBox5.TabIndex = 18
        Me.DmsCheckBox5.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DmsCheckBox5.TextImageRelation = Nothing
        Me.DmsCheckBox5.UseVisualStyleBackColor = False
        Me.DmsCheckBox5.Visible = False
        Me.DmsCheckBox5.Vmc = 2
        '
        'DmsCheckBox4
        '
        Me.DmsCheckBox4.Amc = 25
        Me.DmsCheckBox4.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.DmsCheckBox4.DmsDataControl = Nothing
        Me.DmsCheckBox4.enabled = True
        Me.DmsCheckBox4.FlatStyle = "Flat"
        Me.DmsCheckBox4.Location = New System.Drawing.Point(240, 62)
        Me.DmsCheckBox4.Name = "DmsCheckBox4"
        Me.DmsCheckBox4.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox4.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox4.Properties.Caption = "Available for Sale ?"
        Me.DmsCheckBox4.RecordName = "Part"
        Me.DmsCheckBox4.Size = New System.Drawing.Size(160, 19)
        Me.DmsCheckBox4.Svmc = 0
        Me.DmsCheckBox4.TabIndex = 11
        Me.DmsCheckBox4.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DmsCheckBox4.TextImageRelation = Nothing
        Me.DmsCheckBox4.UseVisualStyleBackColor = False
        Me.DmsCheckBox4.Vmc = 0
        '
        'DmsTextBox20
        '
        Me.DmsTextBox20.AIPrompt = ""
        Me.DmsTextBox20.Amc = 91
        Me.DmsTextBox20.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox20.Appearance.Options.UseFont = True
        Me.DmsTextBox20.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox20.DmsDataControl = Nothing
        Me.DmsTextBox20.HintText = ""
        Me.DmsTextBox20.IsModified = False
        Me.DmsTextBox20.IsSage = False
        Me.DmsTextBox20.Location = New System.Drawing.Point(90, 253)
        Me.DmsTextBox20.MultiLine = False
        Me.DmsTextBox20.MultiLineSeperator = Global.Microsoft.VisualBasic.ChrW(252)
        Me.DmsTextBox20.Name = "DmsTextBox20"
        Me.DmsTextBox20.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox20.Password = False
        Me.DmsTextBox20.ReadOnly = False
        Me.DmsTextBox20.RecordName = "Part"
        Me.DmsTextBox20.SelectionStart = 0
        Me.DmsTextBox20.Size = New System.Drawing.Size(80, 24)
        Me.DmsTextBox20.Svmc = 0
        Me.DmsTextBox20.TabIndex = 23
        Me.DmsTextBox20.Type = DorleVo.DmsTextBox.DataType.gcNumeric_Normal
        Me.DmsTextBox20.Vmc = 0
        Me.DmsTextBox20.WordWrap = False
        '
        'DmsTextBox16
        '
        Me.DmsTextBox16.AIPrompt = ""
        Me.DmsTextBox16.Amc = 36
        Me.DmsTextBox16.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox16.Appearance.Options.UseFont = True
        Me.DmsTextBox16.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox16.DmsDataControl = Nothing
        Me.DmsTextBox16.HintText = ""
        Me.DmsTextBox16.IsModified = False
        Me.DmsTextBox16.IsSage = False
        Me.DmsTextBox16.Location = New System.Drawing.Point(104, 204)
        Me.DmsTextBox16.MultiLine = False
        Me.DmsTextBox16.MultiLineSeperator = Global.Microsoft.VisualBasic.ChrW(252)
        Me.DmsTextBox16.Name = "DmsTextBox16"
        Me.DmsTextBox16.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox16.Password = False
        Me.DmsTextBox16.ReadOnly = False
        Me.DmsTextBox16.RecordName = "Part"
        Me.DmsTextBox16.SelectionStart = 0
        Me.DmsTextBox16.Size = New System.Drawing.Size(56, 24)
        Me.DmsTextBox16.Svmc = 0
        Me.DmsTextBox16.TabIndex = 15
        Me.DmsTextBox16.Type = DorleVo.DmsTextBox.DataType.gcDateTime
        Me.DmsTextBox16.Vmc = 1
        Me.DmsTextBox16.WordWrap = False
        '
        'Label43
        '
        Me.Label43.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label43.ImageAlign = Nothing
        Me.Label43.Location = New System.Drawing.Point(45, 256)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(27, 13)
        Me.Label43.TabIndex = 22
        Me.Label43.Text = "Retail"
        Me.Label43.TextAlign = Nothing
        '
        'DmsTextBox14
        '
        Me.DmsTextBox14.AIPrompt = ""
        Me.DmsTextBox14.Amc = 46
        Me.DmsTextBox14.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox14.Appearance.Options.UseFont = True
        Me.DmsTextBox14.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox14.DmsDataControl = Nothing
        Me.DmsTextBox14.HintText = ""
        Me.DmsTextBox14.IsModified = False
        Me.DmsTextBox14.IsSage = False
        Me.DmsTextBox14.Location = New System.Drawing.Point(90, 335)
        Me.DmsTextBox14.MultiLine = False
        Me.DmsTextBox14.MultiLineSeperator = Global.Microsoft.VisualBasic.ChrW(252)
        Me.DmsTextBox14.Name = "DmsTextBox14"
        Me.DmsTextBox14.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox14.Password = False
        Me.DmsTextBox14.ReadOnly = False
        Me.DmsTextBox14.RecordName = "Part"
        Me.DmsTextBox14.SelectionStart = 0
        Me.DmsTextBox14.Size = New System.Drawing.Size(393, 24)
        Me.DmsTextBox14.Svmc = 0
        Me.DmsTextBox14.TabIndex = 21
        Me.DmsTextBox14.Type = DorleVo.DmsTextBox.DataType.gcAlphaNumeric
        Me.DmsTextBox14.Vmc = 1
        Me.DmsTextBox14.WordWrap = False
        '
        'Label40
        '
        Me.Label40.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label40.ImageAlign = Nothing
        Me.Label40.Location = New System.Drawing.Point(15, 335)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(61, 13)
        Me.Label40.TabIndex = 20
        Me.Label40.Text = "Pop-Up Note"
        Me.Label40.TextAlign = Nothing
        '
        'grpAwning
        '
        Me.grpAwning.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.grpAwning.Appearance.Options.UseBackColor = True
        Me.grpAwning.Controls.Add(Me.DmsLookup9)
        Me.grpAwning.Controls.Add(Me.Label38)
        Me.grpAwning.Controls.Add(Me.DmsTextBox3)
        Me.grpAwning.Controls.Add(Me.Label37)
        Me.grpAwning.Controls.Add(Me.DmsLookup8)
        Me.grpAwning.Controls.Add(Me.Label36)
        Me.grpAwning.Controls.Add(Me.DmsTextBox1)
        Me.grpAwning.Controls.Add(Me.Label35)
        Me.grpAwning.Controls.Add(Me.DmsLookup7)
        Me.grpAwning.Controls.Add(Me.Label34)
        Me.grpAwning.Controls.Add(Me.DmsLookup6)
        Me.grpAwning.Controls.Add(Me.Label33)
        Me.grpAwning.Controls.Add(Me.DmsLookup5)
        Me.grpAwning.Controls.Add(Me.Label32)
        Me.grpAwning.Controls.Add(Me.DmsLookup4)
        Me.grpAwning.Controls.Add(Me.Label31)
        Me.grpAwning.Location = New System.Drawing.Point(517, 148)
        Me.grpAwning.Name = "grpAwning"
        Me.grpAwning.Padding = New System.Windows.Forms.Padding(2)
        Me.grpAwning.Size = New System.Drawing.Size(459, 295)
        Me.grpAwning.TabIndex = 19
        Me.grpAwning.Text = "Awning Details"
        Me.grpAwning.Visible = False
        '
        'DmsLookup9
        '
        Me.DmsLookup9.AllowCreate = True
        Me.DmsLookup9.Amc = 82
        Me.DmsLookup9.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup9.Appearance.Options.UseFont = True
        Me.DmsLookup9.CacheResults = False
        Me.DmsLookup9.DefaultValue = Nothing
        Me.DmsLookup9.Description = Nothing
        Me.DmsLookup9.DmsDataControl = Nothing
        Me.DmsLookup9.DmsRecordName = "Part"
        Me.DmsLookup9.IsCompany = False
        Me.DmsLookup9.Location = New System.Drawing.Point(92, 130)
        Me.DmsLookup9.LookupAmc = "1"
        Me.DmsLookup9.LookupData = ""
        Me.DmsLookup9.LookupFileName = "PROFILE.TABLES"
        Me.DmsLookup9.LookupItemName = "AWNING.EXTENSION"
        Me.DmsLookup9.Name = "DmsLookup9"
        Me.DmsLookup9.Size = New System.Drawing.Size(344, 24)
        Me.DmsLookup9.Svmc = 0
        Me.DmsLookup9.TabIndex = 10
        Me.DmsLookup9.Value = Nothing
        Me.DmsLookup9.Vmc = 0
        '
        'Label38
        '
        Me.Label38.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label38.ImageAlign = Nothing
        Me.Label38.Location = New System.Drawing.Point(18, 131)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(47, 13)
        Me.Label38.TabIndex = 19
        Me.Label38.Text = "Extension"
        Me.Label38.TextAlign = Nothing
        '
        'DmsTextBox3
        '
        Me.DmsTextBox3.AIPrompt = ""
        Me.DmsTextBox3.Amc = 81
        Me.DmsTextBox3.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox3.Appearance.Options.UseFont = True
        Me.DmsTextBox3.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox3.DmsDataControl = Nothing
        Me.DmsTextBox3.HintText = ""
        Me.DmsTextBox3.IsModified = False
        Me.DmsTextBox3.IsSage = False
        Me.DmsTextBox3.Location = New System.Drawing.Point(92, 262)
        Me.DmsTextBox3.MultiLine = False
        Me.DmsTextBox3.MultiLineSeperator = Global.Microsoft.VisualBasic.ChrW(252)
        Me.DmsTextBox3.Name = "DmsTextBox3"
        Me.DmsTextBox3.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox3.Password = False
        Me.DmsTextBox3.ReadOnly = False
        Me.DmsTextBox3.RecordName = "Part"
        Me.DmsTextBox3.SelectionStart = 0
        Me.DmsTextBox3.Size = New System.Drawing.Size(56, 24)
        Me.DmsTextBox3.Svmc = 0
        Me.DmsTextBox3.TabIndex = 14
        Me.DmsTextBox3.Type = DorleVo.DmsTextBox.DataType.gcDateTime
        Me.DmsTextBox3.Vmc = 1
        Me.DmsTextBox3.WordWrap = False
        '
        'Label37
        '
        Me.Label37.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label37.ImageAlign = Nothing
        Me.Label37.Location = New System.Drawing.Point(18, 262)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(60, 13)
        Me.Label37.TabIndex = 17
        Me.Label37.Text = "No of Panels"
        Me.Label37.TextAlign = Nothing
        '
        'DmsLookup8
        '
        Me.DmsLookup8.AllowCreate = True
        Me.DmsLookup8.Amc = 80
        Me.DmsLookup8.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup8.Appearance.Options.UseFont = True
        Me.DmsLookup8.CacheResults = False
        Me.DmsLookup8.DefaultValue = Nothing
        Me.DmsLookup8.Description = Nothing
        Me.DmsLookup8.DmsDataControl = Nothing
        Me.DmsLookup8.DmsRecordName = "Part"
        Me.DmsLookup8.IsCompany = False
        Me.DmsLookup8.Location = New System.Drawing.Point(92, 229)
        Me.DmsLookup8.LookupAmc = "1"
        Me.DmsLookup8.LookupData = ""
        Me.DmsLookup8.LookupFileName = "PROFILE.TABLES"
        Me.DmsLookup8.LookupItemName = "AWNING.FABRIC"
        Me.DmsLookup8.Name = "DmsLookup8"
        Me.DmsLookup8.Size = New System.Drawing.Size(344, 24)
        Me.DmsLookup8.Svmc = 0
        Me.DmsLookup8.TabIndex = 13
        Me.DmsLookup8.Value = Nothing
        Me.DmsLookup8.Vmc = 0
        '
        'Label36
        '
        Me.Label36.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label36.ImageAlign = Nothing
        Me.Label36.Location = New System.Drawing.Point(18, 231)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(29, 13)
        Me.Label36.TabIndex = 15
        Me.Label36.Text = "Fabric"
        Me.Label36.TextAlign = Nothing
        '
        'DmsTextBox1
        '
        Me.DmsTextBox1.AIPrompt = ""
        Me.DmsTextBox1.Amc = 79
        Me.DmsTextBox1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox1.Appearance.Options.UseFont = True
        Me.DmsTextBox1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox1.DmsDataControl = Nothing
        Me.DmsTextBox1.HintText = ""
        Me.DmsTextBox1.IsModified = False
        Me.DmsTextBox1.IsSage = False
        Me.DmsTextBox1.Location = New System.Drawing.Point(92, 64)
        Me.DmsTextBox1.MultiLine = False
        Me.DmsTextBox1.MultiLineSeperator = Global.Microsoft.VisualBasic.ChrW(252)
        Me.DmsTextBox1.Name = "DmsTextBox1"
        Me.DmsTextBox1.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox1.Password = False
        Me.DmsTextBox1.ReadOnly = False
        Me.DmsTextBox1.RecordName = "Part"
        Me.DmsTextBox1.SelectionStart = 0
        Me.DmsTextBox1.Size = New System.Drawing.Size(56, 24)
        Me.DmsTextBox1.Svmc = 0
        Me.DmsTextBox1.TabIndex = 8
        Me.DmsTextBox1.Type = DorleVo.DmsTextBox.DataType.gcDateTime
        Me.DmsTextBox1.Vmc = 1
        Me.DmsTextBox1.WordWrap = False
        '
        'Label35
        '
        Me.Label35.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label35.ImageAlign = Nothing
        Me.Label35.Location = New System.Drawing.Point(18, 64)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(53, 13)
        Me.Label35.TabIndex = 8
        Me.Label35.Text = "Model Year"
        Me.Label35.TextAlign = Nothing
        '
        'DmsLookup7
        '
        Me.DmsLookup7.AllowCreate = True
        Me.DmsLookup7.Amc = 78
        Me.DmsLookup7.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup7.Appearance.Options.UseFont = True
        Me.DmsLookup7.CacheResults = False
        Me.DmsLookup7.DefaultValue = Nothing
        Me.DmsLookup7.Description = Nothing
        Me.DmsLookup7.DmsDataControl = Nothing
        Me.DmsLookup7.DmsRecordName = "Part"
        Me.DmsLookup7.IsCompany = False
        Me.DmsLookup7.Location = New System.Drawing.Point(92, 31)
        Me.DmsLookup7.LookupAmc = "1"
        Me.DmsLookup7.LookupData = ""
        Me.DmsLookup7.LookupFileName = "PROFILE.TABLES"
        Me.DmsLookup7.LookupItemName = "AWNING.TYPE"
        Me.DmsLookup7.Name = "DmsLookup7"
        Me.DmsLookup7.Size = New System.Drawing.Size(344, 24)
        Me.DmsLookup7.Svmc = 0
        Me.DmsLookup7.TabIndex = 7
        Me.DmsLookup7.Value = Nothing
        Me.DmsLookup7.Vmc = 0
        '
        'Label34
        '
        Me.Label34.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label34.ImageAlign = Nothing
        Me.Label34.Location = New System.Drawing.Point(18, 30)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(64, 13)
        Me.Label34.TabIndex = 6
        Me.Label34.Text = "Product Type"
        Me.Label34.TextAlign = Nothing
        '
        'DmsLookup6
        '
        Me.DmsLookup6.AllowCreate = True
        Me.DmsLookup6.Amc = 77
        Me.DmsLookup6.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup6.Appearance.Options.UseFont = True
        Me.DmsLookup6.CacheResults = False
        Me.DmsLookup6.DefaultValue = Nothing
        Me.DmsLookup6.Description = Nothing
        Me.DmsLookup6.DmsDataControl = Nothing
        Me.DmsLookup6.DmsRecordName = "Part"
        Me.DmsLookup6.IsCompany = False
        Me.DmsLookup6.Location = New System.Drawing.Point(92, 97)
        Me.DmsLookup6.LookupAmc = "1"
        Me.DmsLookup6.LookupData = ""
        Me.DmsLookup6.LookupFileName = "PROFILE.TABLES"
        Me.DmsLookup6.LookupItemName = "AWNING.SIZES"
        Me.DmsLookup6.Name = "DmsLookup6"
        Me.DmsLookup6.Size = New System.Drawing.Size(344, 24)
        Me.DmsLookup6.Svmc = 0
        Me.DmsLookup6.TabIndex = 9
        Me.DmsLookup6.Value = Nothing
        Me.DmsLookup6.Vmc = 0
        '
        'Label33
        '
        Me.Label33.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label33.ImageAlign = Nothing
        Me.Label33.Location = New System.Drawing.Point(18, 98)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(19, 13)
        Me.Label33.TabIndex = 4
        Me.Label33.Text = "Size"
        Me.Label33.TextAlign = Nothing
        '
        'DmsLookup5
        '
        Me.DmsLookup5.AllowCreate = False
        Me.DmsLookup5.Amc = 76
        Me.DmsLookup5.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup5.Appearance.Options.UseFont = True
        Me.DmsLookup5.CacheResults = False
        Me.DmsLookup5.DefaultValue = Nothing
        Me.DmsLookup5.Description = New String() {"Ali", "Steel", "Fibre Glass", "Other"}
        Me.DmsLookup5.DmsDataControl = Nothing
        Me.DmsLookup5.DmsRecordName = "Part"
        Me.DmsLookup5.IsCompany = False
        Me.DmsLookup5.Location = New System.Drawing.Point(92, 196)
        Me.DmsLookup5.LookupAmc = "0"
        Me.DmsLookup5.LookupData = ""
        Me.DmsLookup5.LookupFileName = "PROFILE.TABLES"
        Me.DmsLookup5.LookupItemName = ""
        Me.DmsLookup5.Name = "DmsLookup5"
        Me.DmsLookup5.Size = New System.Drawing.Size(192, 24)
        Me.DmsLookup5.Svmc = 0
        Me.DmsLookup5.TabIndex = 12
        Me.DmsLookup5.Value = New String() {"1", "2", "3", "4"}
        Me.DmsLookup5.Vmc = 0
        '
        'Label32
        '
        Me.Label32.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label32.ImageAlign = Nothing
        Me.Label32.Location = New System.Drawing.Point(18, 197)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(30, 13)
        Me.Label32.TabIndex = 2
        Me.Label32.Text = "Frame"
        Me.Label32.TextAlign = Nothing
        '
        'DmsLookup4
        '
        Me.DmsLookup4.AllowCreate = True
        Me.DmsLookup4.Amc = 75
        Me.DmsLookup4.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup4.Appearance.Options.UseFont = True
        Me.DmsLookup4.CacheResults = False
        Me.DmsLookup4.DefaultValue = Nothing
        Me.DmsLookup4.Description = Nothing
        Me.DmsLookup4.DmsDataControl = Nothing
        Me.DmsLookup4.DmsRecordName = "Part"
        Me.DmsLookup4.IsCompany = False
        Me.DmsLookup4.Location = New System.Drawing.Point(92, 163)
        Me.DmsLookup4.LookupAmc = "1"
        Me.DmsLookup4.LookupData = ""
        Me.DmsLookup4.LookupFileName = "PROFILE.TABLES"
        Me.DmsLookup4.LookupItemName = "AWNING.COLOURS"
        Me.DmsLookup4.Name = "DmsLookup4"
        Me.DmsLookup4.Size = New System.Drawing.Size(344, 24)
        Me.DmsLookup4.Svmc = 0
        Me.DmsLookup4.TabIndex = 11
        Me.DmsLookup4.Value = Nothing
        Me.DmsLookup4.Vmc = 0
        '
        'Label31
        '
        Me.Label31.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label31.ImageAlign = Nothing
        Me.Label31.Location = New System.Drawing.Point(18, 164)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(31, 13)
        Me.Label31.TabIndex = 0
        Me.Label31.Text = "Colour"
        Me.Label31.TextAlign = Nothing
        '
        'txtDealerGroup
        '
        Me.txtDealerGroup.AllowCreate = True
        Me.txtDealerGroup.Amc = 44
        Me.txtDealerGroup.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDealerGroup.Appearance.Options.UseFont = True
        Me.txtDealerGroup.CacheResults = False
        Me.txtDealerGroup.DefaultValue = Nothing
        Me.txtDealerGroup.Description = Nothing
        Me.txtDealerGroup.DmsDataControl = Nothing
        Me.txtDealerGroup.DmsRecordName = "Part"
        Me.txtDealerGroup.IsCompany = False
        Me.txtDealerGroup.Location = New System.Drawing.Point(90, 298)
        Me.txtDealerGroup.LookupAmc = "1"
        Me.txtDealerGroup.LookupData = ""
        Me.txtDealerGroup.LookupFileName = "PROFILE.TABLES"
        Me.txtDealerGroup.LookupItemName = ""
        Me.txtDealerGroup.Name = "txtDealerGroup"
        Me.txtDealerGroup.Size = New System.Drawing.Size(313, 24)
        Me.txtDealerGroup.Svmc = 0
        Me.txtDealerGroup.TabIndex = 17
        Me.txtDealerGroup.Value = Nothing
        Me.txtDealerGroup.Vmc = 0
        '
        'Label29
        '
        Me.Label29.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label29.ImageAlign = Nothing
        Me.Label29.Location = New System.Drawing.Point(15, 305)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(63, 13)
        Me.Label29.TabIndex = 16
        Me.Label29.Text = "Dealer Group"
        Me.Label29.TextAlign = Nothing
        '
        'DmsTextBox26
        '
        Me.DmsTextBox26.AIPrompt = ""
        Me.DmsTextBox26.Amc = 40
        Me.DmsTextBox26.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox26.Appearance.Options.UseFont = True
        Me.DmsTextBox26.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox26.DmsDataControl = Nothing
        Me.DmsTextBox26.HintText = ""
        Me.DmsTextBox26.IsModified = False
        Me.DmsTextBox26.IsSage = False
        Me.DmsTextBox26.Location = New System.Drawing.Point(382, 252)
        Me.DmsTextBox26.MultiLine = False
        Me.DmsTextBox26.MultiLineSeperator = Global.Microsoft.VisualBasic.ChrW(252)
        Me.DmsTextBox26.Name = "DmsTextBox26"
        Me.DmsTextBox26.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox26.Password = False
        Me.DmsTextBox26.ReadOnly = False
        Me.DmsTextBox26.RecordName = "Part"
        Me.DmsTextBox26.SelectionStart = 0
        Me.DmsTextBox26.Size = New System.Drawing.Size(56, 24)
        Me.DmsTextBox26.Svmc = 0
        Me.DmsTextBox26.TabIndex = 15
        Me.DmsTextBox26.Type = DorleVo.DmsTextBox.DataType.gcAlphaNumeric
        Me.DmsTextBox26.Vmc = 2
        Me.DmsTextBox26.WordWrap = False
        '
        'Label28
        '
        Me.Label28.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label28.ImageAlign = Nothing
        Me.Label28.Location = New System.Drawing.Point(300, 256)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(76, 13)
        Me.Label28.TabIndex = 14
        Me.Label28.Text = "Unit of Measure"
        Me.Label28.TextAlign = Nothing
        '
        'DmsTextBox25
        '
        Me.DmsTextBox25.AIPrompt = ""
        Me.DmsTextBox25.Amc = 39
        Me.DmsTextBox25.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox25.Appearance.Options.UseFont = True
        Me.DmsTextBox25.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox25.DmsDataControl = Nothing
        Me.DmsTextBox25.HintText = ""
        Me.DmsTextBox25.IsModified = False
        Me.DmsTextBox25.IsSage = False
        Me.DmsTextBox25.Location = New System.Drawing.Point(235, 252)
        Me.DmsTextBox25.MultiLine = False
        Me.DmsTextBox25.MultiLineSeperator = Global.Microsoft.VisualBasic.ChrW(252)
        Me.DmsTextBox25.Name = "DmsTextBox25"
        Me.DmsTextBox25.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox25.Password = False
        Me.DmsTextBox25.ReadOnly = False
        Me.DmsTextBox25.RecordName = "Part"
        Me.DmsTextBox25.SelectionStart = 0
        Me.DmsTextBox25.Size = New System.Drawing.Size(56, 24)
        Me.DmsTextBox25.Svmc = 0
        Me.DmsTextBox25.TabIndex = 13
        Me.DmsTextBox25.Type = DorleVo.DmsTextBox.DataType.gcAlphaNumeric
        Me.DmsTextBox25.Vmc = 2
        Me.DmsTextBox25.WordWrap = False
        '
        'Label27
        '
        Me.Label27.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label27.ImageAlign = Nothing
        Me.Label27.Location = New System.Drawing.Point(177, 256)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(55, 13)
        Me.Label27.TabIndex = 12
        Me.Label27.Text = "Unit of Sale"
        Me.Label27.TextAlign = Nothing
        '
        'DmsTextBox24
        '
        Me.DmsTextBox24.AIPrompt = ""
        Me.DmsTextBox24.Amc = 37
        Me.DmsTextBox24.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox24.Appearance.Options.UseFont = True
        Me.DmsTextBox24.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox24.DmsDataControl = Nothing
        Me.DmsTextBox24.Enabled = False
        Me.DmsTextBox24.HintText = ""
        Me.DmsTextBox24.IsModified = False
        Me.DmsTextBox24.IsSage = False
        Me.DmsTextBox24.Location = New System.Drawing.Point(90, 365)
        Me.DmsTextBox24.MultiLine = False
        Me.DmsTextBox24.MultiLineSeperator = Global.Microsoft.VisualBasic.ChrW(252)
        Me.DmsTextBox24.Name = "DmsTextBox24"
        Me.DmsTextBox24.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox24.Password = False
        Me.DmsTextBox24.ReadOnly = False
        Me.DmsTextBox24.RecordName = "Part"
        Me.DmsTextBox24.SelectionStart = 0
        Me.DmsTextBox24.Size = New System.Drawing.Size(104, 30)
        Me.DmsTextBox24.Svmc = 0
        Me.DmsTextBox24.TabIndex = 7
        Me.DmsTextBox24.Type = DorleVo.DmsTextBox.DataType.gcDate
        Me.DmsTextBox24.Vmc = 0
        Me.DmsTextBox24.WordWrap = False
        '
        'Label26
        '
        Me.Label26.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label26.ImageAlign = Nothing
        Me.Label26.Location = New System.Drawing.Point(15, 365)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(65, 13)
        Me.Label26.TabIndex = 6
        Me.Label26.Text = "Date Created"
        Me.Label26.TextAlign = Nothing
        '
        'GroupBox4
        '
        Me.GroupBox4.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.GroupBox4.Appearance.Options.UseBackColor = True
        Me.GroupBox4.Controls.Add(Me.DmsTextBox19)
        Me.GroupBox4.Controls.Add(Me.Label42)
        Me.GroupBox4.Controls.Add(Me.Label41)
        Me.GroupBox4.Controls.Add(Me.DmsLookup1)
        Me.GroupBox4.Controls.Add(Me.Label25)
        Me.GroupBox4.Location = New System.Drawing.Point(8, 148)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox4.Size = New System.Drawing.Size(498, 90)
        Me.GroupBox4.TabIndex = 5
        Me.GroupBox4.Text = "Reorder Category"
        '
        'DmsTextBox19
        '
        Me.DmsTextBox19.AIPrompt = ""
        Me.DmsTextBox19.Amc = 36
        Me.DmsTextBox19.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox19.Appearance.Options.UseFont = True
        Me.DmsTextBox19.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox19.DmsDataControl = Nothing
        Me.DmsTextBox19.HintText = ""
        Me.DmsTextBox19.IsModified = False
        Me.DmsTextBox19.IsSage = False
        Me.DmsTextBox19.Location = New System.Drawing.Point(229, 56)
        Me.DmsTextBox19.MultiLine = False
        Me.DmsTextBox19.MultiLineSeperator = Global.Microsoft.VisualBasic.ChrW(252)
        Me.DmsTextBox19.Name = "DmsTextBox19"
        Me.DmsTextBox19.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox19.Password = False
        Me.DmsTextBox19.ReadOnly = False
        Me.DmsTextBox19.RecordName = "Part"
        Me.DmsTextBox19.SelectionStart = 0
        Me.DmsTextBox19.Size = New System.Drawing.Size(56, 24)
        Me.DmsTextBox19.Svmc = 0
        Me.DmsTextBox19.TabIndex = 17
        Me.DmsTextBox19.Type = DorleVo.DmsTextBox.DataType.gcDateTime
        Me.DmsTextBox19.Vmc = 2
        Me.DmsTextBox19.WordWrap = False
        '
        'Label42
        '
        Me.Label42.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label42.ImageAlign = Nothing
        Me.Label42.Location = New System.Drawing.Point(179, 56)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(44, 13)
        Me.Label42.TabIndex = 16
        Me.Label42.Text = "Min Level"
        Me.Label42.TextAlign = Nothing
        '
        'Label41
        '
        Me.Label41.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label41.ImageAlign = Nothing
        Me.Label41.Location = New System.Drawing.Point(16, 56)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(48, 13)
        Me.Label41.TabIndex = 2
        Me.Label41.Text = "Max Level"
        Me.Label41.TextAlign = Nothing
        '
        'DmsLookup1
        '
        Me.DmsLookup1.AllowCreate = False
        Me.DmsLookup1.Amc = 35
        Me.DmsLookup1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup1.Appearance.Options.UseFont = True
        Me.DmsLookup1.CacheResults = False
        Me.DmsLookup1.DefaultValue = "1"
        Me.DmsLookup1.Description = New String() {"Calculated", "Top Up to Level", "Manual Order", "Manufacturer Based", "Min & Max Level"}
        Me.DmsLookup1.DmsDataControl = Nothing
        Me.DmsLookup1.DmsRecordName = "Part"
        Me.DmsLookup1.IsCompany = False
        Me.DmsLookup1.Location = New System.Drawing.Point(96, 24)
    End Sub

End Class
