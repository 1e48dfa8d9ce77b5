Partial Class frmEbaySetup
    Inherits TalvoTia.frmDmsBase

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        CType(Me.DmsCheckBox13, DevExpress.XtraEditors.CheckEdit).Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CType(Me.DmsCheckBox13, DevExpress.XtraEditors.CheckEdit).Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox13.Properties.Caption = "Show Best Offer"
        Me.DmsCheckBox13.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox13.RecordName = "ebay"
        Me.DmsCheckBox13.Size = New System.Drawing.Size(100, 19)
        Me.DmsCheckBox13.Svmc = 0
        Me.DmsCheckBox13.TabIndex = 115
        Me.DmsCheckBox13.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox13.TextImageRelation = Nothing
        Me.DmsCheckBox13.UseVisualStyleBackColor = True
        Me.DmsCheckBox13.Vmc = 1
        Me.btnMotorcycleFeatures.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMotorcycleFeatures.Appearance.Options.UseFont = True
        Me.btnMotorcycleFeatures.DefaultButton = False
        Me.btnMotorcycleFeatures.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnMotorcycleFeatures.Location = New System.Drawing.Point(370, 228)
        Me.btnMotorcycleFeatures.Name = "btnMotorcycleFeatures"
        Me.btnMotorcycleFeatures.Size = New System.Drawing.Size(102, 23)
        Me.btnMotorcycleFeatures.TabIndex = 118
        Me.btnMotorcycleFeatures.Text = "Select Features"
        Me.btnMotorcycleFeatures.UseVisualStyleBackColor = False
        Me.DmsLookup27.AllowCreate = False
        Me.DmsLookup27.Amc = 111
        Me.DmsLookup27.DefaultValue = Nothing
        Me.DmsLookup27.Description = New String() {"Three Speed Manual", "Four Speed Manual", "Five Speed Manual", "Six Speed Manual", "Seven Speed Manual", "Automatic"}
        Me.DmsLookup27.DmsRecordName = "ebay"
        Me.DmsLookup27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup27.Location = New System.Drawing.Point(125, 471)
        Me.DmsLookup27.LookupAmc = "0"
        Me.DmsLookup27.LookupFileName = "PROFILE.TABLES"
        Me.DmsLookup27.LookupItemName = Nothing
        Me.DmsLookup27.Name = "DmsLookup27"
        Me.DmsLookup27.Size = New System.Drawing.Size(124, 24)
        Me.DmsLookup27.Svmc = 0
        Me.DmsLookup27.TabIndex = 109
        Me.DmsLookup27.Value = New String() {"THREE_SPEED_MANUAL", "FOUR_SPEED_MANUAL", "FIVE_SPEED_MANUAL", "SIX_SPEED_MANUAL", "SEVEN_SPEED_MANUAL", "AUTOMATIC"}
        Me.DmsLookup27.Vmc = 0
        '
        'DmsLookup28
        '
        Me.DmsLookup28.AllowCreate = False
        Me.DmsLookup28.Amc = 112
        Me.DmsLookup28.DefaultValue = Nothing
        Me.DmsLookup28.Description = New String() {"Belt", "Chain", "Shaft", "Other"}
        Me.DmsLookup28.DmsRecordName = "ebay"
        Me.DmsLookup28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup28.Location = New System.Drawing.Point(370, 26)
        Me.DmsLookup28.LookupAmc = "0"
        Me.DmsLookup28.LookupFileName = "PROFILE.TABLES"
        Me.DmsLookup28.LookupItemName = Nothing
        Me.DmsLookup28.Name = "DmsLookup28"
        Me.DmsLookup28.Size = New System.Drawing.Size(124, 24)
        Me.DmsLookup28.Svmc = 0
        Me.DmsLookup28.TabIndex = 110
        Me.DmsLookup28.Value = New String() {"BELT", "CHAIN", "SHAFT", "OTHER"}
        Me.DmsLookup28.Vmc = 0
        '
        'DmsLookup30
        '
        Me.DmsLookup30.AllowCreate = False
        Me.DmsLookup30.Amc = 113
        Me.DmsLookup30.DefaultValue = Nothing
        Me.DmsLookup30.Description = New String() {"Electric Start", "Kick Start", "Combo", "Other"}
        Me.DmsLookup30.DmsRecordName = "ebay"
        Me.DmsLookup30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup30.Location = New System.Drawing.Point(370, 56)
        Me.DmsLookup30.LookupAmc = "113"
        Me.DmsLookup30.LookupFileName = "PROFILE.TABLES"
        Me.DmsLookup30.LookupItemName = Nothing
        Me.DmsLookup30.Name = "DmsLookup30"
        Me.DmsLookup30.Size = New System.Drawing.Size(123, 24)
        Me.DmsLookup30.Svmc = 0
        Me.DmsLookup30.TabIndex = 111
        Me.DmsLookup30.Value = New String() {"ELECTRIC_START", "KICK_START", "COMBO", "OTHER"}
        Me.DmsLookup30.Vmc = 0
        '
        'Label95
        '
        Me.Label95.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label95.ImageAlign = Nothing
        Me.Label95.Location = New System.Drawing.Point(308, 56)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(51, 13)
        Me.Label95.TabIndex = 175
        Me.Label95.Text = "Start Type"
        Me.Label95.TextAlign = "MiddleRight"
        '
        'Label97
        '
        Me.Label97.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label97.ImageAlign = Nothing
        Me.Label97.Location = New System.Drawing.Point(305, 26)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(52, 13)
        Me.Label97.TabIndex = 174
        Me.Label97.Text = "Drive Type"
        Me.Label97.TextAlign = "MiddleRight"
        '
        'Label100
        '
        Me.Label100.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label100.ImageAlign = Nothing
        Me.Label100.Location = New System.Drawing.Point(62, 471)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(50, 13)
        Me.Label100.TabIndex = 173
        Me.Label100.Text = "Gear Type"
        Me.Label100.TextAlign = "MiddleRight"
        '
        'Label101
        '
        Me.Label101.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label101.ImageAlign = Nothing
        Me.Label101.Location = New System.Drawing.Point(12, 439)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(149, 13)
        Me.Label101.TabIndex = 172
        Me.Label101.Text = "Remaining Months of Warrenty"
        Me.Label101.TextAlign = "MiddleRight"
        '
        'Label102
        '
        Me.Label102.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label102.ImageAlign = Nothing
        Me.Label102.Location = New System.Drawing.Point(37, 412)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(73, 13)
        Me.Label102.TabIndex = 171
        Me.Label102.Text = "MOT Expiration"
        Me.Label102.TextAlign = "MiddleRight"
        '
        'DmsTextBox70
        '
        Me.DmsTextBox70.Amc = 110
        Me.DmsTextBox70.BackColor = System.Drawing.Color.Transparent
        Me.DmsTextBox70.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox70.IsSage = False
        Me.DmsTextBox70.Location = New System.Drawing.Point(125, 441)
        Me.DmsTextBox70.MultiLine = False
        Me.DmsTextBox70.MultiLineSeperator = "ü"
        Me.DmsTextBox70.Name = "DmsTextBox70"
        Me.DmsTextBox70.Password = False
        Me.DmsTextBox70.RecordName = "ebay"
        Me.DmsTextBox70.SelectionStart = 0
        Me.DmsTextBox70.Size = New System.Drawing.Size(124, 24)
        Me.DmsTextBox70.Svmc = 0
        Me.DmsTextBox70.TabIndex = 108
        Me.DmsTextBox70.Type = DorleVo.DmsTextBox.DataType.STRING
        Me.DmsTextBox70.Vmc = 0
        '
        'DmsTextBox71
        '
        Me.DmsTextBox71.Amc = 109
        Me.DmsTextBox71.BackColor = System.Drawing.Color.Transparent
        Me.DmsTextBox71.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox71.IsSage = False
        Me.DmsTextBox71.Location = New System.Drawing.Point(125, 411)
        Me.DmsTextBox71.MultiLine = False
        Me.DmsTextBox71.MultiLineSeperator = "ü"
        Me.DmsTextBox71.Name = "DmsTextBox71"
        Me.DmsTextBox71.Password = False
        Me.DmsTextBox71.RecordName = "ebay"
        Me.DmsTextBox71.SelectionStart = 0
        Me.DmsTextBox71.Size = New System.Drawing.Size(124, 24)
        Me.DmsTextBox71.Svmc = 0
        Me.DmsTextBox71.TabIndex = 107
        Me.DmsTextBox71.Type = DorleVo.DmsTextBox.DataType.DATE_
        Me.DmsTextBox71.Vmc = 0
        '
        'DmsCheckBox9
        '
        Me.DmsCheckBox9.Amc = 119
        Me.DmsCheckBox9.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox9.enabled = True
        Me.DmsCheckBox9.FlatStyle = "Flat"
        Me.DmsCheckBox9.Location = New System.Drawing.Point(321, 257)
        Me.DmsCheckBox9.Name = "DmsCheckBox9"
        Me.DmsCheckBox9.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox9.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox9.Properties.Caption = "Perviously Registered Overseas"
        Me.DmsCheckBox9.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox9.RecordName = "ebay"
        Me.DmsCheckBox9.Size = New System.Drawing.Size(173, 19)
        Me.DmsCheckBox9.Svmc = 0
        Me.DmsCheckBox9.TabIndex = 119
        Me.DmsCheckBox9.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox9.TextImageRelation = Nothing
        Me.DmsCheckBox9.UseVisualStyleBackColor = True
        Me.DmsCheckBox9.Vmc = 0
        '
        'DmsCheckBox8
        '
        Me.DmsCheckBox8.Amc = 101
        Me.DmsCheckBox8.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox8.enabled = True
        Me.DmsCheckBox8.FlatStyle = "Flat"
        Me.DmsCheckBox8.Location = New System.Drawing.Point(52, 145)
        Me.DmsCheckBox8.Name = "DmsCheckBox8"
        Me.DmsCheckBox8.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox8.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox8.Properties.Caption = "Metallic Paint"
        Me.DmsCheckBox8.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox8.RecordName = "ebay"
        Me.DmsCheckBox8.Size = New System.Drawing.Size(86, 19)
        Me.DmsCheckBox8.Svmc = 0
        Me.DmsCheckBox8.TabIndex = 98
        Me.DmsCheckBox8.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox8.TextImageRelation = Nothing
        Me.DmsCheckBox8.UseVisualStyleBackColor = True
        Me.DmsCheckBox8.Vmc = 0
        '
        'DmsLookup26
        '
        Me.DmsLookup26.AllowCreate = False
        Me.DmsLookup26.Amc = 115
        Me.DmsLookup26.DefaultValue = Nothing
        Me.DmsLookup26.Description = New String() {"Vat Excluded", "Vat Included", "No Vat"}
        Me.DmsLookup26.DmsRecordName = "ebay"
        Me.DmsLookup26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup26.Location = New System.Drawing.Point(370, 116)
        Me.DmsLookup26.LookupAmc = "0"
        Me.DmsLookup26.LookupFileName = "PROFILE.TABLES"
        Me.DmsLookup26.LookupItemName = Nothing
        Me.DmsLookup26.Name = "DmsLookup26"
        Me.DmsLookup26.Size = New System.Drawing.Size(123, 24)
        Me.DmsLookup26.Svmc = 0
        Me.DmsLookup26.TabIndex = 113
        Me.DmsLookup26.Value = New String() {"VAT_EXCLUDED", "VAT_INCLUDED", "NO_VAT"}
        Me.DmsLookup26.Vmc = 0
        '
        'DmsLookup29
        '
        Me.DmsLookup29.AllowCreate = False
        Me.DmsLookup29.Amc = 107
        Me.DmsLookup29.DefaultValue = Nothing
        Me.DmsLookup29.Description = New String() {"0", "1", "2", "3", "4", "Other"}
        Me.DmsLookup29.DmsRecordName = "ebay"
        Me.DmsLookup29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup29.Location = New System.Drawing.Point(125, 351)
        Me.DmsLookup29.LookupAmc = "0"
        Me.DmsLookup29.LookupFileName = "PROFILE.TABLES"
        Me.DmsLookup29.LookupItemName = Nothing
        Me.DmsLookup29.Name = "DmsLookup29"
        Me.DmsLookup29.Size = New System.Drawing.Size(126, 24)
        Me.DmsLookup29.Svmc = 0
        Me.DmsLookup29.TabIndex = 105
        Me.DmsLookup29.Value = New String() {"0", "1", "2", "3", "4", "OTHER"}
        Me.DmsLookup29.Vmc = 0
        '
        'DmsLookup32
        '
        Me.DmsLookup32.AllowCreate = False
        Me.DmsLookup32.Amc = 106
        Me.DmsLookup32.DefaultValue = Nothing
        Me.DmsLookup32.Description = New String() {"New", "Used"}
        Me.DmsLookup32.DmsRecordName = "ebay"
        Me.DmsLookup32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup32.Location = New System.Drawing.Point(126, 321)
        Me.DmsLookup32.LookupAmc = "0"
        Me.DmsLookup32.LookupFileName = "PROFILE.TABLES"
        Me.DmsLookup32.LookupItemName = Nothing
        Me.DmsLookup32.Name = "DmsLookup32"
        Me.DmsLookup32.Size = New System.Drawing.Size(125, 24)
        Me.DmsLookup32.Svmc = 0
        Me.DmsLookup32.TabIndex = 104
        Me.DmsLookup32.Value = New String() {"NEW", "USED"}
        Me.DmsLookup32.Vmc = 0
        '
        'Label5
        '
        Me.Label5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label5.ImageAlign = Nothing
        Me.Label5.Location = New System.Drawing.Point(276, 85)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(83, 13)
        Me.Label5.TabIndex = 132
        Me.Label5.Text = "Consumer Price *"
        Me.Label5.TextAlign = Nothing
        '
        'DmsLookup33
        '
        Me.DmsLookup33.AllowCreate = False
        Me.DmsLookup33.Amc = 99
        Me.DmsLookup33.DefaultValue = Nothing
        Me.DmsLookup33.Description = New String() {"Chopper Cruiser", "Enduro Supermoto", "Mini Bike Monkey Bike", "Motorcross", "Quad ATV", "Racing", "Scooter", "Side car", "Sports Touring", "Super Sport", "Tourer", "Trike", "Other"}
        Me.DmsLookup33.DmsRecordName = "ebay"
        Me.DmsLookup33.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup33.Location = New System.Drawing.Point(127, 85)
        Me.DmsLookup33.LookupAmc = "0"
        Me.DmsLookup33.LookupFileName = "PROFILE.TABLES"
        Me.DmsLookup33.LookupItemName = Nothing
        Me.DmsLookup33.Name = "DmsLookup33"
        Me.DmsLookup33.Size = New System.Drawing.Size(125, 24)
        Me.DmsLookup33.Svmc = 0
        Me.DmsLookup33.TabIndex = 96
        Me.DmsLookup33.Value = New String() {"CHOPPER_CRUISER", "ENDURO_SUPERMOTO", "MINI_BIKE_MONKEY_BIKE", "MOTORCROSS", "QUAD_ATV", "RACING", "SCOOTER", "SIDE_CAR", "SPORTS_TOURING", "SUPER_SPORT", "TOURER", "TRIKE", "OTHER"}
        Me.DmsLookup33.Vmc = 0
        '
        'DmsLookup35
        '
        Me.DmsLookup35.AllowCreate = False
        Me.DmsLookup35.Amc = 100
        Me.DmsLookup35.DefaultValue = Nothing
        Me.DmsLookup35.Description = New String() {"Beige", "Black", "Blue", "Brown", "Maroon", "Cream", "Gold", "Grey", "Green", "Orange", "Purple", "Red", "Silver", "Turquoise", "White", "Yellow", "Other"}
        Me.DmsLookup35.DmsRecordName = "ebay"
        Me.DmsLookup35.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup35.Location = New System.Drawing.Point(126, 115)
        Me.DmsLookup35.LookupAmc = "0"
        Me.DmsLookup35.LookupFileName = "PROFILE.TABLES"
        Me.DmsLookup35.LookupItemName = Nothing
        Me.DmsLookup35.Name = "DmsLookup35"
        Me.DmsLookup35.Size = New System.Drawing.Size(125, 24)
        Me.DmsLookup35.Svmc = 0
        Me.DmsLookup35.TabIndex = 97
        Me.DmsLookup35.Value = New String() {"BEIGE", "BLACK", "BLUE", "BROWN", "MAROON", "CREAM", "GOLD", "GREY", "GREEN", "ORANGE", "PURPLE", "RED", "SILVER", "TURQUOISE", "WHITE", "YELLOW", "OTHER"}
        Me.DmsLookup35.Vmc = 0
        '
        'DmsLookup36
        '
        Me.DmsLookup36.AllowCreate = False
        Me.DmsLookup36.Amc = 122
        Me.DmsLookup36.DefaultValue = Nothing
        Me.DmsLookup36.Description = New String() {"EURO1", "EURO2", "EURO3", "EURO4", "EURO5", "EURO6", "Other"}
        Me.DmsLookup36.DmsRecordName = "ebay"
        Me.DmsLookup36.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup36.Location = New System.Drawing.Point(370, 347)
        Me.DmsLookup36.LookupAmc = "0"
        Me.DmsLookup36.LookupFileName = "PROFILE.TABLES"
        Me.DmsLookup36.LookupItemName = Nothing
        Me.DmsLookup36.Name = "DmsLookup36"
        Me.DmsLookup36.Size = New System.Drawing.Size(125, 24)
        Me.DmsLookup36.Svmc = 0
        Me.DmsLookup36.TabIndex = 122
        Me.DmsLookup36.Value = New String() {"EURO1", "EURO2", "EURO3", "EURO4", "EURO5", "EURO6", "OTHER"}
        Me.DmsLookup36.Vmc = 0
        '
        'Label32
        '
        Me.Label32.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label32.ImageAlign = Nothing
        Me.Label32.Location = New System.Drawing.Point(268, 429)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(146, 13)
        Me.Label32.TabIndex = 127
        Me.Label32.Text = "Consumption Mpg Extra Urban"
        Me.Label32.TextAlign = "MiddleRight"
        '
        'Label51
        '
        Me.Label51.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label51.ImageAlign = Nothing
        Me.Label51.Location = New System.Drawing.Point(269, 398)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(117, 13)
        Me.Label51.TabIndex = 126
        Me.Label51.Text = "Consumption Mpg Urban"
        Me.Label51.TextAlign = "MiddleRight"
        '
        'DmsTextBox22
        '
        Me.DmsTextBox22.Amc = 124
        Me.DmsTextBox22.BackColor = System.Drawing.Color.Transparent
        Me.DmsTextBox22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox22.IsSage = False
        Me.DmsTextBox22.Location = New System.Drawing.Point(371, 407)
        Me.DmsTextBox22.MultiLine = False
        Me.DmsTextBox22.MultiLineSeperator = "ü"
        Me.DmsTextBox22.Name = "DmsTextBox22"
        Me.DmsTextBox22.Password = False
        Me.DmsTextBox22.RecordName = "ebay"
        Me.DmsTextBox22.SelectionStart = 0
        Me.DmsTextBox22.Size = New System.Drawing.Size(124, 24)
        Me.DmsTextBox22.Svmc = 0
        Me.DmsTextBox22.TabIndex = 124
        Me.DmsTextBox22.Type = DorleVo.DmsTextBox.DataType.STRING
        Me.DmsTextBox22.Vmc = 0
        '
        'DmsTextBox31
        '
        Me.DmsTextBox31.Amc = 125
        Me.DmsTextBox31.BackColor = System.Drawing.Color.Transparent
        Me.DmsTextBox31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox31.IsSage = False
        Me.DmsTextBox31.Location = New System.Drawing.Point(371, 437)
        Me.DmsTextBox31.MultiLine = False
        Me.DmsTextBox31.MultiLineSeperator = "ü"
        Me.DmsTextBox31.Name = "DmsTextBox31"
        Me.DmsTextBox31.Password = False
        Me.DmsTextBox31.RecordName = "ebay"
        Me.DmsTextBox31.SelectionStart = 0
        Me.DmsTextBox31.Size = New System.Drawing.Size(124, 24)
        Me.DmsTextBox31.Svmc = 0
        Me.DmsTextBox31.TabIndex = 125
        Me.DmsTextBox31.Type = DorleVo.DmsTextBox.DataType.STRING
        Me.DmsTextBox31.Vmc = 0
        '
        'Label83
        '
        Me.Label83.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label83.ImageAlign = Nothing
        Me.Label83.Location = New System.Drawing.Point(268, 368)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(135, 13)
        Me.Label83.TabIndex = 123
        Me.Label83.Text = "Consumption Mpg Combined"
        Me.Label83.TextAlign = "MiddleRight"
        '
        'Label86
        '
        Me.Label86.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label86.ImageAlign = Nothing
        Me.Label86.Location = New System.Drawing.Point(290, 347)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(68, 13)
        Me.Label86.TabIndex = 122
        Me.Label86.Text = "Emission Class"
        Me.Label86.TextAlign = "MiddleRight"
        '
        'Label87
        '
        Me.Label87.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label87.ImageAlign = Nothing
        Me.Label87.Location = New System.Drawing.Point(257, 317)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(103, 13)
        Me.Label87.TabIndex = 121
        Me.Label87.Text = "Emissions CO2 (g/km)"
        Me.Label87.TextAlign = "MiddleRight"
        '
        'Label90
        '
        Me.Label90.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label90.ImageAlign = Nothing
        Me.Label90.Location = New System.Drawing.Point(335, 289)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(21, 13)
        Me.Label90.TabIndex = 120
        Me.Label90.Text = "VRM"
        Me.Label90.TextAlign = Nothing
        '
        'Label91
        '
        Me.Label91.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label91.ImageAlign = Nothing
        Me.Label91.Location = New System.Drawing.Point(318, 227)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(43, 13)
        Me.Label91.TabIndex = 119
        Me.Label91.Text = "Features"
        Me.Label91.TextAlign = "MiddleRight"
        '
        'Label92
        '
        Me.Label92.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label92.ImageAlign = Nothing
        Me.Label92.Location = New System.Drawing.Point(284, 193)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(139, 13)
        Me.Label92.TabIndex = 118
        Me.Label92.Text = "Best Offer Auto Decline Price"
        Me.Label92.TextAlign = "MiddleRight"
        '
        'Label93
        '
        Me.Label93.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label93.ImageAlign = Nothing
        Me.Label93.Location = New System.Drawing.Point(296, 146)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(59, 13)
        Me.Label93.TabIndex = 117
        Me.Label93.Text = "VAT Percent"
        Me.Label93.TextAlign = "MiddleRight"
        '
        'Label94
        '
        Me.Label94.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label94.ImageAlign = Nothing
        Me.Label94.Location = New System.Drawing.Point(280, 116)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(78, 13)
        Me.Label94.TabIndex = 116
        Me.Label94.Text = "VAT Information"
        Me.Label94.TextAlign = "MiddleRight"
        '
        'Label96
        '
        Me.Label96.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label96.ImageAlign = Nothing
        Me.Label96.Location = New System.Drawing.Point(39, 381)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(72, 13)
        Me.Label96.TabIndex = 114
        Me.Label96.Text = "Road Tax Date"
        Me.Label96.TextAlign = "MiddleRight"
        '
        'Label98
        '
        Me.Label98.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label98.ImageAlign = Nothing
        Me.Label98.Location = New System.Drawing.Point(7, 353)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(105, 13)
        Me.Label98.TabIndex = 112
        Me.Label98.Text = "Num Previous Owners"
        Me.Label98.TextAlign = "MiddleRight"
        '
        'Label99
        '
        Me.Label99.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label99.ImageAlign = Nothing
        Me.Label99.Location = New System.Drawing.Point(66, 329)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(45, 13)
        Me.Label99.TabIndex = 111
        Me.Label99.Text = "Condition"
        Me.Label99.TextAlign = "MiddleRight"
        '
        'Label104
        '
        Me.Label104.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label104.ImageAlign = Nothing
        Me.Label104.Location = New System.Drawing.Point(52, 291)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(60, 13)
        Me.Label104.TabIndex = 106
        Me.Label104.Text = "Power (BHP)"
        Me.Label104.TextAlign = "MiddleRight"
        '
        'Label105
        '
        Me.Label105.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label105.ImageAlign = Nothing
        Me.Label105.Location = New System.Drawing.Point(58, 261)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(54, 13)
        Me.Label105.TabIndex = 105
        Me.Label105.Text = "Engine Size"
        Me.Label105.TextAlign = "MiddleRight"
        '
        'Label106
        '
        Me.Label106.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label106.ImageAlign = Nothing
        Me.Label106.Location = New System.Drawing.Point(68, 231)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(45, 13)
        Me.Label106.TabIndex = 104
        Me.Label106.Text = "Mileage *"
        Me.Label106.TextAlign = "MiddleRight"
        '
        'Label107
        '
        Me.Label107.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label107.ImageAlign = Nothing
        Me.Label107.Location = New System.Drawing.Point(9, 201)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(108, 13)
        Me.Label107.TabIndex = 103
        Me.Label107.Text = "First Registration Date"
        Me.Label107.TextAlign = "MiddleRight"
        '
        'Label109
        '
        Me.Label109.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label109.ImageAlign = Nothing
        Me.Label109.Location = New System.Drawing.Point(82, 115)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(31, 13)
        Me.Label109.TabIndex = 101
        Me.Label109.Text = "Colour"
        Me.Label109.TextAlign = "MiddleRight"
        '
        'Label111
        '
        Me.Label111.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label111.ImageAlign = Nothing
        Me.Label111.Location = New System.Drawing.Point(80, 86)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(36, 13)
        Me.Label111.TabIndex = 99
        Me.Label111.Text = " Type *"
        Me.Label111.TextAlign = "MiddleRight"
        '
        'Label112
        '
        Me.Label112.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label112.ImageAlign = Nothing
        Me.Label112.Location = New System.Drawing.Point(16, 56)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(97, 13)
        Me.Label112.TabIndex = 98
        Me.Label112.Text = "Custom Model Name"
        Me.Label112.TextAlign = "MiddleRight"
        '
        'Label113
        '
        Me.Label113.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label113.ImageAlign = Nothing
        Me.Label113.Location = New System.Drawing.Point(18, 26)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(94, 13)
        Me.Label113.TabIndex = 97
        Me.Label113.Text = "Custom Make Name"
        Me.Label113.TextAlign = "MiddleRight"
        '
        'DmsTextBox56
        '
        Me.DmsTextBox56.Amc = 117
        Me.DmsTextBox56.BackColor = System.Drawing.Color.Transparent
        Me.DmsTextBox56.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox56.IsSage = False
        Me.DmsTextBox56.Location = New System.Drawing.Point(370, 197)
        Me.DmsTextBox56.MultiLine = False
        Me.DmsTextBox56.MultiLineSeperator = "ü"
        Me.DmsTextBox56.Name = "DmsTextBox56"
        Me.DmsTextBox56.Password = False
        Me.DmsTextBox56.RecordName = "ebay"
        Me.DmsTextBox56.SelectionStart = 0
        Me.DmsTextBox56.Size = New System.Drawing.Size(124, 24)
        Me.DmsTextBox56.Svmc = 0
        Me.DmsTextBox56.TabIndex = 116
        Me.DmsTextBox56.Type = DorleVo.DmsTextBox.DataType.NONNEGWHOLE
        Me.DmsTextBox56.Vmc = 2
        '
        'DmsTextBox57
        '
        Me.DmsTextBox57.Amc = 123
        Me.DmsTextBox57.BackColor = System.Drawing.Color.Transparent
        Me.DmsTextBox57.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox57.IsSage = False
        Me.DmsTextBox57.Location = New System.Drawing.Point(371, 377)
        Me.DmsTextBox57.MultiLine = False
        Me.DmsTextBox57.MultiLineSeperator = "ü"
        Me.DmsTextBox57.Name = "DmsTextBox57"
        Me.DmsTextBox57.Password = False
        Me.DmsTextBox57.RecordName = "ebay"
        Me.DmsTextBox57.SelectionStart = 0
        Me.DmsTextBox57.Size = New System.Drawing.Size(124, 24)
        Me.DmsTextBox57.Svmc = 0
        Me.DmsTextBox57.TabIndex = 123
        Me.DmsTextBox57.Type = DorleVo.DmsTextBox.DataType.STRING
        Me.DmsTextBox57.Vmc = 0
        '
        'DmsTextBox60
        '
        Me.DmsTextBox60.Amc = 121
        Me.DmsTextBox60.BackColor = System.Drawing.Color.Transparent
        Me.DmsTextBox60.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox60.IsSage = False
        Me.DmsTextBox60.Location = New System.Drawing.Point(371, 317)
        Me.DmsTextBox60.MultiLine = False
        Me.DmsTextBox60.MultiLineSeperator = "ü"
        Me.DmsTextBox60.Name = "DmsTextBox60"
        Me.DmsTextBox60.Password = False
        Me.DmsTextBox60.RecordName = "ebay"
        Me.DmsTextBox60.SelectionStart = 0
        Me.DmsTextBox60.Size = New System.Drawing.Size(124, 24)
        Me.DmsTextBox60.Svmc = 0
        Me.DmsTextBox60.TabIndex = 121
        Me.DmsTextBox60.Type = DorleVo.DmsTextBox.DataType.STRING
        Me.DmsTextBox60.Vmc = 0
        '
        'DmsTextBox62
        '
        Me.DmsTextBox62.Amc = 120
        Me.DmsTextBox62.BackColor = System.Drawing.Color.Transparent
        Me.DmsTextBox62.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox62.IsSage = False
        Me.DmsTextBox62.Location = New System.Drawing.Point(371, 287)
        Me.DmsTextBox62.MultiLine = False
        Me.DmsTextBox62.MultiLineSeperator = "ü"
        Me.DmsTextBox62.Name = "DmsTextBox62"
        Me.DmsTextBox62.Password = False
        Me.DmsTextBox62.RecordName = "ebay"
        Me.DmsTextBox62.SelectionStart = 0
        Me.DmsTextBox62.Size = New System.Drawing.Size(124, 24)
        Me.DmsTextBox62.Svmc = 0
        Me.DmsTextBox62.TabIndex = 120
        Me.DmsTextBox62.Type = DorleVo.DmsTextBox.DataType.STRING
        Me.DmsTextBox62.Vmc = 0
        '
        'DmsTextBox64
        '
        Me.DmsTextBox64.Amc = 118
        Me.DmsTextBox64.BackColor = System.Drawing.Color.Transparent
        Me.DmsTextBox64.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox64.IsSage = False
        Me.DmsTextBox64.Location = New System.Drawing.Point(477, 228)
        Me.DmsTextBox64.MultiLine = False
        Me.DmsTextBox64.MultiLineSeperator = "ü"
        Me.DmsTextBox64.Name = "DmsTextBox64"
        Me.DmsTextBox64.Password = False
        Me.DmsTextBox64.RecordName = "ebay"
        Me.DmsTextBox64.SelectionStart = 0
        Me.DmsTextBox64.Size = New System.Drawing.Size(17, 24)
        Me.DmsTextBox64.Svmc = 0
        Me.DmsTextBox64.TabIndex = 117
        Me.DmsTextBox64.Type = DorleVo.DmsTextBox.DataType.STRING
        Me.DmsTextBox64.Visible = False
        Me.DmsTextBox64.Vmc = 0
        '
        'DmsTextBox65
        '
        Me.DmsTextBox65.Amc = 116
        Me.DmsTextBox65.BackColor = System.Drawing.Color.Transparent
        Me.DmsTextBox65.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox65.IsSage = False
        Me.DmsTextBox65.Location = New System.Drawing.Point(370, 146)
        Me.DmsTextBox65.MultiLine = False
        Me.DmsTextBox65.MultiLineSeperator = "ü"
        Me.DmsTextBox65.Name = "DmsTextBox65"
        Me.DmsTextBox65.Password = False
        Me.DmsTextBox65.RecordName = "ebay"
        Me.DmsTextBox65.SelectionStart = 0
        Me.DmsTextBox65.Size = New System.Drawing.Size(124, 24)
        Me.DmsTextBox65.Svmc = 0
        Me.DmsTextBox65.TabIndex = 114
        Me.DmsTextBox65.Type = DorleVo.DmsTextBox.DataType.STRING
        Me.DmsTextBox65.Vmc = 0
        '
        'DmsTextBox66
        '
        Me.DmsTextBox66.Amc = 114
        Me.DmsTextBox66.BackColor = System.Drawing.Color.Transparent
        Me.DmsTextBox66.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox66.IsSage = False
        Me.DmsTextBox66.Location = New System.Drawing.Point(370, 86)
        Me.DmsTextBox66.MultiLine = False
        Me.DmsTextBox66.MultiLineSeperator = "ü"
        Me.DmsTextBox66.Name = "DmsTextBox66"
        Me.DmsTextBox66.Password = False
        Me.DmsTextBox66.RecordName = "ebay"
        Me.DmsTextBox66.SelectionStart = 0
        Me.DmsTextBox66.Size = New System.Drawing.Size(124, 24)
        Me.DmsTextBox66.Svmc = 0
        Me.DmsTextBox66.TabIndex = 112
        Me.DmsTextBox66.Type = DorleVo.DmsTextBox.DataType.NONNEGWHOLE
        Me.DmsTextBox66.Vmc = 0
        '
        'DmsTextBox67
        '
        Me.DmsTextBox67.Amc = 108
        Me.DmsTextBox67.BackColor = System.Drawing.Color.Transparent
        Me.DmsTextBox67.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox67.IsSage = False
        Me.DmsTextBox67.Location = New System.Drawing.Point(125, 381)
        Me.DmsTextBox67.MultiLine = False
        Me.DmsTextBox67.MultiLineSeperator = "ü"
        Me.DmsTextBox67.Name = "DmsTextBox67"
        Me.DmsTextBox67.Password = False
        Me.DmsTextBox67.RecordName = "ebay"
        Me.DmsTextBox67.SelectionStart = 0
        Me.DmsTextBox67.Size = New System.Drawing.Size(126, 24)
        Me.DmsTextBox67.Svmc = 0
        Me.DmsTextBox67.TabIndex = 106
        Me.DmsTextBox67.Type = DorleVo.DmsTextBox.DataType.DATE_
        Me.DmsTextBox67.Vmc = 0
        '
        'DmsTextBox68
        '
        Me.DmsTextBox68.Amc = 103
        Me.DmsTextBox68.BackColor = System.Drawing.Color.Transparent
        Me.DmsTextBox68.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox68.IsSage = False
        Me.DmsTextBox68.Location = New System.Drawing.Point(125, 231)
        Me.DmsTextBox68.MultiLine = False
        Me.DmsTextBox68.MultiLineSeperator = "ü"
        Me.DmsTextBox68.Name = "DmsTextBox68"
        Me.DmsTextBox68.Password = False
        Me.DmsTextBox68.RecordName = "ebay"
        Me.DmsTextBox68.SelectionStart = 0
        Me.DmsTextBox68.Size = New System.Drawing.Size(124, 24)
        Me.DmsTextBox68.Svmc = 0
        Me.DmsTextBox68.TabIndex = 101
        Me.DmsTextBox68.Type = DorleVo.DmsTextBox.DataType.STRING
        Me.DmsTextBox68.Vmc = 0
        '
        'DmsTextBox72
        '
        Me.DmsTextBox72.Amc = 105
        Me.DmsTextBox72.BackColor = System.Drawing.Color.Transparent
        Me.DmsTextBox72.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox72.IsSage = False
        Me.DmsTextBox72.Location = New System.Drawing.Point(126, 291)
        Me.DmsTextBox72.MultiLine = False
        Me.DmsTextBox72.MultiLineSeperator = "ü"
        Me.DmsTextBox72.Name = "DmsTextBox72"
        Me.DmsTextBox72.Password = False
        Me.DmsTextBox72.RecordName = "ebay"
        Me.DmsTextBox72.SelectionStart = 0
        Me.DmsTextBox72.Size = New System.Drawing.Size(124, 24)
        Me.DmsTextBox72.Svmc = 0
        Me.DmsTextBox72.TabIndex = 103
        Me.DmsTextBox72.Type = DorleVo.DmsTextBox.DataType.STRING
        Me.DmsTextBox72.Vmc = 0
        '
        'DmsTextBox73
        '
        Me.DmsTextBox73.Amc = 104
        Me.DmsTextBox73.BackColor = System.Drawing.Color.Transparent
        Me.DmsTextBox73.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox73.IsSage = False
        Me.DmsTextBox73.Location = New System.Drawing.Point(126, 261)
        Me.DmsTextBox73.MultiLine = False
        Me.DmsTextBox73.MultiLineSeperator = "ü"
        Me.DmsTextBox73.Name = "DmsTextBox73"
        Me.DmsTextBox73.Password = False
        Me.DmsTextBox73.RecordName = "ebay"
        Me.DmsTextBox73.SelectionStart = 0
        Me.DmsTextBox73.Size = New System.Drawing.Size(124, 24)
        Me.DmsTextBox73.Svmc = 0
        Me.DmsTextBox73.TabIndex = 102
        Me.DmsTextBox73.Type = DorleVo.DmsTextBox.DataType.STRING
        Me.DmsTextBox73.Vmc = 0
        '
        'DmsTextBox74
        '
        Me.DmsTextBox74.Amc = 102
        Me.DmsTextBox74.BackColor = System.Drawing.Color.Transparent
        Me.DmsTextBox74.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox74.IsSage = False
        Me.DmsTextBox74.Location = New System.Drawing.Point(126, 201)
        Me.DmsTextBox74.MultiLine = False
        Me.DmsTextBox74.MultiLineSeperator = "ü"
        Me.DmsTextBox74.Name = "DmsTextBox74"
        Me.DmsTextBox74.Password = False
        Me.DmsTextBox74.RecordName = "ebay"
        Me.DmsTextBox74.SelectionStart = 0
        Me.DmsTextBox74.Size = New System.Drawing.Size(124, 24)
        Me.DmsTextBox74.Svmc = 0
        Me.DmsTextBox74.TabIndex = 100
        Me.DmsTextBox74.Type = DorleVo.DmsTextBox.DataType.DATE_
        Me.DmsTextBox74.Vmc = 0
        '
        'DmsTextBox75
        '
        Me.DmsTextBox75.Amc = 98
        Me.DmsTextBox75.BackColor = System.Drawing.Color.Transparent
        Me.DmsTextBox75.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox75.IsSage = False
        Me.DmsTextBox75.Location = New System.Drawing.Point(127, 56)
        Me.DmsTextBox75.MultiLine = False
        Me.DmsTextBox75.MultiLineSeperator = "ü"
        Me.DmsTextBox75.Name = "DmsTextBox75"
        Me.DmsTextBox75.Password = False
        Me.DmsTextBox75.RecordName = "ebay"
        Me.DmsTextBox75.SelectionStart = 0
        Me.DmsTextBox75.Size = New System.Drawing.Size(124, 24)
        Me.DmsTextBox75.Svmc = 0
        Me.DmsTextBox75.TabIndex = 95
        Me.DmsTextBox75.Type = DorleVo.DmsTextBox.DataType.STRING
        Me.DmsTextBox75.Vmc = 0
        '
        'DmsTextBox76
        '
        Me.DmsTextBox76.Amc = 97
        Me.DmsTextBox76.BackColor = System.Drawing.Color.Transparent
        Me.DmsTextBox76.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox76.IsSage = False
        Me.DmsTextBox76.Location = New System.Drawing.Point(127, 26)
        Me.DmsTextBox76.MultiLine = False
        Me.DmsTextBox76.MultiLineSeperator = "ü"
        Me.DmsTextBox76.Name = "DmsTextBox76"
        Me.DmsTextBox76.Password = False
        Me.DmsTextBox76.RecordName = "ebay"
        Me.DmsTextBox76.SelectionStart = 0
        Me.DmsTextBox76.Size = New System.Drawing.Size(124, 24)
        Me.DmsTextBox76.Svmc = 0
        Me.DmsTextBox76.TabIndex = 94
        Me.DmsTextBox76.Type = DorleVo.DmsTextBox.DataType.STRING
        Me.DmsTextBox76.Vmc = 0
        '
        'tabMotorhome
        '
        Me.tabMotorhome.Controls.Add(Me.DmsLookup49)
        Me.tabMotorhome.Controls.Add(Me.DmsLookup50)
        Me.tabMotorhome.Controls.Add(Me.Label151)
        Me.tabMotorhome.Controls.Add(Me.DmsLookup51)
        Me.tabMotorhome.Controls.Add(Me.DmsCheckBox14)
        Me.tabMotorhome.Controls.Add(Me.btnMotorhomeFeatures)
        Me.tabMotorhome.Controls.Add(Me.Label149)
        Me.tabMotorhome.Controls.Add(Me.Label148)
        Me.tabMotorhome.Controls.Add(Me.Label147)
        Me.tabMotorhome.Controls.Add(Me.Label146)
        Me.tabMotorhome.Controls.Add(Me.Label145)
        Me.tabMotorhome.Controls.Add(Me.Label144)
        Me.tabMotorhome.Controls.Add(Me.Label143)
        Me.tabMotorhome.Controls.Add(Me.Label142)
        Me.tabMotorhome.Controls.Add(Me.Label141)
        Me.tabMotorhome.Controls.Add(Me.Label140)
        Me.tabMotorhome.Controls.Add(Me.Label136)
        Me.tabMotorhome.Controls.Add(Me.Label135)
        Me.tabMotorhome.Controls.Add(Me.DmsLookup47)
        Me.tabMotorhome.Controls.Add(Me.DmsLookup48)
        Me.tabMotorhome.Controls.Add(Me.DmsTextBox98)
        Me.tabMotorhome.Controls.Add(Me.DmsTextBox99)
        Me.tabMotorhome.Controls.Add(Me.DmsTextBox100)
        Me.tabMotorhome.Controls.Add(Me.DmsCheckBox10)
        Me.tabMotorhome.Controls.Add(Me.DmsLookup46)
        Me.tabMotorhome.Controls.Add(Me.DmsLookup44)
        Me.tabMotorhome.Controls.Add(Me.DmsTextBox88)
        Me.tabMotorhome.Controls.Add(Me.DmsTextBox89)
        Me.tabMotorhome.Controls.Add(Me.Label129)
        Me.tabMotorhome.Controls.Add(Me.DmsLookup43)
        Me.tabMotorhome.Controls.Add(Me.DmsLookup37)
        Me.tabMotorhome.Controls.Add(Me.Label123)
        Me.tabMotorhome.Controls.Add(Me.Label128)
        Me.tabMotorhome.Controls.Add(Me.DmsLookup31)
        Me.tabMotorhome.Controls.Add(Me.DmsLookup34)
        Me.tabMotorhome.Controls.Add(Me.DmsLookup38)
        Me.tabMotorhome.Controls.Add(Me.DmsLookup39)
        Me.tabMotorhome.Controls.Add(Me.DmsLookup40)
        Me.tabMotorhome.Controls.Add(Me.DmsLookup41)
        Me.tabMotorhome.Controls.Add(Me.Label4)
        Me.tabMotorhome.Controls.Add(Me.DmsLookup42)
        Me.tabMotorhome.Controls.Add(Me.DmsLookup45)
        Me.tabMotorhome.Controls.Add(Me.Label103)
        Me.tabMotorhome.Controls.Add(Me.Label108)
        Me.tabMotorhome.Controls.Add(Me.DmsTextBox69)
        Me.tabMotorhome.Controls.Add(Me.DmsTextBox77)
        Me.tabMotorhome.Controls.Add(Me.Label110)
        Me.tabMotorhome.Controls.Add(Me.Label114)
        Me.tabMotorhome.Controls.Add(Me.Label115)
        Me.tabMotorhome.Controls.Add(Me.Label116)
        Me.tabMotorhome.Controls.Add(Me.Label117)
        Me.tabMotorhome.Controls.Add(Me.Label118)
        Me.tabMotorhome.Controls.Add(Me.Label119)
        Me.tabMotorhome.Controls.Add(Me.Label120)
        Me.tabMotorhome.Controls.Add(Me.Label121)
        Me.tabMotorhome.Controls.Add(Me.Label122)
        Me.tabMotorhome.Controls.Add(Me.Label124)
        Me.tabMotorhome.Controls.Add(Me.Label125)
        Me.tabMotorhome.Controls.Add(Me.Label126)
        Me.tabMotorhome.Controls.Add(Me.Label127)
        Me.tabMotorhome.Controls.Add(Me.Label130)
        Me.tabMotorhome.Controls.Add(Me.Label131)
        Me.tabMotorhome.Controls.Add(Me.Label132)
        Me.tabMotorhome.Controls.Add(Me.Label133)
        Me.tabMotorhome.Controls.Add(Me.Label134)
        Me.tabMotorhome.Controls.Add(Me.Label137)
        Me.tabMotorhome.Controls.Add(Me.Label138)
        Me.tabMotorhome.Controls.Add(Me.Label139)
        Me.tabMotorhome.Controls.Add(Me.DmsTextBox78)
        Me.tabMotorhome.Controls.Add(Me.DmsTextBox79)
    End Sub

End Class
