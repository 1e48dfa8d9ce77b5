Partial Class frmCustomerVehicle
    Inherits TalvoTia.frmDmsBase

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Me.Label58.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label58.ImageAlign = Nothing
        Me.Label58.Location = New System.Drawing.Point(416, 68)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(70, 13)
        Me.Label58.TabIndex = 25
        Me.Label58.Text = "Finance Expiry"
        Me.Label58.TextAlign = "MiddleRight"

        '
        'dmsTxtFinExp
        '
        dmsTxtFinExp.AIPrompt = ""
        dmsTxtFinExp.Amc = 20
        dmsTxtFinExp.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        dmsTxtFinExp.Appearance.Options.UseFont = True
        dmsTxtFinExp.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        dmsTxtFinExp.DmsDataControl = Nothing
        dmsTxtFinExp.HintText = ""
        dmsTxtFinExp.IsModified = False
        dmsTxtFinExp.IsSage = False
        dmsTxtFinExp.Location = New System.Drawing.Point(535, 69)
        dmsTxtFinExp.MultiLine = False
        dmsTxtFinExp.MultiLineSeperator = "ü"
        dmsTxtFinExp.Name = "dmsTxtFinExp"
        dmsTxtFinExp.Padding = New System.Windows.Forms.Padding(1)
        dmsTxtFinExp.Password = False
        dmsTxtFinExp.ReadOnly = False
        dmsTxtFinExp.RecordName = "Vehicle"
        dmsTxtFinExp.SelectionStart = 0
        dmsTxtFinExp.Size = New System.Drawing.Size(102, 24)
        dmsTxtFinExp.Svmc = 0
        dmsTxtFinExp.TabIndex = 24
        dmsTxtFinExp.Type = DorleVo.DmsTextBox.DataType.FormatDate
        dmsTxtFinExp.Vmc = 3
        dmsTxtFinExp.WordWrap = False

        '
        'Label20
        '
        Me.Label20.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label20.ImageAlign = Nothing
        Me.Label20.Location = New System.Drawing.Point(416, 13)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(101, 13)
        Me.Label20.TabIndex = 6
        Me.Label20.Text = "Finance Period(mths)"
        Me.Label20.TextAlign = "MiddleRight"
        '
        'DmsTextBox18
        '
        DmsTextBox18.AIPrompt = ""
        DmsTextBox18.Amc = 16
        DmsTextBox18.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DmsTextBox18.Appearance.Options.UseFont = True
        DmsTextBox18.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        DmsTextBox18.DmsDataControl = Nothing
        DmsTextBox18.HintText = ""
        DmsTextBox18.IsModified = False
        DmsTextBox18.IsSage = False
        DmsTextBox18.Location = New System.Drawing.Point(535, 13)
        DmsTextBox18.MultiLine = False
        DmsTextBox18.MultiLineSeperator = "ü"
        DmsTextBox18.Name = "DmsTextBox18"
        DmsTextBox18.Padding = New System.Windows.Forms.Padding(1)
        DmsTextBox18.Password = False
        DmsTextBox18.ReadOnly = False
        DmsTextBox18.RecordName = "Vehicle"
        DmsTextBox18.SelectionStart = 0
        DmsTextBox18.Size = New System.Drawing.Size(102, 24)
        DmsTextBox18.Svmc = 0
        DmsTextBox18.TabIndex = 7
        DmsTextBox18.Type = DorleVo.DmsTextBox.DataType.FormatInteger
        DmsTextBox18.Vmc = 1
        DmsTextBox18.WordWrap = False
        '
        'Label53
        '
        Me.Label53.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label53.ImageAlign = Nothing
        Me.Label53.Location = New System.Drawing.Point(416, 41)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(85, 13)
        Me.Label53.TabIndex = 14
        Me.Label53.Text = "Finance Rate (%)"
        Me.Label53.TextAlign = "MiddleRight"

        '
        'DmsTextBox40
        '
        DmsTextBox40.AIPrompt = ""
        DmsTextBox40.Amc = 16
        DmsTextBox40.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DmsTextBox40.Appearance.Options.UseFont = True
        DmsTextBox40.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        DmsTextBox40.DmsDataControl = Nothing
        DmsTextBox40.HintText = ""
        DmsTextBox40.IsModified = False
        DmsTextBox40.IsSage = False
        DmsTextBox40.Location = New System.Drawing.Point(535, 41)
        DmsTextBox40.MultiLine = False
        DmsTextBox40.MultiLineSeperator = "ü"
        DmsTextBox40.Name = "DmsTextBox40"
        DmsTextBox40.Padding = New System.Windows.Forms.Padding(1)
        DmsTextBox40.Password = False
        DmsTextBox40.ReadOnly = False
        DmsTextBox40.RecordName = "Vehicle"
        DmsTextBox40.SelectionStart = 0
        DmsTextBox40.Size = New System.Drawing.Size(102, 24)
        DmsTextBox40.Svmc = 0
        DmsTextBox40.TabIndex = 15
        DmsTextBox40.Type = DorleVo.DmsTextBox.DataType.FormatPosDecimal2
        DmsTextBox40.Vmc = 2
        DmsTextBox40.WordWrap = False
        '
        'Label56
        '
        Me.Label56.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label56.ImageAlign = Nothing
        Me.Label56.Location = New System.Drawing.Point(14, 72)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(76, 13)
        Me.Label56.TabIndex = 20
        Me.Label56.Text = "Finance Deposit"
        Me.Label56.TextAlign = "MiddleLeft"
        '
        'DmsTextBox43
        '
        DmsTextBox43.AIPrompt = ""
        DmsTextBox43.Amc = 16
        DmsTextBox43.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DmsTextBox43.Appearance.Options.UseFont = True
        DmsTextBox43.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        DmsTextBox43.DmsDataControl = Nothing
        DmsTextBox43.HintText = ""
        DmsTextBox43.IsModified = False
        DmsTextBox43.IsSage = False
        DmsTextBox43.Location = New System.Drawing.Point(138, 71)
        DmsTextBox43.MultiLine = False
        DmsTextBox43.MultiLineSeperator = "ü"
        DmsTextBox43.Name = "DmsTextBox43"
        DmsTextBox43.Padding = New System.Windows.Forms.Padding(1)
        DmsTextBox43.Password = False
        DmsTextBox43.ReadOnly = False
        DmsTextBox43.RecordName = "Vehicle"
        DmsTextBox43.SelectionStart = 0
        DmsTextBox43.Size = New System.Drawing.Size(83, 24)
        DmsTextBox43.Svmc = 0
        DmsTextBox43.TabIndex = 21
        DmsTextBox43.Type = DorleVo.DmsTextBox.DataType.FormatPosDecimal2
        DmsTextBox43.Vmc = 6
        DmsTextBox43.WordWrap = False
        '
        'DmsTextBox41
        '
        DmsTextBox41.AIPrompt = ""
        DmsTextBox41.Amc = 16
        DmsTextBox41.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DmsTextBox41.Appearance.Options.UseFont = True
        DmsTextBox41.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        DmsTextBox41.DmsDataControl = Nothing
        DmsTextBox41.HintText = ""
        DmsTextBox41.IsModified = False
        DmsTextBox41.IsSage = False
        DmsTextBox41.Location = New System.Drawing.Point(138, 100)
        DmsTextBox41.MultiLine = False
        DmsTextBox41.MultiLineSeperator = "ü"
        DmsTextBox41.Name = "DmsTextBox41"
        DmsTextBox41.Padding = New System.Windows.Forms.Padding(1)
        DmsTextBox41.Password = False
        DmsTextBox41.ReadOnly = False
        DmsTextBox41.RecordName = "Vehicle"
        DmsTextBox41.SelectionStart = 0
        DmsTextBox41.Size = New System.Drawing.Size(83, 24)
        DmsTextBox41.Svmc = 0
        DmsTextBox41.TabIndex = 17
        DmsTextBox41.Type = DorleVo.DmsTextBox.DataType.FormatPosDecimal2
        DmsTextBox41.Vmc = 3
        DmsTextBox41.WordWrap = False
        '
        'DmsTextBox42
        '
        DmsTextBox42.AIPrompt = ""
        DmsTextBox42.Amc = 16
        DmsTextBox42.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DmsTextBox42.Appearance.Options.UseFont = True
        DmsTextBox42.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        DmsTextBox42.DmsDataControl = Nothing
        DmsTextBox42.HintText = ""
        DmsTextBox42.IsModified = False
        DmsTextBox42.IsSage = False
        DmsTextBox42.Location = New System.Drawing.Point(535, 97)
        DmsTextBox42.MultiLine = False
        DmsTextBox42.MultiLineSeperator = "ü"
        DmsTextBox42.Name = "DmsTextBox42"
        DmsTextBox42.Padding = New System.Windows.Forms.Padding(1)
        DmsTextBox42.Password = False
        DmsTextBox42.ReadOnly = False
        DmsTextBox42.RecordName = "Vehicle"
        DmsTextBox42.SelectionStart = 0
        DmsTextBox42.Size = New System.Drawing.Size(83, 24)
        DmsTextBox42.Svmc = 0
        DmsTextBox42.TabIndex = 19
        DmsTextBox42.Type = DorleVo.DmsTextBox.DataType.FormatPosDecimal2
        DmsTextBox42.Vmc = 4
        DmsTextBox42.WordWrap = False
        '
        'Label54
        '
        Me.Label54.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label54.ImageAlign = Nothing
        Me.Label54.Location = New System.Drawing.Point(14, 100)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(82, 13)
        Me.Label54.TabIndex = 16
        Me.Label54.Text = "Finance Payment"
        Me.Label54.TextAlign = "MiddleLeft"
        '
        'Label55
        '
        Me.Label55.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label55.ImageAlign = Nothing
        Me.Label55.Location = New System.Drawing.Point(416, 99)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(67, 13)
        Me.Label55.TabIndex = 18
        Me.Label55.Text = "Final Payment"
        Me.Label55.TextAlign = "MiddleRight"
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.Label17)
        Me.pnlMain.Controls.Add(Me.DmsTextBox13)
        Me.pnlMain.Controls.Add(Me.Label18)
        Me.pnlMain.Controls.Add(Me.DmsTextBox16)
        Me.pnlMain.Controls.Add(Me.Label21)
        Me.pnlMain.Controls.Add(Me.DmsTextBox19)
        Me.pnlMain.Controls.Add(Me.Label22)
        Me.pnlMain.Controls.Add(Me.DmsTextBox20)
        Me.pnlMain.Controls.Add(Me.Label23)
        Me.pnlMain.Controls.Add(Me.DmsTextBox21)
        Me.pnlMain.Location = New System.Drawing.Point(8, 6)
        Me.pnlMain.Name = "pnlMain"
        Me.pnlMain.Size = New System.Drawing.Size(1085, 149)
        Me.pnlMain.TabIndex = 28
        '
        'Label17
        '
        Me.Label17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label17.ImageAlign = Nothing
        Me.Label17.Location = New System.Drawing.Point(15, 19)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(65, 13)
        Me.Label17.TabIndex = 0
        Me.Label17.Text = "Delivery Date"
        Me.Label17.TextAlign = "MiddleRight"
        '
        'DmsTextBox13
        '
        DmsTextBox13.AIPrompt = ""
        DmsTextBox13.Amc = 13
        DmsTextBox13.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DmsTextBox13.Appearance.Options.UseFont = True
        DmsTextBox13.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        DmsTextBox13.DmsDataControl = Nothing
        DmsTextBox13.HintText = ""
        DmsTextBox13.IsModified = False
        DmsTextBox13.IsSage = False
        DmsTextBox13.Location = New System.Drawing.Point(139, 14)
        DmsTextBox13.MultiLine = False
        DmsTextBox13.MultiLineSeperator = "ü"
        DmsTextBox13.Name = "DmsTextBox13"
        DmsTextBox13.Padding = New System.Windows.Forms.Padding(1)
        DmsTextBox13.Password = False
        DmsTextBox13.ReadOnly = False
        DmsTextBox13.RecordName = "Vehicle"
        DmsTextBox13.SelectionStart = 0
        DmsTextBox13.Size = New System.Drawing.Size(120, 24)
        DmsTextBox13.Svmc = 0
        DmsTextBox13.TabIndex = 1
        DmsTextBox13.Type = DorleVo.DmsTextBox.DataType.FormatDate
        DmsTextBox13.Vmc = 1
        DmsTextBox13.WordWrap = False
        '
        'Label18
        '
        Me.Label18.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label18.ImageAlign = Nothing
        Me.Label18.Location = New System.Drawing.Point(15, 42)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(113, 13)
        Me.Label18.TabIndex = 2
        Me.Label18.Text = "Selling Dealer/Stock  No"
        Me.Label18.TextAlign = "MiddleRight"
        '
        'DmsTextBox16
        '
        DmsTextBox16.AIPrompt = ""
        DmsTextBox16.Amc = 31
        DmsTextBox16.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DmsTextBox16.Appearance.Options.UseFont = True
        DmsTextBox16.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        DmsTextBox16.DmsDataControl = Nothing
        DmsTextBox16.HintText = ""
        DmsTextBox16.IsModified = False
        DmsTextBox16.IsSage = False
        DmsTextBox16.Location = New System.Drawing.Point(139, 41)
        DmsTextBox16.MultiLine = False
        DmsTextBox16.MultiLineSeperator = "ü"
        DmsTextBox16.Name = "DmsTextBox16"
        DmsTextBox16.Padding = New System.Windows.Forms.Padding(1)
        DmsTextBox16.Password = False
        DmsTextBox16.ReadOnly = False
        DmsTextBox16.RecordName = "Vehicle"
        DmsTextBox16.SelectionStart = 0
        DmsTextBox16.Size = New System.Drawing.Size(192, 24)
        DmsTextBox16.Svmc = 0
        DmsTextBox16.TabIndex = 3
        DmsTextBox16.Type = DorleVo.DmsTextBox.DataType.FormatString
        DmsTextBox16.Vmc = 1
        DmsTextBox16.WordWrap = False
        '
        'Label21
        '
        Me.Label21.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label21.ImageAlign = Nothing
        Me.Label21.Location = New System.Drawing.Point(416, 17)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(63, 13)
        Me.Label21.TabIndex = 8
        Me.Label21.Text = "Vehicle Retail"
        Me.Label21.TextAlign = "MiddleRight"
        '
        'DmsTextBox19
        '
        DmsTextBox19.AIPrompt = ""
        DmsTextBox19.Amc = 17
        DmsTextBox19.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DmsTextBox19.Appearance.Options.UseFont = True
        DmsTextBox19.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        DmsTextBox19.DmsDataControl = Nothing
        DmsTextBox19.HintText = ""
        DmsTextBox19.IsModified = False
        DmsTextBox19.IsSage = False
        DmsTextBox19.Location = New System.Drawing.Point(536, 15)
        DmsTextBox19.MultiLine = False
        DmsTextBox19.MultiLineSeperator = "ü"
        DmsTextBox19.Name = "DmsTextBox19"
        DmsTextBox19.Padding = New System.Windows.Forms.Padding(1)
        DmsTextBox19.Password = False
        DmsTextBox19.ReadOnly = False
        DmsTextBox19.RecordName = "Vehicle"
        DmsTextBox19.SelectionStart = 0
        DmsTextBox19.Size = New System.Drawing.Size(104, 24)
        DmsTextBox19.Svmc = 0
        DmsTextBox19.TabIndex = 9
        DmsTextBox19.Type = DorleVo.DmsTextBox.DataType.FormatPosDecimal2
        DmsTextBox19.Vmc = 1
        DmsTextBox19.WordWrap = False
        '
        'Label22
        '
        Me.Label22.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label22.ImageAlign = Nothing
        Me.Label22.Location = New System.Drawing.Point(416, 44)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(106, 13)
        Me.Label22.TabIndex = 10
        Me.Label22.Text = "Vehicle Purchase Price"
        Me.Label22.TextAlign = "MiddleRight"
        '
        'DmsTextBox20
        '
        DmsTextBox20.AIPrompt = ""
        DmsTextBox20.Amc = 18
        DmsTextBox20.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DmsTextBox20.Appearance.Options.UseFont = True
        DmsTextBox20.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        DmsTextBox20.DmsDataControl = Nothing
        DmsTextBox20.HintText = ""
        DmsTextBox20.IsModified = False
        DmsTextBox20.IsSage = False
        DmsTextBox20.Location = New System.Drawing.Point(536, 42)
        DmsTextBox20.MultiLine = False
        DmsTextBox20.MultiLineSeperator = "ü"
        DmsTextBox20.Name = "DmsTextBox20"
        DmsTextBox20.Padding = New System.Windows.Forms.Padding(1)
        DmsTextBox20.Password = False
        DmsTextBox20.ReadOnly = False
        DmsTextBox20.RecordName = "Vehicle"
        DmsTextBox20.SelectionStart = 0
        DmsTextBox20.Size = New System.Drawing.Size(104, 24)
        DmsTextBox20.Svmc = 0
        DmsTextBox20.TabIndex = 11
        DmsTextBox20.Type = DorleVo.DmsTextBox.DataType.FormatPosDecimal2
        DmsTextBox20.Vmc = 1
        DmsTextBox20.WordWrap = False
        '
        'Label23
        '
        Me.Label23.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label23.ImageAlign = Nothing
        Me.Label23.Location = New System.Drawing.Point(417, 70)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(96, 13)
        Me.Label23.TabIndex = 12
        Me.Label23.Text = "Part Exchange Reg."
        Me.Label23.TextAlign = "MiddleRight"
        '
        'DmsTextBox21
        '
        DmsTextBox21.AIPrompt = ""
        DmsTextBox21.Amc = 19
        DmsTextBox21.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DmsTextBox21.Appearance.Options.UseFont = True
        DmsTextBox21.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        DmsTextBox21.DmsDataControl = Nothing
        DmsTextBox21.HintText = ""
        DmsTextBox21.IsModified = False
        DmsTextBox21.IsSage = False
        DmsTextBox21.Location = New System.Drawing.Point(536, 69)
        DmsTextBox21.MultiLine = False
        DmsTextBox21.MultiLineSeperator = "ü"
        DmsTextBox21.Name = "DmsTextBox21"
        DmsTextBox21.Padding = New System.Windows.Forms.Padding(1)
        DmsTextBox21.Password = False
        DmsTextBox21.ReadOnly = False
        DmsTextBox21.RecordName = "Vehicle"
        DmsTextBox21.SelectionStart = 0
        DmsTextBox21.Size = New System.Drawing.Size(104, 24)
        DmsTextBox21.Svmc = 0
        DmsTextBox21.TabIndex = 13
        DmsTextBox21.Type = DorleVo.DmsTextBox.DataType.FormatString
        DmsTextBox21.Vmc = 1
        DmsTextBox21.WordWrap = False


        '
        'tabDriver
        '
        Me.tabDriver.Appearance.PageClient.BackColor = System.Drawing.Color.White
        Me.tabDriver.Appearance.PageClient.Options.UseBackColor = True
        Me.tabDriver.AutoScroll = True
        Me.tabDriver.Controls.Add(Me.XtraScrollableControl9)
        Me.tabDriver.Name = "tabDriver"
        Me.tabDriver.Size = New System.Drawing.Size(1326, 440)
        Me.tabDriver.Text = "Driver Details"
        '
        'XtraScrollableControl9
        '
        Me.XtraScrollableControl9.Controls.Add(Me.btnEmail)
        Me.XtraScrollableControl9.Controls.Add(Me.btnSms)
        Me.XtraScrollableControl9.Controls.Add(Me.DmsTextBox49)
        Me.XtraScrollableControl9.Controls.Add(Me.Label63)
        Me.XtraScrollableControl9.Controls.Add(Me.DmsTextBox48)
        Me.XtraScrollableControl9.Controls.Add(Me.Label62)
        Me.XtraScrollableControl9.Controls.Add(Me.DmsTextBox47)
        Me.XtraScrollableControl9.Controls.Add(Me.Label61)
        Me.XtraScrollableControl9.Controls.Add(Me.DmsTextBox46)
        Me.XtraScrollableControl9.Controls.Add(Me.Label60)
        Me.XtraScrollableControl9.Controls.Add(Me.Label5)
        Me.XtraScrollableControl9.Controls.Add(Me.DmsTextBox5)
        Me.XtraScrollableControl9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraScrollableControl9.Location = New System.Drawing.Point(0, 0)
        Me.XtraScrollableControl9.Name = "XtraScrollableControl9"
        Me.XtraScrollableControl9.Size = New System.Drawing.Size(1326, 440)
        Me.XtraScrollableControl9.TabIndex = 0
        '
        'btnEmail
        '
        Me.btnEmail.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnEmail.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnEmail.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnEmail.Appearance.Options.UseBackColor = True
        Me.btnEmail.Appearance.Options.UseFont = True
        Me.btnEmail.Appearance.Options.UseForeColor = True
        Me.btnEmail.DefaultButton = False
        Me.btnEmail.DmsDataControl = Nothing
        Me.btnEmail.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnEmail.Location = New System.Drawing.Point(415, 145)
        Me.btnEmail.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnEmail.Name = "btnEmail"
        Me.btnEmail.Size = New System.Drawing.Size(75, 23)
        Me.btnEmail.TabIndex = 54
        Me.btnEmail.Text = "Email"
        Me.btnEmail.UseVisualStyleBackColor = False
        '
        'btnSms
        '
        Me.btnSms.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnSms.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSms.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnSms.Appearance.Options.UseBackColor = True
        Me.btnSms.Appearance.Options.UseFont = True
        Me.btnSms.Appearance.Options.UseForeColor = True
        Me.btnSms.DefaultButton = False
        Me.btnSms.DmsDataControl = Nothing
        Me.btnSms.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSms.Location = New System.Drawing.Point(415, 102)
        Me.btnSms.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnSms.Name = "btnSms"
        Me.btnSms.Size = New System.Drawing.Size(75, 23)
        Me.btnSms.TabIndex = 53
        Me.btnSms.Text = "SMS"
        Me.btnSms.UseVisualStyleBackColor = False
        '
        'DmsTextBox49
        '
        DmsTextBox49.AIPrompt = ""
        DmsTextBox49.Amc = 29
        DmsTextBox49.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DmsTextBox49.Appearance.Options.UseFont = True
        DmsTextBox49.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        DmsTextBox49.DmsDataControl = Nothing
        DmsTextBox49.HintText = ""
        DmsTextBox49.IsModified = False
        DmsTextBox49.IsSage = False
        DmsTextBox49.Location = New System.Drawing.Point(141, 186)
        DmsTextBox49.MultiLine = True
        DmsTextBox49.MultiLineSeperator = "ü"
        DmsTextBox49.Name = "DmsTextBox49"
        DmsTextBox49.Padding = New System.Windows.Forms.Padding(1)
        DmsTextBox49.Password = False
        DmsTextBox49.ReadOnly = False
        DmsTextBox49.RecordName = "Vehicle"
        DmsTextBox49.SelectionStart = 0
        DmsTextBox49.Size = New System.Drawing.Size(612, 131)
        DmsTextBox49.Svmc = 0
        DmsTextBox49.TabIndex = 52
        DmsTextBox49.Type = DorleVo.DmsTextBox.DataType.FormatString
        DmsTextBox49.Vmc = 5
        DmsTextBox49.WordWrap = False
        '
        'Label63
        '
        Me.Label63.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label63.ImageAlign = Nothing
        Me.Label63.Location = New System.Drawing.Point(78, 186)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(28, 13)
        Me.Label63.TabIndex = 51
        Me.Label63.Text = "Notes"
        Me.Label63.TextAlign = Nothing
        '
        'DmsTextBox48
        '
        DmsTextBox48.AIPrompt = ""
        DmsTextBox48.Amc = 29
        DmsTextBox48.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DmsTextBox48.Appearance.Options.UseFont = True
        DmsTextBox48.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        DmsTextBox48.DmsDataControl = Nothing
        DmsTextBox48.HintText = ""
        DmsTextBox48.IsModified = False
        DmsTextBox48.IsSage = False
        DmsTextBox48.Location = New System.Drawing.Point(141, 144)
        DmsTextBox48.MultiLine = False
        DmsTextBox48.MultiLineSeperator = "ü"
        DmsTextBox48.Name = "DmsTextBox48"
        DmsTextBox48.Padding = New System.Windows.Forms.Padding(1)
        DmsTextBox48.Password = False
        DmsTextBox48.ReadOnly = False
        DmsTextBox48.RecordName = "Vehicle"
        DmsTextBox48.SelectionStart = 0
        DmsTextBox48.Size = New System.Drawing.Size(252, 24)
        DmsTextBox48.Svmc = 0
        DmsTextBox48.TabIndex = 50
        DmsTextBox48.Type = DorleVo.DmsTextBox.DataType.Email
        DmsTextBox48.Vmc = 4
        DmsTextBox48.WordWrap = False
        '
        'Label62
        '
        Me.Label62.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label62.ImageAlign = Nothing
        Me.Label62.Location = New System.Drawing.Point(82, 144)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(24, 13)
        Me.Label62.TabIndex = 49
        Me.Label62.Text = "Email"
        Me.Label62.TextAlign = Nothing
        '
        'DmsTextBox47
        '
        DmsTextBox47.AIPrompt = ""
        DmsTextBox47.Amc = 29
        DmsTextBox47.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DmsTextBox47.Appearance.Options.UseFont = True
        DmsTextBox47.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        DmsTextBox47.DmsDataControl = Nothing
        DmsTextBox47.HintText = ""
        DmsTextBox47.IsModified = False
        DmsTextBox47.IsSage = False
        DmsTextBox47.Location = New System.Drawing.Point(141, 102)
        DmsTextBox47.MultiLine = False
        DmsTextBox47.MultiLineSeperator = "ü"
        DmsTextBox47.Name = "DmsTextBox47"
        DmsTextBox47.Padding = New System.Windows.Forms.Padding(1)
        DmsTextBox47.Password = False
        DmsTextBox47.ReadOnly = False
        DmsTextBox47.RecordName = "Vehicle"
        DmsTextBox47.SelectionStart = 0
        DmsTextBox47.Size = New System.Drawing.Size(252, 24)
        DmsTextBox47.Svmc = 0
        DmsTextBox47.TabIndex = 48
        DmsTextBox47.Type = DorleVo.DmsTextBox.DataType.FormatString
        DmsTextBox47.Vmc = 3
        DmsTextBox47.WordWrap = False
        '
        'Label61
        '
        Me.Label61.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label61.ImageAlign = Nothing
        Me.Label61.Location = New System.Drawing.Point(60, 102)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(46, 13)
        Me.Label61.TabIndex = 47
        Me.Label61.Text = "Mobile No"
        Me.Label61.TextAlign = Nothing
        '
        'DmsTextBox46
        '
        DmsTextBox46.AIPrompt = ""
        DmsTextBox46.Amc = 29
        DmsTextBox46.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DmsTextBox46.Appearance.Options.UseFont = True
        DmsTextBox46.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        DmsTextBox46.DmsDataControl = Nothing
        DmsTextBox46.HintText = ""
        DmsTextBox46.IsModified = False
        DmsTextBox46.IsSage = False
        DmsTextBox46.Location = New System.Drawing.Point(141, 60)
        DmsTextBox46.MultiLine = False
        DmsTextBox46.MultiLineSeperator = "ü"
        DmsTextBox46.Name = "DmsTextBox46"
        DmsTextBox46.Padding = New System.Windows.Forms.Padding(1)
        DmsTextBox46.Password = False
        DmsTextBox46.ReadOnly = False
        DmsTextBox46.RecordName = "Vehicle"
        DmsTextBox46.SelectionStart = 0
        DmsTextBox46.Size = New System.Drawing.Size(252, 24)
        DmsTextBox46.Svmc = 0
        DmsTextBox46.TabIndex = 46
        DmsTextBox46.Type = DorleVo.DmsTextBox.DataType.FormatString
        DmsTextBox46.Vmc = 2
        DmsTextBox46.WordWrap = False
        '
        'Label60
        '
        Me.Label60.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label60.ImageAlign = Nothing
        Me.Label60.Location = New System.Drawing.Point(56, 60)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(50, 13)
        Me.Label60.TabIndex = 45
        Me.Label60.Text = "Telephone"
        Me.Label60.TextAlign = Nothing
        '
        'Label5
        '
        Me.Label5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label5.ImageAlign = Nothing
        Me.Label5.Location = New System.Drawing.Point(42, 18)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(64, 13)
        Me.Label5.TabIndex = 44
        Me.Label5.Text = "Drivers Name"
        Me.Label5.TextAlign = Nothing
        '
        'DmsTextBox5
        '
        DmsTextBox5.AIPrompt = ""
        DmsTextBox5.Amc = 29
        DmsTextBox5.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DmsTextBox5.Appearance.Options.UseFont = True
        DmsTextBox5.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        DmsTextBox5.DmsDataControl = Nothing
        DmsTextBox5.HintText = ""
        DmsTextBox5.IsModified = False
        DmsTextBox5.IsSage = False
        DmsTextBox5.Location = New System.Drawing.Point(141, 18)
        DmsTextBox5.MultiLine = False
        DmsTextBox5.MultiLineSeperator = "ü"
        DmsTextBox5.Name = "DmsTextBox5"
        DmsTextBox5.Padding = New System.Windows.Forms.Padding(1)
        DmsTextBox5.Password = False
        DmsTextBox5.ReadOnly = False
        DmsTextBox5.RecordName = "Vehicle"
        DmsTextBox5.SelectionStart = 0
        DmsTextBox5.Size = New System.Drawing.Size(252, 24)
        DmsTextBox5.Svmc = 0
        DmsTextBox5.TabIndex = 43
        DmsTextBox5.Type = DorleVo.DmsTextBox.DataType.FormatString
        DmsTextBox5.Vmc = 1
        DmsTextBox5.WordWrap = False
        '
        'TabPage1
        '
        Me.TabPage1.Appearance.PageClient.BackColor = System.Drawing.Color.White
        Me.TabPage1.Appearance.PageClient.Options.UseBackColor = True
        Me.TabPage1.Controls.Add(Me.XtraScrollableControl10)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(1326, 440)
        Me.TabPage1.Text = "Security"
        '
        'XtraScrollableControl10
        '
        Me.XtraScrollableControl10.Controls.Add(Me.DmsTextBox35)
        Me.XtraScrollableControl10.Controls.Add(Me.Label45)
        Me.XtraScrollableControl10.Controls.Add(Me.DmsTextBox15)
        Me.XtraScrollableControl10.Controls.Add(Me.DmsTextBox14)
        Me.XtraScrollableControl10.Controls.Add(Me.DmsTextBox12)
        Me.XtraScrollableControl10.Controls.Add(Me.DmsTextBox11)
        Me.XtraScrollableControl10.Controls.Add(Me.DmsTextBox10)
        Me.XtraScrollableControl10.Controls.Add(Me.DmsTextBox9)
        Me.XtraScrollableControl10.Controls.Add(Me.DmsTextBox8)
        Me.XtraScrollableControl10.Controls.Add(Me.DmsTextBox7)
        Me.XtraScrollableControl10.Controls.Add(Me.DmsTextBox6)
        Me.XtraScrollableControl10.Controls.Add(Me.Label16)
        Me.XtraScrollableControl10.Controls.Add(Me.Label15)
        Me.XtraScrollableControl10.Controls.Add(Me.Label14)
        Me.XtraScrollableControl10.Controls.Add(Me.Label13)
        Me.XtraScrollableControl10.Controls.Add(Me.Label12)
        Me.XtraScrollableControl10.Controls.Add(Me.Label11)
        Me.XtraScrollableControl10.Controls.Add(Me.Label8)
        Me.XtraScrollableControl10.Controls.Add(Me.Label7)
        Me.XtraScrollableControl10.Controls.Add(Me.Label6)
        Me.XtraScrollableControl10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraScrollableControl10.Location = New System.Drawing.Point(0, 0)
        Me.XtraScrollableControl10.Name = "XtraScrollableControl10"
        Me.XtraScrollableControl10.Size = New System.Drawing.Size(1326, 440)
        Me.XtraScrollableControl10.TabIndex = 0
        '
        'DmsTextBox35
        '
        DmsTextBox35.AIPrompt = ""
        DmsTextBox35.Amc = 8
        DmsTextBox35.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DmsTextBox35.Appearance.Options.UseFont = True
        DmsTextBox35.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        DmsTextBox35.DmsDataControl = Nothing
        DmsTextBox35.HintText = ""
        DmsTextBox35.IsModified = False
        DmsTextBox35.IsSage = False
        DmsTextBox35.Location = New System.Drawing.Point(156, 21)
        DmsTextBox35.MultiLine = False
        DmsTextBox35.MultiLineSeperator = "ü"
        DmsTextBox35.Name = "DmsTextBox35"
        DmsTextBox35.Padding = New System.Windows.Forms.Padding(1)
        DmsTextBox35.Password = False
        DmsTextBox35.ReadOnly = False
        DmsTextBox35.RecordName = "Vehicle"
        DmsTextBox35.SelectionStart = 0
        DmsTextBox35.Size = New System.Drawing.Size(228, 24)
        DmsTextBox35.Svmc = 0
        DmsTextBox35.TabIndex = 69
        DmsTextBox35.Type = DorleVo.DmsTextBox.DataType.FormatString
        DmsTextBox35.Vmc = 1
        DmsTextBox35.WordWrap = False
        '
        'Label45
        '
        Me.Label45.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label45.ImageAlign = Nothing
        Me.Label45.Location = New System.Drawing.Point(69, 21)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(33, 13)
        Me.Label45.TabIndex = 70
        Me.Label45.Text = "VIN No"
        Me.Label45.TextAlign = Nothing
        '
        'DmsTextBox15
        '
        DmsTextBox15.AIPrompt = ""
        DmsTextBox15.Amc = 25
        DmsTextBox15.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DmsTextBox15.Appearance.Options.UseFont = True
        DmsTextBox15.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        DmsTextBox15.DmsDataControl = Nothing
        DmsTextBox15.HintText = ""
        DmsTextBox15.IsModified = False
        DmsTextBox15.IsSage = False
        DmsTextBox15.Location = New System.Drawing.Point(156, 105)
        DmsTextBox15.MultiLine = False
        DmsTextBox15.MultiLineSeperator = "ü"
        DmsTextBox15.Name = "DmsTextBox15"
        DmsTextBox15.Padding = New System.Windows.Forms.Padding(1)
        DmsTextBox15.Password = False
        DmsTextBox15.ReadOnly = False
        DmsTextBox15.RecordName = "Vehicle"
        DmsTextBox15.SelectionStart = 0
        DmsTextBox15.Size = New System.Drawing.Size(228, 24)
        DmsTextBox15.Svmc = 0
        DmsTextBox15.TabIndex = 52
        DmsTextBox15.Type = DorleVo.DmsTextBox.DataType.FormatString
        DmsTextBox15.Vmc = 2
        DmsTextBox15.WordWrap = False

        '
        'DmsTextBox14
        '
        DmsTextBox14.AIPrompt = ""
        DmsTextBox14.Amc = 25
        DmsTextBox14.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DmsTextBox14.Appearance.Options.UseFont = True
        DmsTextBox14.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        DmsTextBox14.DmsDataControl = Nothing
        DmsTextBox14.HintText = ""
        DmsTextBox14.IsModified = False
        DmsTextBox14.IsSage = False
        DmsTextBox14.Location = New System.Drawing.Point(156, 147)
        DmsTextBox14.MultiLine = False
        DmsTextBox14.MultiLineSeperator = "ü"
        DmsTextBox14.Name = "DmsTextBox14"
        DmsTextBox14.Padding = New System.Windows.Forms.Padding(1)
        DmsTextBox14.Password = False
        DmsTextBox14.ReadOnly = False
        DmsTextBox14.RecordName = "Vehicle"
        DmsTextBox14.SelectionStart = 0
        DmsTextBox14.Size = New System.Drawing.Size(228, 24)
        DmsTextBox14.Svmc = 0
        DmsTextBox14.TabIndex = 53
        DmsTextBox14.Type = DorleVo.DmsTextBox.DataType.FormatString
        DmsTextBox14.Vmc = 3
        DmsTextBox14.WordWrap = False
        '
        'DmsTextBox12
        '
        DmsTextBox12.AIPrompt = ""
        DmsTextBox12.Amc = 25
        DmsTextBox12.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DmsTextBox12.Appearance.Options.UseFont = True
        DmsTextBox12.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        DmsTextBox12.DmsDataControl = Nothing
        DmsTextBox12.HintText = ""
        DmsTextBox12.IsModified = False
        DmsTextBox12.IsSage = False
        DmsTextBox12.Location = New System.Drawing.Point(156, 399)
        DmsTextBox12.MultiLine = False
        DmsTextBox12.MultiLineSeperator = "ü"
        DmsTextBox12.Name = "DmsTextBox12"
        DmsTextBox12.Padding = New System.Windows.Forms.Padding(1)
        DmsTextBox12.Password = False
        DmsTextBox12.ReadOnly = False
        DmsTextBox12.RecordName = "Vehicle"
        DmsTextBox12.SelectionStart = 0
        DmsTextBox12.Size = New System.Drawing.Size(228, 24)
        DmsTextBox12.Svmc = 0
        DmsTextBox12.TabIndex = 68
        DmsTextBox12.Type = DorleVo.DmsTextBox.DataType.FormatString
        DmsTextBox12.Vmc = 9
        DmsTextBox12.WordWrap = False
        '
        'DmsTextBox11
        '
        DmsTextBox11.AIPrompt = ""
        DmsTextBox11.Amc = 25
        DmsTextBox11.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DmsTextBox11.Appearance.Options.UseFont = True
        DmsTextBox11.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        DmsTextBox11.DmsDataControl = Nothing
        DmsTextBox11.HintText = ""
        DmsTextBox11.IsModified = False
        DmsTextBox11.IsSage = False
        DmsTextBox11.Location = New System.Drawing.Point(156, 357)
        DmsTextBox11.MultiLine = False
        DmsTextBox11.MultiLineSeperator = "ü"
        DmsTextBox11.Name = "DmsTextBox11"
        DmsTextBox11.Padding = New System.Windows.Forms.Padding(1)
        DmsTextBox11.Password = False
        DmsTextBox11.ReadOnly = False
        DmsTextBox11.RecordName = "Vehicle"
        DmsTextBox11.SelectionStart = 0
        DmsTextBox11.Size = New System.Drawing.Size(228, 24)
        DmsTextBox11.Svmc = 0
        DmsTextBox11.TabIndex = 58
        DmsTextBox11.Type = DorleVo.DmsTextBox.DataType.FormatString
        DmsTextBox11.Vmc = 8
        DmsTextBox11.WordWrap = False
        '
        'DmsTextBox10
        '
        DmsTextBox10.AIPrompt = ""
        DmsTextBox10.Amc = 25
        DmsTextBox10.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DmsTextBox10.Appearance.Options.UseFont = True
        DmsTextBox10.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        DmsTextBox10.DmsDataControl = Nothing
        DmsTextBox10.HintText = ""
        DmsTextBox10.IsModified = False
        DmsTextBox10.IsSage = False
        DmsTextBox10.Location = New System.Drawing.Point(156, 315)
        DmsTextBox10.MultiLine = False
        DmsTextBox10.MultiLineSeperator = "ü"
        DmsTextBox10.Name = "DmsTextBox10"
        DmsTextBox10.Padding = New System.Windows.Forms.Padding(1)
        DmsTextBox10.Password = False
        DmsTextBox10.ReadOnly = False
        DmsTextBox10.RecordName = "Vehicle"
        DmsTextBox10.SelectionStart = 0
        DmsTextBox10.Size = New System.Drawing.Size(228, 24)
        DmsTextBox10.Svmc = 0
        DmsTextBox10.TabIndex = 57
        DmsTextBox10.Type = DorleVo.DmsTextBox.DataType.FormatString
        DmsTextBox10.Vmc = 7
        DmsTextBox10.WordWrap = False
        '
        'DmsTextBox9
        '
        DmsTextBox9.AIPrompt = ""
        DmsTextBox9.Amc = 25
        DmsTextBox9.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DmsTextBox9.Appearance.Options.UseFont = True
        DmsTextBox9.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        DmsTextBox9.DmsDataControl = Nothing
        DmsTextBox9.HintText = ""
        DmsTextBox9.IsModified = False
        DmsTextBox9.IsSage = False
        DmsTextBox9.Location = New System.Drawing.Point(156, 273)
        DmsTextBox9.MultiLine = False
        DmsTextBox9.MultiLineSeperator = "ü"
        DmsTextBox9.Name = "DmsTextBox9"
        DmsTextBox9.Padding = New System.Windows.Forms.Padding(1)
        DmsTextBox9.Password = False
        DmsTextBox9.ReadOnly = False
        DmsTextBox9.RecordName = "Vehicle"
        DmsTextBox9.SelectionStart = 0
        DmsTextBox9.Size = New System.Drawing.Size(228, 24)
        DmsTextBox9.Svmc = 0
        DmsTextBox9.TabIndex = 56
        DmsTextBox9.Type = DorleVo.DmsTextBox.DataType.FormatString
        DmsTextBox9.Vmc = 6
        DmsTextBox9.WordWrap = False
        '
        'DmsTextBox8
        '
        DmsTextBox8.AIPrompt = ""
        DmsTextBox8.Amc = 25
        DmsTextBox8.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DmsTextBox8.Appearance.Options.UseFont = True
        DmsTextBox8.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        DmsTextBox8.DmsDataControl = Nothing
        DmsTextBox8.HintText = ""
        DmsTextBox8.IsModified = False
        DmsTextBox8.IsSage = False
        DmsTextBox8.Location = New System.Drawing.Point(156, 231)
        DmsTextBox8.MultiLine = False
        DmsTextBox8.MultiLineSeperator = "ü"
        DmsTextBox8.Name = "DmsTextBox8"
        DmsTextBox8.Padding = New System.Windows.Forms.Padding(1)
        DmsTextBox8.Password = False
        DmsTextBox8.ReadOnly = False
        DmsTextBox8.RecordName = "Vehicle"
        DmsTextBox8.SelectionStart = 0
        DmsTextBox8.Size = New System.Drawing.Size(228, 24)
        DmsTextBox8.Svmc = 0
        DmsTextBox8.TabIndex = 55
        DmsTextBox8.Type = DorleVo.DmsTextBox.DataType.FormatString
        DmsTextBox8.Vmc = 5
        DmsTextBox8.WordWrap = False
        '
        'DmsTextBox7
        '
        DmsTextBox7.AIPrompt = ""
        DmsTextBox7.Amc = 25
        DmsTextBox7.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DmsTextBox7.Appearance.Options.UseFont = True
        DmsTextBox7.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        DmsTextBox7.DmsDataControl = Nothing
        DmsTextBox7.HintText = ""
        DmsTextBox7.IsModified = False
        DmsTextBox7.IsSage = False
        DmsTextBox7.Location = New System.Drawing.Point(156, 189)
        DmsTextBox7.MultiLine = False
        DmsTextBox7.MultiLineSeperator = "ü"
        DmsTextBox7.Name = "DmsTextBox7"
        DmsTextBox7.Padding = New System.Windows.Forms.Padding(1)
        DmsTextBox7.Password = False
        DmsTextBox7.ReadOnly = False
        DmsTextBox7.RecordName = "Vehicle"
        DmsTextBox7.SelectionStart = 0
        DmsTextBox7.Size = New System.Drawing.Size(228, 24)
        DmsTextBox7.Svmc = 0
        DmsTextBox7.TabIndex = 54

    End Sub
End Class
