Imports TalvoTia
Imports DorleVo
Imports DmsObjects
Imports DmsManufacturerInterfaces

Partial Class frmEnquiryNew
    Inherits TalvoTia.frmDmsBase
    Implements iEnquiry

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        tabPx.Controls.Add(LkpVehicleType2)
        tabPx.Controls.Add(Label31)
        tabPx.Controls.Add(txtCustomerPrice)
        tabPx.Controls.Add(DmsButton3)
        tabPx.Controls.Add(Label26)
        tabPx.Controls.Add(Label34)
        tabPx.Controls.Add(DmsTextBox18)
        tabPx.Controls.Add(Label25)
        tabPx.Controls.Add(txtSiv)
        tabPx.Controls.Add(lblBoatName)
        tabPx.Controls.Add(Label29)
        tabPx.Controls.Add(DmsModel2)
        tabPx.Controls.Add(Label33)
        tabPx.Controls.Add(txtVatStatus2)
        tabPx.Controls.Add(txtRefurbCost)
        tabPx.Controls.Add(Label30)
        tabPx.Controls.Add(dmsTxtBoatName)
        tabPx.Controls.Add(Label32)
        tabPx.Controls.Add(dmsBtnMultiPxView)
        tabPx.Controls.Add(DmsTextBox16)
        tabPx.Controls.Add(Label999)
        tabPx.Controls.Add(DmsTextBox17)
        tabPx.Controls.Add(Label27)
        tabPx.Controls.Add(DmsTextBox15)
        tabPx.Controls.Add(DmsTextBox5)
        tabPx.Controls.Add(btnHpiLookup)
        tabPx.Controls.Add(DmsCheckBox1)
        tabPx.Controls.Add(Label16)
        '
        'tabPx
        '
        tabPx.Name = "tabPx"
        tabPx.Size = New System.Drawing.Size(1044, 441)
        tabPx.Text = "Part Exchange"
        '
        'DmsGroupControl1
        '
        DmsGroupControl1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(252, Byte), Integer))
        DmsGroupControl1.Appearance.Options.UseBackColor = True
        DmsGroupControl1.Controls.Add(DmsTextBox31)
        DmsGroupControl1.Controls.Add(DmsLabel4)
        DmsGroupControl1.Controls.Add(DmsTextBox28)
        DmsGroupControl1.Controls.Add(DmsTextBox29)
        DmsGroupControl1.Controls.Add(DmsTextBox30)
        DmsGroupControl1.Controls.Add(DmsLabel6)
        DmsGroupControl1.Controls.Add(DmsLabel7)
        DmsGroupControl1.Controls.Add(DmsLabel8)
        DmsGroupControl1.Location = New System.Drawing.Point(615, 113)
        DmsGroupControl1.Name = "DmsGroupControl1"
        DmsGroupControl1.Padding = New System.Windows.Forms.Padding(2)
        DmsGroupControl1.Size = New System.Drawing.Size(216, 139)
        DmsGroupControl1.TabIndex = 137
        DmsGroupControl1.Text = "Guide Valuation"
        '
        'DmsTextBox31
        '
        DmsTextBox31.AIPrompt = ""
        DmsTextBox31.Amc = 155
        DmsTextBox31.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DmsTextBox31.Appearance.Options.UseFont = True
        DmsTextBox31.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        DmsTextBox31.DmsDataControl = Nothing
        DmsTextBox31.HintText = ""
        DmsTextBox31.IsModified = False
        DmsTextBox31.IsSage = False
        DmsTextBox31.Location = New System.Drawing.Point(68, 110)
        DmsTextBox31.MultiLine = False
        DmsTextBox31.MultiLineSeperator = "ü"
        DmsTextBox31.Name = "DmsTextBox31"
        DmsTextBox31.Padding = New System.Windows.Forms.Padding(1)
        DmsTextBox31.Password = False
        DmsTextBox31.ReadOnly = True
        DmsTextBox31.RecordName = "Enquiry"
        DmsTextBox31.ScrollBars = System.Windows.Forms.ScrollBars.None
        DmsTextBox31.SelectionStart = 0
        DmsTextBox31.Size = New System.Drawing.Size(120, 25)
        DmsTextBox31.Svmc = 1
        DmsTextBox31.TabIndex = 124
        DmsTextBox31.Type = DmsTextBox.DataType.dTyCurrencyD2
        DmsTextBox31.Vmc = 1
        DmsTextBox31.WordWrap = False
        '
        'DmsLabel4
        '
        DmsLabel4.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DmsLabel4.Appearance.Options.UseFont = True
        DmsLabel4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        DmsLabel4.ImageAlign = Nothing
        DmsLabel4.Location = New System.Drawing.Point(13, 110)
        DmsLabel4.Name = "DmsLabel4"
        DmsLabel4.Size = New System.Drawing.Size(49, 13)
        DmsLabel4.TabIndex = 123
        DmsLabel4.Text = "< Average"
        DmsLabel4.TextAlign = "MiddleLeft"
        '
        'DmsTextBox28
        '
        DmsTextBox28.AIPrompt = ""
        DmsTextBox28.Amc = 154
        DmsTextBox28.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DmsTextBox28.Appearance.Options.UseFont = True
        DmsTextBox28.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        DmsTextBox28.DmsDataControl = Nothing
        DmsTextBox28.HintText = ""
        DmsTextBox28.IsModified = False
        DmsTextBox28.IsSage = False
        DmsTextBox28.Location = New System.Drawing.Point(68, 83)
        DmsTextBox28.MultiLine = False
        DmsTextBox28.MultiLineSeperator = "ü"
        DmsTextBox28.Name = "DmsTextBox28"
        DmsTextBox28.Padding = New System.Windows.Forms.Padding(1)
        DmsTextBox28.Password = False
        DmsTextBox28.ReadOnly = True
        DmsTextBox28.RecordName = "Enquiry"
        DmsTextBox28.ScrollBars = System.Windows.Forms.ScrollBars.None
        DmsTextBox28.SelectionStart = 0
        DmsTextBox28.Size = New System.Drawing.Size(120, 25)
        DmsTextBox28.Svmc = 1
        DmsTextBox28.TabIndex = 122
        DmsTextBox28.Type = DmsTextBox.DataType.dTyCurrencyD2
        DmsTextBox28.Vmc = 1
        DmsTextBox28.WordWrap = False
        '
        'DmsTextBox29
        '
        DmsTextBox29.AIPrompt = ""
        DmsTextBox29.Amc = 153
        DmsTextBox29.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DmsTextBox29.Appearance.Options.UseFont = True
        DmsTextBox29.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        DmsTextBox29.DmsDataControl = Nothing
        DmsTextBox29.HintText = ""
        DmsTextBox29.IsModified = False
        DmsTextBox29.IsSage = False
        DmsTextBox29.Location = New System.Drawing.Point(68, 55)
        DmsTextBox29.MultiLine = False
        DmsTextBox29.MultiLineSeperator = "ü"
        DmsTextBox29.Name = "DmsTextBox29"
        DmsTextBox29.Padding = New System.Windows.Forms.Padding(1)
        DmsTextBox29.Password = False
        DmsTextBox29.ReadOnly = True
        DmsTextBox29.RecordName = "Enquiry"
        DmsTextBox29.ScrollBars = System.Windows.Forms.ScrollBars.None
        DmsTextBox29.SelectionStart = 0
        DmsTextBox29.Size = New System.Drawing.Size(120, 27)
        DmsTextBox29.Svmc = 1
        DmsTextBox29.TabIndex = 121
        DmsTextBox29.Type = DmsTextBox.DataType.dTyCurrencyD2
        DmsTextBox29.Vmc = 1
        DmsTextBox29.WordWrap = False
        '
        'DmsTextBox30
        '
        DmsTextBox30.AIPrompt = ""
        DmsTextBox30.Amc = 152
        DmsTextBox30.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DmsTextBox30.Appearance.Options.UseFont = True
        DmsTextBox30.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        DmsTextBox30.DmsDataControl = Nothing
        DmsTextBox30.HintText = ""
        DmsTextBox30.IsModified = False
        DmsTextBox30.IsSage = False
        DmsTextBox30.Location = New System.Drawing.Point(68, 27)
        DmsTextBox30.MultiLine = False
        DmsTextBox30.MultiLineSeperator = "ü"
        DmsTextBox30.Name = "DmsTextBox30"
        DmsTextBox30.Padding = New System.Windows.Forms.Padding(1)
        DmsTextBox30.Password = False
        DmsTextBox30.ReadOnly = True
        DmsTextBox30.RecordName = "Enquiry"
        DmsTextBox30.ScrollBars = System.Windows.Forms.ScrollBars.None
        DmsTextBox30.SelectionStart = 0
        DmsTextBox30.Size = New System.Drawing.Size(120, 27)
        DmsTextBox30.Svmc = 1
        DmsTextBox30.TabIndex = 120
        DmsTextBox30.Type = DmsTextBox.DataType.dTyCurrencyD2
        DmsTextBox30.Vmc = 1
        DmsTextBox30.WordWrap = False
        '
        'DmsLabel6
        '
        DmsLabel6.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DmsLabel6.Appearance.Options.UseFont = True
        DmsLabel6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        DmsLabel6.ImageAlign = Nothing
        DmsLabel6.Location = New System.Drawing.Point(31, 27)
        DmsLabel6.Name = "DmsLabel6"
        DmsLabel6.Size = New System.Drawing.Size(27, 13)
        DmsLabel6.TabIndex = 117
        DmsLabel6.Text = "Retail"
        DmsLabel6.TextAlign = "MiddleLeft"
        '
        'DmsLabel7
        '
        DmsLabel7.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DmsLabel7.Appearance.Options.UseFont = True
        DmsLabel7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        DmsLabel7.ImageAlign = Nothing
        DmsLabel7.Location = New System.Drawing.Point(28, 55)
        DmsLabel7.Name = "DmsLabel7"
        DmsLabel7.Size = New System.Drawing.Size(26, 13)
        DmsLabel7.TabIndex = 118
        DmsLabel7.Text = "Good"
        DmsLabel7.TextAlign = "MiddleLeft"
        '
        'DmsLabel8
        '
        DmsLabel8.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DmsLabel8.Appearance.Options.UseFont = True
        DmsLabel8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        DmsLabel8.ImageAlign = Nothing
        DmsLabel8.Location = New System.Drawing.Point(20, 83)
        DmsLabel8.Name = "DmsLabel8"
        DmsLabel8.Size = New System.Drawing.Size(40, 13)
        DmsLabel8.TabIndex = 119
        DmsLabel8.Text = "Average"
        DmsLabel8.TextAlign = "MiddleLeft"
        '
        'DmsLabel3
        '
        DmsLabel3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        DmsLabel3.ImageAlign = Nothing
        DmsLabel3.Location = New System.Drawing.Point(12, 253)
        DmsLabel3.Name = "DmsLabel3"
        DmsLabel3.Size = New System.Drawing.Size(45, 13)
        DmsLabel3.TabIndex = 136
        DmsLabel3.Text = "Condition"
        DmsLabel3.TextAlign = "MiddleRight"
        '
        'DmsLookup9
        '
        DmsLookup9.AllowCreate = False
        DmsLookup9.Amc = 135
        DmsLookup9.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DmsLookup9.Appearance.Options.UseFont = True
        DmsLookup9.CacheResults = True
        DmsLookup9.DefaultValue = Nothing
        DmsLookup9.Description = Nothing
        DmsLookup9.DmsDataControl = Nothing
        DmsLookup9.DmsRecordName = "enquiry"
        DmsLookup9.IsCompany = False
        DmsLookup9.Location = New System.Drawing.Point(101, 253)
        DmsLookup9.LookupAmc = "1"
        DmsLookup9.LookupData = ""
        DmsLookup9.LookupFileName = "DMS.TEXT"
        DmsLookup9.LookupItemName = "AUTOTRADER.CONDITIONS"
        DmsLookup9.Name = "DmsLookup9"
        DmsLookup9.Size = New System.Drawing.Size(170, 24)
        DmsLookup9.Svmc = 0
        DmsLookup9.TabIndex = 135
        DmsLookup9.Value = Nothing
        DmsLookup9.Vmc = 4
        '
        'DmsLabel29
        '
        DmsLabel29.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        DmsLabel29.ImageAlign = Nothing
        DmsLabel29.Location = New System.Drawing.Point(12, 212)
        DmsLabel29.Name = "DmsLabel29"
        DmsLabel29.Size = New System.Drawing.Size(70, 13)
        DmsLabel29.TabIndex = 134
        DmsLabel29.Text = "Chassis/Vin No"
        DmsLabel29.TextAlign = "MiddleRight"
        '
        'DmsTextBox47
        '
        DmsTextBox47.AIPrompt = ""
        DmsTextBox47.Amc = 67
        DmsTextBox47.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DmsTextBox47.Appearance.Options.UseFont = True
        DmsTextBox47.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        DmsTextBox47.DmsDataControl = Nothing
        DmsTextBox47.HintText = ""
        DmsTextBox47.IsModified = False
        DmsTextBox47.IsSage = False
        DmsTextBox47.Location = New System.Drawing.Point(101, 212)
        DmsTextBox47.MultiLine = False
        DmsTextBox47.MultiLineSeperator = "ü"
        DmsTextBox47.Name = "DmsTextBox47"
        DmsTextBox47.Padding = New System.Windows.Forms.Padding(1)
        DmsTextBox47.Password = False
        DmsTextBox47.ReadOnly = False
        DmsTextBox47.RecordName = "Enquiry"
        DmsTextBox47.ScrollBars = System.Windows.Forms.ScrollBars.None
        DmsTextBox47.SelectionStart = 0
        DmsTextBox47.Size = New System.Drawing.Size(232, 24)
        DmsTextBox47.Svmc = 0
        DmsTextBox47.TabIndex = 133
        DmsTextBox47.Type = DmsTextBox.DataType.dTyTextUC
        DmsTextBox47.Vmc = 0
        DmsTextBox47.WordWrap = False
        '
        'DmsLabel22
        '
        DmsLabel22.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        DmsLabel22.ImageAlign = Nothing
        DmsLabel22.Location = New System.Drawing.Point(18, 313)
        DmsLabel22.Name = "DmsLabel22"
        DmsLabel22.Size = New System.Drawing.Size(92, 13)
        DmsLabel22.TabIndex = 132
        DmsLabel22.Text = "Underwriting Notes"
        DmsLabel22.TextAlign = "MiddleLeft"
        '
        'txtUnderWritten
        '
        txtUnderWritten.AIPrompt = ""
        txtUnderWritten.Amc = 64
        txtUnderWritten.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtUnderWritten.Appearance.Options.UseFont = True
        txtUnderWritten.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        txtUnderWritten.DmsDataControl = Nothing
        txtUnderWritten.HintText = ""
        txtUnderWritten.IsModified = False
        txtUnderWritten.IsSage = False
        txtUnderWritten.Location = New System.Drawing.Point(116, 313)
        txtUnderWritten.MultiLine = True
        txtUnderWritten.MultiLineSeperator = "~"
        txtUnderWritten.Name = "txtUnderWritten"
        txtUnderWritten.Padding = New System.Windows.Forms.Padding(1)
        txtUnderWritten.Password = False
        txtUnderWritten.ReadOnly = False
        txtUnderWritten.RecordName = "Enquiry"
        txtUnderWritten.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        txtUnderWritten.SelectionStart = 0
        txtUnderWritten.Size = New System.Drawing.Size(461, 89)
        txtUnderWritten.Svmc = 0
        txtUnderWritten.TabIndex = 53
        txtUnderWritten.Type = DmsTextBox.DataType.dTyNone
        txtUnderWritten.Vmc = 0
        txtUnderWritten.WordWrap = False
        '
        'GroupBox3
        '
        GroupBox3.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(252, Byte), Integer))
        GroupBox3.Appearance.Options.UseBackColor = True
        GroupBox3.Controls.Add(Label42)
        GroupBox3.Controls.Add(lblTotRefurb)
        GroupBox3.Controls.Add(DmsTextBox22)
        GroupBox3.Controls.Add(DmsTextBox21)
        GroupBox3.Controls.Add(DmsTextBox20)
        GroupBox3.Controls.Add(Label38)
        GroupBox3.Controls.Add(Label39)
        GroupBox3.Controls.Add(Label40)
        GroupBox3.Location = New System.Drawing.Point(615, 263)
        GroupBox3.Name = "GroupBox3"
        GroupBox3.Padding = New System.Windows.Forms.Padding(2)
        GroupBox3.Size = New System.Drawing.Size(216, 139)
        GroupBox3.TabIndex = 123
        GroupBox3.Text = "Recon Costs"
        '
        'Label42
        '
        Label42.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label42.Appearance.Options.UseFont = True
        Label42.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Label42.ImageAlign = Nothing
        Label42.Location = New System.Drawing.Point(26, 113)
        Label42.Name = "Label42"
        Label42.Size = New System.Drawing.Size(29, 13)
        Label42.TabIndex = 124
        Label42.Text = "Total"
        Label42.TextAlign = "MiddleLeft"
        '
        'lblTotRefurb
        '
        lblTotRefurb.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblTotRefurb.Appearance.Options.UseFont = True
        lblTotRefurb.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        lblTotRefurb.ImageAlign = Nothing
        lblTotRefurb.Location = New System.Drawing.Point(109, 114)
        lblTotRefurb.Name = "lblTotRefurb"
        lblTotRefurb.Size = New System.Drawing.Size(26, 13)
        lblTotRefurb.TabIndex = 123
        lblTotRefurb.Text = "0.00"
        lblTotRefurb.TextAlign = "MiddleRight"
        '
        'DmsTextBox22
        '
        DmsTextBox22.AIPrompt = ""
        DmsTextBox22.Amc = 95
        DmsTextBox22.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DmsTextBox22.Appearance.Options.UseFont = True
        DmsTextBox22.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        DmsTextBox22.DmsDataControl = Nothing
        DmsTextBox22.HintText = ""
        DmsTextBox22.IsModified = False
        DmsTextBox22.IsSage = False
        DmsTextBox22.Location = New System.Drawing.Point(68, 83)
        DmsTextBox22.MultiLine = False
        DmsTextBox22.MultiLineSeperator = "ü"
        DmsTextBox22.Name = "DmsTextBox22"
        DmsTextBox22.Padding = New System.Windows.Forms.Padding(1)
        DmsTextBox22.Password = False
        DmsTextBox22.ReadOnly = False
        DmsTextBox22.RecordName = "Enquiry"
        DmsTextBox22.ScrollBars = System.Windows.Forms.ScrollBars.None
        DmsTextBox22.SelectionStart = 0
        DmsTextBox22.Size = New System.Drawing.Size(120, 25)
        DmsTextBox22.Svmc = 1
        DmsTextBox22.TabIndex = 122
        DmsTextBox22.Type = DmsTextBox.DataType.dTySmallCurrency
        DmsTextBox22.Vmc = 3
        DmsTextBox22.WordWrap = False
        '
        'DmsTextBox21
        '
        DmsTextBox21.AIPrompt = ""
        DmsTextBox21.Amc = 95
        DmsTextBox21.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DmsTextBox21.Appearance.Options.UseFont = True
        DmsTextBox21.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        DmsTextBox21.DmsDataControl = Nothing
        DmsTextBox21.HintText = ""
        DmsTextBox21.IsModified = False
        DmsTextBox21.IsSage = False
        DmsTextBox21.Location = New System.Drawing.Point(68, 55)
        DmsTextBox21.MultiLine = False
        DmsTextBox21.MultiLineSeperator = "ü"
        DmsTextBox21.Name = "DmsTextBox21"
        DmsTextBox21.Padding = New System.Windows.Forms.Padding(1)
        DmsTextBox21.Password = False
        DmsTextBox21.ReadOnly = False
        DmsTextBox21.RecordName = "Enquiry"
        DmsTextBox21.ScrollBars = System.Windows.Forms.ScrollBars.None
        DmsTextBox21.SelectionStart = 0
        DmsTextBox21.Size = New System.Drawing.Size(120, 27)
        DmsTextBox21.Svmc = 1
        DmsTextBox21.TabIndex = 121
        DmsTextBox21.Type = DmsTextBox.DataType.dTySmallCurrency
        DmsTextBox21.Vmc = 2
        DmsTextBox21.WordWrap = False
        '
        'DmsTextBox20
        '
        DmsTextBox20.AIPrompt = ""
        DmsTextBox20.Amc = 95
        DmsTextBox20.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DmsTextBox20.Appearance.Options.UseFont = True
        DmsTextBox20.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        DmsTextBox20.DmsDataControl = Nothing
        DmsTextBox20.HintText = ""
        DmsTextBox20.IsModified = False
        DmsTextBox20.IsSage = False
        DmsTextBox20.Location = New System.Drawing.Point(68, 27)
        DmsTextBox20.MultiLine = False
        DmsTextBox20.MultiLineSeperator = "ü"
        DmsTextBox20.Name = "DmsTextBox20"
        DmsTextBox20.Padding = New System.Windows.Forms.Padding(1)
        DmsTextBox20.Password = False
        DmsTextBox20.ReadOnly = False
        DmsTextBox20.RecordName = "Enquiry"
        DmsTextBox20.ScrollBars = System.Windows.Forms.ScrollBars.None
        DmsTextBox20.SelectionStart = 0
        DmsTextBox20.Size = New System.Drawing.Size(120, 27)
        DmsTextBox20.Svmc = 1
        DmsTextBox20.TabIndex = 120
        DmsTextBox20.Type = DmsTextBox.DataType.dTySmallCurrency
        DmsTextBox20.Vmc = 1
        DmsTextBox20.WordWrap = False
        '
        'Label38
        '
        Label38.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label38.Appearance.Options.UseFont = True
        Label38.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Label38.ImageAlign = Nothing
        Label38.Location = New System.Drawing.Point(31, 27)
        Label38.Name = "Label38"
        Label38.Size = New System.Drawing.Size(24, 13)
        Label38.TabIndex = 117
        Label38.Text = "Paint"
        Label38.TextAlign = "MiddleLeft"
        '
        'Label39
        '
        Label39.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label39.Appearance.Options.UseFont = True
        Label39.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Label39.ImageAlign = Nothing
        Label39.Location = New System.Drawing.Point(28, 55)
        Label39.Name = "Label39"
        Label39.Size = New System.Drawing.Size(27, 13)
        Label39.TabIndex = 118
        Label39.Text = "Mech"
        Label39.TextAlign = "MiddleLeft"
        '
        'Label40
        '
        Label40.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label40.Appearance.Options.UseFont = True
        Label40.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Label40.ImageAlign = Nothing
        Label40.Location = New System.Drawing.Point(20, 83)
        Label40.Name = "Label40"
        Label40.Size = New System.Drawing.Size(35, 13)
        Label40.TabIndex = 119
        Label40.Text = "Internal"
        Label40.TextAlign = "MiddleLeft"
        '
        'DmsTextBox38
        '
        DmsTextBox38.AIPrompt = ""
        DmsTextBox38.Amc = 65
        DmsTextBox38.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DmsTextBox38.Appearance.Options.UseFont = True
        DmsTextBox38.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        DmsTextBox38.DmsDataControl = Nothing
        DmsTextBox38.Enabled = False
        DmsTextBox38.HintText = ""
        DmsTextBox38.IsModified = False
        DmsTextBox38.IsSage = False
        DmsTextBox38.Location = New System.Drawing.Point(705, 57)
        DmsTextBox38.MultiLine = False
        DmsTextBox38.MultiLineSeperator = "ü"
        DmsTextBox38.Name = "DmsTextBox38"
        DmsTextBox38.Padding = New System.Windows.Forms.Padding(1)
        DmsTextBox38.Password = False
        DmsTextBox38.ReadOnly = False
        DmsTextBox38.RecordName = "Enquiry"
        DmsTextBox38.ScrollBars = System.Windows.Forms.ScrollBars.None
        DmsTextBox38.SelectionStart = 0
        DmsTextBox38.Size = New System.Drawing.Size(102, 24)
        DmsTextBox38.Svmc = 0
        DmsTextBox38.TabIndex = 131
        DmsTextBox38.Type = DmsTextBox.DataType.dTyNone
        DmsTextBox38.Vmc = 0
        DmsTextBox38.WordWrap = False
        '
        'Label28
        '
        Label28.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Label28.ImageAlign = Nothing
        Label28.Location = New System.Drawing.Point(47, 132)
        Label28.Name = "Label28"
        Label28.Size = New System.Drawing.Size(36, 13)
        Label28.TabIndex = 13
        Label28.Text = "Mileage"
        Label28.TextAlign = "MiddleLeft"
        '
        'Label14
        '
        Label14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Label14.ImageAlign = Nothing
        Label14.Location = New System.Drawing.Point(861, 370)
        Label14.Name = "Label14"
        Label14.Size = New System.Drawing.Size(52, 13)
        Label14.TabIndex = 115
        Label14.Text = "Settlement"
        Label14.TextAlign = "MiddleLeft"
        Label14.Visible = False
        '
        'txtSettlement
        '
        txtSettlement.AIPrompt = ""
        txtSettlement.Amc = 61
        txtSettlement.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtSettlement.Appearance.Options.UseFont = True
        txtSettlement.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        txtSettlement.DmsDataControl = Nothing
        txtSettlement.HintText = ""
        txtSettlement.IsModified = False
        txtSettlement.IsSage = False
        txtSettlement.Location = New System.Drawing.Point(932, 369)
        txtSettlement.MultiLine = False
        txtSettlement.MultiLineSeperator = "ü"
        txtSettlement.Name = "txtSettlement"
        txtSettlement.Padding = New System.Windows.Forms.Padding(1)
        txtSettlement.Password = False
        txtSettlement.ReadOnly = False
        txtSettlement.RecordName = "Enquiry"
        txtSettlement.ScrollBars = System.Windows.Forms.ScrollBars.None
        txtSettlement.SelectionStart = 0
        txtSettlement.Size = New System.Drawing.Size(103, 25)
        txtSettlement.Svmc = 1
        txtSettlement.TabIndex = 116
        txtSettlement.Type = DmsTextBox.DataType.dTySmallCurrency
        txtSettlement.Visible = False
        txtSettlement.Vmc = 1
        txtSettlement.WordWrap = False
        '
        'LkpVehicleType2
        '
        LkpVehicleType2.AllowCreate = False
        LkpVehicleType2.Amc = 50
        LkpVehicleType2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LkpVehicleType2.Appearance.Options.UseFont = True
        LkpVehicleType2.CacheResults = False
        LkpVehicleType2.DefaultValue = ""
        LkpVehicleType2.Description = New String() {"Car", "Commercial", "Tourer", "Motor Home", "Camper", "Holiday Home", "Boat", "Motor Cycle"}
        LkpVehicleType2.DmsDataControl = Nothing
        LkpVehicleType2.DmsRecordName = "Enquiry"
        LkpVehicleType2.IsCompany = False
        LkpVehicleType2.Location = New System.Drawing.Point(443, 49)
        LkpVehicleType2.LookupAmc = "1"
        LkpVehicleType2.LookupData = ""
        LkpVehicleType2.LookupFileName = ""
        LkpVehicleType2.LookupItemName = ""
        LkpVehicleType2.Name = "LkpVehicleType2"
        LkpVehicleType2.Size = New System.Drawing.Size(144, 24)
        LkpVehicleType2.Svmc = 0
        LkpVehicleType2.TabIndex = 130
        LkpVehicleType2.Value = New String() {"0", "1", "2", "3", "4", "5", "6", "7"}
        LkpVehicleType2.Vmc = 0
        '
        'Label31
        '
        Label31.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Label31.ImageAlign = Nothing
        Label31.Location = New System.Drawing.Point(48, 22)
        Label31.Name = "Label31"
        Label31.Size = New System.Drawing.Size(35, 13)
        Label31.TabIndex = 113
        Label31.Text = "Reg No"
        Label31.TextAlign = "MiddleRight"
        '
        'txtCustomerPrice
        '
        txtCustomerPrice.AIPrompt = ""
        txtCustomerPrice.Amc = 59
        txtCustomerPrice.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtCustomerPrice.Appearance.Options.UseFont = True
        txtCustomerPrice.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        txtCustomerPrice.DmsDataControl = Nothing
        txtCustomerPrice.HintText = ""
        txtCustomerPrice.IsModified = False
        txtCustomerPrice.IsSage = False
        txtCustomerPrice.Location = New System.Drawing.Point(932, 257)
        txtCustomerPrice.MultiLine = False
        txtCustomerPrice.MultiLineSeperator = "ü"
        txtCustomerPrice.Name = "txtCustomerPrice"
        txtCustomerPrice.Padding = New System.Windows.Forms.Padding(1)
        txtCustomerPrice.Password = False
        txtCustomerPrice.ReadOnly = False
        txtCustomerPrice.RecordName = "Enquiry"
        txtCustomerPrice.ScrollBars = System.Windows.Forms.ScrollBars.None
        txtCustomerPrice.SelectionStart = 0
        txtCustomerPrice.Size = New System.Drawing.Size(103, 25)
        txtCustomerPrice.Svmc = 1
        txtCustomerPrice.TabIndex = 51
        txtCustomerPrice.Type = DmsTextBox.DataType.dTySmallCurrency
        txtCustomerPrice.Visible = False
        txtCustomerPrice.Vmc = 1
        txtCustomerPrice.WordWrap = False
        '
        'DmsButton3
        '
        DmsButton3.Appearance.BackColor = System.Drawing.Color.Transparent
        DmsButton3.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DmsButton3.Appearance.ForeColor = System.Drawing.Color.Black
        DmsButton3.Appearance.Options.UseBackColor = True
        DmsButton3.Appearance.Options.UseFont = True
        DmsButton3.Appearance.Options.UseForeColor = True
        DmsButton3.DefaultButton = False
        DmsButton3.DmsDataControl = Nothing
        DmsButton3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        DmsButton3.Location = New System.Drawing.Point(221, 57)
        DmsButton3.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        DmsButton3.Name = "DmsButton3"
        DmsButton3.Size = New System.Drawing.Size(112, 23)
        DmsButton3.TabIndex = 129
        DmsButton3.Text = "Customer's Vehicle(s)"
        DmsButton3.UseVisualStyleBackColor = False
        '
        'Label26
        '
        Label26.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Label26.ImageAlign = Nothing
        Label26.Location = New System.Drawing.Point(387, 27)
        Label26.Name = "Label26"
        Label26.Size = New System.Drawing.Size(36, 13)
        Label26.TabIndex = 9
        Label26.Text = "Vehicle "
        Label26.TextAlign = "MiddleRight"
        '
        'Label34
        '
        Label34.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Label34.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Label34.ImageAlign = Nothing
        Label34.Location = New System.Drawing.Point(837, 261)
        Label34.Name = "Label34"
        Label34.Size = New System.Drawing.Size(82, 13)
        Label34.TabIndex = 105
        Label34.Text = "Customer Price"
        Label34.TextAlign = "MiddleLeft"
        Label34.Visible = False
        '
        'DmsTextBox18
        '
        DmsTextBox18.AIPrompt = ""
        DmsTextBox18.Amc = 63
        DmsTextBox18.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DmsTextBox18.Appearance.Options.UseFont = True
        DmsTextBox18.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        DmsTextBox18.DmsDataControl = Nothing
        DmsTextBox18.HintText = ""
        DmsTextBox18.IsModified = False
        DmsTextBox18.IsSage = False
        DmsTextBox18.Location = New System.Drawing.Point(101, 21)
        DmsTextBox18.MultiLine = False
        DmsTextBox18.MultiLineSeperator = "ü"
        DmsTextBox18.Name = "DmsTextBox18"
        DmsTextBox18.Padding = New System.Windows.Forms.Padding(1)
        DmsTextBox18.Password = False
        DmsTextBox18.ReadOnly = False
        DmsTextBox18.RecordName = "Enquiry"
        DmsTextBox18.ScrollBars = System.Windows.Forms.ScrollBars.None
        DmsTextBox18.SelectionStart = 0
        DmsTextBox18.Size = New System.Drawing.Size(112, 24)
        DmsTextBox18.Svmc = 0
        DmsTextBox18.TabIndex = 36
        DmsTextBox18.Type = DmsTextBox.DataType.dTyTextUC
        DmsTextBox18.Vmc = 0
        DmsTextBox18.WordWrap = False
        '
        'Label25
        '
        Label25.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Label25.ImageAlign = Nothing
        Label25.Location = New System.Drawing.Point(363, 52)
        Label25.Name = "Label25"
        Label25.Size = New System.Drawing.Size(60, 13)
        Label25.TabIndex = 7
        Label25.Text = "Vehicle Type"
        Label25.TextAlign = "MiddleRight"
        '
        'txtSiv
        '
        txtSiv.AIPrompt = ""
        txtSiv.Amc = 58
        txtSiv.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtSiv.Appearance.Options.UseFont = True
        txtSiv.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        txtSiv.DmsDataControl = Nothing
        txtSiv.HintText = ""
        txtSiv.IsModified = False
        txtSiv.IsSage = False
        txtSiv.Location = New System.Drawing.Point(932, 221)
        txtSiv.MultiLine = False
        txtSiv.MultiLineSeperator = "ü"
        txtSiv.Name = "txtSiv"
        txtSiv.Padding = New System.Windows.Forms.Padding(1)
        txtSiv.Password = False
        txtSiv.ReadOnly = False
        txtSiv.RecordName = "Enquiry"
        txtSiv.ScrollBars = System.Windows.Forms.ScrollBars.None
        txtSiv.SelectionStart = 0
        txtSiv.Size = New System.Drawing.Size(103, 25)
        txtSiv.Svmc = 1
        txtSiv.TabIndex = 50
        txtSiv.Type = DmsTextBox.DataType.dTySmallCurrency
        txtSiv.Vmc = 1
        txtSiv.WordWrap = False
        '
        'lblBoatName
        '
        lblBoatName.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        lblBoatName.ImageAlign = Nothing
        lblBoatName.Location = New System.Drawing.Point(371, 82)
        lblBoatName.Name = "lblBoatName"
        lblBoatName.Size = New System.Drawing.Size(52, 13)
        lblBoatName.TabIndex = 128
        lblBoatName.Text = "Boat Name"
        lblBoatName.TextAlign = "MiddleRight"
        lblBoatName.Visible = False
        '
        'Label29
        '
        Label29.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Label29.ImageAlign = Nothing
        Label29.Location = New System.Drawing.Point(28, 176)
        Label29.Name = "Label29"
        Label29.Size = New System.Drawing.Size(55, 13)
        Label29.TabIndex = 15
        Label29.Text = "MOT Expiry"
        Label29.TextAlign = "MiddleLeft"
        '
        'DmsModel2
        '
        DmsModel2.Amc = 51
        DmsModel2.BackColor = System.Drawing.Color.Transparent
        DmsModel2.Boat = False
        DmsModel2.Caravan = False
        DmsModel2.DmsDataControl = Nothing
        DmsModel2.Location = New System.Drawing.Point(443, 22)
        DmsModel2.MultiValued = True
        DmsModel2.Name = "DmsModel2"
        DmsModel2.PriceListOnly = False
        DmsModel2.ReadOnly = False
        DmsModel2.RecordName = "Enquiry"
        DmsModel2.Size = New System.Drawing.Size(369, 24)
        DmsModel2.Svmc = 0
        DmsModel2.TabIndex = 39
        DmsModel2.VehicleType = Nothing
        DmsModel2.ViewOnly = False
        DmsModel2.Vmc = 0
        '
        'Label33
        '
        Label33.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Label33.ImageAlign = Nothing
        Label33.Location = New System.Drawing.Point(888, 226)
        Label33.Name = "Label33"
        Label33.Size = New System.Drawing.Size(26, 13)
        Label33.TabIndex = 106
        Label33.Text = "Value"
        Label33.TextAlign = "MiddleLeft"
        '
        'txtVatStatus2
        '
        txtVatStatus2.AllowCreate = False
        txtVatStatus2.Amc = 56
        txtVatStatus2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtVatStatus2.Appearance.Options.UseFont = True
        txtVatStatus2.CacheResults = False
        txtVatStatus2.DefaultValue = "0"
        txtVatStatus2.Description = New String() {"Margin", "Qualifying"}
        txtVatStatus2.DmsDataControl = Nothing
        txtVatStatus2.DmsRecordName = "Enquiry"
        txtVatStatus2.IsCompany = False
        txtVatStatus2.Location = New System.Drawing.Point(932, 292)
        txtVatStatus2.LookupAmc = "0"
        txtVatStatus2.LookupData = ""
        txtVatStatus2.LookupFileName = ""
        txtVatStatus2.LookupItemName = Nothing
        txtVatStatus2.Name = "txtVatStatus2"
        txtVatStatus2.Size = New System.Drawing.Size(103, 24)
        txtVatStatus2.Svmc = 1
        txtVatStatus2.TabIndex = 40
        txtVatStatus2.Value = New String() {"0", "1"}
        txtVatStatus2.Vmc = 1
        '
        'txtRefurbCost
        '
        txtRefurbCost.AIPrompt = ""
        txtRefurbCost.Amc = 57
        txtRefurbCost.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtRefurbCost.Appearance.Options.UseFont = True
        txtRefurbCost.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        txtRefurbCost.DmsDataControl = Nothing
        txtRefurbCost.HintText = ""
        txtRefurbCost.IsModified = False
        txtRefurbCost.IsSage = False
        txtRefurbCost.Location = New System.Drawing.Point(930, 325)
        txtRefurbCost.MultiLine = False
        txtRefurbCost.MultiLineSeperator = "ü"
        txtRefurbCost.Name = "txtRefurbCost"
        txtRefurbCost.Padding = New System.Windows.Forms.Padding(1)
        txtRefurbCost.Password = False
        txtRefurbCost.ReadOnly = False
        txtRefurbCost.RecordName = "Enquiry"
        txtRefurbCost.ScrollBars = System.Windows.Forms.ScrollBars.None
        txtRefurbCost.SelectionStart = 0
        txtRefurbCost.Size = New System.Drawing.Size(105, 27)
        txtRefurbCost.Svmc = 1
        txtRefurbCost.TabIndex = 49
        txtRefurbCost.Type = DmsTextBox.DataType.dTySmallCurrency
        txtRefurbCost.Visible = False
        txtRefurbCost.Vmc = 1
        txtRefurbCost.WordWrap = False
        '
        'Label30
        '
        Label30.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Label30.ImageAlign = Nothing
        Label30.Location = New System.Drawing.Point(53, 95)
        Label30.Name = "Label30"
        Label30.Size = New System.Drawing.Size(31, 13)
        Label30.TabIndex = 17
        Label30.Text = "Colour"
        Label30.TextAlign = "MiddleLeft"
        '
        'dmsTxtBoatName
        '
        dmsTxtBoatName.AIPrompt = ""
        dmsTxtBoatName.Amc = 100
        dmsTxtBoatName.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        dmsTxtBoatName.Appearance.Options.UseFont = True
        dmsTxtBoatName.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        dmsTxtBoatName.DmsDataControl = Nothing
        dmsTxtBoatName.HintText = ""
        dmsTxtBoatName.IsModified = False
        dmsTxtBoatName.IsSage = False
        dmsTxtBoatName.Location = New System.Drawing.Point(443, 79)
        dmsTxtBoatName.MultiLine = False
        dmsTxtBoatName.MultiLineSeperator = "ü"
        dmsTxtBoatName.Name = "dmsTxtBoatName"
        dmsTxtBoatName.Padding = New System.Windows.Forms.Padding(1)
        dmsTxtBoatName.Password = False
        dmsTxtBoatName.ReadOnly = False
        dmsTxtBoatName.RecordName = "Enquiry"
        dmsTxtBoatName.ScrollBars = System.Windows.Forms.ScrollBars.None
        dmsTxtBoatName.SelectionStart = 0
        dmsTxtBoatName.Size = New System.Drawing.Size(144, 24)
        dmsTxtBoatName.Svmc = 0
        dmsTxtBoatName.TabIndex = 127
        dmsTxtBoatName.Type = DmsTextBox.DataType.dTyNone
        dmsTxtBoatName.Visible = False
        dmsTxtBoatName.Vmc = 0
        dmsTxtBoatName.WordWrap = False
        '
        'Label32
        '
        Label32.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Label32.ImageAlign = Nothing
        Label32.Location = New System.Drawing.Point(858, 335)
        Label32.Name = "Label32"
        Label32.Size = New System.Drawing.Size(55, 13)
        Label32.TabIndex = 107
        Label32.Text = "Recon Cost"
        Label32.TextAlign = "MiddleLeft"
        Label32.Visible = False
        '
        'dmsBtnMultiPxView
        '
        dmsBtnMultiPxView.Appearance.BackColor = System.Drawing.Color.Transparent
        dmsBtnMultiPxView.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        dmsBtnMultiPxView.Appearance.ForeColor = System.Drawing.Color.Black
        dmsBtnMultiPxView.Appearance.Options.UseBackColor = True
        dmsBtnMultiPxView.Appearance.Options.UseFont = True
        dmsBtnMultiPxView.Appearance.Options.UseForeColor = True
        dmsBtnMultiPxView.DefaultButton = False
        dmsBtnMultiPxView.DmsDataControl = Nothing
        dmsBtnMultiPxView.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    End Sub

End Class
