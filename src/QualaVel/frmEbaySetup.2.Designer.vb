Partial Class frmEbaySetup
    Inherits TalvoTia.frmDmsBase

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Me.DmsLookup16.Location = New System.Drawing.Point(126, 528)
        Me.DmsLookup16.LookupAmc = "0"
        Me.DmsLookup16.LookupFileName = "PROFILE.TABLES"
        Me.DmsLookup16.LookupItemName = Nothing
        Me.DmsLookup16.Name = "DmsLookup16"
        Me.DmsLookup16.Size = New System.Drawing.Size(123, 24)
        Me.DmsLookup16.Svmc = 0
        Me.DmsLookup16.TabIndex = 69
        Me.DmsLookup16.Value = New String() {"LEFT_HAND_SIDE", "RIGHT_HAND_SIDE"}
        Me.DmsLookup16.Vmc = 0
        '
        'DmsLookup18
        '
        Me.DmsLookup18.AllowCreate = False
        Me.DmsLookup18.Amc = 67
        Me.DmsLookup18.DefaultValue = Nothing
        Me.DmsLookup18.Description = New String() {"0", "1", "2", "3", "4", "Other"}
        Me.DmsLookup18.DmsRecordName = "ebay"
        Me.DmsLookup18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup18.Location = New System.Drawing.Point(126, 463)
        Me.DmsLookup18.LookupAmc = "0"
        Me.DmsLookup18.LookupFileName = "PROFILE.TABLES"
        Me.DmsLookup18.LookupItemName = Nothing
        Me.DmsLookup18.Name = "DmsLookup18"
        Me.DmsLookup18.Size = New System.Drawing.Size(127, 24)
        Me.DmsLookup18.Svmc = 0
        Me.DmsLookup18.TabIndex = 67
        Me.DmsLookup18.Value = New String() {"0", "1", "2", "3", "4", "OTHER"}
        Me.DmsLookup18.Vmc = 0
        '
        'DmsLookup19
        '
        Me.DmsLookup19.AllowCreate = False
        Me.DmsLookup19.Amc = 64
        Me.DmsLookup19.DefaultValue = Nothing
        Me.DmsLookup19.Description = New String() {"Automatic", "Manual", "Semi-automatic"}
        Me.DmsLookup19.DmsRecordName = "ebay"
        Me.DmsLookup19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup19.Location = New System.Drawing.Point(126, 372)
        Me.DmsLookup19.LookupAmc = "0"
        Me.DmsLookup19.LookupFileName = "PROFILE.TABLES"
        Me.DmsLookup19.LookupItemName = Nothing
        Me.DmsLookup19.Name = "DmsLookup19"
        Me.DmsLookup19.Size = New System.Drawing.Size(125, 24)
        Me.DmsLookup19.Svmc = 0
        Me.DmsLookup19.TabIndex = 64
        Me.DmsLookup19.Value = New String() {"AUTOMATIC", "MANUAL", "SEMIAUTOMATIC"}
        Me.DmsLookup19.Vmc = 0
        '
        'DmsLookup20
        '
        Me.DmsLookup20.AllowCreate = False
        Me.DmsLookup20.Amc = 65
        Me.DmsLookup20.DefaultValue = Nothing
        Me.DmsLookup20.Description = New String() {"Biodiesel", "Diesel", "Electric", "Hybrid", "Hydrogen", "LPG", "Petrol", "Other"}
        Me.DmsLookup20.DmsRecordName = "ebay"
        Me.DmsLookup20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup20.Location = New System.Drawing.Point(127, 403)
        Me.DmsLookup20.LookupAmc = "0"
        Me.DmsLookup20.LookupFileName = "PROFILE.TABLES"
        Me.DmsLookup20.LookupItemName = Nothing
        Me.DmsLookup20.Name = "DmsLookup20"
        Me.DmsLookup20.Size = New System.Drawing.Size(125, 24)
        Me.DmsLookup20.Svmc = 0
        Me.DmsLookup20.TabIndex = 65
        Me.DmsLookup20.Value = New String() {"BIODIESEL", "DIESEL", "ELECTRIC", "HYBRID", "HYDROGEN", "LPG", "PETROL", "OTHER"}
        Me.DmsLookup20.Vmc = 0
        '
        'DmsLookup21
        '
        Me.DmsLookup21.AllowCreate = False
        Me.DmsLookup21.Amc = 66
        Me.DmsLookup21.DefaultValue = Nothing
        Me.DmsLookup21.Description = New String() {"New", "Used"}
        Me.DmsLookup21.DmsRecordName = "ebay"
        Me.DmsLookup21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup21.Location = New System.Drawing.Point(127, 433)
        Me.DmsLookup21.LookupAmc = "0"
        Me.DmsLookup21.LookupFileName = "PROFILE.TABLES"
        Me.DmsLookup21.LookupItemName = Nothing
        Me.DmsLookup21.Name = "DmsLookup21"
        Me.DmsLookup21.Size = New System.Drawing.Size(125, 24)
        Me.DmsLookup21.Svmc = 0
        Me.DmsLookup21.TabIndex = 66
        Me.DmsLookup21.Value = New String() {"NEW", "USED"}
        Me.DmsLookup21.Vmc = 0
        '
        'Label18
        '
        Me.Label18.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label18.ImageAlign = Nothing
        Me.Label18.Location = New System.Drawing.Point(32, 560)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(83, 13)
        Me.Label18.TabIndex = 134
        Me.Label18.Text = "Consumer Price *"
        Me.Label18.TextAlign = Nothing
        '
        'DmsLookup22
        '
        Me.DmsLookup22.AllowCreate = False
        Me.DmsLookup22.Amc = 55
        Me.DmsLookup22.DefaultValue = Nothing
        Me.DmsLookup22.Description = New String() {"Ambulance", "Articulated Lorry", "Articulated Lorry and Trailer", "Cab and Chassis", "Car Hauler", "Cattle Truck", "Curtainsider", "Fire", "Flatbed", "Horsetruck", "Low Loader", "Mixer Concrete", "Pickup", "Rrecovery Vehicle", "Tanker Truck", "Tipper", "Van Delivery Cargo", "Van Delivery Refrigerated", "Other"}
        Me.DmsLookup22.DmsRecordName = "ebay"
        Me.DmsLookup22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup22.Location = New System.Drawing.Point(128, 102)
        Me.DmsLookup22.LookupAmc = "0"
        Me.DmsLookup22.LookupFileName = "PROFILE.TABLES"
        Me.DmsLookup22.LookupItemName = Nothing
        Me.DmsLookup22.Name = "DmsLookup22"
        Me.DmsLookup22.Size = New System.Drawing.Size(125, 24)
        Me.DmsLookup22.Svmc = 0
        Me.DmsLookup22.TabIndex = 55
        Me.DmsLookup22.Value = New String() {"AMBULANCE", "ARTICULATED_LORRY", "ARTICULATED_LORRY_AND_TRAILER", "CAB_AND_CHASSIS", "CAR_HAULER", "CATTLE_TRUCK", "CURTAINSIDER", "FIRE", "FLATBED", "HORSETRUCK", "LOW_LOADER", "MIXER_CONCRETE", "PICKUP", "RECOVERY_VEHICLE", "TANKER_TRUCK", "TIPPER", "VAN_DELIVERY_CARGO", "VAN_DELIVERY_REFRIGERATED", "OTHER"}
        Me.DmsLookup22.Vmc = 0
        '
        'DmsLookup24
        '
        Me.DmsLookup24.AllowCreate = False
        Me.DmsLookup24.Amc = 56
        Me.DmsLookup24.DefaultValue = Nothing
        Me.DmsLookup24.Description = New String() {"Beige", "Black", "Blue", "Brown", "Maroon", "Cream", "Gold", "Grey", "Green", "Orange", "Purple", "Red", "Silver", "Turquoise", "White", "Yellow", "Other"}
        Me.DmsLookup24.DmsRecordName = "ebay"
        Me.DmsLookup24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup24.Location = New System.Drawing.Point(128, 132)
        Me.DmsLookup24.LookupAmc = "0"
        Me.DmsLookup24.LookupFileName = "PROFILE.TABLES"
        Me.DmsLookup24.LookupItemName = Nothing
        Me.DmsLookup24.Name = "DmsLookup24"
        Me.DmsLookup24.Size = New System.Drawing.Size(125, 24)
        Me.DmsLookup24.Svmc = 0
        Me.DmsLookup24.TabIndex = 56
        Me.DmsLookup24.Value = New String() {"BEIGE", "BLACK", "BLUE", "BROWN", "MAROON", "CREAM", "GOLD", "GREY", "GREEN", "ORANGE", "PURPLE", "RED", "SILVER", "TURQUOISE", "WHITE", "YELLOW", "OTHER"}
        Me.DmsLookup24.Vmc = 0
        '
        'DmsLookup25
        '
        Me.DmsLookup25.AllowCreate = False
        Me.DmsLookup25.Amc = 88
        Me.DmsLookup25.DefaultValue = Nothing
        Me.DmsLookup25.Description = New String() {"EURO1", "EURO2", "EURO3", "EURO4", "EURO5", "EURO6", "Other"}
        Me.DmsLookup25.DmsRecordName = "ebay"
        Me.DmsLookup25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup25.Location = New System.Drawing.Point(374, 508)
        Me.DmsLookup25.LookupAmc = "0"
        Me.DmsLookup25.LookupFileName = "PROFILE.TABLES"
        Me.DmsLookup25.LookupItemName = Nothing
        Me.DmsLookup25.Name = "DmsLookup25"
        Me.DmsLookup25.Size = New System.Drawing.Size(125, 24)
        Me.DmsLookup25.Svmc = 0
        Me.DmsLookup25.TabIndex = 90
        Me.DmsLookup25.Value = New String() {"EURO1", "EURO2", "EURO3", "EURO4", "EURO5", "EURO6", "OTHER"}
        Me.DmsLookup25.Vmc = 0
        '
        'Label48
        '
        Me.Label48.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label48.ImageAlign = Nothing
        Me.Label48.Location = New System.Drawing.Point(269, 590)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(146, 13)
        Me.Label48.TabIndex = 129
        Me.Label48.Text = "Consumption Mpg Extra Urban"
        Me.Label48.TextAlign = "MiddleRight"
        '
        'Label49
        '
        Me.Label49.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label49.ImageAlign = Nothing
        Me.Label49.Location = New System.Drawing.Point(271, 560)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(117, 13)
        Me.Label49.TabIndex = 128
        Me.Label49.Text = "Consumption Mpg Urban"
        Me.Label49.TextAlign = "MiddleRight"
        '
        'DmsTextBox8
        '
        Me.DmsTextBox8.Amc = 90
        Me.DmsTextBox8.BackColor = System.Drawing.Color.Transparent
        Me.DmsTextBox8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox8.IsSage = False
        Me.DmsTextBox8.Location = New System.Drawing.Point(372, 568)
        Me.DmsTextBox8.MultiLine = False
        Me.DmsTextBox8.MultiLineSeperator = "ü"
        Me.DmsTextBox8.Name = "DmsTextBox8"
        Me.DmsTextBox8.Password = False
        Me.DmsTextBox8.RecordName = "ebay"
        Me.DmsTextBox8.SelectionStart = CType(0, Object)
        Me.DmsTextBox8.Size = New System.Drawing.Size(124, 24)
        Me.DmsTextBox8.Svmc = 0
        Me.DmsTextBox8.TabIndex = 92
        Me.DmsTextBox8.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox8.Vmc = 0
        '
        'DmsTextBox9
        '
        Me.DmsTextBox9.Amc = 91
        Me.DmsTextBox9.BackColor = System.Drawing.Color.Transparent
        Me.DmsTextBox9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox9.IsSage = False
        Me.DmsTextBox9.Location = New System.Drawing.Point(372, 598)
        Me.DmsTextBox9.MultiLine = False
        Me.DmsTextBox9.MultiLineSeperator = "ü"
        Me.DmsTextBox9.Name = "DmsTextBox9"
        Me.DmsTextBox9.Password = False
        Me.DmsTextBox9.RecordName = "ebay"
        Me.DmsTextBox9.SelectionStart = CType(0, Object)
        Me.DmsTextBox9.Size = New System.Drawing.Size(124, 24)
        Me.DmsTextBox9.Svmc = 0
        Me.DmsTextBox9.TabIndex = 93
        Me.DmsTextBox9.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox9.Vmc = 0
        '
        'Label50
        '
        Me.Label50.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label50.ImageAlign = Nothing
        Me.Label50.Location = New System.Drawing.Point(268, 532)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(135, 13)
        Me.Label50.TabIndex = 125
        Me.Label50.Text = "Consumption Mpg Combined"
        Me.Label50.TextAlign = "MiddleRight"
        '
        'Label52
        '
        Me.Label52.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label52.ImageAlign = Nothing
        Me.Label52.Location = New System.Drawing.Point(294, 508)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(68, 13)
        Me.Label52.TabIndex = 123
        Me.Label52.Text = "Emission Class"
        Me.Label52.TextAlign = "MiddleRight"
        '
        'Label53
        '
        Me.Label53.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label53.ImageAlign = Nothing
        Me.Label53.Location = New System.Drawing.Point(259, 478)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(103, 13)
        Me.Label53.TabIndex = 122
        Me.Label53.Text = "Emissions CO2 (g/km)"
        Me.Label53.TextAlign = "MiddleRight"
        '
        'Label54
        '
        Me.Label54.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label54.ImageAlign = Nothing
        Me.Label54.Location = New System.Drawing.Point(339, 448)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(21, 13)
        Me.Label54.TabIndex = 121
        Me.Label54.Text = "VRM"
        Me.Label54.TextAlign = Nothing
        '
        'Label55
        '
        Me.Label55.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label55.ImageAlign = Nothing
        Me.Label55.Location = New System.Drawing.Point(320, 122)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(43, 13)
        Me.Label55.TabIndex = 120
        Me.Label55.Text = "Features"
        Me.Label55.TextAlign = "MiddleRight"
        '
        'Label56
        '
        Me.Label56.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label56.ImageAlign = Nothing
        Me.Label56.Location = New System.Drawing.Point(291, 59)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(139, 13)
        Me.Label56.TabIndex = 119
        Me.Label56.Text = "Best Offer Auto Decline Price"
        Me.Label56.TextAlign = "MiddleRight"
        '
        'Label57
        '
        Me.Label57.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label57.ImageAlign = Nothing
        Me.Label57.Location = New System.Drawing.Point(301, 13)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(59, 13)
        Me.Label57.TabIndex = 118
        Me.Label57.Text = "VAT Percent"
        Me.Label57.TextAlign = "MiddleRight"
        '
        'Label58
        '
        Me.Label58.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label58.ImageAlign = Nothing
        Me.Label58.Location = New System.Drawing.Point(37, 590)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(78, 13)
        Me.Label58.TabIndex = 117
        Me.Label58.Text = "VAT Information"
        Me.Label58.TextAlign = "MiddleRight"
        '
        'Label59
        '
        Me.Label59.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label59.ImageAlign = Nothing
        Me.Label59.Location = New System.Drawing.Point(82, 530)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(30, 13)
        Me.Label59.TabIndex = 116
        Me.Label59.Text = "Wheel"
        Me.Label59.TextAlign = Nothing
        '
        'Label60
        '
        Me.Label60.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label60.ImageAlign = Nothing
        Me.Label60.Location = New System.Drawing.Point(40, 498)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(72, 13)
        Me.Label60.TabIndex = 115
        Me.Label60.Text = "Road Tax Date"
        Me.Label60.TextAlign = "MiddleRight"
        '
        'Label62
        '
        Me.Label62.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label62.ImageAlign = Nothing
        Me.Label62.Location = New System.Drawing.Point(7, 463)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(105, 13)
        Me.Label62.TabIndex = 113
        Me.Label62.Text = "Num Previous Owners"
        Me.Label62.TextAlign = "MiddleRight"
        '
        'Label63
        '
        Me.Label63.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label63.ImageAlign = Nothing
        Me.Label63.Location = New System.Drawing.Point(70, 440)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(45, 13)
        Me.Label63.TabIndex = 112
        Me.Label63.Text = "Condition"
        Me.Label63.TextAlign = "MiddleRight"
        '
        'Label64
        '
        Me.Label64.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label64.ImageAlign = Nothing
        Me.Label64.Location = New System.Drawing.Point(95, 410)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(20, 13)
        Me.Label64.TabIndex = 111
        Me.Label64.Text = "Fuel"
        Me.Label64.TextAlign = "MiddleRight"
        '
        'Label65
        '
        Me.Label65.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label65.ImageAlign = Nothing
        Me.Label65.Location = New System.Drawing.Point(55, 380)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(61, 13)
        Me.Label65.TabIndex = 110
        Me.Label65.Text = "Transmission"
        Me.Label65.TextAlign = "MiddleRight"
        '
        'Label66
        '
        Me.Label66.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label66.ImageAlign = Nothing
        Me.Label66.Location = New System.Drawing.Point(22, 339)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(171, 13)
        Me.Label66.TabIndex = 109
        Me.Label66.Text = "Warranty Manufac. Expiration Date"
        Me.Label66.TextAlign = "MiddleRight"
        '
        'Label67
        '
        Me.Label67.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label67.ImageAlign = Nothing
        Me.Label67.Location = New System.Drawing.Point(64, 312)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(48, 13)
        Me.Label67.TabIndex = 108
        Me.Label67.Text = "MOT Date"
        Me.Label67.TextAlign = "MiddleRight"
        '
        'Label68
        '
        Me.Label68.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label68.ImageAlign = Nothing
        Me.Label68.Location = New System.Drawing.Point(54, 282)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(60, 13)
        Me.Label68.TabIndex = 107
        Me.Label68.Text = "Power (BHP)"
        Me.Label68.TextAlign = "MiddleRight"
        '
        'Label69
        '
        Me.Label69.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label69.ImageAlign = Nothing
        Me.Label69.Location = New System.Drawing.Point(60, 252)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(54, 13)
        Me.Label69.TabIndex = 106
        Me.Label69.Text = "Engine Size"
        Me.Label69.TextAlign = "MiddleRight"
        '
        'Label70
        '
        Me.Label70.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label70.ImageAlign = Nothing
        Me.Label70.Location = New System.Drawing.Point(70, 222)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(45, 13)
        Me.Label70.TabIndex = 105
        Me.Label70.Text = "Mileage *"
        Me.Label70.TextAlign = "MiddleRight"
        '
        'Label71
        '
        Me.Label71.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label71.ImageAlign = Nothing
        Me.Label71.Location = New System.Drawing.Point(11, 192)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(108, 13)
        Me.Label71.TabIndex = 104
        Me.Label71.Text = "First Registration Date"
        Me.Label71.TextAlign = "MiddleRight"
        '
        'Label72
        '
        Me.Label72.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label72.ImageAlign = Nothing
        Me.Label72.Location = New System.Drawing.Point(51, 162)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(62, 13)
        Me.Label72.TabIndex = 103
        Me.Label72.Text = "Model Year *"
        Me.Label72.TextAlign = "MiddleRight"
        '
        'Label73
        '
        Me.Label73.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label73.ImageAlign = Nothing
        Me.Label73.Location = New System.Drawing.Point(84, 132)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(31, 13)
        Me.Label73.TabIndex = 102
        Me.Label73.Text = "Colour"
        Me.Label73.TextAlign = "MiddleRight"
        '
        'Label75
        '
        Me.Label75.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label75.ImageAlign = Nothing
        Me.Label75.Location = New System.Drawing.Point(81, 102)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(36, 13)
        Me.Label75.TabIndex = 100
        Me.Label75.Text = " Type *"
        Me.Label75.TextAlign = "MiddleRight"
        '
        'Label76
        '
        Me.Label76.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label76.ImageAlign = Nothing
        Me.Label76.Location = New System.Drawing.Point(17, 73)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(97, 13)
        Me.Label76.TabIndex = 99
        Me.Label76.Text = "Custom Model Name"
        Me.Label76.TextAlign = "MiddleRight"
        '
        'Label77
        '
        Me.Label77.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label77.ImageAlign = Nothing
        Me.Label77.Location = New System.Drawing.Point(19, 43)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(94, 13)
        Me.Label77.TabIndex = 98
        Me.Label77.Text = "Custom Make Name"
        Me.Label77.TextAlign = "MiddleRight"
        '
        'DmsTextBox19
        '
        Me.DmsTextBox19.Amc = 73
        Me.DmsTextBox19.BackColor = System.Drawing.Color.Transparent
        Me.DmsTextBox19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox19.IsSage = False
        Me.DmsTextBox19.Location = New System.Drawing.Point(375, 62)
        Me.DmsTextBox19.MultiLine = False
        Me.DmsTextBox19.MultiLineSeperator = "ü"
        Me.DmsTextBox19.Name = "DmsTextBox19"
        Me.DmsTextBox19.Password = False
        Me.DmsTextBox19.RecordName = "ebay"
        Me.DmsTextBox19.SelectionStart = CType(0, Object)
        Me.DmsTextBox19.Size = New System.Drawing.Size(124, 24)
        Me.DmsTextBox19.Svmc = 0
        Me.DmsTextBox19.TabIndex = 74
        Me.DmsTextBox19.Type = DorleVo.DmsTextBox.DataType.[Decimal]
        Me.DmsTextBox19.Vmc = 2
        '
        'DmsTextBox20
        '
        Me.DmsTextBox20.Amc = 89
        Me.DmsTextBox20.BackColor = System.Drawing.Color.Transparent
        Me.DmsTextBox20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox20.IsSage = False
        Me.DmsTextBox20.Location = New System.Drawing.Point(372, 538)
        Me.DmsTextBox20.MultiLine = False
        Me.DmsTextBox20.MultiLineSeperator = "ü"
        Me.DmsTextBox20.Name = "DmsTextBox20"
        Me.DmsTextBox20.Password = False
        Me.DmsTextBox20.RecordName = "ebay"
        Me.DmsTextBox20.SelectionStart = CType(0, Object)
        Me.DmsTextBox20.Size = New System.Drawing.Size(124, 24)
        Me.DmsTextBox20.Svmc = 0
        Me.DmsTextBox20.TabIndex = 91
        Me.DmsTextBox20.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox20.Vmc = 0
        '
        'DmsTextBox23
        '
        Me.DmsTextBox23.Amc = 87
        Me.DmsTextBox23.BackColor = System.Drawing.Color.Transparent
        Me.DmsTextBox23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox23.IsSage = False
        Me.DmsTextBox23.Location = New System.Drawing.Point(375, 478)
        Me.DmsTextBox23.MultiLine = False
        Me.DmsTextBox23.MultiLineSeperator = "ü"
        Me.DmsTextBox23.Name = "DmsTextBox23"
        Me.DmsTextBox23.Password = False
        Me.DmsTextBox23.RecordName = "ebay"
        Me.DmsTextBox23.SelectionStart = CType(0, Object)
        Me.DmsTextBox23.Size = New System.Drawing.Size(124, 24)
        Me.DmsTextBox23.Svmc = 0
        Me.DmsTextBox23.TabIndex = 89
        Me.DmsTextBox23.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox23.Vmc = 0
        '
        'DmsTextBox27
        '
        Me.DmsTextBox27.Amc = 86
        Me.DmsTextBox27.BackColor = System.Drawing.Color.Transparent
        Me.DmsTextBox27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox27.IsSage = False
        Me.DmsTextBox27.Location = New System.Drawing.Point(375, 448)
        Me.DmsTextBox27.MultiLine = False
        Me.DmsTextBox27.MultiLineSeperator = "ü"
        Me.DmsTextBox27.Name = "DmsTextBox27"
        Me.DmsTextBox27.Password = False
        Me.DmsTextBox27.RecordName = "ebay"
        Me.DmsTextBox27.SelectionStart = CType(0, Object)
        Me.DmsTextBox27.Size = New System.Drawing.Size(124, 24)
        Me.DmsTextBox27.Svmc = 0
        Me.DmsTextBox27.TabIndex = 88
        Me.DmsTextBox27.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox27.Vmc = 0
        '
        'DmsTextBox28
        '
        Me.DmsTextBox28.Amc = 75
        Me.DmsTextBox28.BackColor = System.Drawing.Color.Transparent
        Me.DmsTextBox28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox28.IsSage = False
        Me.DmsTextBox28.Location = New System.Drawing.Point(481, 121)
        Me.DmsTextBox28.MultiLine = False
        Me.DmsTextBox28.MultiLineSeperator = "ü"
        Me.DmsTextBox28.Name = "DmsTextBox28"
        Me.DmsTextBox28.Password = False
        Me.DmsTextBox28.RecordName = "ebay"
        Me.DmsTextBox28.SelectionStart = CType(0, Object)
        Me.DmsTextBox28.Size = New System.Drawing.Size(14, 24)
        Me.DmsTextBox28.Svmc = 0
        Me.DmsTextBox28.TabIndex = 76
        Me.DmsTextBox28.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox28.Visible = False
        Me.DmsTextBox28.Vmc = 0
        '
        'DmsTextBox29
        '
        Me.DmsTextBox29.Amc = 72
        Me.DmsTextBox29.BackColor = System.Drawing.Color.Transparent
        Me.DmsTextBox29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox29.IsSage = False
        Me.DmsTextBox29.Location = New System.Drawing.Point(375, 13)
        Me.DmsTextBox29.MultiLine = False
        Me.DmsTextBox29.MultiLineSeperator = "ü"
        Me.DmsTextBox29.Name = "DmsTextBox29"
        Me.DmsTextBox29.Password = False
        Me.DmsTextBox29.RecordName = "ebay"
        Me.DmsTextBox29.SelectionStart = CType(0, Object)
        Me.DmsTextBox29.Size = New System.Drawing.Size(124, 24)
        Me.DmsTextBox29.Svmc = 0
        Me.DmsTextBox29.TabIndex = 72
        Me.DmsTextBox29.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox29.Vmc = 0
        '
        'DmsTextBox32
        '
        Me.DmsTextBox32.Amc = 70
        Me.DmsTextBox32.BackColor = System.Drawing.Color.Transparent
        Me.DmsTextBox32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox32.IsSage = False
        Me.DmsTextBox32.Location = New System.Drawing.Point(127, 560)
        Me.DmsTextBox32.MultiLine = False
        Me.DmsTextBox32.MultiLineSeperator = "ü"
        Me.DmsTextBox32.Name = "DmsTextBox32"
        Me.DmsTextBox32.Password = False
        Me.DmsTextBox32.RecordName = "ebay"
        Me.DmsTextBox32.SelectionStart = CType(0, Object)
        Me.DmsTextBox32.Size = New System.Drawing.Size(124, 24)
        Me.DmsTextBox32.Svmc = 0
        Me.DmsTextBox32.TabIndex = 70
        Me.DmsTextBox32.Type = DorleVo.DmsTextBox.DataType.[Decimal]
        Me.DmsTextBox32.Vmc = 0
        '
        'DmsTextBox39
        '
        Me.DmsTextBox39.Amc = 68
        Me.DmsTextBox39.BackColor = System.Drawing.Color.Transparent
        Me.DmsTextBox39.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox39.IsSage = False
        Me.DmsTextBox39.Location = New System.Drawing.Point(126, 498)
        Me.DmsTextBox39.MultiLine = False
        Me.DmsTextBox39.MultiLineSeperator = "ü"
        Me.DmsTextBox39.Name = "DmsTextBox39"
        Me.DmsTextBox39.Password = False
        Me.DmsTextBox39.RecordName = "ebay"
        Me.DmsTextBox39.SelectionStart = CType(0, Object)
        Me.DmsTextBox39.Size = New System.Drawing.Size(128, 24)
        Me.DmsTextBox39.Svmc = 0
        Me.DmsTextBox39.TabIndex = 68
        Me.DmsTextBox39.Type = DorleVo.DmsTextBox.DataType.Date
        Me.DmsTextBox39.Vmc = 0
        '
        'DmsTextBox40
        '
        Me.DmsTextBox40.Amc = 59
        Me.DmsTextBox40.BackColor = System.Drawing.Color.Transparent
        Me.DmsTextBox40.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox40.IsSage = False
        Me.DmsTextBox40.Location = New System.Drawing.Point(127, 222)
        Me.DmsTextBox40.MultiLine = False
        Me.DmsTextBox40.MultiLineSeperator = "ü"
        Me.DmsTextBox40.Name = "DmsTextBox40"
        Me.DmsTextBox40.Password = False
        Me.DmsTextBox40.RecordName = "ebay"
        Me.DmsTextBox40.SelectionStart = CType(0, Object)
        Me.DmsTextBox40.Size = New System.Drawing.Size(124, 24)
        Me.DmsTextBox40.Svmc = 0
        Me.DmsTextBox40.TabIndex = 59
        Me.DmsTextBox40.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox40.Vmc = 0
        '
        'DmsTextBox42
        '
        Me.DmsTextBox42.Amc = 57
        Me.DmsTextBox42.BackColor = System.Drawing.Color.Transparent
        Me.DmsTextBox42.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox42.IsSage = False
        Me.DmsTextBox42.Location = New System.Drawing.Point(128, 162)
        Me.DmsTextBox42.MultiLine = False
        Me.DmsTextBox42.MultiLineSeperator = "ü"
        Me.DmsTextBox42.Name = "DmsTextBox42"
        Me.DmsTextBox42.Password = False
        Me.DmsTextBox42.RecordName = "ebay"
        Me.DmsTextBox42.SelectionStart = CType(0, Object)
        Me.DmsTextBox42.Size = New System.Drawing.Size(124, 24)
        Me.DmsTextBox42.Svmc = 0
        Me.DmsTextBox42.TabIndex = 57
        Me.DmsTextBox42.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox42.Vmc = 0
        '
        'DmsTextBox43
        '
        Me.DmsTextBox43.Amc = 63
        Me.DmsTextBox43.BackColor = System.Drawing.Color.Transparent
        Me.DmsTextBox43.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox43.IsSage = False
        Me.DmsTextBox43.Location = New System.Drawing.Point(128, 342)
        Me.DmsTextBox43.MultiLine = False
        Me.DmsTextBox43.MultiLineSeperator = "ü"
        Me.DmsTextBox43.Name = "DmsTextBox43"
        Me.DmsTextBox43.Password = False
        Me.DmsTextBox43.RecordName = "ebay"
        Me.DmsTextBox43.SelectionStart = CType(0, Object)
        Me.DmsTextBox43.Size = New System.Drawing.Size(124, 24)
        Me.DmsTextBox43.Svmc = 0
        Me.DmsTextBox43.TabIndex = 63
        Me.DmsTextBox43.Type = DorleVo.DmsTextBox.DataType.Date
        Me.DmsTextBox43.Vmc = 0
        '
        'DmsTextBox44
        '
        Me.DmsTextBox44.Amc = 62
        Me.DmsTextBox44.BackColor = System.Drawing.Color.Transparent
        Me.DmsTextBox44.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox44.IsSage = False
        Me.DmsTextBox44.Location = New System.Drawing.Point(128, 312)
        Me.DmsTextBox44.MultiLine = False
        Me.DmsTextBox44.MultiLineSeperator = "ü"
        Me.DmsTextBox44.Name = "DmsTextBox44"
        Me.DmsTextBox44.Password = False
        Me.DmsTextBox44.RecordName = "ebay"
        Me.DmsTextBox44.SelectionStart = CType(0, Object)
        Me.DmsTextBox44.Size = New System.Drawing.Size(124, 24)
        Me.DmsTextBox44.Svmc = 0
        Me.DmsTextBox44.TabIndex = 62
        Me.DmsTextBox44.Type = DorleVo.DmsTextBox.DataType.Date
        Me.DmsTextBox44.Vmc = 0
        '
        'DmsTextBox45
        '
        Me.DmsTextBox45.Amc = 61
        Me.DmsTextBox45.BackColor = System.Drawing.Color.Transparent
        Me.DmsTextBox45.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox45.IsSage = False
        Me.DmsTextBox45.Location = New System.Drawing.Point(128, 282)
        Me.DmsTextBox45.MultiLine = False
        Me.DmsTextBox45.MultiLineSeperator = "ü"
        Me.DmsTextBox45.Name = "DmsTextBox45"
        Me.DmsTextBox45.Password = False
        Me.DmsTextBox45.RecordName = "ebay"
        Me.DmsTextBox45.SelectionStart = CType(0, Object)
        Me.DmsTextBox45.Size = New System.Drawing.Size(124, 24)
        Me.DmsTextBox45.Svmc = 0
        Me.DmsTextBox45.TabIndex = 61
        Me.DmsTextBox45.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox45.Vmc = 0
        '
        'DmsTextBox46
        '
        Me.DmsTextBox46.Amc = 60
        Me.DmsTextBox46.BackColor = System.Drawing.Color.Transparent
        Me.DmsTextBox46.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox46.IsSage = False
        Me.DmsTextBox46.Location = New System.Drawing.Point(128, 252)
        Me.DmsTextBox46.MultiLine = False
        Me.DmsTextBox46.MultiLineSeperator = "ü"
        Me.DmsTextBox46.Name = "DmsTextBox46"
        Me.DmsTextBox46.Password = False
        Me.DmsTextBox46.RecordName = "ebay"
        Me.DmsTextBox46.SelectionStart = CType(0, Object)
        Me.DmsTextBox46.Size = New System.Drawing.Size(124, 24)
        Me.DmsTextBox46.Svmc = 0
        Me.DmsTextBox46.TabIndex = 60
        Me.DmsTextBox46.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox46.Vmc = 0
        '
        'DmsTextBox47
        '
        Me.DmsTextBox47.Amc = 58
        Me.DmsTextBox47.BackColor = System.Drawing.Color.Transparent
        Me.DmsTextBox47.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox47.IsSage = False
        Me.DmsTextBox47.Location = New System.Drawing.Point(128, 192)
        Me.DmsTextBox47.MultiLine = False
        Me.DmsTextBox47.MultiLineSeperator = "ü"
        Me.DmsTextBox47.Name = "DmsTextBox47"
        Me.DmsTextBox47.Password = False
        Me.DmsTextBox47.RecordName = "ebay"
        Me.DmsTextBox47.SelectionStart = CType(0, Object)
        Me.DmsTextBox47.Size = New System.Drawing.Size(124, 24)
        Me.DmsTextBox47.Svmc = 0
        Me.DmsTextBox47.TabIndex = 58
        Me.DmsTextBox47.Type = DorleVo.DmsTextBox.DataType.Date
        Me.DmsTextBox47.Vmc = 0
        '
        'DmsTextBox48
        '
        Me.DmsTextBox48.Amc = 54
        Me.DmsTextBox48.BackColor = System.Drawing.Color.Transparent
        Me.DmsTextBox48.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox48.IsSage = False
        Me.DmsTextBox48.Location = New System.Drawing.Point(128, 73)
        Me.DmsTextBox48.MultiLine = False
        Me.DmsTextBox48.MultiLineSeperator = "ü"
        Me.DmsTextBox48.Name = "DmsTextBox48"
        Me.DmsTextBox48.Password = False
        Me.DmsTextBox48.RecordName = "ebay"
        Me.DmsTextBox48.SelectionStart = CType(0, Object)
        Me.DmsTextBox48.Size = New System.Drawing.Size(124, 24)
        Me.DmsTextBox48.Svmc = 0
        Me.DmsTextBox48.TabIndex = 54
        Me.DmsTextBox48.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox48.Vmc = 0
        '
        'DmsTextBox49
        '
        Me.DmsTextBox49.Amc = 53
        Me.DmsTextBox49.BackColor = System.Drawing.Color.Transparent
        Me.DmsTextBox49.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox49.IsSage = False
        Me.DmsTextBox49.Location = New System.Drawing.Point(128, 43)
        Me.DmsTextBox49.MultiLine = False
        Me.DmsTextBox49.MultiLineSeperator = "ü"
        Me.DmsTextBox49.Name = "DmsTextBox49"
        Me.DmsTextBox49.Password = False
        Me.DmsTextBox49.RecordName = "ebay"
        Me.DmsTextBox49.SelectionStart = CType(0, Object)
        Me.DmsTextBox49.Size = New System.Drawing.Size(124, 24)
        Me.DmsTextBox49.Svmc = 0
        Me.DmsTextBox49.TabIndex = 53
        Me.DmsTextBox49.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox49.Vmc = 0
        '
        'Label6
        '
        Me.Label6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label6.ImageAlign = Nothing
        Me.Label6.Location = New System.Drawing.Point(134, 136)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(54, 13)
        Me.Label6.TabIndex = 12
        Me.Label6.Text = "Commercial"
        Me.Label6.TextAlign = Nothing
        '
        'tabCar
        '
        Me.tabCar.AccessibleName = "tabCar"
        Me.tabCar.Controls.Add(Me.Label152)
        Me.tabCar.Controls.Add(Me.DmsCheckBox11)
        Me.tabCar.Controls.Add(Me.btnCarFeatures)
        Me.tabCar.Controls.Add(Me.DmsCheckBox6)
        Me.tabCar.Controls.Add(Me.DmsLookup14)
        Me.tabCar.Controls.Add(Me.DmsLookup13)
        Me.tabCar.Controls.Add(Me.DmsLookup12)
        Me.tabCar.Controls.Add(Me.DmsLookup11)
        Me.tabCar.Controls.Add(Me.DmsLookup8)
        Me.tabCar.Controls.Add(Me.DmsLookup9)
        Me.tabCar.Controls.Add(Me.DmsLookup10)
        Me.tabCar.Controls.Add(Me.Label40)
        Me.tabCar.Controls.Add(Me.DmsLookup7)
        Me.tabCar.Controls.Add(Me.DmsLookup6)
        Me.tabCar.Controls.Add(Me.DmsLookup5)
        Me.tabCar.Controls.Add(Me.DmsLookup4)
        Me.tabCar.Controls.Add(Me.Label47)
        Me.tabCar.Controls.Add(Me.Label46)
        Me.tabCar.Controls.Add(Me.DmsTextBox41)
        Me.tabCar.Controls.Add(Me.DmsTextBox21)
        Me.tabCar.Controls.Add(Me.Label7)
        Me.tabCar.Controls.Add(Me.Label33)
        Me.tabCar.Controls.Add(Me.Label34)
        Me.tabCar.Controls.Add(Me.Label35)
        Me.tabCar.Controls.Add(Me.Label36)
        Me.tabCar.Controls.Add(Me.Label37)
        Me.tabCar.Controls.Add(Me.Label38)
        Me.tabCar.Controls.Add(Me.Label39)
        Me.tabCar.Controls.Add(Me.Label41)
        Me.tabCar.Controls.Add(Me.Label42)
        Me.tabCar.Controls.Add(Me.Label43)
        Me.tabCar.Controls.Add(Me.Label44)
        Me.tabCar.Controls.Add(Me.Label45)
        Me.tabCar.Controls.Add(Me.Label31)
        Me.tabCar.Controls.Add(Me.Label30)
        Me.tabCar.Controls.Add(Me.Label29)
        Me.tabCar.Controls.Add(Me.Label28)
        Me.tabCar.Controls.Add(Me.Label27)
        Me.tabCar.Controls.Add(Me.Label26)
        Me.tabCar.Controls.Add(Me.Label25)
        Me.tabCar.Controls.Add(Me.Label24)
        Me.tabCar.Controls.Add(Me.Label19)
        Me.tabCar.Controls.Add(Me.Label17)
        Me.tabCar.Controls.Add(Me.Label16)
        Me.tabCar.Controls.Add(Me.Label15)
        Me.tabCar.Controls.Add(Me.Label9)
        Me.tabCar.Controls.Add(Me.Label8)
        Me.tabCar.Controls.Add(Me.DmsTextBox26)
        Me.tabCar.Controls.Add(Me.DmsTextBox30)
        Me.tabCar.Controls.Add(Me.DmsTextBox33)
        Me.tabCar.Controls.Add(Me.DmsTextBox34)
        Me.tabCar.Controls.Add(Me.DmsTextBox35)
        Me.tabCar.Controls.Add(Me.DmsTextBox36)
        Me.tabCar.Controls.Add(Me.DmsTextBox37)
        Me.tabCar.Controls.Add(Me.DmsTextBox38)
        Me.tabCar.Controls.Add(Me.DmsTextBox25)
        Me.tabCar.Controls.Add(Me.DmsTextBox24)
        Me.tabCar.Controls.Add(Me.DmsTextBox18)
        Me.tabCar.Controls.Add(Me.DmsTextBox17)
        Me.tabCar.Controls.Add(Me.DmsTextBox16)
        Me.tabCar.Controls.Add(Me.DmsTextBox15)
        Me.tabCar.Controls.Add(Me.DmsTextBox10)
        Me.tabCar.Controls.Add(Me.DmsTextBox7)
        Me.tabCar.Controls.Add(Me.DmsTextBox6)
        Me.tabCar.Name = "tabCar"
        Me.tabCar.Size = New System.Drawing.Size(514, 634)
        Me.tabCar.Text = "Car"
        '
        'Label152
        '
        Me.Label152.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label152.ImageAlign = Nothing
        Me.Label152.Location = New System.Drawing.Point(52, 326)
        Me.Label152.Name = "Label152"
        Me.Label152.Size = New System.Drawing.Size(60, 13)
        Me.Label152.TabIndex = 174
        Me.Label152.Text = "Power (BHP)"
        Me.Label152.TextAlign = "MiddleRight"
        '
        'DmsCheckBox11
        '
        Me.DmsCheckBox11.Amc = 42
        Me.DmsCheckBox11.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox11.enabled = True
        Me.DmsCheckBox11.FlatStyle = "Flat"
        Me.DmsCheckBox11.Location = New System.Drawing.Point(290, 234)
        Me.DmsCheckBox11.Name = "DmsCheckBox11"
        Me.DmsCheckBox11.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox11.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox11.Properties.Caption = "Show Best offer"
        Me.DmsCheckBox11.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox11.RecordName = "ebay"
        Me.DmsCheckBox11.Size = New System.Drawing.Size(98, 19)
        Me.DmsCheckBox11.Svmc = 0
        Me.DmsCheckBox11.TabIndex = 42
        Me.DmsCheckBox11.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox11.TextImageRelation = Nothing
        Me.DmsCheckBox11.UseVisualStyleBackColor = True
        Me.DmsCheckBox11.Vmc = 1
        '
        'btnCarFeatures
        '
        Me.btnCarFeatures.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCarFeatures.Appearance.Options.UseFont = True
        Me.btnCarFeatures.DefaultButton = False
        Me.btnCarFeatures.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCarFeatures.Location = New System.Drawing.Point(377, 289)
        Me.btnCarFeatures.Name = "btnCarFeatures"
        Me.btnCarFeatures.Size = New System.Drawing.Size(98, 23)
        Me.btnCarFeatures.TabIndex = 45
        Me.btnCarFeatures.Text = "Select Features"
        Me.btnCarFeatures.UseVisualStyleBackColor = False
        '
        'DmsCheckBox6
        '
        Me.DmsCheckBox6.Amc = 24
        Me.DmsCheckBox6.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox6.enabled = True
        Me.DmsCheckBox6.FlatStyle = "Flat"
        Me.DmsCheckBox6.Location = New System.Drawing.Point(54, 174)
        Me.DmsCheckBox6.Name = "DmsCheckBox6"
        Me.DmsCheckBox6.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox6.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox6.Properties.Caption = "Metallic Paint"
        Me.DmsCheckBox6.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox6.RecordName = "ebay"
        Me.DmsCheckBox6.Size = New System.Drawing.Size(86, 19)
        Me.DmsCheckBox6.Svmc = 0
        Me.DmsCheckBox6.TabIndex = 24
        Me.DmsCheckBox6.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox6.TextImageRelation = Nothing
        Me.DmsCheckBox6.UseVisualStyleBackColor = True
        Me.DmsCheckBox6.Vmc = 0
        '
        'DmsLookup14
        '
        Me.DmsLookup14.AllowCreate = False
        Me.DmsLookup14.Amc = 40
        Me.DmsLookup14.DefaultValue = Nothing
        Me.DmsLookup14.Description = New String() {"Vat Excluded", "Vat Included", "No Vat"}
        Me.DmsLookup14.DmsRecordName = "ebay"
        Me.DmsLookup14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup14.Location = New System.Drawing.Point(377, 176)
        Me.DmsLookup14.LookupAmc = "0"
        Me.DmsLookup14.LookupFileName = "PROFILE.TABLES"
        Me.DmsLookup14.LookupItemName = Nothing
        Me.DmsLookup14.Name = "DmsLookup14"
        Me.DmsLookup14.Size = New System.Drawing.Size(123, 24)
        Me.DmsLookup14.Svmc = 0
    End Sub
End Class
