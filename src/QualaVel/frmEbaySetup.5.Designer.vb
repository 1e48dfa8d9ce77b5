Partial Class frmEbaySetup
    Inherits TalvoTia.frmDmsBase

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Me.tabMotorhome.Controls.Add(Me.DmsTextBox80)
        Me.tabMotorhome.Controls.Add(Me.DmsTextBox81)
        Me.tabMotorhome.Controls.Add(Me.DmsTextBox82)
        Me.tabMotorhome.Controls.Add(Me.DmsTextBox83)
        Me.tabMotorhome.Controls.Add(Me.DmsTextBox84)
        Me.tabMotorhome.Controls.Add(Me.DmsTextBox85)
        Me.tabMotorhome.Controls.Add(Me.DmsTextBox86)
        Me.tabMotorhome.Controls.Add(Me.DmsTextBox87)
        Me.tabMotorhome.Controls.Add(Me.DmsTextBox90)
        Me.tabMotorhome.Controls.Add(Me.DmsTextBox91)
        Me.tabMotorhome.Controls.Add(Me.DmsTextBox92)
        Me.tabMotorhome.Controls.Add(Me.DmsTextBox93)
        Me.tabMotorhome.Controls.Add(Me.DmsTextBox94)
        Me.tabMotorhome.Name = "tabMotorhome"
        Me.tabMotorhome.Size = New System.Drawing.Size(514, 634)
        Me.tabMotorhome.Text = "Motorhome"
        '
        'DmsLookup49
        '
        Me.DmsLookup49.AllowCreate = False
        Me.DmsLookup49.Amc = 157
        Me.DmsLookup49.DefaultValue = Nothing
        Me.DmsLookup49.Description = New String() {"1", "2", "3", "Other"}
        Me.DmsLookup49.DmsRecordName = "ebay"
        Me.DmsLookup49.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup49.Location = New System.Drawing.Point(366, 201)
        Me.DmsLookup49.LookupAmc = "0"
        Me.DmsLookup49.LookupFileName = "PROFILE.TABLES"
        Me.DmsLookup49.LookupItemName = Nothing
        Me.DmsLookup49.Name = "DmsLookup49"
        Me.DmsLookup49.Size = New System.Drawing.Size(125, 24)
        Me.DmsLookup49.Svmc = 0
        Me.DmsLookup49.TabIndex = 154
        Me.DmsLookup49.Value = New String() {"1", "2", "3", "Other"}
        Me.DmsLookup49.Vmc = 0
        '
        'DmsLookup50
        '
        Me.DmsLookup50.AllowCreate = False
        Me.DmsLookup50.Amc = 158
        Me.DmsLookup50.DefaultValue = Nothing
        Me.DmsLookup50.Description = New String() {"0", "1", "2", "Other"}
        Me.DmsLookup50.DmsRecordName = "ebay"
        Me.DmsLookup50.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup50.Location = New System.Drawing.Point(366, 231)
        Me.DmsLookup50.LookupAmc = "0"
        Me.DmsLookup50.LookupFileName = "PROFILE.TABLES"
        Me.DmsLookup50.LookupItemName = Nothing
        Me.DmsLookup50.Name = "DmsLookup50"
        Me.DmsLookup50.Size = New System.Drawing.Size(125, 24)
        Me.DmsLookup50.Svmc = 0
        Me.DmsLookup50.TabIndex = 155
        Me.DmsLookup50.Value = New String() {"0", "1", "2", "OTHER"}
        Me.DmsLookup50.Vmc = 0
        '
        'Label151
        '
        Me.Label151.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label151.ImageAlign = Nothing
        Me.Label151.Location = New System.Drawing.Point(372, 235)
        Me.Label151.Name = "Label151"
        Me.Label151.Size = New System.Drawing.Size(54, 13)
        Me.Label151.TabIndex = 174
        Me.Label151.Text = "Commercial"
        Me.Label151.TextAlign = Nothing
        '
        'DmsLookup51
        '
        Me.DmsLookup51.AllowCreate = False
        Me.DmsLookup51.Amc = 156
        Me.DmsLookup51.DefaultValue = Nothing
        Me.DmsLookup51.Description = New String() {"1", "2", "3", "Other"}
        Me.DmsLookup51.DmsRecordName = "ebay"
        Me.DmsLookup51.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup51.Location = New System.Drawing.Point(367, 170)
        Me.DmsLookup51.LookupAmc = "0"
        Me.DmsLookup51.LookupFileName = "PROFILE.TABLES"
        Me.DmsLookup51.LookupItemName = Nothing
        Me.DmsLookup51.Name = "DmsLookup51"
        Me.DmsLookup51.Size = New System.Drawing.Size(125, 24)
        Me.DmsLookup51.Svmc = 0
        Me.DmsLookup51.TabIndex = 153
        Me.DmsLookup51.Value = New String() {"1", "2", "3", "Other"}
        Me.DmsLookup51.Vmc = 0
        '
        'DmsCheckBox14
        '
        Me.DmsCheckBox14.Amc = 150
        Me.DmsCheckBox14.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox14.enabled = True
        Me.DmsCheckBox14.FlatStyle = "Flat"
        Me.DmsCheckBox14.Location = New System.Drawing.Point(41, 584)
        Me.DmsCheckBox14.Name = "DmsCheckBox14"
        Me.DmsCheckBox14.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox14.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox14.Properties.Caption = "Show Best Offer"
        Me.DmsCheckBox14.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox14.RecordName = "ebay"
        Me.DmsCheckBox14.Size = New System.Drawing.Size(100, 19)
        Me.DmsCheckBox14.Svmc = 0
        Me.DmsCheckBox14.TabIndex = 145
        Me.DmsCheckBox14.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox14.TextImageRelation = Nothing
        Me.DmsCheckBox14.UseVisualStyleBackColor = True
        Me.DmsCheckBox14.Vmc = 1
        '
        'btnMotorhomeFeatures
        '
        Me.btnMotorhomeFeatures.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMotorhomeFeatures.Appearance.Options.UseFont = True
        Me.btnMotorhomeFeatures.DefaultButton = False
        Me.btnMotorhomeFeatures.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnMotorhomeFeatures.Location = New System.Drawing.Point(368, 20)
        Me.btnMotorhomeFeatures.Name = "btnMotorhomeFeatures"
        Me.btnMotorhomeFeatures.Size = New System.Drawing.Size(101, 23)
        Me.btnMotorhomeFeatures.TabIndex = 148
        Me.btnMotorhomeFeatures.Text = "Select Features"
        Me.btnMotorhomeFeatures.UseVisualStyleBackColor = False
        '
        'Label149
        '
        Me.Label149.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label149.ImageAlign = Nothing
        Me.Label149.Location = New System.Drawing.Point(325, 408)
        Me.Label149.Name = "Label149"
        Me.Label149.Size = New System.Drawing.Size(28, 13)
        Me.Label149.TabIndex = 170
        Me.Label149.Text = "Width"
        Me.Label149.TextAlign = "MiddleRight"
        '
        'Label148
        '
        Me.Label148.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label148.ImageAlign = Nothing
        Me.Label148.Location = New System.Drawing.Point(262, 378)
        Me.Label148.Name = "Label148"
        Me.Label148.Size = New System.Drawing.Size(95, 13)
        Me.Label148.TabIndex = 169
        Me.Label148.Text = "Water Temperature"
        Me.Label148.TextAlign = "MiddleRight"
        '
        'Label147
        '
        Me.Label147.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label147.ImageAlign = Nothing
        Me.Label147.Location = New System.Drawing.Point(281, 348)
        Me.Label147.Name = "Label147"
        Me.Label147.Size = New System.Drawing.Size(75, 13)
        Me.Label147.TabIndex = 168
        Me.Label147.Text = "Water Capacity"
        Me.Label147.TextAlign = "MiddleRight"
        '
        'Label146
        '
        Me.Label146.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label146.ImageAlign = Nothing
        Me.Label146.Location = New System.Drawing.Point(286, 50)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(70, 13)
        Me.Label146.TabIndex = 167
        Me.Label146.Text = "Fridge Freezer"
        Me.Label146.TextAlign = "MiddleRight"
        '
        'Label145
        '
        Me.Label145.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label145.ImageAlign = Nothing
        Me.Label145.Location = New System.Drawing.Point(284, 73)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(122, 13)
        Me.Label145.TabIndex = 166
        Me.Label145.Text = "Gross Vehicle Weight (kg)"
        Me.Label145.TextAlign = "MiddleRight"
        '
        'Label144
        '
        Me.Label144.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label144.ImageAlign = Nothing
        Me.Label144.Location = New System.Drawing.Point(265, 108)
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(160, 13)
        Me.Label144.TabIndex = 165
        Me.Label144.Text = "Manufacturer Warranty (Months)"
        Me.Label144.TextAlign = "MiddleRight"
        '
        'Label143
        '
        Me.Label143.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label143.ImageAlign = Nothing
        Me.Label143.Location = New System.Drawing.Point(286, 144)
        Me.Label143.Name = "Label143"
        Me.Label143.Size = New System.Drawing.Size(71, 13)
        Me.Label143.TabIndex = 164
        Me.Label143.Text = "MOT Cirtificate"
        Me.Label143.TextAlign = "MiddleRight"
        '
        'Label142
        '
        Me.Label142.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label142.ImageAlign = Nothing
        Me.Label142.Location = New System.Drawing.Point(275, 170)
        Me.Label142.Name = "Label142"
        Me.Label142.Size = New System.Drawing.Size(79, 13)
        Me.Label142.TabIndex = 163
        Me.Label142.Text = "Number of Axles"
        Me.Label142.TextAlign = "MiddleRight"
        '
        'Label141
        '
        Me.Label141.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label141.ImageAlign = Nothing
        Me.Label141.Location = New System.Drawing.Point(281, 201)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(71, 13)
        Me.Label141.TabIndex = 162
        Me.Label141.Text = "Num Bedrooms"
        Me.Label141.TextAlign = "MiddleRight"
        '
        'Label140
        '
        Me.Label140.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label140.ImageAlign = Nothing
        Me.Label140.Location = New System.Drawing.Point(268, 231)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(85, 13)
        Me.Label140.TabIndex = 161
        Me.Label140.Text = "Num of Slide Outs"
        Me.Label140.TextAlign = "MiddleRight"
        '
        'Label136
        '
        Me.Label136.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label136.ImageAlign = Nothing
        Me.Label136.Location = New System.Drawing.Point(271, 281)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(126, 13)
        Me.Label136.TabIndex = 160
        Me.Label136.Text = "Sellers Warranty (Months)"
        Me.Label136.TextAlign = "MiddleRight"
        '
        'Label135
        '
        Me.Label135.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label135.ImageAlign = Nothing
        Me.Label135.Location = New System.Drawing.Point(292, 318)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(60, 13)
        Me.Label135.TabIndex = 159
        Me.Label135.Text = "Total Length"
        Me.Label135.TextAlign = "MiddleRight"
        '
        'DmsLookup47
        '
        Me.DmsLookup47.AllowCreate = False
        Me.DmsLookup47.Amc = 163
        Me.DmsLookup47.DefaultValue = Nothing
        Me.DmsLookup47.Description = New String() {"Cold Water", "Warm Water"}
        Me.DmsLookup47.DmsRecordName = "ebay"
        Me.DmsLookup47.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup47.Location = New System.Drawing.Point(366, 378)
        Me.DmsLookup47.LookupAmc = "0"
        Me.DmsLookup47.LookupFileName = "PROFILE.TABLES"
        Me.DmsLookup47.LookupItemName = Nothing
        Me.DmsLookup47.Name = "DmsLookup47"
        Me.DmsLookup47.Size = New System.Drawing.Size(125, 24)
        Me.DmsLookup47.Svmc = 0
        Me.DmsLookup47.TabIndex = 160
        Me.DmsLookup47.Value = New String() {"COLD_WATER", "WARM_WATER"}
        Me.DmsLookup47.Vmc = 0
        '
        'DmsLookup48
        '
        Me.DmsLookup48.AllowCreate = False
        Me.DmsLookup48.Amc = 164
        Me.DmsLookup48.DefaultValue = Nothing
        Me.DmsLookup48.Description = New String() {"Under 7 ft", "7 ft", "7 ft 1 in", "7 ft 2 in", "7 ft 3 in", "7 ft 4 in", "7 ft 5 in", "7 ft 6 in", "Over 7 ft 6 in"}
        Me.DmsLookup48.DmsRecordName = "ebay"
        Me.DmsLookup48.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup48.Location = New System.Drawing.Point(366, 408)
        Me.DmsLookup48.LookupAmc = "0"
        Me.DmsLookup48.LookupFileName = "PROFILE.TABLES"
        Me.DmsLookup48.LookupItemName = Nothing
        Me.DmsLookup48.Name = "DmsLookup48"
        Me.DmsLookup48.Size = New System.Drawing.Size(125, 24)
        Me.DmsLookup48.Svmc = 0
        Me.DmsLookup48.TabIndex = 161
        Me.DmsLookup48.Value = New String() {"UNDER_SEVEN_FEET", "SEVEN_FEET", "SEVEN_FEET_ONE_INCH", "SEVEN_FEET_TWO_INCHES", "SEVEN_FEET_THREE_INCHES", "SEVEN_FEET_FOUR_INCHES", "SEVEN_FEET_FIVE_INCHES", "SEVEN_FEET_SIX_INCHES", "OVER_SEVEN_FEET_SIX_INCHES"}
        Me.DmsLookup48.Vmc = 0
        '
        'DmsTextBox98
        '
        Me.DmsTextBox98.Amc = 162
        Me.DmsTextBox98.BackColor = System.Drawing.Color.Transparent
        Me.DmsTextBox98.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox98.isSage = False
        Me.DmsTextBox98.Location = New System.Drawing.Point(367, 348)
        Me.DmsTextBox98.MultiLine = False
        Me.DmsTextBox98.MultiLineSeperator = "ü"
        Me.DmsTextBox98.Name = "DmsTextBox98"
        Me.DmsTextBox98.Password = False
        Me.DmsTextBox98.RecordName = "ebay"
        Me.DmsTextBox98.SelectionStart = 0
        Me.DmsTextBox98.Size = New System.Drawing.Size(124, 24)
        Me.DmsTextBox98.Svmc = 0
        Me.DmsTextBox98.TabIndex = 159
        Me.DmsTextBox98.Type = DorleVo.DmsTextBox.DataType.System
        Me.DmsTextBox98.Vmc = 0
        '
        'DmsTextBox99
        '
        Me.DmsTextBox99.Amc = 161
        Me.DmsTextBox99.BackColor = System.Drawing.Color.Transparent
        Me.DmsTextBox99.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox99.isSage = False
        Me.DmsTextBox99.Location = New System.Drawing.Point(367, 318)
        Me.DmsTextBox99.MultiLine = False
        Me.DmsTextBox99.MultiLineSeperator = "ü"
        Me.DmsTextBox99.Name = "DmsTextBox99"
        Me.DmsTextBox99.Password = False
        Me.DmsTextBox99.RecordName = "ebay"
        Me.DmsTextBox99.SelectionStart = 0
        Me.DmsTextBox99.Size = New System.Drawing.Size(124, 24)
        Me.DmsTextBox99.Svmc = 0
        Me.DmsTextBox99.TabIndex = 158
        Me.DmsTextBox99.Type = DorleVo.DmsTextBox.DataType.System
        Me.DmsTextBox99.Vmc = 0
        '
        'DmsTextBox100
        '
        Me.DmsTextBox100.Amc = 160
        Me.DmsTextBox100.BackColor = System.Drawing.Color.Transparent
        Me.DmsTextBox100.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox100.isSage = False
        Me.DmsTextBox100.Location = New System.Drawing.Point(367, 284)
        Me.DmsTextBox100.MultiLine = False
        Me.DmsTextBox100.MultiLineSeperator = "ü"
        Me.DmsTextBox100.Name = "DmsTextBox100"
        Me.DmsTextBox100.Password = False
        Me.DmsTextBox100.RecordName = "ebay"
        Me.DmsTextBox100.SelectionStart = 0
        Me.DmsTextBox100.Size = New System.Drawing.Size(124, 24)
        Me.DmsTextBox100.Svmc = 0
        Me.DmsTextBox100.TabIndex = 157
        Me.DmsTextBox100.Type = DorleVo.DmsTextBox.DataType.System
        Me.DmsTextBox100.Vmc = 0
        '
        'DmsCheckBox10
        '
        Me.DmsCheckBox10.Amc = 159
        Me.DmsCheckBox10.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox10.enabled = True
        Me.DmsCheckBox10.FlatStyle = "Flat"
        Me.DmsCheckBox10.Location = New System.Drawing.Point(317, 261)
        Me.DmsCheckBox10.Name = "DmsCheckBox10"
        Me.DmsCheckBox10.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox10.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox10.Properties.Caption = "Previously Registered Overseas"
        Me.DmsCheckBox10.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox10.RecordName = "ebay"
        Me.DmsCheckBox10.Size = New System.Drawing.Size(173, 19)
        Me.DmsCheckBox10.Svmc = 0
        Me.DmsCheckBox10.TabIndex = 156
        Me.DmsCheckBox10.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox10.TextImageRelation = Nothing
        Me.DmsCheckBox10.UseVisualStyleBackColor = True
        Me.DmsCheckBox10.Vmc = 0
        '
        'DmsLookup46
        '
        Me.DmsLookup46.AllowCreate = False
        Me.DmsLookup46.Amc = 155
        Me.DmsLookup46.DefaultValue = Nothing
        Me.DmsLookup46.Description = New String() {"MOT Not Applicable", "MOT Expired", "Less than 1 month", "1 month", "2 months", "3 months", "4 months", "5 months", "6 months", "7 months", "8 months", "9 months", "10 months", "11 months", "12 months"}
        Me.DmsLookup46.DmsRecordName = "ebay"
        Me.DmsLookup46.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup46.Location = New System.Drawing.Point(368, 140)
        Me.DmsLookup46.LookupAmc = "0"
        Me.DmsLookup46.LookupFileName = "PROFILE.TABLES"
        Me.DmsLookup46.LookupItemName = Nothing
        Me.DmsLookup46.Name = "DmsLookup46"
        Me.DmsLookup46.Size = New System.Drawing.Size(123, 24)
        Me.DmsLookup46.Svmc = 0
        Me.DmsLookup46.TabIndex = 152
        Me.DmsLookup46.Value = New String() {"MOT_NOT_APPLICABLE", "MOT_EXPIRED", "LESS_THAN_ONE_MONTH", "ONE_MONTH", "TWO_MONTHS", "THREE_MONTHS", "FOUR_MONTHS", "FIVE_MONTHS", "SIX_MONTHS", "SEVEN_MONTHS", "EIGHT_MONTHS", "NINE_MONTHS", "TEN_MONTHS", "ELEVEN_MONTHS", "TWELVE_MONTHS"}
        Me.DmsLookup46.Vmc = 0
        '
        'DmsLookup44
        '
        Me.DmsLookup44.AllowCreate = False
        Me.DmsLookup44.Amc = 152
        Me.DmsLookup44.DefaultValue = Nothing
        Me.DmsLookup44.Description = New String() {"Fridge", "Refridgerator Freezer", "Seperate Fridge Freezer", "Other"}
        Me.DmsLookup44.DmsRecordName = "ebay"
        Me.DmsLookup44.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup44.Location = New System.Drawing.Point(368, 50)
        Me.DmsLookup44.LookupAmc = "0"
        Me.DmsLookup44.LookupFileName = "PROFILE.TABLES"
        Me.DmsLookup44.LookupItemName = Nothing
        Me.DmsLookup44.Name = "DmsLookup44"
        Me.DmsLookup44.Size = New System.Drawing.Size(123, 24)
        Me.DmsLookup44.Svmc = 0
        Me.DmsLookup44.TabIndex = 149
        Me.DmsLookup44.Value = New String() {"FRIDGE", "REFRIGERATOR_FREEZER", "SEPERATE_FRIDGE_FREEZER", "OTHER"}
        Me.DmsLookup44.Vmc = 0
        '
        'DmsTextBox88
        '
        Me.DmsTextBox88.Amc = 154
        Me.DmsTextBox88.BackColor = System.Drawing.Color.Transparent
        Me.DmsTextBox88.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox88.isSage = False
        Me.DmsTextBox88.Location = New System.Drawing.Point(368, 110)
        Me.DmsTextBox88.MultiLine = False
        Me.DmsTextBox88.MultiLineSeperator = "ü"
        Me.DmsTextBox88.Name = "DmsTextBox88"
        Me.DmsTextBox88.Password = False
        Me.DmsTextBox88.RecordName = "ebay"
        Me.DmsTextBox88.SelectionStart = 0
        Me.DmsTextBox88.Size = New System.Drawing.Size(124, 24)
        Me.DmsTextBox88.Svmc = 0
        Me.DmsTextBox88.TabIndex = 151
        Me.DmsTextBox88.Type = DorleVo.DmsTextBox.DataType.System
        Me.DmsTextBox88.Vmc = 0
        '
        'DmsTextBox89
        '
        Me.DmsTextBox89.Amc = 153
        Me.DmsTextBox89.BackColor = System.Drawing.Color.Transparent
        Me.DmsTextBox89.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox89.isSage = False
        Me.DmsTextBox89.Location = New System.Drawing.Point(369, 80)
        Me.DmsTextBox89.MultiLine = False
        Me.DmsTextBox89.MultiLineSeperator = "ü"
        Me.DmsTextBox89.Name = "DmsTextBox89"
        Me.DmsTextBox89.Password = False
        Me.DmsTextBox89.RecordName = "ebay"
        Me.DmsTextBox89.SelectionStart = 0
        Me.DmsTextBox89.Size = New System.Drawing.Size(124, 24)
        Me.DmsTextBox89.Svmc = 0
        Me.DmsTextBox89.TabIndex = 150
        Me.DmsTextBox89.Type = DorleVo.DmsTextBox.DataType.System
        Me.DmsTextBox89.Vmc = 0
        '
        'Label129
        '
        Me.Label129.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label129.ImageAlign = Nothing
        Me.Label129.Location = New System.Drawing.Point(57, 110)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(54, 13)
        Me.Label129.TabIndex = 144
        Me.Label129.Text = "Sub Type *"
        Me.Label129.TextAlign = "MiddleRight"
        '
        'DmsLookup43
        '
        Me.DmsLookup43.AllowCreate = False
        Me.DmsLookup43.Amc = 134
        Me.DmsLookup43.DefaultValue = Nothing
        Me.DmsLookup43.Description = New String() {"A Class", "Camper Van", "Coachbuilt", "High Top", "Pop Top", "RV", "Other"}
        Me.DmsLookup43.DmsRecordName = "ebay"
        Me.DmsLookup43.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup43.Location = New System.Drawing.Point(123, 110)
        Me.DmsLookup43.LookupAmc = "0"
        Me.DmsLookup43.LookupFileName = "PROFILE.TABLES"
        Me.DmsLookup43.LookupItemName = Nothing
        Me.DmsLookup43.Name = "DmsLookup43"
        Me.DmsLookup43.Size = New System.Drawing.Size(125, 24)
        Me.DmsLookup43.Svmc = 0
        Me.DmsLookup43.TabIndex = 129
        Me.DmsLookup43.Value = New String() {"A_CLASS", "CAMPER_VAN", "COACHBUILT", "HIGH_TOP", "POP_TOP", "RV", "OTHER"}
        Me.DmsLookup43.Vmc = 0
        '
        'DmsLookup37
        '
        Me.DmsLookup37.AllowCreate = False
        Me.DmsLookup37.Amc = 135
        Me.DmsLookup37.DefaultValue = Nothing
        Me.DmsLookup37.Description = New String() {"Beige", "Black", "Blue", "Brown", "Maroon", "Cream", "Gold", "Grey", "Green", "Orange", "Purple", "Red", "Silver", "Turquoise", "White", "Yellow", "Other"}
        Me.DmsLookup37.DmsRecordName = "ebay"
        Me.DmsLookup37.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup37.Location = New System.Drawing.Point(123, 140)
        Me.DmsLookup37.LookupAmc = "0"
        Me.DmsLookup37.LookupFileName = "PROFILE.TABLES"
        Me.DmsLookup37.LookupItemName = Nothing
        Me.DmsLookup37.Name = "DmsLookup37"
        Me.DmsLookup37.Size = New System.Drawing.Size(125, 24)
        Me.DmsLookup37.Svmc = 0
        Me.DmsLookup37.TabIndex = 130
        Me.DmsLookup37.Value = New String() {"BEIGE", "BLACK", "BLUE", "BROWN", "MAROON", "CREAM", "GOLD", "GREY", "GREEN", "ORANGE", "PURPLE", "RED", "SILVER", "TURQUOISE", "WHITE", "YELLOW", "OTHER"}
        Me.DmsLookup37.Vmc = 0
        '
        'Label123
        '
        Me.Label123.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label123.ImageAlign = Nothing
        Me.Label123.Location = New System.Drawing.Point(82, 140)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(31, 13)
        Me.Label123.TabIndex = 141
        Me.Label123.Text = "Colour"
        Me.Label123.TextAlign = "MiddleRight"
        '
        'Label128
        '
        Me.Label128.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label128.ImageAlign = Nothing
        Me.Label128.Location = New System.Drawing.Point(129, 144)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(54, 13)
        Me.Label128.TabIndex = 140
        Me.Label128.Text = "Commercial"
        Me.Label128.TextAlign = Nothing
        '
        'DmsLookup31
        '
        Me.DmsLookup31.AllowCreate = False
        Me.DmsLookup31.Amc = 148
        Me.DmsLookup31.DefaultValue = Nothing
        Me.DmsLookup31.Description = New String() {"Vat Excluded", "Vat Included", "No Vat"}
        Me.DmsLookup31.DmsRecordName = "ebay"
        Me.DmsLookup31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup31.Location = New System.Drawing.Point(128, 530)
        Me.DmsLookup31.LookupAmc = "0"
        Me.DmsLookup31.LookupFileName = "PROFILE.TABLES"
        Me.DmsLookup31.LookupItemName = Nothing
        Me.DmsLookup31.Name = "DmsLookup31"
        Me.DmsLookup31.Size = New System.Drawing.Size(123, 24)
        Me.DmsLookup31.Svmc = 0
        Me.DmsLookup31.TabIndex = 143
        Me.DmsLookup31.Value = New String() {"VAT_EXCLUDED", "VAT_INCLUDED", "NO_VAT"}
        Me.DmsLookup31.Vmc = 0
        '
        'DmsLookup34
        '
        Me.DmsLookup34.AllowCreate = False
        Me.DmsLookup34.Amc = 146
        Me.DmsLookup34.DefaultValue = Nothing
        Me.DmsLookup34.Description = New String() {"Right Hand Side", "Left Hand Side"}
        Me.DmsLookup34.DmsRecordName = "ebay"
        Me.DmsLookup34.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup34.Location = New System.Drawing.Point(126, 468)
        Me.DmsLookup34.LookupAmc = "0"
        Me.DmsLookup34.LookupFileName = "PROFILE.TABLES"
        Me.DmsLookup34.LookupItemName = Nothing
        Me.DmsLookup34.Name = "DmsLookup34"
        Me.DmsLookup34.Size = New System.Drawing.Size(123, 24)
        Me.DmsLookup34.Svmc = 0
        Me.DmsLookup34.TabIndex = 141
        Me.DmsLookup34.Value = New String() {"RIGHT_HAND_SIDE", "LEFT_HAND_SIDE"}
        Me.DmsLookup34.Vmc = 0
        '
        'DmsLookup38
        '
        Me.DmsLookup38.AllowCreate = False
        Me.DmsLookup38.Amc = 144
        Me.DmsLookup38.DefaultValue = Nothing
        Me.DmsLookup38.Description = New String() {"0", "1", "2", "3", "4", "Other"}
        Me.DmsLookup38.DmsRecordName = "ebay"
        Me.DmsLookup38.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup38.Location = New System.Drawing.Point(128, 410)
        Me.DmsLookup38.LookupAmc = "0"
        Me.DmsLookup38.LookupFileName = "PROFILE.TABLES"
        Me.DmsLookup38.LookupItemName = Nothing
        Me.DmsLookup38.Name = "DmsLookup38"
        Me.DmsLookup38.Size = New System.Drawing.Size(123, 24)
        Me.DmsLookup38.Svmc = 0
        Me.DmsLookup38.TabIndex = 139
        Me.DmsLookup38.Value = New String() {"0", "1", "2", "3", "4", "OTHER"}
        Me.DmsLookup38.Vmc = 0
        '
        'DmsLookup39
        '
        Me.DmsLookup39.AllowCreate = False
        Me.DmsLookup39.Amc = 141
        Me.DmsLookup39.DefaultValue = Nothing
        Me.DmsLookup39.Description = New String() {"Automatic", "Manual", "Semi-automatic"}
        Me.DmsLookup39.DmsRecordName = "ebay"
        Me.DmsLookup39.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup39.Location = New System.Drawing.Point(125, 320)
        Me.DmsLookup39.LookupAmc = "0"
        Me.DmsLookup39.LookupFileName = "PROFILE.TABLES"
        Me.DmsLookup39.LookupItemName = Nothing
        Me.DmsLookup39.Name = "DmsLookup39"
        Me.DmsLookup39.Size = New System.Drawing.Size(125, 24)
        Me.DmsLookup39.Svmc = 0
        Me.DmsLookup39.TabIndex = 136
        Me.DmsLookup39.Value = New String() {"AUTOMATIC", "MANUAL", "SEMIAUTOMATIC"}
        Me.DmsLookup39.Vmc = 0
        '
        'DmsLookup40
        '
        Me.DmsLookup40.AllowCreate = False
        Me.DmsLookup40.Amc = 142
        Me.DmsLookup40.DefaultValue = Nothing
        Me.DmsLookup40.Description = New String() {"Petrol", "Deisel", "Hybrid", "Gas", "Electricity", "Other"}
        Me.DmsLookup40.DmsRecordName = "ebay"
        Me.DmsLookup40.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup40.Location = New System.Drawing.Point(126, 350)
        Me.DmsLookup40.LookupAmc = "0"
        Me.DmsLookup40.LookupFileName = "PROFILE.TABLES"
        Me.DmsLookup40.LookupItemName = Nothing
        Me.DmsLookup40.Name = "DmsLookup40"
        Me.DmsLookup40.Size = New System.Drawing.Size(125, 24)
        Me.DmsLookup40.Svmc = 0
        Me.DmsLookup40.TabIndex = 137
        Me.DmsLookup40.Value = New String() {"PETROL", "DEISEL", "HYBRID", "GAS", "ELECTRICITY", "OTHER"}
        Me.DmsLookup40.Vmc = 0
        '
        'DmsLookup41
        '
        Me.DmsLookup41.AllowCreate = False
        Me.DmsLookup41.Amc = 143
        Me.DmsLookup41.DefaultValue = Nothing
        Me.DmsLookup41.Description = New String() {"New", "Used"}
        Me.DmsLookup41.DmsRecordName = "ebay"
        Me.DmsLookup41.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup41.Location = New System.Drawing.Point(126, 380)
        Me.DmsLookup41.LookupAmc = "0"
        Me.DmsLookup41.LookupFileName = "PROFILE.TABLES"
        Me.DmsLookup41.LookupItemName = Nothing
        Me.DmsLookup41.Name = "DmsLookup41"
        Me.DmsLookup41.Size = New System.Drawing.Size(125, 24)
        Me.DmsLookup41.Svmc = 0
        Me.DmsLookup41.TabIndex = 138
        Me.DmsLookup41.Value = New String() {"NEW", "USED"}
        Me.DmsLookup41.Vmc = 0
        '
        'Label4
        '
        Me.Label4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label4.ImageAlign = Nothing
        Me.Label4.Location = New System.Drawing.Point(33, 500)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(83, 13)
        Me.Label4.TabIndex = 132
        Me.Label4.Text = "Consumer Price *"
        Me.Label4.TextAlign = Nothing
        '
        'DmsLookup42
        '
        Me.DmsLookup42.AllowCreate = False
        Me.DmsLookup42.Amc = 133
        Me.DmsLookup42.DefaultValue = Nothing
        Me.DmsLookup42.Description = New String() {"Motorhome", "Static Caravan", "Touring Caravan"}
        Me.DmsLookup42.DmsRecordName = "ebay"
        Me.DmsLookup42.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup42.Location = New System.Drawing.Point(124, 79)
        Me.DmsLookup42.LookupAmc = "0"
        Me.DmsLookup42.LookupFileName = "PROFILE.TABLES"
        Me.DmsLookup42.LookupItemName = Nothing
        Me.DmsLookup42.Name = "DmsLookup42"
        Me.DmsLookup42.Size = New System.Drawing.Size(125, 24)
        Me.DmsLookup42.Svmc = 0
        Me.DmsLookup42.TabIndex = 128
        Me.DmsLookup42.Value = New String() {"MOTORHOME", "STATIC_CARAVAN", "TOURING_CARAVAN"}
        Me.DmsLookup42.Vmc = 0
        '
        'DmsLookup45
        '
        Me.DmsLookup45.AllowCreate = False
        Me.DmsLookup45.Amc = 167
        Me.DmsLookup45.DefaultValue = Nothing
        Me.DmsLookup45.Description = New String() {"EURO1", "EURO2", "EURO3", "EURO4", "EURO5", "EURO6", "Other"}
        Me.DmsLookup45.DmsRecordName = "ebay"
        Me.DmsLookup45.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup45.Location = New System.Drawing.Point(365, 498)
        Me.DmsLookup45.LookupAmc = "0"
        Me.DmsLookup45.LookupFileName = "PROFILE.TABLES"
        Me.DmsLookup45.LookupItemName = Nothing
        Me.DmsLookup45.Name = "DmsLookup45"
        Me.DmsLookup45.Size = New System.Drawing.Size(125, 24)
        Me.DmsLookup45.Svmc = 0
        Me.DmsLookup45.TabIndex = 164
        Me.DmsLookup45.Value = New String() {"EURO1", "EURO2", "EURO3", "EURO4", "EURO5", "EURO6", "OTHER"}
        Me.DmsLookup45.Vmc = 0
        '
        'Label103
        '
        Me.Label103.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label103.ImageAlign = Nothing
        Me.Label103.Location = New System.Drawing.Point(263, 580)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(146, 13)
        Me.Label103.TabIndex = 127
        Me.Label103.Text = "Consumption Mpg Extra Urban"
        Me.Label103.TextAlign = "MiddleRight"
        '
        'Label108
        '
        Me.Label108.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label108.ImageAlign = Nothing
        Me.Label108.Location = New System.Drawing.Point(264, 549)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(117, 13)
        Me.Label108.TabIndex = 126
        Me.Label108.Text = "Consumption Mpg Urban"
        Me.Label108.TextAlign = "MiddleRight"
        '
        'DmsTextBox69
        '
        Me.DmsTextBox69.Amc = 169
        Me.DmsTextBox69.BackColor = System.Drawing.Color.Transparent
        Me.DmsTextBox69.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox69.isSage = False
        Me.DmsTextBox69.Location = New System.Drawing.Point(366, 558)
        Me.DmsTextBox69.MultiLine = False
        Me.DmsTextBox69.MultiLineSeperator = "ü"
        Me.DmsTextBox69.Name = "DmsTextBox69"
        Me.DmsTextBox69.Password = False
        Me.DmsTextBox69.RecordName = "ebay"
        Me.DmsTextBox69.SelectionStart = 0
        Me.DmsTextBox69.Size = New System.Drawing.Size(124, 24)
        Me.DmsTextBox69.Svmc = 0
        Me.DmsTextBox69.TabIndex = 166
        Me.DmsTextBox69.Type = DorleVo.DmsTextBox.DataType.System
        Me.DmsTextBox69.Vmc = 0
        '
        'DmsTextBox77
        '
        Me.DmsTextBox77.Amc = 170
        Me.DmsTextBox77.BackColor = System.Drawing.Color.Transparent
        Me.DmsTextBox77.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox77.isSage = False
        Me.DmsTextBox77.Location = New System.Drawing.Point(366, 588)
        Me.DmsTextBox77.MultiLine = False
        Me.DmsTextBox77.MultiLineSeperator = "ü"
        Me.DmsTextBox77.Name = "DmsTextBox77"
        Me.DmsTextBox77.Password = False
        Me.DmsTextBox77.RecordName = "ebay"
        Me.DmsTextBox77.SelectionStart = 0
        Me.DmsTextBox77.Size = New System.Drawing.Size(124, 24)
        Me.DmsTextBox77.Svmc = 0
        Me.DmsTextBox77.TabIndex = 167
        Me.DmsTextBox77.Type = DorleVo.DmsTextBox.DataType.System
        Me.DmsTextBox77.Vmc = 0
        '
        'Label110
        '
        Me.Label110.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label110.ImageAlign = Nothing
        Me.Label110.Location = New System.Drawing.Point(263, 519)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(135, 13)
        Me.Label110.TabIndex = 123
        Me.Label110.Text = "Consumption Mpg Combined"
        Me.Label110.TextAlign = "MiddleRight"
        '
        'Label114
        '
        Me.Label114.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label114.ImageAlign = Nothing
        Me.Label114.Location = New System.Drawing.Point(285, 498)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(68, 13)
        Me.Label114.TabIndex = 122
        Me.Label114.Text = "Emission Class"
        Me.Label114.TextAlign = "MiddleRight"
        '
        'Label115
        '
        Me.Label115.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label115.ImageAlign = Nothing
        Me.Label115.Location = New System.Drawing.Point(255, 468)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(103, 13)
        Me.Label115.TabIndex = 121
        Me.Label115.Text = "Emissions CO2 (g/km)"
        Me.Label115.TextAlign = "MiddleRight"
        '
        'Label116
        '
        Me.Label116.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label116.ImageAlign = Nothing
        Me.Label116.Location = New System.Drawing.Point(330, 438)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(21, 13)
        Me.Label116.TabIndex = 120
        Me.Label116.Text = "VRM"
        Me.Label116.TextAlign = Nothing
        '
        'Label117
        '
        Me.Label117.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label117.ImageAlign = Nothing
        Me.Label117.Location = New System.Drawing.Point(315, 20)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(43, 13)
        Me.Label117.TabIndex = 119
        Me.Label117.Text = "Features"
        Me.Label117.TextAlign = "MiddleRight"
        '
        'Label118
        '
        Me.Label118.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label118.ImageAlign = Nothing
        Me.Label118.Location = New System.Drawing.Point(39, 604)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(139, 13)
        Me.Label118.TabIndex = 118
        Me.Label118.Text = "Best Offer Auto Decline Price"
        Me.Label118.TextAlign = "MiddleRight"
        '
        'Label119
        '
        Me.Label119.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label119.ImageAlign = Nothing
        Me.Label119.Location = New System.Drawing.Point(55, 560)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(59, 13)
        Me.Label119.TabIndex = 117
        Me.Label119.Text = "VAT Percent"
        Me.Label119.TextAlign = "MiddleRight"
        '
        'Label120
        '
        Me.Label120.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label120.ImageAlign = Nothing
        Me.Label120.Location = New System.Drawing.Point(38, 530)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(78, 13)
        Me.Label120.TabIndex = 116
        Me.Label120.Text = "VAT Information"
        Me.Label120.TextAlign = "MiddleRight"
        '
        'Label121
        '
        Me.Label121.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label121.ImageAlign = Nothing
        Me.Label121.Location = New System.Drawing.Point(82, 470)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(30, 13)
        Me.Label121.TabIndex = 115
        Me.Label121.Text = "Wheel"
        Me.Label121.TextAlign = Nothing
        '
        'Label122
        '
        Me.Label122.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label122.ImageAlign = Nothing
        Me.Label122.Location = New System.Drawing.Point(41, 440)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(72, 13)
        Me.Label122.TabIndex = 114
        Me.Label122.Text = "Road Tax Date"
        Me.Label122.TextAlign = "MiddleRight"
        '
        'Label124
        '
        Me.Label124.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label124.ImageAlign = Nothing
        Me.Label124.Location = New System.Drawing.Point(9, 410)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(105, 13)
        Me.Label124.TabIndex = 112
        Me.Label124.Text = "Num Previous Owners"
        Me.Label124.TextAlign = "MiddleRight"
        '
        'Label125
        '
        Me.Label125.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label125.ImageAlign = Nothing
        Me.Label125.Location = New System.Drawing.Point(69, 384)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(45, 13)
        Me.Label125.TabIndex = 111
        Me.Label125.Text = "Condition"
        Me.Label125.TextAlign = "MiddleRight"
        '
        'Label126
        '
        Me.Label126.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label126.ImageAlign = Nothing
        Me.Label126.Location = New System.Drawing.Point(91, 358)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(20, 13)
        Me.Label126.TabIndex = 110
        Me.Label126.Text = "Fuel"
        Me.Label126.TextAlign = "MiddleRight"
        '
        'Label127
        '
        Me.Label127.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label127.ImageAlign = Nothing
        Me.Label127.Location = New System.Drawing.Point(51, 328)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(61, 13)
        Me.Label127.TabIndex = 109
        Me.Label127.Text = "Transmission"
        Me.Label127.TextAlign = "MiddleRight"
        '
        'Label130
        '
        Me.Label130.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label130.ImageAlign = Nothing
        Me.Label130.Location = New System.Drawing.Point(53, 290)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(60, 13)
        Me.Label130.TabIndex = 106
        Me.Label130.Text = "Power (BHP)"
        Me.Label130.TextAlign = "MiddleRight"
        '
        'Label131
        '
        Me.Label131.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label131.ImageAlign = Nothing
        Me.Label131.Location = New System.Drawing.Point(57, 260)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(54, 13)
        Me.Label131.TabIndex = 105
        Me.Label131.Text = "Engine Size"
        Me.Label131.TextAlign = "MiddleRight"
        '
        'Label132
        '
        Me.Label132.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label132.ImageAlign = Nothing
        Me.Label132.Location = New System.Drawing.Point(68, 230)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(45, 13)
        Me.Label132.TabIndex = 104
        Me.Label132.Text = "Mileage *"
        Me.Label132.TextAlign = "MiddleRight"
        '
        'Label133
        '
        Me.Label133.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label133.ImageAlign = Nothing
        Me.Label133.Location = New System.Drawing.Point(8, 200)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(108, 13)
        Me.Label133.TabIndex = 103
        Me.Label133.Text = "First Registration Date"
        Me.Label133.TextAlign = "MiddleRight"
        '
        'Label134
        '
        Me.Label134.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label134.ImageAlign = Nothing
        Me.Label134.Location = New System.Drawing.Point(51, 170)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(62, 13)
        Me.Label134.TabIndex = 102
        Me.Label134.Text = "Model Year *"
        Me.Label134.TextAlign = "MiddleRight"
        '
        'Label137
        '
        Me.Label137.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label137.ImageAlign = Nothing
        Me.Label137.Location = New System.Drawing.Point(84, 80)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(27, 13)
        Me.Label137.TabIndex = 99
        Me.Label137.Text = " Type"
        Me.Label137.TextAlign = "MiddleRight"
        '
        'Label138
        '
        Me.Label138.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label138.ImageAlign = Nothing
        Me.Label138.Location = New System.Drawing.Point(13, 50)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(94, 13)
        Me.Label138.TabIndex = 98
        Me.Label138.Text = "Custom Make Name"
        Me.Label138.TextAlign = "MiddleRight"
        '
        'Label139
        '
        Me.Label139.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label139.ImageAlign = Nothing
        Me.Label139.Location = New System.Drawing.Point(44, 19)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(67, 13)
        Me.Label139.TabIndex = 97
        Me.Label139.Text = "Model Name *"
        Me.Label139.TextAlign = "MiddleRight"
        '
        'DmsTextBox78
        '
        Me.DmsTextBox78.Amc = 150
        Me.DmsTextBox78.BackColor = System.Drawing.Color.Transparent
        Me.DmsTextBox78.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox78.isSage = False
        Me.DmsTextBox78.Location = New System.Drawing.Point(129, 607)
        Me.DmsTextBox78.MultiLine = False
        Me.DmsTextBox78.MultiLineSeperator = "ü"
        Me.DmsTextBox78.Name = "DmsTextBox78"
        Me.DmsTextBox78.Password = False
        Me.DmsTextBox78.RecordName = "ebay"
        Me.DmsTextBox78.SelectionStart = 0
        Me.DmsTextBox78.Size = New System.Drawing.Size(124, 24)
        Me.DmsTextBox78.Svmc = 0
        Me.DmsTextBox78.TabIndex = 146
        Me.DmsTextBox78.Type = DorleVo.DmsTextBox.DataType.Number
        Me.DmsTextBox78.Vmc = 2
        '
        'DmsTextBox79
        '
        Me.DmsTextBox79.Amc = 168
        Me.DmsTextBox79.BackColor = System.Drawing.Color.Transparent
        Me.DmsTextBox79.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox79.isSage = False
        Me.DmsTextBox79.Location = New System.Drawing.Point(366, 528)
        Me.DmsTextBox79.MultiLine = False
        Me.DmsTextBox79.MultiLineSeperator = "ü"
        Me.DmsTextBox79.Name = "DmsTextBox79"
        Me.DmsTextBox79.Password = False
        Me.DmsTextBox79.RecordName = "ebay"
        Me.DmsTextBox79.SelectionStart = 0
        Me.DmsTextBox79.Size = New System.Drawing.Size(124, 24)
        Me.DmsTextBox79.Svmc = 0
        Me.DmsTextBox79.TabIndex = 165
        Me.DmsTextBox79.Type = DorleVo.DmsTextBox.DataType.System

    End Sub

End Class
