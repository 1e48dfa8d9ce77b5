Partial Class frmEbaySetup
    Inherits TalvoTia.frmDmsBase

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()

        DmsLookup14.TabIndex = 40
        DmsLookup14.Value = New String() {"VAT_EXCLUDED", "VAT_INCLUDED", "NO_VAT"}
        DmsLookup14.Vmc = 0
        '
        'DmsLookup13
        '
        DmsLookup13.AllowCreate = False
        DmsLookup13.Amc = 38
        DmsLookup13.DefaultValue = Nothing
        DmsLookup13.Description = New String() {"Right Hand Side", "Left Hand Side"}
        DmsLookup13.DmsRecordName = "ebay"
        DmsLookup13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DmsLookup13.Location = New System.Drawing.Point(376, 114)
        DmsLookup13.LookupAmc = "0"
        DmsLookup13.LookupFileName = "PROFILE.TABLES"
        DmsLookup13.LookupItemName = Nothing
        DmsLookup13.Name = "DmsLookup13"
        DmsLookup13.Size = New System.Drawing.Size(123, 24)
        DmsLookup13.Svmc = 0
        DmsLookup13.TabIndex = 38
        DmsLookup13.Value = New String() {"RIGHT_HAND_SIDE", "LEFT_HAND_SIDE"}
        DmsLookup13.Vmc = 0
        '
        'DmsLookup12
        '
        DmsLookup12.AllowCreate = False
        DmsLookup12.Amc = 36
        DmsLookup12.DefaultValue = Nothing
        DmsLookup12.Description = New String() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "Other"}
        DmsLookup12.DmsRecordName = "ebay"
        DmsLookup12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DmsLookup12.Location = New System.Drawing.Point(376, 56)
        DmsLookup12.LookupAmc = "0"
        DmsLookup12.LookupFileName = "PROFILE.TABLES"
        DmsLookup12.LookupItemName = Nothing
        DmsLookup12.Name = "DmsLookup12"
        DmsLookup12.Size = New System.Drawing.Size(123, 24)
        DmsLookup12.Svmc = 0
        DmsLookup12.TabIndex = 36
        DmsLookup12.Value = New String() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "OTHER"}
        DmsLookup12.Vmc = 0
        '
        'DmsLookup11
        '
        DmsLookup11.AllowCreate = False
        DmsLookup11.Amc = 35
        DmsLookup11.DefaultValue = Nothing
        DmsLookup11.Description = New String() {"0", "1", "2", "3", "4", "Other"}
        DmsLookup11.DmsRecordName = "ebay"
        DmsLookup11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DmsLookup11.Location = New System.Drawing.Point(377, 26)
        DmsLookup11.LookupAmc = "0"
        DmsLookup11.LookupFileName = "PROFILE.TABLES"
        DmsLookup11.LookupItemName = Nothing
        DmsLookup11.Name = "DmsLookup11"
        DmsLookup11.Size = New System.Drawing.Size(123, 24)
        DmsLookup11.Svmc = 0
        DmsLookup11.TabIndex = 35
        DmsLookup11.Value = New String() {"0", "1", "2", "3", "4", "OTHER"}
        DmsLookup11.Vmc = 0
        '
        'DmsLookup8
        '
        DmsLookup8.AllowCreate = False
        DmsLookup8.Amc = 32
        DmsLookup8.DefaultValue = Nothing
        DmsLookup8.Description = New String() {"Automatic", "Manual", "Semi-automatic"}
        DmsLookup8.DmsRecordName = "ebay"
        DmsLookup8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DmsLookup8.Location = New System.Drawing.Point(125, 416)
        DmsLookup8.LookupAmc = "0"
        DmsLookup8.LookupFileName = "PROFILE.TABLES"
        DmsLookup8.LookupItemName = Nothing
        DmsLookup8.Name = "DmsLookup8"
        DmsLookup8.Size = New System.Drawing.Size(125, 24)
        DmsLookup8.Svmc = 0
        DmsLookup8.TabIndex = 32
        DmsLookup8.Value = New String() {"AUTOMATIC", "MANUAL", "SEMIAUTOMATIC"}
        DmsLookup8.Vmc = 0
        '
        'DmsLookup9
        '
        DmsLookup9.AllowCreate = False
        DmsLookup9.Amc = 33
        DmsLookup9.DefaultValue = Nothing
        DmsLookup9.Description = New String() {"Petrol", "Deisel", "Hybrid", "Gas", "Electricity", "Other"}
        DmsLookup9.DmsRecordName = "ebay"
        DmsLookup9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DmsLookup9.Location = New System.Drawing.Point(126, 446)
        DmsLookup9.LookupAmc = "0"
        DmsLookup9.LookupFileName = "PROFILE.TABLES"
        DmsLookup9.LookupItemName = Nothing
        DmsLookup9.Name = "DmsLookup9"
        DmsLookup9.Size = New System.Drawing.Size(125, 24)
        DmsLookup9.Svmc = 0
        DmsLookup9.TabIndex = 33
        DmsLookup9.Value = New String() {"PETROL", "DEISEL", "HYBRID", "GAS", "ELECTRICITY", "OTHER"}
        DmsLookup9.Vmc = 0
        '
        'DmsLookup10
        '
        DmsLookup10.AllowCreate = False
        DmsLookup10.Amc = 34
        DmsLookup10.DefaultValue = Nothing
        DmsLookup10.Description = New String() {"New", "Used"}
        DmsLookup10.DmsRecordName = "ebay"
        DmsLookup10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DmsLookup10.Location = New System.Drawing.Point(126, 476)
        DmsLookup10.LookupAmc = "0"
        DmsLookup10.LookupFileName = "PROFILE.TABLES"
        DmsLookup10.LookupItemName = Nothing
        DmsLookup10.Name = "DmsLookup10"
        DmsLookup10.Size = New System.Drawing.Size(125, 24)
        DmsLookup10.Svmc = 0
        DmsLookup10.TabIndex = 34
        DmsLookup10.Value = New String() {"NEW", "USED"}
        DmsLookup10.Vmc = 0
        '
        'Label40
        '
        Label40.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Label40.ImageAlign = Nothing
        Label40.Location = New System.Drawing.Point(290, 146)
        Label40.Name = "Label40"
        Label40.Size = New System.Drawing.Size(74, 13)
        Label40.TabIndex = 71
        Label40.Text = "Consumer Price"
        Label40.TextAlign = Nothing
        '
        'DmsLookup7
        '
        DmsLookup7.AllowCreate = False
        DmsLookup7.Amc = 21
        DmsLookup7.DefaultValue = Nothing
        DmsLookup7.Description =
            New String() {"Standard", "Convertible", "Coupe", "Estate", "MPV", "Pickup", "SUV", "Four Wheel Drive", "Van",
                          "Other"}
        DmsLookup7.DmsRecordName = "ebay"
        DmsLookup7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DmsLookup7.Location = New System.Drawing.Point(124, 85)
        DmsLookup7.LookupAmc = "0"
        DmsLookup7.LookupFileName = "PROFILE.TABLES"
        DmsLookup7.LookupItemName = Nothing
        DmsLookup7.Name = "DmsLookup7"
        DmsLookup7.Size = New System.Drawing.Size(125, 24)
        DmsLookup7.Svmc = 0
        DmsLookup7.TabIndex = 21
        DmsLookup7.Value =
            New String() _
                {"STANDARD", "CONVERTIBLE", "COUPE", "ESTATE", "MPV", "PICKUP", "SUV", "FOUR_WHEEL_DRIVE", "VAN", "OTHER"}
        DmsLookup7.Vmc = 0
        '
        'DmsLookup6
        '
        DmsLookup6.AllowCreate = False
        DmsLookup6.Amc = 22
        DmsLookup6.DefaultValue = Nothing
        DmsLookup6.Description = New String() {"2", "3", "4", "5", "Other"}
        DmsLookup6.DmsRecordName = "ebay"
        DmsLookup6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DmsLookup6.Location = New System.Drawing.Point(125, 116)
        DmsLookup6.LookupAmc = "0"
        DmsLookup6.LookupFileName = "PROFILE.TABLES"
        DmsLookup6.LookupItemName = Nothing
        DmsLookup6.Name = "DmsLookup6"
        DmsLookup6.Size = New System.Drawing.Size(125, 24)
        DmsLookup6.Svmc = 0
        DmsLookup6.TabIndex = 22
        DmsLookup6.Value = New String() {"2", "3", "4", "5", "OTHER"}
        DmsLookup6.Vmc = 0
        '
        'DmsLookup5
        '
        DmsLookup5.AllowCreate = False
        DmsLookup5.Amc = 23
        DmsLookup5.DefaultValue = Nothing
        DmsLookup5.Description =
            New String() _
                {"Beige", "Black", "Blue", "Brown", "Maroon", "Cream", "Gold", "Grey", "Green", "Orange", "Purple", "Red",
                 "Silver", "Turquoise", "White", "Yellow", "Other"}
        DmsLookup5.DmsRecordName = "ebay"
        DmsLookup5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DmsLookup5.Location = New System.Drawing.Point(125, 146)
        DmsLookup5.LookupAmc = "0"
        DmsLookup5.LookupFileName = "PROFILE.TABLES"
        DmsLookup5.LookupItemName = Nothing
        DmsLookup5.Name = "DmsLookup5"
        DmsLookup5.Size = New System.Drawing.Size(125, 24)
        DmsLookup5.Svmc = 0
        DmsLookup5.TabIndex = 23
        DmsLookup5.Value =
            New String() _
                {"BEIGE", "BLACK", "BLUE", "BROWN", "MAROON", "CREAM", "GOLD", "GREY", "GREEN", "ORANGE", "PURPLE", "RED",
                 "SILVER", "TURQUOISE", "WHITE", "YELLOW", "OTHER"}
        DmsLookup5.Vmc = 0
        '
        'DmsLookup4
        '
        DmsLookup4.AllowCreate = False
        DmsLookup4.Amc = 46
        DmsLookup4.DefaultValue = Nothing
        DmsLookup4.Description = New String() {"EURO1", "EURO2", "EURO3", "EURO4", "EURO5", "EURO6", "Other"}
        DmsLookup4.DmsRecordName = "ebay"
        DmsLookup4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DmsLookup4.Location = New System.Drawing.Point(377, 379)
        DmsLookup4.LookupAmc = "0"
        DmsLookup4.LookupFileName = "PROFILE.TABLES"
        DmsLookup4.LookupItemName = Nothing
        DmsLookup4.Name = "DmsLookup4"
        DmsLookup4.Size = New System.Drawing.Size(125, 24)
        DmsLookup4.Svmc = 0
        DmsLookup4.TabIndex = 48
        DmsLookup4.Value = New String() {"EURO1", "EURO2", "EURO3", "EURO4", "EURO5", "EURO6", "OTHER"}
        DmsLookup4.Vmc = 0
        '
        'Label47
        '
        Label47.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Label47.ImageAlign = Nothing
        Label47.Location = New System.Drawing.Point(275, 461)
        Label47.Name = "Label47"
        Label47.Size = New System.Drawing.Size(146, 13)
        Label47.TabIndex = 66
        Label47.Text = "Consumption Mpg Extra Urban"
        Label47.TextAlign = "MiddleRight"
        '
        'Label46
        '
        Label46.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Label46.ImageAlign = Nothing
        Label46.Location = New System.Drawing.Point(276, 430)
        Label46.Name = "Label46"
        Label46.Size = New System.Drawing.Size(117, 13)
        Label46.TabIndex = 65
        Label46.Text = "Consumption Mpg Urban"
        Label46.TextAlign = "MiddleRight"
        '
        'DmsTextBox41
        '
        DmsTextBox41.Amc = 48
        DmsTextBox41.BackColor = System.Drawing.Color.Transparent
        DmsTextBox41.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DmsTextBox41.IsSage = False
        DmsTextBox41.Location = New System.Drawing.Point(378, 439)
        DmsTextBox41.MultiLine = False
        DmsTextBox41.MultiLineSeperator = "ü"
        DmsTextBox41.Name = "DmsTextBox41"
        DmsTextBox41.Password = False
        DmsTextBox41.RecordName = "ebay"
        DmsTextBox41.SelectionStart = 0
        DmsTextBox41.Size = New System.Drawing.Size(124, 24)
        DmsTextBox41.Svmc = 0
        DmsTextBox41.TabIndex = 50
        DmsTextBox41.Type = DorleVo.DmsTextBox.DataType.dtText
        DmsTextBox41.Vmc = 0
        '
        'DmsTextBox21
        '
        DmsTextBox21.Amc = 49
        DmsTextBox21.BackColor = System.Drawing.Color.Transparent
        DmsTextBox21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DmsTextBox21.IsSage = False
        DmsTextBox21.Location = New System.Drawing.Point(378, 469)
        DmsTextBox21.MultiLine = False
        DmsTextBox21.MultiLineSeperator = "ü"
        DmsTextBox21.Name = "DmsTextBox21"
        DmsTextBox21.Password = False
        DmsTextBox21.RecordName = "ebay"
        DmsTextBox21.SelectionStart = 0
        DmsTextBox21.Size = New System.Drawing.Size(124, 24)
        DmsTextBox21.Svmc = 0
        DmsTextBox21.TabIndex = 51
        DmsTextBox21.Type = DorleVo.DmsTextBox.DataType.dtText
        DmsTextBox21.Vmc = 0
        '
        'Label7
        '
        Label7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Label7.ImageAlign = Nothing
        Label7.Location = New System.Drawing.Point(275, 400)
        Label7.Name = "Label7"
        Label7.Size = New System.Drawing.Size(135, 13)
        Label7.TabIndex = 61
        Label7.Text = "Consumption Mpg Combined"
        Label7.TextAlign = "MiddleRight"
        '
        'Label33
        '
        Label33.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Label33.ImageAlign = Nothing
        Label33.Location = New System.Drawing.Point(297, 379)
        Label33.Name = "Label33"
        Label33.Size = New System.Drawing.Size(68, 13)
        Label33.TabIndex = 59
        Label33.Text = "Emission Class"
        Label33.TextAlign = "MiddleRight"
        '
        'Label34
        '
        Label34.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Label34.ImageAlign = Nothing
        Label34.Location = New System.Drawing.Point(261, 349)
        Label34.Name = "Label34"
        Label34.Size = New System.Drawing.Size(103, 13)
        Label34.TabIndex = 58
        Label34.Text = "Emissions CO2 (g/km)"
        Label34.TextAlign = "MiddleRight"
        '
        'Label35
        '
        Label35.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Label35.ImageAlign = Nothing
        Label35.Location = New System.Drawing.Point(342, 319)
        Label35.Name = "Label35"
        Label35.Size = New System.Drawing.Size(21, 13)
        Label35.TabIndex = 57
        Label35.Text = "VRM"
        Label35.TextAlign = Nothing
        '
        'Label36
        '
        Label36.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Label36.ImageAlign = Nothing
        Label36.Location = New System.Drawing.Point(325, 289)
        Label36.Name = "Label36"
        Label36.Size = New System.Drawing.Size(43, 13)
        Label36.TabIndex = 56
        Label36.Text = "Features"
        Label36.TextAlign = "MiddleRight"
        '
        'Label37
        '
        Label37.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Label37.ImageAlign = Nothing
        Label37.Location = New System.Drawing.Point(293, 253)
        Label37.Name = "Label37"
        Label37.Size = New System.Drawing.Size(139, 13)
        Label37.TabIndex = 55
        Label37.Text = "Best Offer Auto Decline Price"
        Label37.TextAlign = "MiddleRight"
        '
        'Label38
        '
        Label38.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Label38.ImageAlign = Nothing
        Label38.Location = New System.Drawing.Point(303, 206)
        Label38.Name = "Label38"
        Label38.Size = New System.Drawing.Size(59, 13)
        Label38.TabIndex = 54
        Label38.Text = "VAT Percent"
        Label38.TextAlign = "MiddleRight"
        '
        'Label39
        '
        Label39.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Label39.ImageAlign = Nothing
        Label39.Location = New System.Drawing.Point(287, 176)
        Label39.Name = "Label39"
        Label39.Size = New System.Drawing.Size(78, 13)
        Label39.TabIndex = 53
        Label39.Text = "VAT Information"
        Label39.TextAlign = "MiddleRight"
        '
        'Label41
        '
        Label41.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Label41.ImageAlign = Nothing
        Label41.Location = New System.Drawing.Point(332, 116)
        Label41.Name = "Label41"
        Label41.Size = New System.Drawing.Size(30, 13)
        Label41.TabIndex = 51
        Label41.Text = "Wheel"
        Label41.TextAlign = Nothing
        '
        'Label42
        '
        Label42.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Label42.ImageAlign = Nothing
        Label42.Location = New System.Drawing.Point(291, 86)
        Label42.Name = "Label42"
        Label42.Size = New System.Drawing.Size(72, 13)
        Label42.TabIndex = 50
        Label42.Text = "Road Tax Date"
        Label42.TextAlign = "MiddleRight"
        '
        'Label43
        '
        Label43.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Label43.ImageAlign = Nothing
        Label43.Location = New System.Drawing.Point(311, 56)
        Label43.Name = "Label43"
        Label43.Size = New System.Drawing.Size(51, 13)
        Label43.TabIndex = 49
        Label43.Text = "Num Seats"
        Label43.TextAlign = "MiddleRight"
        '
        'Label44
        '
        Label44.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Label44.ImageAlign = Nothing
        Label44.Location = New System.Drawing.Point(258, 26)
        Label44.Name = "Label44"
        Label44.Size = New System.Drawing.Size(105, 13)
        Label44.TabIndex = 48
        Label44.Text = "Num Previous Owners"
        Label44.TextAlign = "MiddleRight"
        '
        'Label45
        '
        Label45.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Label45.ImageAlign = Nothing
        Label45.Location = New System.Drawing.Point(69, 480)
        Label45.Name = "Label45"
        Label45.Size = New System.Drawing.Size(45, 13)
        Label45.TabIndex = 47
        Label45.Text = "Condition"
        Label45.TextAlign = "MiddleRight"
        '
        'Label31
        '
        Label31.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Label31.ImageAlign = Nothing
        Label31.Location = New System.Drawing.Point(91, 454)
        Label31.Name = "Label31"
        Label31.Size = New System.Drawing.Size(20, 13)
        Label31.TabIndex = 46
        Label31.Text = "Fuel"
        Label31.TextAlign = "MiddleRight"
        '
        'Label30
        '
        Label30.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Label30.ImageAlign = Nothing
        Label30.Location = New System.Drawing.Point(51, 424)
        Label30.Name = "Label30"
        Label30.Size = New System.Drawing.Size(61, 13)
        Label30.TabIndex = 45
        Label30.Text = "Transmission"
        Label30.TextAlign = "MiddleRight"
        '
        'Label29
        '
        Label29.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Label29.ImageAlign = Nothing
        Label29.Location = New System.Drawing.Point(17, 381)
        Label29.Name = "Label29"
        Label29.Size = New System.Drawing.Size(171, 13)
        Label29.TabIndex = 44
        Label29.Text = "Warranty Manufac. Expiration Date"
        Label29.TextAlign = "MiddleRight"
        '
        'Label28
        '
        Label28.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Label28.ImageAlign = Nothing
        Label28.Location = New System.Drawing.Point(61, 356)
        Label28.Name = "Label28"
        Label28.Size = New System.Drawing.Size(48, 13)
        Label28.TabIndex = 43
        Label28.Text = "MOT Date"
        Label28.TextAlign = "MiddleRight"
        '
        'Label27
        '
        Label27.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Label27.ImageAlign = Nothing
        Label27.Location = New System.Drawing.Point(51, 326)
        Label27.Name = "Label27"
        Label27.Size = New System.Drawing.Size(60, 13)
        Label27.TabIndex = 42
        Label27.Text = "Power (BHP)"
        Label27.TextAlign = "MiddleRight"
        '
        'Label26
        '
        Label26.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Label26.ImageAlign = Nothing
        Label26.Location = New System.Drawing.Point(57, 296)
        Label26.Name = "Label26"
        Label26.Size = New System.Drawing.Size(54, 13)
        Label26.TabIndex = 41
        Label26.Text = "Engine Size"
        Label26.TextAlign = "MiddleRight"
        '
        'Label25
        '
        Label25.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Label25.ImageAlign = Nothing
        Label25.Location = New System.Drawing.Point(67, 266)
        Label25.Name = "Label25"
        Label25.Size = New System.Drawing.Size(45, 13)
        Label25.TabIndex = 40
        Label25.Text = "Mileage *"
        Label25.TextAlign = "MiddleRight"
        '
        'Label24
        '
        Label24.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Label24.ImageAlign = Nothing
        Label24.Location = New System.Drawing.Point(8, 236)
        Label24.Name = "Label24"
        Label24.Size = New System.Drawing.Size(108, 13)
        Label24.TabIndex = 39
        Label24.Text = "First Registration Date"
        Label24.TextAlign = "MiddleRight"
        '
        'Label19
        '
        Label19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Label19.ImageAlign = Nothing
        Label19.Location = New System.Drawing.Point(51, 206)
        Label19.Name = "Label19"
        Label19.Size = New System.Drawing.Size(62, 13)
        Label19.TabIndex = 38
        Label19.Text = "Model Year *"
        Label19.TextAlign = "MiddleRight"
        '
        'Label17
        '
        Label17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Label17.ImageAlign = Nothing
        Label17.Location = New System.Drawing.Point(81, 146)
        Label17.Name = "Label17"
        Label17.Size = New System.Drawing.Size(31, 13)
        Label17.TabIndex = 36
        Label17.Text = "Colour"
        Label17.TextAlign = "MiddleRight"
        '
        'Label16
        '
        Label16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Label16.ImageAlign = Nothing
        Label16.Location = New System.Drawing.Point(84, 116)
        Label16.Name = "Label16"
        Label16.Size = New System.Drawing.Size(28, 13)
        Label16.TabIndex = 35
        Label16.Text = "Doors"
        Label16.TextAlign = "MiddleRight"
        '
        'Label15
        '
        Label15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Label15.ImageAlign = Nothing
        Label15.Location = New System.Drawing.Point(76, 86)
        Label15.Name = "Label15"
        Label15.Size = New System.Drawing.Size(36, 13)
        Label15.TabIndex = 34
        Label15.Text = " Type *"
        Label15.TextAlign = "MiddleRight"
        '
        'Label9
        '
        Label9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Label9.ImageAlign = Nothing
        Label9.Location = New System.Drawing.Point(13, 56)
        Label9.Name = "Label9"
        Label9.Size = New System.Drawing.Size(97, 13)
        Label9.TabIndex = 33
        Label9.Text = "Custom Model Name"
        Label9.TextAlign = "MiddleRight"
        '
        'Label8
        '
        Label8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Label8.ImageAlign = Nothing
        Label8.Location = New System.Drawing.Point(15, 26)
        Label8.Name = "Label8"
        Label8.Size = New System.Drawing.Size(94, 13)
        Label8.TabIndex = 32
        Label8.Text = "Custom Make Name"
        Label8.TextAlign = "MiddleRight"
        '
        'DmsTextBox26
        '
        DmsTextBox26.Amc = 42
        DmsTextBox26.BackColor = System.Drawing.Color.Transparent
        DmsTextBox26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DmsTextBox26.IsSage = False
        DmsTextBox26.Location = New System.Drawing.Point(377, 259)
        DmsTextBox26.MultiLine = False
        DmsTextBox26.MultiLineSeperator = "ü"
        DmsTextBox26.Name = "DmsTextBox26"
        DmsTextBox26.Password = False
        DmsTextBox26.RecordName = "ebay"
        DmsTextBox26.SelectionStart = 0
        DmsTextBox26.Size = New System.Drawing.Size(124, 24)
        DmsTextBox26.Svmc = 0
        DmsTextBox26.TabIndex = 43
        DmsTextBox26.Type = DorleVo.DmsTextBox.DataType.dtDecimal
        DmsTextBox26.Vmc = 2
        '
        'DmsTextBox30
        '
        DmsTextBox30.Amc = 47
        DmsTextBox30.BackColor = System.Drawing.Color.Transparent
        DmsTextBox30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DmsTextBox30.IsSage = False
        DmsTextBox30.Location = New System.Drawing.Point(378, 409)
        DmsTextBox30.MultiLine = False
        DmsTextBox30.MultiLineSeperator = "ü"
        DmsTextBox30.Name = "DmsTextBox30"
        DmsTextBox30.Password = False
        DmsTextBox30.RecordName = "ebay"
        DmsTextBox30.SelectionStart = 0
        DmsTextBox30.Size = New System.Drawing.Size(124, 24)
        DmsTextBox30.Svmc = 0
        DmsTextBox30.TabIndex = 49
        DmsTextBox30.Type = DorleVo.DmsTextBox.DataType.dtText
        DmsTextBox30.Vmc = 0
        '
        'DmsTextBox33
        '
        DmsTextBox33.Amc = 45
        DmsTextBox33.BackColor = System.Drawing.Color.Transparent
        DmsTextBox33.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DmsTextBox33.IsSage = False
        DmsTextBox33.Location = New System.Drawing.Point(378, 349)
        DmsTextBox33.MultiLine = False
        DmsTextBox33.MultiLineSeperator = "ü"
        DmsTextBox33.Name = "DmsTextBox33"
        DmsTextBox33.Password = False
        DmsTextBox33.RecordName = "ebay"
        DmsTextBox33.SelectionStart = 0
        DmsTextBox33.Size = New System.Drawing.Size(124, 24)
        DmsTextBox33.Svmc = 0
        DmsTextBox33.TabIndex = 47
        DmsTextBox33.Type = DorleVo.DmsTextBox.DataType.dtText
        DmsTextBox33.Vmc = 0
        '
        'DmsTextBox34
        '
        DmsTextBox34.Amc = 44
        DmsTextBox34.BackColor = System.Drawing.Color.Transparent
        DmsTextBox34.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DmsTextBox34.IsSage = False
        DmsTextBox34.Location = New System.Drawing.Point(378, 319)
        DmsTextBox34.MultiLine = False
        DmsTextBox34.MultiLineSeperator = "ü"
        DmsTextBox34.Name = "DmsTextBox34"
        DmsTextBox34.Password = False
        DmsTextBox34.RecordName = "ebay"
        DmsTextBox34.SelectionStart = 0
        DmsTextBox34.Size = New System.Drawing.Size(124, 24)
        DmsTextBox34.Svmc = 0
        DmsTextBox34.TabIndex = 46
        DmsTextBox34.Type = DorleVo.DmsTextBox.DataType.dtText
        DmsTextBox34.Vmc = 0
        '
        'DmsTextBox35
        '
        DmsTextBox35.Amc = 43
        DmsTextBox35.BackColor = System.Drawing.Color.Transparent
        DmsTextBox35.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DmsTextBox35.IsSage = False
        DmsTextBox35.Location = New System.Drawing.Point(478, 289)
        DmsTextBox35.MultiLine = False
        DmsTextBox35.MultiLineSeperator = "ü"
        DmsTextBox35.Name = "DmsTextBox35"
        DmsTextBox35.Password = False
        DmsTextBox35.RecordName = "ebay"
        DmsTextBox35.SelectionStart = 0
        DmsTextBox35.Size = New System.Drawing.Size(21, 24)
        DmsTextBox35.Svmc = 0
        DmsTextBox35.TabIndex = 44
        DmsTextBox35.Type = DorleVo.DmsTextBox.DataType.dtText
        DmsTextBox35.Visible = False
        DmsTextBox35.Vmc = 0
        '
        'DmsTextBox36
        '
        DmsTextBox36.Amc = 41
        DmsTextBox36.BackColor = System.Drawing.Color.Transparent
        DmsTextBox36.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DmsTextBox36.IsSage = False
        DmsTextBox36.Location = New System.Drawing.Point(377, 206)
        DmsTextBox36.MultiLine = False
        DmsTextBox36.MultiLineSeperator = "ü"
        DmsTextBox36.Name = "DmsTextBox36"
        DmsTextBox36.Password = False
        DmsTextBox36.RecordName = "ebay"
        DmsTextBox36.SelectionStart = 0
        DmsTextBox36.Size = New System.Drawing.Size(124, 24)
        DmsTextBox36.Svmc = 0
        DmsTextBox36.TabIndex = 41
        DmsTextBox36.Type = DorleVo.DmsTextBox.DataType.dtText
        DmsTextBox36.Vmc = 0
        '
        'DmsTextBox37
        '
        DmsTextBox37.Amc = 39
        DmsTextBox37.BackColor = System.Drawing.Color.Transparent
        DmsTextBox37.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DmsTextBox37.IsSage = False
        DmsTextBox37.Location = New System.Drawing.Point(377, 146)
        DmsTextBox37.MultiLine = False
        DmsTextBox37.MultiLineSeperator = "ü"
        DmsTextBox37.Name = "DmsTextBox37"
        DmsTextBox37.Password = False
        DmsTextBox37.RecordName = "ebay"
        DmsTextBox37.SelectionStart = 0
        DmsTextBox37.Size = New System.Drawing.Size(124, 24)
        DmsTextBox37.Svmc = 0
        DmsTextBox37.TabIndex = 39
        DmsTextBox37.Type = DorleVo.DmsTextBox.DataType.dtDecimal
        DmsTextBox37.Vmc = 0
        '
        'DmsTextBox38
        '
        DmsTextBox38.Amc = 37
        DmsTextBox38.BackColor = System.Drawing.Color.Transparent
        DmsTextBox38.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DmsTextBox38.IsSage = False
        DmsTextBox38.Location = New System.Drawing.Point(377, 86)
        DmsTextBox38.MultiLine = False
        DmsTextBox38.MultiLineSeperator = "ü"
        DmsTextBox38.Name = "DmsTextBox38"
        DmsTextBox38.Password = False
        DmsTextBox38.RecordName = "ebay"
        DmsTextBox38.SelectionStart = 0
        DmsTextBox38.Size = New System.Drawing.Size(124, 24)
        DmsTextBox38.Svmc = 0
        DmsTextBox38.TabIndex = 37
        DmsTextBox38.Type = DorleVo.DmsTextBox.DataType.dtInteger
        DmsTextBox38.Vmc = 0
        '
        'DmsTextBox25
        '
        DmsTextBox25.Amc = 27
        DmsTextBox25.BackColor = System.Drawing.Color.Transparent
        DmsTextBox25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DmsTextBox25.IsSage = False
        DmsTextBox25.Location = New System.Drawing.Point(124, 266)
        DmsTextBox25.MultiLine = False
        DmsTextBox25.MultiLineSeperator = "ü"
        DmsTextBox25.Name = "DmsTextBox25"
        DmsTextBox25.Password = False
        DmsTextBox25.RecordName = "ebay"
        DmsTextBox25.SelectionStart = 0
        DmsTextBox25.Size = New System.Drawing.Size(124, 24)
        DmsTextBox25.Svmc = 0
        DmsTextBox25.TabIndex = 27
        DmsTextBox25.Type = DorleVo.DmsTextBox.DataType.dtText
        DmsTextBox25.Vmc = 0
        '
        'DmsTextBox24
        '
        DmsTextBox24.Amc = 25
        DmsTextBox24.BackColor = System.Drawing.Color.Transparent
        DmsTextBox24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DmsTextBox24.IsSage = False
        DmsTextBox24.Location = New System.Drawing.Point(125, 206)
        DmsTextBox24.MultiLine = False
        DmsTextBox24.MultiLineSeperator = "ü"
        DmsTextBox24.Name = "DmsTextBox24"
        DmsTextBox24.Password = False
        DmsTextBox24.RecordName = "ebay"
        DmsTextBox24.SelectionStart = 0
        DmsTextBox24.Size = New System.Drawing.Size(124, 24)
        DmsTextBox24.Svmc = 0
        DmsTextBox24.TabIndex = 25
        DmsTextBox24.Type = DorleVo.DmsTextBox.DataType.dtText
        DmsTextBox24.Vmc = 0
        '
        'DmsTextBox18
        '
        DmsTextBox18.Amc = 31
        DmsTextBox18.BackColor = System.Drawing.Color.Transparent
        DmsTextBox18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DmsTextBox18.IsSage = False
        DmsTextBox18.Location = New System.Drawing.Point(126, 386)
        DmsTextBox18.MultiLine = False
        DmsTextBox18.MultiLineSeperator = "ü"
        DmsTextBox18.Name = "DmsTextBox18"
        DmsTextBox18.Password = False
        DmsTextBox18.RecordName = "ebay"
        DmsTextBox18.SelectionStart = 0
        DmsTextBox18.Size = New System.Drawing.Size(124, 24)
        DmsTextBox18.Svmc = 0
        DmsTextBox18.TabIndex = 31
        DmsTextBox18.Type = DorleVo.DmsTextBox.DataType.dtInteger
        DmsTextBox18.Vmc = 0
        '
        'DmsTextBox17
        '
        DmsTextBox17.Amc = 30
        DmsTextBox17.BackColor = System.Drawing.Color.Transparent
        DmsTextBox17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DmsTextBox17.IsSage = False
        DmsTextBox17.Location = New System.Drawing.Point(126, 356)
        DmsTextBox17.MultiLine = False
        DmsTextBox17.MultiLineSeperator = "ü"
        DmsTextBox17.Name = "DmsTextBox17"
        DmsTextBox17.Password = False
        DmsTextBox17.RecordName = "ebay"
        DmsTextBox17.SelectionStart = 0
        DmsTextBox17.Size = New System.Drawing.Size(124, 24)
        DmsTextBox17.Svmc = 0
        DmsTextBox17.TabIndex = 30
        DmsTextBox17.Type = DorleVo.DmsTextBox.DataType.dtInteger
        DmsTextBox17.Vmc = 0
        '
        'DmsTextBox16
        '
        DmsTextBox16.Amc = 29
        DmsTextBox16.BackColor = System.Drawing.Color.Transparent
        DmsTextBox16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DmsTextBox16.IsSage = False
        DmsTextBox16.Location = New System.Drawing.Point(125, 326)
        DmsTextBox16.MultiLine = False
        DmsTextBox16.MultiLineSeperator = "ü"
        DmsTextBox16.Name = "DmsTextBox16"
        DmsTextBox16.Password = False
        DmsTextBox16.RecordName = "ebay"
        DmsTextBox16.SelectionStart = 0
        DmsTextBox16.Size = New System.Drawing.Size(124, 24)
        DmsTextBox16.Svmc = 0
        DmsTextBox16.TabIndex = 29
        DmsTextBox16.Type = DorleVo.DmsTextBox.DataType.dtText
        DmsTextBox16.Vmc = 0
        '
        'DmsTextBox15
        '
        DmsTextBox15.Amc = 28
        DmsTextBox15.BackColor = System.Drawing.Color.Transparent
        DmsTextBox15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DmsTextBox15.IsSage = False
        DmsTextBox15.Location = New System.Drawing.Point(125, 296)
        DmsTextBox15.MultiLine = False
        DmsTextBox15.MultiLineSeperator = "ü"
        DmsTextBox15.Name = "DmsTextBox15"
        DmsTextBox15.Password = False
        DmsTextBox15.RecordName = "ebay"
        DmsTextBox15.SelectionStart = 0
        DmsTextBox15.Size = New System.Drawing.Size(124, 24)
        DmsTextBox15.Svmc = 0
        DmsTextBox15.TabIndex = 28
        DmsTextBox15.Type = DorleVo.DmsTextBox.DataType.dtText
        DmsTextBox15.Vmc = 0
        '
        'DmsTextBox10
        '
        DmsTextBox10.Amc = 26
        DmsTextBox10.BackColor = System.Drawing.Color.Transparent
        DmsTextBox10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DmsTextBox10.IsSage = False
        DmsTextBox10.Location = New System.Drawing.Point(125, 236)
        DmsTextBox10.MultiLine = False
        DmsTextBox10.MultiLineSeperator = "ü"
        DmsTextBox10.Name = "DmsTextBox10"
        DmsTextBox10.Password = False
        DmsTextBox10.RecordName = "ebay"
        DmsTextBox10.SelectionStart = 0
        DmsTextBox10.Size = New System.Drawing.Size(124, 24)
        DmsTextBox10.Svmc = 0
        DmsTextBox10.TabIndex = 26
        DmsTextBox10.Type = DorleVo.DmsTextBox.DataType.dtInteger
        DmsTextBox10.Vmc = 0
        '
        'DmsTextBox7
        '
        DmsTextBox7.Amc = 92
        DmsTextBox7.BackColor = System.Drawing.Color.Transparent
        DmsTextBox7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DmsTextBox7.IsSage = False
        DmsTextBox7.Location = New System.Drawing.Point(124, 56)
        DmsTextBox7.MultiLine = False
        DmsTextBox7.MultiLineSeperator = "ü"
        DmsTextBox7.Name = "DmsTextBox7"
        DmsTextBox7.Password = False
        DmsTextBox7.RecordName = "ebay"
        DmsTextBox7.SelectionStart = 0
        DmsTextBox7.Size = New System.Drawing.Size(124, 24)
        DmsTextBox7.Svmc = 0
        DmsTextBox7.TabIndex = 20
        DmsTextBox7.Type = DorleVo.DmsTextBox.DataType.dtText
        DmsTextBox7.Vmc = 0
        '
        'DmsTextBox6
        '
        DmsTextBox6.Amc = 20
        DmsTextBox6.BackColor = System.Drawing.Color.Transparent
        DmsTextBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DmsTextBox6.IsSage = False
        DmsTextBox6.Location = New System.Drawing.Point(124, 26)
        DmsTextBox6.MultiLine = False
        DmsTextBox6.MultiLineSeperator = "ü"
        DmsTextBox6.Name = "DmsTextBox6"
        DmsTextBox6.Password = False
        DmsTextBox6.RecordName = "ebay"
        DmsTextBox6.SelectionStart = 0
        DmsTextBox6.Size = New System.Drawing.Size(124, 24)
        DmsTextBox6.Svmc = 0
        DmsTextBox6.TabIndex = 19
        DmsTextBox6.Type = DorleVo.DmsTextBox.DataType.dtText
        DmsTextBox6.Vmc = 0
        '
        'tabControl1
        '
        tabControl1.Location = New System.Drawing.Point(317, 11)
        tabControl1.Name = "tabControl1"
        tabControl1.SelectedTabPage = tabCar
        tabControl1.Size = New System.Drawing.Size(520, 662)
        tabControl1.TabIndex = 9
        tabControl1.TabPages.AddRange(
            New DevExpress.XtraTab.XtraTabPage() {tabCar, tabCommercial, tabMotorcycle, tabMotorhome})
        '
        'tabMotorcycle
        '
        tabMotorcycle.Controls.Add(Label150)
        tabMotorcycle.Controls.Add(DmsTextBox101)
        tabMotorcycle.Controls.Add(DmsCheckBox13)
        tabMotorcycle.Controls.Add(btnMotorcycleFeatures)
        tabMotorcycle.Controls.Add(DmsLookup27)
        tabMotorcycle.Controls.Add(DmsLookup28)
        tabMotorcycle.Controls.Add(DmsLookup30)
        tabMotorcycle.Controls.Add(Label95)
        tabMotorcycle.Controls.Add(Label97)
        tabMotorcycle.Controls.Add(Label100)
        tabMotorcycle.Controls.Add(Label101)
        tabMotorcycle.Controls.Add(Label102)
        tabMotorcycle.Controls.Add(DmsTextBox70)
        tabMotorcycle.Controls.Add(DmsTextBox71)
        tabMotorcycle.Controls.Add(DmsCheckBox9)
        tabMotorcycle.Controls.Add(DmsCheckBox8)
        tabMotorcycle.Controls.Add(DmsLookup26)
        tabMotorcycle.Controls.Add(DmsLookup29)
        tabMotorcycle.Controls.Add(DmsLookup32)
        tabMotorcycle.Controls.Add(Label5)
        tabMotorcycle.Controls.Add(DmsLookup33)
        tabMotorcycle.Controls.Add(DmsLookup35)
        tabMotorcycle.Controls.Add(DmsLookup36)
        tabMotorcycle.Controls.Add(Label32)
        tabMotorcycle.Controls.Add(Label51)
        tabMotorcycle.Controls.Add(DmsTextBox22)
        tabMotorcycle.Controls.Add(DmsTextBox31)
        tabMotorcycle.Controls.Add(Label83)
        tabMotorcycle.Controls.Add(Label86)
        tabMotorcycle.Controls.Add(Label87)
        tabMotorcycle.Controls.Add(Label90)
        tabMotorcycle.Controls.Add(Label91)
        tabMotorcycle.Controls.Add(Label92)
        tabMotorcycle.Controls.Add(Label93)
        tabMotorcycle.Controls.Add(Label94)
        tabMotorcycle.Controls.Add(Label96)
        tabMotorcycle.Controls.Add(Label98)
        tabMotorcycle.Controls.Add(Label99)
        tabMotorcycle.Controls.Add(Label104)
        tabMotorcycle.Controls.Add(Label105)
        tabMotorcycle.Controls.Add(Label106)
        tabMotorcycle.Controls.Add(Label107)
        tabMotorcycle.Controls.Add(Label109)
        tabMotorcycle.Controls.Add(Label111)
        tabMotorcycle.Controls.Add(Label112)
        tabMotorcycle.Controls.Add(Label113)
        tabMotorcycle.Controls.Add(DmsTextBox56)
        tabMotorcycle.Controls.Add(DmsTextBox57)
        tabMotorcycle.Controls.Add(DmsTextBox60)
        tabMotorcycle.Controls.Add(DmsTextBox62)
        tabMotorcycle.Controls.Add(DmsTextBox64)
        tabMotorcycle.Controls.Add(DmsTextBox65)
        tabMotorcycle.Controls.Add(DmsTextBox66)
        tabMotorcycle.Controls.Add(DmsTextBox67)
        tabMotorcycle.Controls.Add(DmsTextBox68)
        tabMotorcycle.Controls.Add(DmsTextBox72)
        tabMotorcycle.Controls.Add(DmsTextBox73)
        tabMotorcycle.Controls.Add(DmsTextBox74)
        tabMotorcycle.Controls.Add(DmsTextBox75)
        tabMotorcycle.Controls.Add(DmsTextBox76)
        tabMotorcycle.Name = "tabMotorcycle"
        tabMotorcycle.Size = New System.Drawing.Size(514, 634)
        tabMotorcycle.Text = "Motorcycle"
        '
        'Label150
        '
        Label150.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Label150.ImageAlign = Nothing
        Label150.Location = New System.Drawing.Point(49, 171)
        Label150.Name = "Label150"
        Label150.Size = New System.Drawing.Size(62, 13)
        Label150.TabIndex = 182
        Label150.Text = "Model Year *"
        Label150.TextAlign = "MiddleRight"
        '
        'DmsTextBox101
        '
        DmsTextBox101.Amc = 126
        DmsTextBox101.BackColor = System.Drawing.Color.Transparent
        DmsTextBox101.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DmsTextBox101.IsSage = False
        DmsTextBox101.Location = New System.Drawing.Point(125, 171)
        DmsTextBox101.MultiLine = False
        DmsTextBox101.MultiLineSeperator = "ü"
        DmsTextBox101.Name = "DmsTextBox101"
        DmsTextBox101.Password = False
        DmsTextBox101.RecordName = "ebay"
        DmsTextBox101.SelectionStart = 0
        DmsTextBox101.Size = New System.Drawing.Size(124, 24)
        DmsTextBox101.Svmc = 0
        DmsTextBox101.TabIndex = 99
        DmsTextBox101.Type = DorleVo.DmsTextBox.DataType.dtText
        DmsTextBox101.Vmc = 0
        '
        'DmsCheckBox13
        '
        DmsCheckBox13.Amc = 117
        DmsCheckBox13.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        DmsCheckBox13.enabled = True
        DmsCheckBox13.FlatStyle = "Flat"
        DmsCheckBox13.Location = New System.Drawing.Point(283, 174)
        DmsCheckBox13.Name = "DmsCheckBox13"


    End Sub
End Class
