Partial Class frmCustomerVehicle
    Inherits TalvoTia.frmDmsBase

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCustomerVehicle))
        Me.DmsTextBox7.Type = DorleVo.DmsTextBox.DataType.String_Type
        Me.DmsTextBox7.Vmc = 4
        Me.DmsTextBox7.WordWrap = False
        '
        'DmsTextBox6
        '
        Me.DmsTextBox6.AIPrompt = ""
        Me.DmsTextBox6.Amc = 25
        Me.DmsTextBox6.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox6.Appearance.Options.UseFont = True
        Me.DmsTextBox6.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox6.DmsDataControl = Nothing
        Me.DmsTextBox6.HintText = ""
        Me.DmsTextBox6.IsModified = False
        Me.DmsTextBox6.IsSage = False
        Me.DmsTextBox6.Location = New System.Drawing.Point(156, 63)
        Me.DmsTextBox6.MultiLine = False
        Me.DmsTextBox6.MultiLineSeperator = "ü"
        Me.DmsTextBox6.Name = "DmsTextBox6"
        Me.DmsTextBox6.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox6.Password = False
        Me.DmsTextBox6.ReadOnly = False
        Me.DmsTextBox6.RecordName = "Vehicle"
        Me.DmsTextBox6.SelectionStart = 0
        Me.DmsTextBox6.Size = New System.Drawing.Size(228, 24)
        Me.DmsTextBox6.Svmc = 0
        Me.DmsTextBox6.TabIndex = 51
        Me.DmsTextBox6.Type = DorleVo.DmsTextBox.DataType.String_Type
        Me.DmsTextBox6.Vmc = 1
        Me.DmsTextBox6.WordWrap = False
        '
        'Label16
        '
        Me.Label16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label16.ImageAlign = Nothing
        Me.Label16.Location = New System.Drawing.Point(74, 399)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(37, 13)
        Me.Label16.TabIndex = 67
        Me.Label16.Text = "Etch No"
        Me.Label16.TextAlign = Nothing
        '
        'Label15
        '
        Me.Label15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label15.ImageAlign = Nothing
        Me.Label15.Location = New System.Drawing.Point(68, 357)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(78, 13)
        Me.Label15.TabIndex = 66
        Me.Label15.Text = "Telephone Code"
        Me.Label15.TextAlign = Nothing
        '
        'Label14
        '
        Me.Label14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label14.ImageAlign = Nothing
        Me.Label14.Location = New System.Drawing.Point(68, 315)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(75, 13)
        Me.Label14.TabIndex = 65
        Me.Label14.Text = "CD Player Code"
        Me.Label14.TextAlign = Nothing
        '
        'Label13
        '
        Me.Label13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label13.ImageAlign = Nothing
        Me.Label13.Location = New System.Drawing.Point(69, 273)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(55, 13)
        Me.Label13.TabIndex = 64
        Me.Label13.Text = "Radio Code"
        Me.Label13.TextAlign = Nothing
        '
        'Label12
        '
        Me.Label12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label12.ImageAlign = Nothing
        Me.Label12.Location = New System.Drawing.Point(68, 231)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(43, 13)
        Me.Label12.TabIndex = 63
        Me.Label12.Text = "Boot Key"
        Me.Label12.TextAlign = Nothing
        '
        'Label11
        '
        Me.Label11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label11.ImageAlign = Nothing
        Me.Label11.Location = New System.Drawing.Point(69, 189)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(44, 13)
        Me.Label11.TabIndex = 62
        Me.Label11.Text = "Door Key"
        Me.Label11.TextAlign = Nothing
        '
        'Label8
        '
        Me.Label8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label8.ImageAlign = Nothing
        Me.Label8.Location = New System.Drawing.Point(68, 147)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(55, 13)
        Me.Label8.TabIndex = 61
        Me.Label8.Text = "Alarm Code"
        Me.Label8.TextAlign = Nothing
        '
        'Label7
        '
        Me.Label7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label7.ImageAlign = Nothing
        Me.Label7.Location = New System.Drawing.Point(69, 105)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(81, 13)
        Me.Label7.TabIndex = 60
        Me.Label7.Text = "Immobiliser Code"
        Me.Label7.TextAlign = Nothing
        '
        'Label6
        '
        Me.Label6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label6.ImageAlign = Nothing
        Me.Label6.Location = New System.Drawing.Point(69, 63)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(57, 13)
        Me.Label6.TabIndex = 59
        Me.Label6.Text = "Ignition Key"
        Me.Label6.TextAlign = Nothing
        '
        'tabOtherIds
        '
        Me.tabOtherIds.Appearance.PageClient.BackColor = System.Drawing.Color.White
        Me.tabOtherIds.Appearance.PageClient.Options.UseBackColor = True
        Me.tabOtherIds.Name = "tabOtherIds"
        Me.tabOtherIds.Size = New System.Drawing.Size(1326, 440)
        Me.tabOtherIds.Text = "User Defined"
        '
        'tabFinanceNotes
        '
        Me.tabFinanceNotes.Appearance.PageClient.BackColor = System.Drawing.Color.White
        Me.tabFinanceNotes.Appearance.PageClient.Options.UseBackColor = True
        Me.tabFinanceNotes.Controls.Add(Me.XtraScrollableControl11)
        Me.tabFinanceNotes.Name = "tabFinanceNotes"
        Me.tabFinanceNotes.Size = New System.Drawing.Size(1326, 440)
        Me.tabFinanceNotes.Text = "Finance Notes"
        '
        'XtraScrollableControl11
        '
        Me.XtraScrollableControl11.Controls.Add(Me.DmsTextBox36)
        Me.XtraScrollableControl11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraScrollableControl11.Location = New System.Drawing.Point(0, 0)
        Me.XtraScrollableControl11.Name = "XtraScrollableControl11"
        Me.XtraScrollableControl11.Size = New System.Drawing.Size(1326, 440)
        Me.XtraScrollableControl11.TabIndex = 0
        '
        'DmsTextBox36
        '
        Me.DmsTextBox36.AIPrompt = ""
        Me.DmsTextBox36.Amc = 39
        Me.DmsTextBox36.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DmsTextBox36.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox36.Appearance.Options.UseFont = True
        Me.DmsTextBox36.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox36.DmsDataControl = Nothing
        Me.DmsTextBox36.HintText = ""
        Me.DmsTextBox36.IsModified = False
        Me.DmsTextBox36.IsSage = False
        Me.DmsTextBox36.Location = New System.Drawing.Point(9, 9)
        Me.DmsTextBox36.MultiLine = True
        Me.DmsTextBox36.MultiLineSeperator = "ü"
        Me.DmsTextBox36.Name = "DmsTextBox36"
        Me.DmsTextBox36.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox36.Password = False
        Me.DmsTextBox36.ReadOnly = False
        Me.DmsTextBox36.RecordName = "Vehicle"
        Me.DmsTextBox36.SelectionStart = 0
        Me.DmsTextBox36.Size = New System.Drawing.Size(1309, 423)
        Me.DmsTextBox36.Svmc = 0
        Me.DmsTextBox36.TabIndex = 1
        Me.DmsTextBox36.Type = DorleVo.DmsTextBox.DataType.String_Type
        Me.DmsTextBox36.Vmc = 0
        Me.DmsTextBox36.WordWrap = False
        '
        'tbPrivilege
        '
        Me.tbPrivilege.Appearance.PageClient.BackColor = System.Drawing.Color.White
        Me.tbPrivilege.Appearance.PageClient.Options.UseBackColor = True
        Me.tbPrivilege.Controls.Add(Me.XtraScrollableControl12)
        Me.tbPrivilege.Name = "tbPrivilege"
        Me.tbPrivilege.Size = New System.Drawing.Size(1326, 440)
        Me.tbPrivilege.Text = "Privilege"
        '
        'XtraScrollableControl12
        '
        Me.XtraScrollableControl12.Controls.Add(Me.Label40)
        Me.XtraScrollableControl12.Controls.Add(Me.DmsTextBox1)
        Me.XtraScrollableControl12.Controls.Add(Me.DmsLookup2)
        Me.XtraScrollableControl12.Controls.Add(Me.Label39)
        Me.XtraScrollableControl12.Controls.Add(Me.Label38)
        Me.XtraScrollableControl12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraScrollableControl12.Location = New System.Drawing.Point(0, 0)
        Me.XtraScrollableControl12.Name = "XtraScrollableControl12"
        Me.XtraScrollableControl12.Size = New System.Drawing.Size(1326, 440)
        Me.XtraScrollableControl12.TabIndex = 0
        '
        'Label40
        '
        Me.Label40.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.Label40.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label40.ImageAlign = Nothing
        Me.Label40.Location = New System.Drawing.Point(667, 13)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(377, 26)
        Me.Label40.TabIndex = 10
        Me.Label40.Text = "Privileges allow the display of specific ""privileges"" (such as discounted servici" &
    "ng) to be displayed on the Workshop Booking screen"
        Me.Label40.TextAlign = Nothing
        '
        'DmsTextBox1
        '
        Me.DmsTextBox1.AIPrompt = ""
        Me.DmsTextBox1.Amc = 36
        Me.DmsTextBox1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox1.Appearance.Options.UseFont = True
        Me.DmsTextBox1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox1.DmsDataControl = Nothing
        Me.DmsTextBox1.HintText = ""
        Me.DmsTextBox1.IsModified = False
        Me.DmsTextBox1.IsSage = False
        Me.DmsTextBox1.Location = New System.Drawing.Point(139, 65)
        Me.DmsTextBox1.MultiLine = False
        Me.DmsTextBox1.MultiLineSeperator = "ü"
        Me.DmsTextBox1.Name = "DmsTextBox1"
        Me.DmsTextBox1.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox1.Password = False
        Me.DmsTextBox1.ReadOnly = False
        Me.DmsTextBox1.RecordName = "Vehicle"
        Me.DmsTextBox1.SelectionStart = 0
        Me.DmsTextBox1.Size = New System.Drawing.Size(144, 24)
        Me.DmsTextBox1.Svmc = 0
        Me.DmsTextBox1.TabIndex = 9
        Me.DmsTextBox1.Type = DorleVo.DmsTextBox.DataType.Date_Type
        Me.DmsTextBox1.Vmc = 1
        Me.DmsTextBox1.WordWrap = False
        '
        'DmsLookup2
        '
        Me.DmsLookup2.AllowCreate = True
        Me.DmsLookup2.Amc = 35
        Me.DmsLookup2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup2.Appearance.Options.UseFont = True
        Me.DmsLookup2.CacheResults = False
        Me.DmsLookup2.DefaultValue = Nothing
        Me.DmsLookup2.Description = Nothing
        Me.DmsLookup2.DmsDataControl = Nothing
        Me.DmsLookup2.DmsRecordName = "Vehicle"
        Me.DmsLookup2.IsCompany = False
        Me.DmsLookup2.Location = New System.Drawing.Point(139, 13)
        Me.DmsLookup2.LookupAmc = "1"
        Me.DmsLookup2.LookupData = ""
        Me.DmsLookup2.LookupFileName = "PROFILE.TABLES"
        Me.DmsLookup2.LookupItemName = "PRIVILEGE.CARDS"
        Me.DmsLookup2.Name = "DmsLookup2"
        Me.DmsLookup2.Size = New System.Drawing.Size(533, 24)
        Me.DmsLookup2.Svmc = 0
        Me.DmsLookup2.TabIndex = 8
        Me.DmsLookup2.Value = Nothing
        Me.DmsLookup2.Vmc = 1
        '
        'Label39
        '
        Me.Label39.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label39.ImageAlign = Nothing
        Me.Label39.Location = New System.Drawing.Point(28, 65)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(86, 13)
        Me.Label39.TabIndex = 7
        Me.Label39.Text = "Expiry of Privilege"
        Me.Label39.TextAlign = Nothing
        '
        'Label38
        '
        Me.Label38.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label38.ImageAlign = Nothing
        Me.Label38.Location = New System.Drawing.Point(28, 13)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(89, 13)
        Me.Label38.TabIndex = 6
        Me.Label38.Text = "Customer Privilege"
        Me.Label38.TextAlign = Nothing
        '
        'Label42
        '
        Me.Label42.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label42.ImageAlign = Nothing
        Me.Label42.Location = New System.Drawing.Point(564, 82)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(60, 13)
        Me.Label42.TabIndex = 36
        Me.Label42.Text = "Vehicle Type"
        Me.Label42.TextAlign = Nothing
        '
        'QualaVelType1
        '
        Me.QualaVelType1.allowAll = False
        Me.QualaVelType1.Amc = 43
        Me.QualaVelType1.BackColor = System.Drawing.Color.Transparent
        Me.QualaVelType1.DefaultValue = "0"
        Me.QualaVelType1.DmsDataControl = Nothing
        Me.QualaVelType1.DmsRecordName = "Vehicle"
        Me.QualaVelType1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QualaVelType1.Location = New System.Drawing.Point(730, 80)
        Me.QualaVelType1.Name = "QualaVelType1"
        Me.QualaVelType1.Size = New System.Drawing.Size(226, 24)
        Me.QualaVelType1.Svmc = 0
        Me.QualaVelType1.TabIndex = 12
        Me.QualaVelType1.Vmc = 0
        '
        'btnClearLeasingCo
        '
        Me.btnClearLeasingCo.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnClearLeasingCo.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClearLeasingCo.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnClearLeasingCo.Appearance.Options.UseBackColor = True
        Me.btnClearLeasingCo.Appearance.Options.UseFont = True
        Me.btnClearLeasingCo.Appearance.Options.UseForeColor = True
        Me.btnClearLeasingCo.DefaultButton = False
        Me.btnClearLeasingCo.DmsDataControl = Nothing
        Me.btnClearLeasingCo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnClearLeasingCo.Location = New System.Drawing.Point(464, 238)
        Me.btnClearLeasingCo.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnClearLeasingCo.Name = "btnClearLeasingCo"
        Me.btnClearLeasingCo.Size = New System.Drawing.Size(75, 23)
        Me.btnClearLeasingCo.TabIndex = 39
        Me.btnClearLeasingCo.Text = "Clear"
        Me.btnClearLeasingCo.UseVisualStyleBackColor = False
        '
        'DmsTextBox33
        '
        Me.DmsTextBox33.AIPrompt = ""
        Me.DmsTextBox33.Amc = 9
        Me.DmsTextBox33.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox33.Appearance.Options.UseFont = True
        Me.DmsTextBox33.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox33.DmsDataControl = Nothing
        Me.DmsTextBox33.HintText = ""
        Me.DmsTextBox33.IsModified = False
        Me.DmsTextBox33.IsSage = False
        Me.DmsTextBox33.Location = New System.Drawing.Point(127, 144)
        Me.DmsTextBox33.MultiLine = False
        Me.DmsTextBox33.MultiLineSeperator = "ü"
        Me.DmsTextBox33.Name = "DmsTextBox33"
        Me.DmsTextBox33.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox33.Password = False
        Me.DmsTextBox33.ReadOnly = False
        Me.DmsTextBox33.RecordName = "Vehicle"
        Me.DmsTextBox33.SelectionStart = 0
        Me.DmsTextBox33.Size = New System.Drawing.Size(252, 24)
        Me.DmsTextBox33.Svmc = 1
        Me.DmsTextBox33.TabIndex = 5
        Me.DmsTextBox33.Type = DorleVo.DmsTextBox.DataType.String_Type
        Me.DmsTextBox33.Vmc = 1
        Me.DmsTextBox33.WordWrap = False
        '
        'Label43
        '
        Me.Label43.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label43.ImageAlign = Nothing
        Me.Label43.Location = New System.Drawing.Point(18, 146)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(48, 13)
        Me.Label43.TabIndex = 41
        Me.Label43.Text = "Engine No"
        Me.Label43.TextAlign = "MiddleLeft"
        '
        'DmsTextBox34
        '
        Me.DmsTextBox34.AIPrompt = ""
        Me.DmsTextBox34.Amc = 11
        Me.DmsTextBox34.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox34.Appearance.Options.UseFont = True
        Me.DmsTextBox34.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox34.DmsDataControl = Nothing
        Me.DmsTextBox34.HintText = ""
        Me.DmsTextBox34.IsModified = False
        Me.DmsTextBox34.IsSage = False
        Me.DmsTextBox34.Location = New System.Drawing.Point(730, 111)
        Me.DmsTextBox34.MultiLine = False
        Me.DmsTextBox34.MultiLineSeperator = "ü"
        Me.DmsTextBox34.Name = "DmsTextBox34"
        Me.DmsTextBox34.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox34.Password = False
        Me.DmsTextBox34.ReadOnly = False
        Me.DmsTextBox34.RecordName = "Vehicle"
        Me.DmsTextBox34.SelectionStart = 0
        Me.DmsTextBox34.Size = New System.Drawing.Size(226, 24)
        Me.DmsTextBox34.Svmc = 0
        Me.DmsTextBox34.TabIndex = 13
        Me.DmsTextBox34.Type = DorleVo.DmsTextBox.DataType.String_Type
        Me.DmsTextBox34.Vmc = 1
        Me.DmsTextBox34.WordWrap = False
        '
        'Label44
        '
        Me.Label44.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label44.ImageAlign = Nothing
        Me.Label44.Location = New System.Drawing.Point(564, 113)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(118, 13)
        Me.Label44.TabIndex = 43
        Me.Label44.Text = "Extra Vehicle Description"
        Me.Label44.TextAlign = Nothing
        '
        'Label46
        '
        Me.Label46.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label46.ImageAlign = Nothing
        Me.Label46.Location = New System.Drawing.Point(18, 207)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(36, 13)
        Me.Label46.TabIndex = 44
        Me.Label46.Text = "Mileage"
        Me.Label46.TextAlign = Nothing
        '
        'txtMileage
        '
        Me.txtMileage.AIPrompt = ""
        Me.txtMileage.Amc = 23
        Me.txtMileage.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMileage.Appearance.Options.UseFont = True
        Me.txtMileage.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtMileage.DmsDataControl = Nothing
        Me.txtMileage.Enabled = False
        Me.txtMileage.HintText = ""
        Me.txtMileage.IsModified = False
        Me.txtMileage.IsSage = False
        Me.txtMileage.Location = New System.Drawing.Point(127, 206)
        Me.txtMileage.MultiLine = False
        Me.txtMileage.MultiLineSeperator = "ü"
        Me.txtMileage.Name = "txtMileage"
        Me.txtMileage.Padding = New System.Windows.Forms.Padding(1)
        Me.txtMileage.Password = False
        Me.txtMileage.ReadOnly = False
        Me.txtMileage.RecordName = "Vehicle"
        Me.txtMileage.SelectionStart = 0
        Me.txtMileage.Size = New System.Drawing.Size(69, 24)
        Me.txtMileage.Svmc = 1
        Me.txtMileage.TabIndex = 7
        Me.txtMileage.Type = DorleVo.DmsTextBox.DataType.String_Type
        Me.txtMileage.Vmc = 1
        Me.txtMileage.WordWrap = False
        '
        'Label47
        '
        Me.Label47.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label47.ImageAlign = Nothing
        Me.Label47.Location = New System.Drawing.Point(280, 211)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(10, 13)
        Me.Label47.TabIndex = 46
        Me.Label47.Text = "@"
        Me.Label47.TextAlign = Nothing
        '
        'txtMileageDate
        '
        Me.txtMileageDate.AIPrompt = ""
        Me.txtMileageDate.Amc = 24
        Me.txtMileageDate.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMileageDate.Appearance.Options.UseFont = True
        Me.txtMileageDate.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtMileageDate.DmsDataControl = Nothing
        Me.txtMileageDate.Enabled = False
        Me.txtMileageDate.HintText = ""
        Me.txtMileageDate.IsModified = False
        Me.txtMileageDate.IsSage = False
        Me.txtMileageDate.Location = New System.Drawing.Point(299, 206)
        Me.txtMileageDate.MultiLine = False
        Me.txtMileageDate.MultiLineSeperator = "ü"
        Me.txtMileageDate.Name = "txtMileageDate"
        Me.txtMileageDate.Padding = New System.Windows.Forms.Padding(1)
        Me.txtMileageDate.Password = False
        Me.txtMileageDate.ReadOnly = False
        Me.txtMileageDate.RecordName = "Vehicle"
        Me.txtMileageDate.SelectionStart = 0
        Me.txtMileageDate.Size = New System.Drawing.Size(78, 24)
        Me.txtMileageDate.Svmc = 1
        Me.txtMileageDate.TabIndex = 9
        Me.txtMileageDate.Type = DorleVo.DmsTextBox.DataType.Date_Type
        Me.txtMileageDate.Vmc = 1
        Me.txtMileageDate.WordWrap = False
        '
        'btnEnterMileage
        '
        Me.btnEnterMileage.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnEnterMileage.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnEnterMileage.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnEnterMileage.Appearance.Options.UseBackColor = True
        Me.btnEnterMileage.Appearance.Options.UseFont = True
        Me.btnEnterMileage.Appearance.Options.UseForeColor = True
        Me.btnEnterMileage.DefaultButton = False
        Me.btnEnterMileage.DmsDataControl = Nothing
        Me.btnEnterMileage.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnEnterMileage.Location = New System.Drawing.Point(383, 206)
        Me.btnEnterMileage.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnEnterMileage.Name = "btnEnterMileage"
        Me.btnEnterMileage.Size = New System.Drawing.Size(75, 23)
        Me.btnEnterMileage.TabIndex = 10
        Me.btnEnterMileage.Text = "Enter Mileage"
        Me.btnEnterMileage.UseVisualStyleBackColor = False
        '
        'DmsTextBox45
        '
        Me.DmsTextBox45.AIPrompt = ""
        Me.DmsTextBox45.Amc = 16
        Me.DmsTextBox45.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox45.Appearance.Options.UseFont = True
        Me.DmsTextBox45.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox45.DmsDataControl = Nothing
        Me.DmsTextBox45.HintText = ""
        Me.DmsTextBox45.IsModified = False
        Me.DmsTextBox45.IsSage = False
        Me.DmsTextBox45.Location = New System.Drawing.Point(730, 143)
        Me.DmsTextBox45.MultiLine = False
        Me.DmsTextBox45.MultiLineSeperator = "ü"
        Me.DmsTextBox45.Name = "DmsTextBox45"
        Me.DmsTextBox45.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox45.Password = False
        Me.DmsTextBox45.ReadOnly = False
        Me.DmsTextBox45.RecordName = "Vehicle"
        Me.DmsTextBox45.SelectionStart = 0
        Me.DmsTextBox45.Size = New System.Drawing.Size(226, 24)
        Me.DmsTextBox45.Svmc = 0
        Me.DmsTextBox45.TabIndex = 14
        Me.DmsTextBox45.Type = DorleVo.DmsTextBox.DataType.String_Type
        Me.DmsTextBox45.Vmc = 7
        Me.DmsTextBox45.WordWrap = False
        '
        'Label59
        '
        Me.Label59.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label59.ImageAlign = Nothing
        Me.Label59.Location = New System.Drawing.Point(564, 145)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(40, 13)
        Me.Label59.TabIndex = 50
        Me.Label59.Text = "Fleet No"
        Me.Label59.TextAlign = Nothing
        '
        'DmsLookup6
        '
        Me.DmsLookup6.AllowCreate = False
        Me.DmsLookup6.Amc = 27
        Me.DmsLookup6.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup6.Appearance.Options.UseFont = True
        Me.DmsLookup6.CacheResults = True
        Me.DmsLookup6.DefaultValue = "3"
        Me.DmsLookup6.Description = Nothing
        Me.DmsLookup6.DmsDataControl = Nothing
        Me.DmsLookup6.DmsRecordName = "Vehicle"
        Me.DmsLookup6.IsCompany = False
        Me.DmsLookup6.Location = New System.Drawing.Point(202, 206)
        Me.DmsLookup6.LookupAmc = "1"
        Me.DmsLookup6.LookupData = ""
        Me.DmsLookup6.LookupFileName = "DMS.TEXT"
        Me.DmsLookup6.LookupItemName = "MILEAGE.UNITS"
        Me.DmsLookup6.Name = "DmsLookup6"
        Me.DmsLookup6.Size = New System.Drawing.Size(68, 24)
        Me.DmsLookup6.Svmc = 0
        Me.DmsLookup6.TabIndex = 8
        Me.DmsLookup6.Value = Nothing
        Me.DmsLookup6.Vmc = 0
        '
        'lblBoatName
        '
        Me.lblBoatName.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblBoatName.ImageAlign = Nothing
        Me.lblBoatName.Location = New System.Drawing.Point(564, 174)
        Me.lblBoatName.Name = "lblBoatName"
        Me.lblBoatName.Size = New System.Drawing.Size(52, 13)
        Me.lblBoatName.TabIndex = 78
        Me.lblBoatName.Text = "Boat Name"
        Me.lblBoatName.TextAlign = "MiddleRight"
        Me.lblBoatName.Visible = False
        '
        'dmsTxtBoatName
        '
        Me.dmsTxtBoatName.AIPrompt = ""
        Me.dmsTxtBoatName.Amc = 83
        Me.dmsTxtBoatName.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dmsTxtBoatName.Appearance.Options.UseFont = True
        Me.dmsTxtBoatName.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.dmsTxtBoatName.DmsDataControl = Nothing
        Me.dmsTxtBoatName.HintText = ""
        Me.dmsTxtBoatName.IsModified = False
        Me.dmsTxtBoatName.IsSage = False
        Me.dmsTxtBoatName.Location = New System.Drawing.Point(730, 174)
        Me.dmsTxtBoatName.MultiLine = False
        Me.dmsTxtBoatName.MultiLineSeperator = "ü"
        Me.dmsTxtBoatName.Name = "dmsTxtBoatName"
        Me.dmsTxtBoatName.Padding = New System.Windows.Forms.Padding(1)
        Me.dmsTxtBoatName.Password = False
        Me.dmsTxtBoatName.ReadOnly = False
        Me.dmsTxtBoatName.RecordName = "Vehicle"
        Me.dmsTxtBoatName.SelectionStart = 0
        Me.dmsTxtBoatName.Size = New System.Drawing.Size(226, 24)
        Me.dmsTxtBoatName.Svmc = 0
        Me.dmsTxtBoatName.TabIndex = 15
        Me.dmsTxtBoatName.Type = DorleVo.DmsTextBox.DataType.String_Type
        Me.dmsTxtBoatName.Visible = False
        Me.dmsTxtBoatName.Vmc = 0
        Me.dmsTxtBoatName.WordWrap = False
        '
        'DmsLookup7
        '
        Me.DmsLookup7.AllowCreate = False
        Me.DmsLookup7.Amc = 96
        Me.DmsLookup7.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup7.Appearance.Options.UseFont = True
        Me.DmsLookup7.CacheResults = True
        Me.DmsLookup7.DefaultValue = Nothing
        Me.DmsLookup7.Description = Nothing
        Me.DmsLookup7.DmsDataControl = Nothing
        Me.DmsLookup7.DmsRecordName = "Vehicle"
        Me.DmsLookup7.IsCompany = False
        Me.DmsLookup7.Location = New System.Drawing.Point(730, 205)
        Me.DmsLookup7.LookupAmc = "1"
        Me.DmsLookup7.LookupData = ""
        Me.DmsLookup7.LookupFileName = "PROFILE.TABLES"
        Me.DmsLookup7.LookupItemName = "W1"
        Me.DmsLookup7.Name = "DmsLookup7"
        Me.DmsLookup7.Size = New System.Drawing.Size(172, 24)
        Me.DmsLookup7.Svmc = 0
        Me.DmsLookup7.TabIndex = 79
        Me.DmsLookup7.Value = Nothing
        Me.DmsLookup7.Vmc = 0
        '
        'DmsLabel1
        '
        Me.DmsLabel1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel1.ImageAlign = Nothing
        Me.DmsLabel1.Location = New System.Drawing.Point(564, 205)
        Me.DmsLabel1.Name = "DmsLabel1"
        Me.DmsLabel1.Size = New System.Drawing.Size(81, 13)
        Me.DmsLabel1.TabIndex = 80
        Me.DmsLabel1.Text = "Vehicle Category"
        Me.DmsLabel1.TextAlign = Nothing
        '
        'clearVehicleCategoryBtn
        '
        Me.clearVehicleCategoryBtn.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.clearVehicleCategoryBtn.Appearance.ForeColor = System.Drawing.Color.Black
        Me.clearVehicleCategoryBtn.Appearance.Options.UseBackColor = True
        Me.clearVehicleCategoryBtn.Appearance.Options.UseForeColor = True
        Me.clearVehicleCategoryBtn.DefaultButton = False
        Me.clearVehicleCategoryBtn.DmsDataControl = Nothing
        Me.clearVehicleCategoryBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.clearVehicleCategoryBtn.Location = New System.Drawing.Point(906, 205)
        Me.clearVehicleCategoryBtn.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.clearVehicleCategoryBtn.Name = "clearVehicleCategoryBtn"
        Me.clearVehicleCategoryBtn.Size = New System.Drawing.Size(50, 25)
        Me.clearVehicleCategoryBtn.TabIndex = 81
        Me.clearVehicleCategoryBtn.Text = "Enable"
        Me.clearVehicleCategoryBtn.UseVisualStyleBackColor = False
        '
        'lblScrapped
        '
        Me.lblScrapped.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblScrapped.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblScrapped.Appearance.Options.UseFont = True
        Me.lblScrapped.Appearance.Options.UseForeColor = True
        Me.lblScrapped.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblScrapped.ImageAlign = Nothing
        Me.lblScrapped.Location = New System.Drawing.Point(1069, 110)
        Me.lblScrapped.Name = "lblScrapped"
        Me.lblScrapped.Size = New System.Drawing.Size(145, 23)
        Me.lblScrapped.TabIndex = 82
        Me.lblScrapped.Text = "Scrapped Vehicle"
        Me.lblScrapped.TextAlign = Nothing
        Me.lblScrapped.Visible = False
        '
        'lblStolen
        '
        Me.lblStolen.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStolen.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblStolen.Appearance.Options.UseFont = True
        Me.lblStolen.Appearance.Options.UseForeColor = True
        Me.lblStolen.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblStolen.ImageAlign = Nothing
        Me.lblStolen.Location = New System.Drawing.Point(1069, 146)
        Me.lblStolen.Name = "lblStolen"
        Me.lblStolen.Size = New System.Drawing.Size(117, 23)
        Me.lblStolen.TabIndex = 83
        Me.lblStolen.Text = "Stolen Vehicle"
        Me.lblStolen.TextAlign = Nothing
        Me.lblStolen.Visible = False
        '
        'lblKeeperChange
        '
        Me.lblKeeperChange.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKeeperChange.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblKeeperChange.Appearance.Options.UseFont = True
        Me.lblKeeperChange.Appearance.Options.UseForeColor = True
        Me.lblKeeperChange.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblKeeperChange.ImageAlign = Nothing
        Me.lblKeeperChange.Location = New System.Drawing.Point(1069, 186)
        Me.lblKeeperChange.Name = "lblKeeperChange"
        Me.lblKeeperChange.Size = New System.Drawing.Size(129, 23)
        Me.lblKeeperChange.TabIndex = 84
        Me.lblKeeperChange.Text = "Keeper Change"
        Me.lblKeeperChange.TextAlign = Nothing
        Me.lblKeeperChange.Visible = False
        '
        'BtnSaveStandalone
        '
        Me.BtnSaveStandalone.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.BtnSaveStandalone.Appearance.ForeColor = System.Drawing.Color.Black
        Me.BtnSaveStandalone.Appearance.Options.UseBackColor = True
        Me.BtnSaveStandalone.Appearance.Options.UseForeColor = True
        Me.BtnSaveStandalone.DefaultButton = False
        Me.BtnSaveStandalone.DmsDataControl = Nothing
        Me.BtnSaveStandalone.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnSaveStandalone.ImageOptions.Image = CType(resources.GetObject("BtnSaveStandalone.ImageOptions.Image"), System.Drawing.Image)
        Me.BtnSaveStandalone.ImageOptions.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.TopCenter
        Me.BtnSaveStandalone.Location = New System.Drawing.Point(1236, 18)
        Me.BtnSaveStandalone.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.BtnSaveStandalone.Name = "BtnSaveStandalone"
        Me.BtnSaveStandalone.Size = New System.Drawing.Size(81, 64)
        Me.BtnSaveStandalone.TabIndex = 85
        Me.BtnSaveStandalone.Text = "Save And" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Close"
        Me.BtnSaveStandalone.UseVisualStyleBackColor = False
        Me.BtnSaveStandalone.Visible = False
        '
        'BtnCancelStandalone
        '
        Me.BtnCancelStandalone.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.BtnCancelStandalone.Appearance.ForeColor = System.Drawing.Color.Black
        Me.BtnCancelStandalone.Appearance.Options.UseBackColor = True
        Me.BtnCancelStandalone.Appearance.Options.UseForeColor = True
        Me.BtnCancelStandalone.DefaultButton = False
        Me.BtnCancelStandalone.DmsDataControl = Nothing
        Me.BtnCancelStandalone.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    End Sub

End Class
