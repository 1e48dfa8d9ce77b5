Partial Class frmCustomerVehicle
	Inherits TalvoTia.frmDmsBase

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Me.DmsTextBox52.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox52.DmsDataControl = Nothing
        Me.DmsTextBox52.HintText = ""
        Me.DmsTextBox52.IsModified = False
        Me.DmsTextBox52.IsSage = False
        Me.DmsTextBox52.Location = New System.Drawing.Point(144, 53)
        Me.DmsTextBox52.MultiLine = False
        Me.DmsTextBox52.MultiLineSeperator = "ü"
        Me.DmsTextBox52.Name = "DmsTextBox52"
        Me.DmsTextBox52.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox52.Password = False
        Me.DmsTextBox52.ReadOnly = False
        Me.DmsTextBox52.RecordName = "Vehicle"
        Me.DmsTextBox52.SelectionStart = 0
        Me.DmsTextBox52.Size = New System.Drawing.Size(112, 24)
        Me.DmsTextBox52.Svmc = 0
        Me.DmsTextBox52.TabIndex = 16
        Me.DmsTextBox52.Type = DorleVo.DmsTextBox.DataType.Numeric
        Me.DmsTextBox52.Vmc = 18
        Me.DmsTextBox52.WordWrap = False
        '
        'Label67
        '
        Me.Label67.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label67.ImageAlign = Nothing
        Me.Label67.Location = New System.Drawing.Point(28, 84)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(100, 13)
        Me.Label67.TabIndex = 17
        Me.Label67.Text = "PMI Follow Up Period"
        Me.Label67.TextAlign = "TopRight"
        '
        'DmsTextBox53
        '
        Me.DmsTextBox53.AIPrompt = ""
        Me.DmsTextBox53.Amc = 20
        Me.DmsTextBox53.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox53.Appearance.Options.UseFont = True
        Me.DmsTextBox53.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox53.DmsDataControl = Nothing
        Me.DmsTextBox53.HintText = ""
        Me.DmsTextBox53.IsModified = False
        Me.DmsTextBox53.IsSage = False
        Me.DmsTextBox53.Location = New System.Drawing.Point(144, 81)
        Me.DmsTextBox53.MultiLine = False
        Me.DmsTextBox53.MultiLineSeperator = "ü"
        Me.DmsTextBox53.Name = "DmsTextBox53"
        Me.DmsTextBox53.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox53.Password = False
        Me.DmsTextBox53.ReadOnly = False
        Me.DmsTextBox53.RecordName = "Vehicle"
        Me.DmsTextBox53.SelectionStart = 0
        Me.DmsTextBox53.Size = New System.Drawing.Size(44, 24)
        Me.DmsTextBox53.Svmc = 0
        Me.DmsTextBox53.TabIndex = 19
        Me.DmsTextBox53.Type = DorleVo.DmsTextBox.DataType.YesNo
        Me.DmsTextBox53.Vmc = 19
        Me.DmsTextBox53.WordWrap = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.GroupBox1.Appearance.Options.UseBackColor = True
        Me.GroupBox1.Controls.Add(Me.btnUpdateMot)
        Me.GroupBox1.Controls.Add(Me.Label26)
        Me.GroupBox1.Controls.Add(Me.Label64)
        Me.GroupBox1.Controls.Add(Me.Label27)
        Me.GroupBox1.Controls.Add(Me.DmsTextBox50)
        Me.GroupBox1.Controls.Add(Me.DmsLookup1)
        Me.GroupBox1.Controls.Add(Me.Label37)
        Me.GroupBox1.Controls.Add(Me.DmsTextBox25)
        Me.GroupBox1.Controls.Add(Me.DmsTextBox24)
        Me.GroupBox1.Controls.Add(Me.Label25)
        Me.GroupBox1.Controls.Add(Me.DmsTextBox22)
        Me.GroupBox1.Controls.Add(Me.Label24)
        Me.GroupBox1.Controls.Add(Me.DmsTextBox23)
        Me.GroupBox1.Location = New System.Drawing.Point(14, 13)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox1.Size = New System.Drawing.Size(525, 287)
        Me.GroupBox1.TabIndex = 29
        Me.GroupBox1.Text = "Service / MOT / VHC"
        '
        'btnUpdateMot
        '
        Me.btnUpdateMot.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnUpdateMot.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnUpdateMot.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnUpdateMot.Appearance.Options.UseBackColor = True
        Me.btnUpdateMot.Appearance.Options.UseFont = True
        Me.btnUpdateMot.Appearance.Options.UseForeColor = True
        Me.btnUpdateMot.DefaultButton = False
        Me.btnUpdateMot.DmsDataControl = Nothing
        Me.btnUpdateMot.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnUpdateMot.Location = New System.Drawing.Point(260, 50)
        Me.btnUpdateMot.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnUpdateMot.Name = "btnUpdateMot"
        Me.btnUpdateMot.Size = New System.Drawing.Size(64, 24)
        Me.btnUpdateMot.TabIndex = 40
        Me.btnUpdateMot.TabStop = False
        Me.btnUpdateMot.Text = "Update"
        Me.btnUpdateMot.UseVisualStyleBackColor = False
        '
        'Label26
        '
        Me.Label26.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label26.ImageAlign = Nothing
        Me.Label26.Location = New System.Drawing.Point(28, 107)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(84, 13)
        Me.Label26.TabIndex = 4
        Me.Label26.Text = "Last Service Date"
        Me.Label26.TextAlign = Nothing
        '
        'Label64
        '
        Me.Label64.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label64.ImageAlign = Nothing
        Me.Label64.Location = New System.Drawing.Point(28, 82)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(72, 13)
        Me.Label64.TabIndex = 10
        Me.Label64.Text = "Next VHC Date"
        Me.Label64.TextAlign = Nothing
        '
        'Label27
        '
        Me.Label27.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label27.ImageAlign = Nothing
        Me.Label27.Location = New System.Drawing.Point(28, 133)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(84, 13)
        Me.Label27.TabIndex = 6
        Me.Label27.Text = "Last Service Miles"
        Me.Label27.TextAlign = Nothing
        '
        'DmsTextBox50
        '
        Me.DmsTextBox50.AIPrompt = ""
        Me.DmsTextBox50.Amc = 20
        Me.DmsTextBox50.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox50.Appearance.Options.UseFont = True
        Me.DmsTextBox50.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox50.DmsDataControl = Nothing
        Me.DmsTextBox50.HintText = ""
        Me.DmsTextBox50.IsModified = False
        Me.DmsTextBox50.IsSage = False
        Me.DmsTextBox50.Location = New System.Drawing.Point(144, 79)
        Me.DmsTextBox50.MultiLine = False
        Me.DmsTextBox50.MultiLineSeperator = "ü"
        Me.DmsTextBox50.Name = "DmsTextBox50"
        Me.DmsTextBox50.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox50.Password = False
        Me.DmsTextBox50.ReadOnly = False
        Me.DmsTextBox50.RecordName = "Vehicle"
        Me.DmsTextBox50.SelectionStart = 0
        Me.DmsTextBox50.Size = New System.Drawing.Size(112, 24)
        Me.DmsTextBox50.Svmc = 0
        Me.DmsTextBox50.TabIndex = 11
        Me.DmsTextBox50.Type = DorleVo.DmsTextBox.DataType.Numeric
        Me.DmsTextBox50.Vmc = 16
        Me.DmsTextBox50.WordWrap = False
        '
        'DmsLookup1
        '
        Me.DmsLookup1.AllowCreate = False
        Me.DmsLookup1.Amc = 37
        Me.DmsLookup1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup1.Appearance.Options.UseFont = True
        Me.DmsLookup1.CacheResults = False
        Me.DmsLookup1.DefaultValue = "0"
        Me.DmsLookup1.Description = New String() {"Follow up for Service & MOT", "No Follow Up", "Follow Up for Servicing Only", "Follow Up for MOT Only"}
        Me.DmsLookup1.DmsDataControl = Nothing
        Me.DmsLookup1.DmsRecordName = "Vehicle"
        Me.DmsLookup1.IsCompany = False
        Me.DmsLookup1.Location = New System.Drawing.Point(144, 157)
        Me.DmsLookup1.LookupAmc = "0"
        Me.DmsLookup1.LookupData = ""
        Me.DmsLookup1.LookupFileName = "PROFILE.TABLES"
        Me.DmsLookup1.LookupItemName = Nothing
        Me.DmsLookup1.Name = "DmsLookup1"
        Me.DmsLookup1.Size = New System.Drawing.Size(180, 24)
        Me.DmsLookup1.Svmc = 0
        Me.DmsLookup1.TabIndex = 9
        Me.DmsLookup1.Value = New String() {"0", "2", "4", "3"}
        Me.DmsLookup1.Vmc = 1
        '
        'Label37
        '
        Me.Label37.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label37.ImageAlign = Nothing
        Me.Label37.Location = New System.Drawing.Point(28, 159)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(84, 13)
        Me.Label37.TabIndex = 8
        Me.Label37.Text = "Service Follow Up"
        Me.Label37.TextAlign = Nothing
        '
        'DmsTextBox25
        '
        Me.DmsTextBox25.AIPrompt = ""
        Me.DmsTextBox25.Amc = 20
        Me.DmsTextBox25.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox25.Appearance.Options.UseFont = True
        Me.DmsTextBox25.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox25.DmsDataControl = Nothing
        Me.DmsTextBox25.Enabled = False
        Me.DmsTextBox25.HintText = ""
        Me.DmsTextBox25.IsModified = False
        Me.DmsTextBox25.IsSage = False
        Me.DmsTextBox25.Location = New System.Drawing.Point(144, 131)
        Me.DmsTextBox25.MultiLine = False
        Me.DmsTextBox25.MultiLineSeperator = "ü"
        Me.DmsTextBox25.Name = "DmsTextBox25"
        Me.DmsTextBox25.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox25.Password = False
        Me.DmsTextBox25.ReadOnly = False
        Me.DmsTextBox25.RecordName = "Vehicle"
        Me.DmsTextBox25.SelectionStart = 0
        Me.DmsTextBox25.Size = New System.Drawing.Size(112, 24)
        Me.DmsTextBox25.Svmc = 0
        Me.DmsTextBox25.TabIndex = 7
        Me.DmsTextBox25.Type = DorleVo.DmsTextBox.DataType.Alphanumeric
        Me.DmsTextBox25.Vmc = 8
        Me.DmsTextBox25.WordWrap = False
        '
        'DmsTextBox24
        '
        Me.DmsTextBox24.AIPrompt = ""
        Me.DmsTextBox24.Amc = 20
        Me.DmsTextBox24.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox24.Appearance.Options.UseFont = True
        Me.DmsTextBox24.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox24.DmsDataControl = Nothing
        Me.DmsTextBox24.Enabled = False
        Me.DmsTextBox24.HintText = ""
        Me.DmsTextBox24.IsModified = False
        Me.DmsTextBox24.IsSage = False
        Me.DmsTextBox24.Location = New System.Drawing.Point(144, 105)
        Me.DmsTextBox24.MultiLine = False
        Me.DmsTextBox24.MultiLineSeperator = "ü"
        Me.DmsTextBox24.Name = "DmsTextBox24"
        Me.DmsTextBox24.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox24.Password = False
        Me.DmsTextBox24.ReadOnly = False
        Me.DmsTextBox24.RecordName = "Vehicle"
        Me.DmsTextBox24.SelectionStart = 0
        Me.DmsTextBox24.Size = New System.Drawing.Size(112, 24)
        Me.DmsTextBox24.Svmc = 0
        Me.DmsTextBox24.TabIndex = 5
        Me.DmsTextBox24.Type = DorleVo.DmsTextBox.DataType.Numeric
        Me.DmsTextBox24.Vmc = 7
        Me.DmsTextBox24.WordWrap = False
        '
        'Label25
        '
        Me.Label25.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label25.ImageAlign = Nothing
        Me.Label25.Location = New System.Drawing.Point(28, 56)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(74, 13)
        Me.Label25.TabIndex = 2
        Me.Label25.Text = "Next MOT Date"
        Me.Label25.TextAlign = Nothing
        '
        'DmsTextBox22
        '
        Me.DmsTextBox22.AIPrompt = ""
        Me.DmsTextBox22.Amc = 20
        Me.DmsTextBox22.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox22.Appearance.Options.UseFont = True
        Me.DmsTextBox22.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox22.DmsDataControl = Nothing
        Me.DmsTextBox22.HintText = ""
        Me.DmsTextBox22.IsModified = False
        Me.DmsTextBox22.IsSage = False
        Me.DmsTextBox22.Location = New System.Drawing.Point(144, 25)
        Me.DmsTextBox22.MultiLine = False
        Me.DmsTextBox22.MultiLineSeperator = "ü"
        Me.DmsTextBox22.Name = "DmsTextBox22"
        Me.DmsTextBox22.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox22.Password = False
        Me.DmsTextBox22.ReadOnly = False
        Me.DmsTextBox22.RecordName = "Vehicle"
        Me.DmsTextBox22.SelectionStart = 0
        Me.DmsTextBox22.Size = New System.Drawing.Size(112, 24)
        Me.DmsTextBox22.Svmc = 0
        Me.DmsTextBox22.TabIndex = 1
        Me.DmsTextBox22.Type = DorleVo.DmsTextBox.DataType.Numeric
        Me.DmsTextBox22.Vmc = 4
        Me.DmsTextBox22.WordWrap = False
        '
        'Label24
        '
        Me.Label24.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label24.ImageAlign = Nothing
        Me.Label24.Location = New System.Drawing.Point(27, 29)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(87, 13)
        Me.Label24.TabIndex = 0
        Me.Label24.Text = "Next Service Date"
        Me.Label24.TextAlign = Nothing
        '
        'DmsTextBox23
        '
        Me.DmsTextBox23.AIPrompt = ""
        Me.DmsTextBox23.Amc = 20
        Me.DmsTextBox23.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox23.Appearance.Options.UseFont = True
        Me.DmsTextBox23.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox23.DmsDataControl = Nothing
        Me.DmsTextBox23.HintText = ""
        Me.DmsTextBox23.IsModified = False
        Me.DmsTextBox23.IsSage = False
        Me.DmsTextBox23.Location = New System.Drawing.Point(144, 52)
        Me.DmsTextBox23.MultiLine = False
        Me.DmsTextBox23.MultiLineSeperator = "ü"
        Me.DmsTextBox23.Name = "DmsTextBox23"
        Me.DmsTextBox23.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox23.Password = False
        Me.DmsTextBox23.ReadOnly = False
        Me.DmsTextBox23.RecordName = "Vehicle"
        Me.DmsTextBox23.SelectionStart = 0
        Me.DmsTextBox23.Size = New System.Drawing.Size(112, 24)
        Me.DmsTextBox23.Svmc = 0
        Me.DmsTextBox23.TabIndex = 3
        Me.DmsTextBox23.Type = DorleVo.DmsTextBox.DataType.Numeric
        Me.DmsTextBox23.Vmc = 6
        Me.DmsTextBox23.WordWrap = False
        '
        'DmsLookup5
        '
        Me.DmsLookup5.AllowCreate = False
        Me.DmsLookup5.Amc = 20
        Me.DmsLookup5.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup5.Appearance.Options.UseFont = True
        Me.DmsLookup5.CacheResults = True
        Me.DmsLookup5.DefaultValue = "0"
        Me.DmsLookup5.Description = New String() {"Follow up for Service & MOT", "No Follow Up", "Follow Up for Servicing Only", "Follow Up for MOT Only"}
        Me.DmsLookup5.DmsDataControl = Nothing
        Me.DmsLookup5.DmsRecordName = "Vehicle"
        Me.DmsLookup5.IsCompany = False
        Me.DmsLookup5.Location = New System.Drawing.Point(546, 55)
        Me.DmsLookup5.LookupAmc = "1"
        Me.DmsLookup5.LookupData = ""
        Me.DmsLookup5.LookupFileName = "PARAMETERS"
        Me.DmsLookup5.LookupItemName = "BRANCH.LIST"
        Me.DmsLookup5.Name = "DmsLookup5"
        Me.DmsLookup5.Size = New System.Drawing.Size(188, 36)
        Me.DmsLookup5.Svmc = 0
        Me.DmsLookup5.TabIndex = 28
        Me.DmsLookup5.Value = New String() {"0", "2", "4", "3"}
        Me.DmsLookup5.Vmc = 23
        '
        'Label84
        '
        Me.Label84.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.Label84.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label84.ImageAlign = Nothing
        Me.Label84.Location = New System.Drawing.Point(546, 36)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(188, 13)
        Me.Label84.TabIndex = 27
        Me.Label84.Text = "Follow Up Branch (to override default)"
        Me.Label84.TextAlign = Nothing
        '
        'tabServicePlan
        '
        Me.tabServicePlan.Appearance.PageClient.BackColor = System.Drawing.Color.White
        Me.tabServicePlan.Appearance.PageClient.Options.UseBackColor = True
        Me.tabServicePlan.Controls.Add(Me.XtraScrollableControl3)
        Me.tabServicePlan.Name = "tabServicePlan"
        Me.tabServicePlan.Size = New System.Drawing.Size(1326, 440)
        Me.tabServicePlan.Text = "Service/Contract Plan"
        '
        'XtraScrollableControl3
        '
        Me.XtraScrollableControl3.Controls.Add(Me.chkRepairsAndMaintenance)
        Me.XtraScrollableControl3.Controls.Add(Me.chkSafetyInspection)
        Me.XtraScrollableControl3.Controls.Add(Me.chkPreparationForMOT)
        Me.XtraScrollableControl3.Controls.Add(Me.chkRoadTax)
        Me.XtraScrollableControl3.Controls.Add(Me.chkTyres)
        Me.XtraScrollableControl3.Controls.Add(Me.chkPuncturesDamage)
        Me.XtraScrollableControl3.Controls.Add(Me.chkBodyMaintenance)
        Me.XtraScrollableControl3.Controls.Add(Me.chkCollectionDelivery)
        Me.XtraScrollableControl3.Controls.Add(Me.chkReplacementVehicles)
        Me.XtraScrollableControl3.Controls.Add(Me.chkScheduledServicing)
        Me.XtraScrollableControl3.Controls.Add(Me.DmsTextBox54)
        Me.XtraScrollableControl3.Controls.Add(Me.Label69)
        Me.XtraScrollableControl3.Controls.Add(Me.btnViewServicePlan)
        Me.XtraScrollableControl3.Controls.Add(Me.DmsButton1)
        Me.XtraScrollableControl3.Controls.Add(Me.DmsTextBox39)
        Me.XtraScrollableControl3.Controls.Add(Me.Label52)
        Me.XtraScrollableControl3.Controls.Add(Me.DmsTextBox38)
        Me.XtraScrollableControl3.Controls.Add(Me.Label51)
        Me.XtraScrollableControl3.Controls.Add(Me.DmsTextBox37)
        Me.XtraScrollableControl3.Controls.Add(Me.Label50)
        Me.XtraScrollableControl3.Controls.Add(Me.DmsLookup4)
        Me.XtraScrollableControl3.Controls.Add(Me.Label49)
        Me.XtraScrollableControl3.Controls.Add(Me.DmsLookup3)
        Me.XtraScrollableControl3.Controls.Add(Me.Label48)
        Me.XtraScrollableControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraScrollableControl3.Location = New System.Drawing.Point(0, 0)
        Me.XtraScrollableControl3.Name = "XtraScrollableControl3"
        Me.XtraScrollableControl3.Size = New System.Drawing.Size(1326, 440)
        Me.XtraScrollableControl3.TabIndex = 19
        '
        'chkRepairsAndMaintenance
        '
        Me.chkRepairsAndMaintenance.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkRepairsAndMaintenance.Location = New System.Drawing.Point(579, 9)
        Me.chkRepairsAndMaintenance.Name = "chkRepairsAndMaintenance"
        Me.chkRepairsAndMaintenance.Size = New System.Drawing.Size(272, 36)
        Me.chkRepairsAndMaintenance.TabIndex = 8
        Me.chkRepairsAndMaintenance.Text = "Repairs && Maintenance"
        '
        'chkSafetyInspection
        '
        Me.chkSafetyInspection.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkSafetyInspection.Location = New System.Drawing.Point(393, 57)
        Me.chkSafetyInspection.Name = "chkSafetyInspection"
        Me.chkSafetyInspection.Size = New System.Drawing.Size(136, 36)
        Me.chkSafetyInspection.TabIndex = 9
        Me.chkSafetyInspection.Text = "Safety Inspection"
        '
        'chkPreparationForMOT
        '
        Me.chkPreparationForMOT.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkPreparationForMOT.Location = New System.Drawing.Point(579, 57)
        Me.chkPreparationForMOT.Name = "chkPreparationForMOT"
        Me.chkPreparationForMOT.Size = New System.Drawing.Size(284, 36)
        Me.chkPreparationForMOT.TabIndex = 10
        Me.chkPreparationForMOT.Text = "Preparation For MOT"
        '
        'chkRoadTax
        '
        Me.chkRoadTax.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkRoadTax.Location = New System.Drawing.Point(393, 103)
        Me.chkRoadTax.Name = "chkRoadTax"
        Me.chkRoadTax.Size = New System.Drawing.Size(119, 36)
        Me.chkRoadTax.TabIndex = 11
        Me.chkRoadTax.Text = "Road Tax"
        '
        'chkTyres
        '
        Me.chkTyres.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkTyres.Location = New System.Drawing.Point(579, 103)
        Me.chkTyres.Name = "chkTyres"
        Me.chkTyres.Size = New System.Drawing.Size(329, 36)
        Me.chkTyres.TabIndex = 12
        Me.chkTyres.Text = "Tyres"
        '
        'chkPuncturesDamage
        '
        Me.chkPuncturesDamage.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkPuncturesDamage.Location = New System.Drawing.Point(393, 153)
        Me.chkPuncturesDamage.Name = "chkPuncturesDamage"
        Me.chkPuncturesDamage.Size = New System.Drawing.Size(143, 36)
        Me.chkPuncturesDamage.TabIndex = 13
        Me.chkPuncturesDamage.Text = "Punctures/Damage"
        '
        'chkBodyMaintenance
        '
        Me.chkBodyMaintenance.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkBodyMaintenance.Location = New System.Drawing.Point(579, 153)
        Me.chkBodyMaintenance.Name = "chkBodyMaintenance"
        Me.chkBodyMaintenance.Size = New System.Drawing.Size(206, 36)
        Me.chkBodyMaintenance.TabIndex = 14
        Me.chkBodyMaintenance.Text = "Body Maintenance"
        '
        'chkCollectionDelivery
        '
        Me.chkCollectionDelivery.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkCollectionDelivery.Location = New System.Drawing.Point(579, 198)
        Me.chkCollectionDelivery.Name = "chkCollectionDelivery"
        Me.chkCollectionDelivery.Size = New System.Drawing.Size(285, 36)
        Me.chkCollectionDelivery.TabIndex = 16
        Me.chkCollectionDelivery.Text = "Collection/Delivery"
        '
        'chkReplacementVehicles
        '
        Me.chkReplacementVehicles.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkReplacementVehicles.Location = New System.Drawing.Point(393, 198)
        Me.chkReplacementVehicles.Name = "chkReplacementVehicles"
        Me.chkReplacementVehicles.Size = New System.Drawing.Size(276, 36)
        Me.chkReplacementVehicles.TabIndex = 15
        Me.chkReplacementVehicles.Text = "Replacement Vehicles"
        '
        'chkScheduledServicing
        '
        Me.chkScheduledServicing.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkScheduledServicing.Location = New System.Drawing.Point(393, 9)
        Me.chkScheduledServicing.Name = "chkScheduledServicing"
        Me.chkScheduledServicing.Size = New System.Drawing.Size(273, 41)
        Me.chkScheduledServicing.TabIndex = 7
        Me.chkScheduledServicing.Text = "Scheduled Servicing"
        '
        'DmsTextBox54
        '
        Me.DmsTextBox54.AIPrompt = ""
        Me.DmsTextBox54.Amc = 83
        Me.DmsTextBox54.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox54.Appearance.Options.UseFont = True
        Me.DmsTextBox54.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox54.DmsDataControl = Nothing
        Me.DmsTextBox54.HintText = ""
        Me.DmsTextBox54.IsModified = False
        Me.DmsTextBox54.IsSage = False
        Me.DmsTextBox54.Location = New System.Drawing.Point(96, 226)
        Me.DmsTextBox54.MultiLine = False
        Me.DmsTextBox54.MultiLineSeperator = "ü"
        Me.DmsTextBox54.Name = "DmsTextBox54"
        Me.DmsTextBox54.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox54.Password = False
        Me.DmsTextBox54.ReadOnly = False
        Me.DmsTextBox54.RecordName = "Vehicle"
        Me.DmsTextBox54.SelectionStart = 0
        Me.DmsTextBox54.Size = New System.Drawing.Size(198, 24)
        Me.DmsTextBox54.Svmc = 0
        Me.DmsTextBox54.TabIndex = 6
        Me.DmsTextBox54.Type = DorleVo.DmsTextBox.DataType.Alphanumeric
        Me.DmsTextBox54.Vmc = 0
        Me.DmsTextBox54.WordWrap = False
        '
        'Label69
        '
        Me.Label69.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.Label69.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label69.ImageAlign = Nothing
        Me.Label69.Location = New System.Drawing.Point(9, 226)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(88, 26)
        Me.Label69.TabIndex = 12
        Me.Label69.Text = "Total Contract Mileage"
        Me.Label69.TextAlign = Nothing
        '
        'btnViewServicePlan
        '
        Me.btnViewServicePlan.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnViewServicePlan.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnViewServicePlan.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnViewServicePlan.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnViewServicePlan.Appearance.Options.UseBackColor = True
        Me.btnViewServicePlan.Appearance.Options.UseFont = True
        Me.btnViewServicePlan.Appearance.Options.UseForeColor = True
        Me.btnViewServicePlan.DefaultButton = False
        Me.btnViewServicePlan.DmsDataControl = Nothing
        Me.btnViewServicePlan.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnViewServicePlan.Location = New System.Drawing.Point(1711, 629)
        Me.btnViewServicePlan.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnViewServicePlan.Name = "btnViewServicePlan"
        Me.btnViewServicePlan.Size = New System.Drawing.Size(75, 23)
        Me.btnViewServicePlan.TabIndex = 17
        Me.btnViewServicePlan.Text = "View"
        Me.btnViewServicePlan.UseVisualStyleBackColor = False
        Me.btnViewServicePlan.Visible = False
        '
        'DmsButton1
        '
        Me.DmsButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DmsButton1.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.DmsButton1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsButton1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.DmsButton1.Appearance.Options.UseBackColor = True
        Me.DmsButton1.Appearance.Options.UseFont = True
        Me.DmsButton1.Appearance.Options.UseForeColor = True
        Me.DmsButton1.DefaultButton = False
        Me.DmsButton1.DmsDataControl = Nothing
        Me.DmsButton1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsButton1.Location = New System.Drawing.Point(575, 323)
        Me.DmsButton1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.DmsButton1.Name = "DmsButton1"
        Me.DmsButton1.Size = New System.Drawing.Size(75, 23)
        Me.DmsButton1.TabIndex = 18
        Me.DmsButton1.Text = "Clear"
        Me.DmsButton1.UseVisualStyleBackColor = False
        '
        'DmsTextBox39
        '
        Me.DmsTextBox39.AIPrompt = ""
        Me.DmsTextBox39.Amc = 74
        Me.DmsTextBox39.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox39.Appearance.Options.UseFont = True
        Me.DmsTextBox39.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox39.DmsDataControl = Nothing
        Me.DmsTextBox39.HintText = ""
        Me.DmsTextBox39.IsModified = False
        Me.DmsTextBox39.IsSage = False
        Me.DmsTextBox39.Location = New System.Drawing.Point(94, 185)
        Me.DmsTextBox39.MultiLine = False
        Me.DmsTextBox39.MultiLineSeperator = "ü"
        Me.DmsTextBox39.Name = "DmsTextBox39"
        Me.DmsTextBox39.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox39.Password = False
        Me.DmsTextBox39.ReadOnly = False
        Me.DmsTextBox39.RecordName = "Vehicle"
        Me.DmsTextBox39.SelectionStart = 0
        Me.DmsTextBox39.Size = New System.Drawing.Size(200, 24)
        Me.DmsTextBox39.Svmc = 0
        Me.DmsTextBox39.TabIndex = 5
        Me.DmsTextBox39.Type = DorleVo.DmsTextBox.DataType.Numeric
        Me.DmsTextBox39.Vmc = 2
        Me.DmsTextBox39.WordWrap = False
        '
        'Label52
        '
        Me.Label52.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label52.ImageAlign = Nothing
        Me.Label52.Location = New System.Drawing.Point(9, 185)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(53, 13)
        Me.Label52.TabIndex = 8
        Me.Label52.Text = "Finish Date"
        Me.Label52.TextAlign = Nothing
        '
        'DmsTextBox38
        '
        Me.DmsTextBox38.AIPrompt = ""
        Me.DmsTextBox38.Amc = 74
        Me.DmsTextBox38.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox38.Appearance.Options.UseFont = True
        Me.DmsTextBox38.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox38.DmsDataControl = Nothing
        Me.DmsTextBox38.HintText = ""
        Me.DmsTextBox38.IsModified = False
        Me.DmsTextBox38.IsSage = False
        Me.DmsTextBox38.Location = New System.Drawing.Point(94, 144)
        Me.DmsTextBox38.MultiLine = False
        Me.DmsTextBox38.MultiLineSeperator = "ü"
        Me.DmsTextBox38.Name = "DmsTextBox38"
        Me.DmsTextBox38.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox38.Password = False
        Me.DmsTextBox38.ReadOnly = False
        Me.DmsTextBox38.RecordName = "Vehicle"
        Me.DmsTextBox38.SelectionStart = 0
        Me.DmsTextBox38.Size = New System.Drawing.Size(200, 24)
        Me.DmsTextBox38.Svmc = 0
        Me.DmsTextBox38.TabIndex = 4
        Me.DmsTextBox38.Type = DorleVo.DmsTextBox.DataType.Numeric
        Me.DmsTextBox38.Vmc = 1
        Me.DmsTextBox38.WordWrap = False
        '
        'Label51
        '
        Me.Label51.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label51.ImageAlign = Nothing
        Me.Label51.Location = New System.Drawing.Point(9, 144)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(50, 13)
        Me.Label51.TabIndex = 6
        Me.Label51.Text = "Start Date"
        Me.Label51.TextAlign = Nothing
        '
        'DmsTextBox37
        '
        Me.DmsTextBox37.AIPrompt = ""
        Me.DmsTextBox37.Amc = 73
        Me.DmsTextBox37.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox37.Appearance.Options.UseFont = True
        Me.DmsTextBox37.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox37.DmsDataControl = Nothing
        Me.DmsTextBox37.HintText = ""
        Me.DmsTextBox37.IsModified = False
        Me.DmsTextBox37.IsSage = False
        Me.DmsTextBox37.Location = New System.Drawing.Point(94, 103)
        Me.DmsTextBox37.MultiLine = False
        Me.DmsTextBox37.MultiLineSeperator = "ü"
        Me.DmsTextBox37.Name = "DmsTextBox37"
        Me.DmsTextBox37.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox37.Password = False
        Me.DmsTextBox37.ReadOnly = False
        Me.DmsTextBox37.RecordName = "Vehicle"
        Me.DmsTextBox37.SelectionStart = 0
        Me.DmsTextBox37.Size = New System.Drawing.Size(198, 24)
        Me.DmsTextBox37.Svmc = 0
        Me.DmsTextBox37.TabIndex = 3
        Me.DmsTextBox37.Type = DorleVo.DmsTextBox.DataType.Alphanumeric
        Me.DmsTextBox37.Vmc = 1
        Me.DmsTextBox37.WordWrap = False
        '
        'Label50
        '
        Me.Label50.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label50.ImageAlign = Nothing
        Me.Label50.Location = New System.Drawing.Point(9, 103)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(50, 13)
        Me.Label50.TabIndex = 4
        Me.Label50.Text = "Reference"
        Me.Label50.TextAlign = Nothing
        '
        'DmsLookup4
        '
        Me.DmsLookup4.AllowCreate = True
        Me.DmsLookup4.Amc = 72
        Me.DmsLookup4.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup4.Appearance.Options.UseFont = True
        Me.DmsLookup4.CacheResults = True
        Me.DmsLookup4.DefaultValue = Nothing
        Me.DmsLookup4.Description = Nothing
        Me.DmsLookup4.DmsDataControl = Nothing
        Me.DmsLookup4.DmsRecordName = "Vehicle"
        Me.DmsLookup4.IsCompany = False
        Me.DmsLookup4.Location = New System.Drawing.Point(93, 62)
        Me.DmsLookup4.LookupAmc = "1"
        Me.DmsLookup4.LookupData = ""
        Me.DmsLookup4.LookupFileName = "PROFILE.TABLES"
        Me.DmsLookup4.LookupItemName = "SERVICE.PLAN.TYPE"
        Me.DmsLookup4.Name = "DmsLookup4"
        Me.DmsLookup4.Size = New System.Drawing.Size(254, 24)
        Me.DmsLookup4.Svmc = 0
        Me.DmsLookup4.TabIndex = 2
        Me.DmsLookup4.Value = Nothing
        Me.DmsLookup4.Vmc = 0
        '
        'Label49
        '
        Me.Label49.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label49.ImageAlign = Nothing
        Me.Label49.Location = New System.Drawing.Point(9, 62)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(24, 13)
        Me.Label49.TabIndex = 2
        Me.Label49.Text = "Type"
        Me.Label49.TextAlign = Nothing
        '
        'DmsLookup3
        '
        Me.DmsLookup3.AllowCreate = True
        Me.DmsLookup3.Amc = 71
        Me.DmsLookup3.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup3.Appearance.Options.UseFont = True
        Me.DmsLookup3.CacheResults = True
        Me.DmsLookup3.DefaultValue = Nothing
        Me.DmsLookup3.Description = Nothing
        Me.DmsLookup3.DmsDataControl = Nothing
        Me.DmsLookup3.DmsRecordName = "Vehicle"
        Me.DmsLookup3.IsCompany = False
        Me.DmsLookup3.Location = New System.Drawing.Point(93, 21)
        Me.DmsLookup3.LookupAmc = "1"
        Me.DmsLookup3.LookupData = ""
        Me.DmsLookup3.LookupFileName = "PROFILE.TABLES"
        Me.DmsLookup3.LookupItemName = "SERVICE.PLAN.SUPPLIER"
        Me.DmsLookup3.Name = "DmsLookup3"
        Me.DmsLookup3.Size = New System.Drawing.Size(254, 24)
        Me.DmsLookup3.Svmc = 0
        Me.DmsLookup3.TabIndex = 1
        Me.DmsLookup3.Value = Nothing
        Me.DmsLookup3.Vmc = 0
        '
        'Label48
        '
        Me.Label48.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label48.ImageAlign = Nothing
        Me.Label48.Location = New System.Drawing.Point(9, 21)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(38, 13)
        Me.Label48.TabIndex = 0
        Me.Label48.Text = "Supplier"
        Me.Label48.TextAlign = Nothing
        '
        'tabPageAuthorisation
        '
        Me.tabPageAuthorisation.Appearance.PageClient.BackColor = System.Drawing.Color.White
        Me.tabPageAuthorisation.Appearance.PageClient.Options.UseBackColor = True
        Me.tabPageAuthorisation.Controls.Add(Me.XtraScrollableControl4)
        Me.tabPageAuthorisation.Name = "tabPageAuthorisation"
        Me.tabPageAuthorisation.Size = New System.Drawing.Size(1326, 440)
        Me.tabPageAuthorisation.Text = "Authorisation"
        '
        'XtraScrollableControl4
        '
        Me.XtraScrollableControl4.Controls.Add(Me.Label79)
        Me.XtraScrollableControl4.Controls.Add(Me.Label78)
        Me.XtraScrollableControl4.Controls.Add(Me.Label77)
        Me.XtraScrollableControl4.Controls.Add(Me.Label76)
        Me.XtraScrollableControl4.Controls.Add(Me.dmsBtnJobProgressEmail1)
        Me.XtraScrollableControl4.Controls.Add(Me.dmsBtnJobProgressEmail2)
        Me.XtraScrollableControl4.Controls.Add(Me.DmsTextBox63)
        Me.XtraScrollableControl4.Controls.Add(Me.DmsTextBox62)
        Me.XtraScrollableControl4.Controls.Add(Me.DmsTextBox61)
        Me.XtraScrollableControl4.Controls.Add(Me.DmsTextBox60)
        Me.XtraScrollableControl4.Controls.Add(Me.DmsTextBox59)
        Me.XtraScrollableControl4.Controls.Add(Me.DmsTextBox58)
        Me.XtraScrollableControl4.Controls.Add(Me.DmsTextBox57)
        Me.XtraScrollableControl4.Controls.Add(Me.DmsTextBox56)
        Me.XtraScrollableControl4.Controls.Add(Me.dmsBtnJobAuthorisationEmailTwo)
        Me.XtraScrollableControl4.Controls.Add(Me.dmsBtnJobAuthorisationEmailOne)
        Me.XtraScrollableControl4.Controls.Add(Me.Label75)
        Me.XtraScrollableControl4.Controls.Add(Me.Label74)
        Me.XtraScrollableControl4.Controls.Add(Me.Label73)
        Me.XtraScrollableControl4.Controls.Add(Me.Label72)
        Me.XtraScrollableControl4.Controls.Add(Me.Label71)
        Me.XtraScrollableControl4.Controls.Add(Me.Label70)
        Me.XtraScrollableControl4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraScrollableControl4.Location = New System.Drawing.Point(0, 0)
        Me.XtraScrollableControl4.Name = "XtraScrollableControl4"
        Me.XtraScrollableControl4.Size = New System.Drawing.Size(1326, 440)
        Me.XtraScrollableControl4.TabIndex = 0
        '
        'Label79
        '
        Me.Label79.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label79.ImageAlign = Nothing
        Me.Label79.Location = New System.Drawing.Point(567, 74)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(27, 13)
        Me.Label79.TabIndex = 43
        Me.Label79.Text = "Name"
        Me.Label79.TextAlign = "MiddleLeft"
        '
        'Label78
        '
        Me.Label78.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label78.ImageAlign = Nothing
        Me.Label78.Location = New System.Drawing.Point(567, 120)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(50, 13)
        Me.Label78.TabIndex = 42
        Me.Label78.Text = "Telephone"
        Me.Label78.TextAlign = "MiddleLeft"
        '
        'Label77
        '
        Me.Label77.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label77.ImageAlign = Nothing
        Me.Label77.Location = New System.Drawing.Point(567, 161)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(33, 13)
        Me.Label77.TabIndex = 41
        Me.Label77.Text = "Email 1"
        Me.Label77.TextAlign = "MiddleLeft"
        '
        'Label76
        '
        Me.Label76.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label76.ImageAlign = Nothing
        Me.Label76.Location = New System.Drawing.Point(567, 215)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(33, 13)
        Me.Label76.TabIndex = 40
        Me.Label76.Text = "Email 2"
        Me.Label76.TextAlign = "MiddleLeft"
        '
        'dmsBtnJobProgressEmail1
        '
        Me.dmsBtnJobProgressEmail1.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.dmsBtnJobProgressEmail1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dmsBtnJobProgressEmail1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.dmsBtnJobProgressEmail1.Appearance.Options.UseBackColor = True
        Me.dmsBtnJobProgressEmail1.Appearance.Options.UseFont = True
        Me.dmsBtnJobProgressEmail1.Appearance.Options.UseForeColor = True
        Me.dmsBtnJobProgressEmail1.DefaultButton = False
        Me.dmsBtnJobProgressEmail1.DmsDataControl = Nothing
        Me.dmsBtnJobProgressEmail1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.dmsBtnJobProgressEmail1.Location = New System.Drawing.Point(986, 156)
        Me.dmsBtnJobProgressEmail1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.dmsBtnJobProgressEmail1.Name = "dmsBtnJobProgressEmail1"
        Me.dmsBtnJobProgressEmail1.Size = New System.Drawing.Size(75, 23)
        Me.dmsBtnJobProgressEmail1.TabIndex = 37
        Me.dmsBtnJobProgressEmail1.Text = "Email"
        Me.dmsBtnJobProgressEmail1.UseVisualStyleBackColor = False
        '
        'dmsBtnJobProgressEmail2
        '
        Me.dmsBtnJobProgressEmail2.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.dmsBtnJobProgressEmail2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dmsBtnJobProgressEmail2.Appearance.ForeColor = System.Drawing.Color.Black
        Me.dmsBtnJobProgressEmail2.Appearance.Options.UseBackColor = True
        Me.dmsBtnJobProgressEmail2.Appearance.Options.UseFont = True
        Me.dmsBtnJobProgressEmail2.Appearance.Options.UseForeColor = True
        Me.dmsBtnJobProgressEmail2.DefaultButton = False
        Me.dmsBtnJobProgressEmail2.DmsDataControl = Nothing
        Me.dmsBtnJobProgressEmail2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.dmsBtnJobProgressEmail2.Location = New System.Drawing.Point(986, 205)
        Me.dmsBtnJobProgressEmail2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.dmsBtnJobProgressEmail2.Name = "dmsBtnJobProgressEmail2"
        Me.dmsBtnJobProgressEmail2.Size = New System.Drawing.Size(75, 23)
        Me.dmsBtnJobProgressEmail2.TabIndex = 39
        Me.dmsBtnJobProgressEmail2.Text = "Email"
        Me.dmsBtnJobProgressEmail2.UseVisualStyleBackColor = False
        '
        'DmsTextBox63
        '
        Me.DmsTextBox63.AIPrompt = ""
        Me.DmsTextBox63.Amc = 91
        Me.DmsTextBox63.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox63.Appearance.Options.UseFont = True
        Me.DmsTextBox63.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox63.DmsDataControl = Nothing
        Me.DmsTextBox63.HintText = ""
        Me.DmsTextBox63.IsModified = False
        Me.DmsTextBox63.IsSage = False
        Me.DmsTextBox63.Location = New System.Drawing.Point(644, 63)
        Me.DmsTextBox63.MultiLine = False
        Me.DmsTextBox63.MultiLineSeperator = "ü"
        Me.DmsTextBox63.Name = "DmsTextBox63"
        Me.DmsTextBox63.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox63.Password = False
        Me.DmsTextBox63.ReadOnly = False
        Me.DmsTextBox63.RecordName = "Vehicle"
        Me.DmsTextBox63.SelectionStart = 0
        Me.DmsTextBox63.Size = New System.Drawing.Size(302, 24)
        Me.DmsTextBox63.Svmc = 0
        Me.DmsTextBox63.TabIndex = 34
        Me.DmsTextBox63.Type = DorleVo.DmsTextBox.DataType.Alphanumeric
        Me.DmsTextBox63.Vmc = 0
        Me.DmsTextBox63.WordWrap = False
        '
        'DmsTextBox62
        '
        Me.DmsTextBox62.AIPrompt = ""
        Me.DmsTextBox62.Amc = 92
        Me.DmsTextBox62.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox62.Appearance.Options.UseFont = True
        Me.DmsTextBox62.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox62.DmsDataControl = Nothing
        Me.DmsTextBox62.HintText = ""
        Me.DmsTextBox62.IsModified = False
        Me.DmsTextBox62.IsSage = False
        Me.DmsTextBox62.Location = New System.Drawing.Point(644, 109)
        Me.DmsTextBox62.MultiLine = False
        Me.DmsTextBox62.MultiLineSeperator = "ü"
        Me.DmsTextBox62.Name = "DmsTextBox62"
        Me.DmsTextBox62.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox62.Password = False
        Me.DmsTextBox62.ReadOnly = False
        Me.DmsTextBox62.RecordName = "Vehicle"
        Me.DmsTextBox62.SelectionStart = 0
        Me.DmsTextBox62.Size = New System.Drawing.Size(302, 24)
        Me.DmsTextBox62.Svmc = 0
        Me.DmsTextBox62.TabIndex = 35
        Me.DmsTextBox62.Type = DorleVo.DmsTextBox.DataType.Alphanumeric
        Me.DmsTextBox62.Vmc = 0
        Me.DmsTextBox62.WordWrap = False
        '
        'DmsTextBox61
        '
        Me.DmsTextBox61.AIPrompt = ""
        Me.DmsTextBox61.Amc = 93
    End Sub

End Class
