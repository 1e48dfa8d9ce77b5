Imports System.ComponentModel
Imports DevExpress.XtraEditors

Partial Class frmViewVehicleStatusAdvertising
    Inherits TalvoTia.frmDmsBase

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        Dim resources As ComponentResourceManager = New ComponentResourceManager(GetType(frmViewVehicleStatusAdvertising))
        '
        'lblVatType
        '
        Me.lblVatType.TabIndex = 22
        Me.lblVatType.Text = "VAT Type"
        Me.lblVatType.TextAlign = Nothing
        '
        'ddlPreviousUsage
        '
        Me.ddlPreviousUsage.AllowCreate = False
        Me.ddlPreviousUsage.Amc = 10
        Me.ddlPreviousUsage.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ddlPreviousUsage.Appearance.Options.UseFont = True
        Me.ddlPreviousUsage.CacheResults = False
        Me.ddlPreviousUsage.DefaultValue = Nothing
        Me.ddlPreviousUsage.Description = New String() {"Ex-Motability Fleet Vehicle", "Dealer Purchase (Multiple Previous Keepers)", "Dealer Purchase (1 Previous Retail Keeper)", "Dealer Part-ex Vehicle (Multiple Previous Keepers)", "Dealer Part-ex Vehicle (1 Previous Retail Keeper)", "Former Dealer Demostrator Vehicle", "Former Rental Vehicle", "Former Demostrator Vehicle", "Former Management Vehicle"}
        Me.ddlPreviousUsage.DmsDataControl = Nothing
        Me.ddlPreviousUsage.DmsRecordName = "tmp"
        Me.ddlPreviousUsage.IsCompany = False
        Me.ddlPreviousUsage.Location = New System.Drawing.Point(159, 204)
        Me.ddlPreviousUsage.LookupAmc = "0"
        Me.ddlPreviousUsage.LookupData = Nothing
        Me.ddlPreviousUsage.LookupFileName = "PROFILE.TABLES"
        Me.ddlPreviousUsage.LookupItemName = Nothing
        Me.ddlPreviousUsage.Name = "ddlPreviousUsage"
        Me.ddlPreviousUsage.Size = New System.Drawing.Size(141, 23)
        Me.ddlPreviousUsage.Svmc = 0
        Me.ddlPreviousUsage.TabIndex = 19
        Me.ddlPreviousUsage.Value = New String() {"ex-motability fleet vehicle", "dealer purchase (multiple previous keepers)", "dealer purchase (1 previous retail keeper)", "dealer part-ex vehicle (multiple previous keepers)", "dealer part-ex vehicle (1 previous retail keeper)", "former dealer demostrator vehicle", "former rental vehicle", "former demostrator vehicle", "former management vehicle"}
        Me.ddlPreviousUsage.Vmc = 0
        '
        'lblPreviousUsage
        '
        Me.lblPreviousUsage.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblPreviousUsage.ImageAlign = Nothing
        Me.lblPreviousUsage.Location = New System.Drawing.Point(159, 185)
        Me.lblPreviousUsage.Name = "lblPreviousUsage"
        Me.lblPreviousUsage.Size = New System.Drawing.Size(74, 13)
        Me.lblPreviousUsage.TabIndex = 18
        Me.lblPreviousUsage.Text = "Previous Usage"
        Me.lblPreviousUsage.TextAlign = Nothing
        '
        'ddlFuelType
        '
        Me.ddlFuelType.AllowCreate = False
        Me.ddlFuelType.Amc = 9
        Me.ddlFuelType.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ddlFuelType.Appearance.Options.UseFont = True
        Me.ddlFuelType.CacheResults = False
        Me.ddlFuelType.DefaultValue = Nothing
        Me.ddlFuelType.Description = New String() {"Diesel", "Petrol", "Electric", "Liquefied Petroleum Gas", "Methanol", "Hydrogen", "Hybrid", "Compressed Natural Gas", "Ethanol", "Flexible Fuel"}
        Me.ddlFuelType.DmsDataControl = Nothing
        Me.ddlFuelType.DmsRecordName = "tmp"
        Me.ddlFuelType.IsCompany = False
        Me.ddlFuelType.Location = New System.Drawing.Point(159, 160)
        Me.ddlFuelType.LookupAmc = "0"
        Me.ddlFuelType.LookupData = Nothing
        Me.ddlFuelType.LookupFileName = "PROFILE.TABLES"
        Me.ddlFuelType.LookupItemName = Nothing
        Me.ddlFuelType.Name = "ddlFuelType"
        Me.ddlFuelType.Size = New System.Drawing.Size(140, 23)
        Me.ddlFuelType.Svmc = 0
        Me.ddlFuelType.TabIndex = 17
        Me.ddlFuelType.Value = New String() {"diesel", "petrol", "electric", "liquefied petroleum gas", "methanol", "hydrogen", "hybrid", "compressed natural gas", "ethanol", "flexible fuel"}
        Me.ddlFuelType.Vmc = 0
        '
        'lblFuelType
        '
        Me.lblFuelType.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblFuelType.ImageAlign = Nothing
        Me.lblFuelType.Location = New System.Drawing.Point(159, 140)
        Me.lblFuelType.Name = "lblFuelType"
        Me.lblFuelType.Size = New System.Drawing.Size(47, 13)
        Me.lblFuelType.TabIndex = 16
        Me.lblFuelType.Text = "Fuel Type"
        Me.lblFuelType.TextAlign = Nothing
        '
        'ddlDriveTrain
        '
        Me.ddlDriveTrain.AllowCreate = False
        Me.ddlDriveTrain.Amc = 8
        Me.ddlDriveTrain.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ddlDriveTrain.Appearance.Options.UseFont = True
        Me.ddlDriveTrain.CacheResults = False
        Me.ddlDriveTrain.DefaultValue = Nothing
        Me.ddlDriveTrain.Description = New String() {"Front Wheel Drive", "Rear Wheel Drive", "Four Wheel Drive"}
        Me.ddlDriveTrain.DmsDataControl = Nothing
        Me.ddlDriveTrain.DmsRecordName = "tmp"
        Me.ddlDriveTrain.IsCompany = False
        Me.ddlDriveTrain.Location = New System.Drawing.Point(159, 115)
        Me.ddlDriveTrain.LookupAmc = "0"
        Me.ddlDriveTrain.LookupData = Nothing
        Me.ddlDriveTrain.LookupFileName = "PROFILE.TABLES"
        Me.ddlDriveTrain.LookupItemName = Nothing
        Me.ddlDriveTrain.Name = "ddlDriveTrain"
        Me.ddlDriveTrain.Size = New System.Drawing.Size(141, 24)
        Me.ddlDriveTrain.Svmc = 0
        Me.ddlDriveTrain.TabIndex = 15
        Me.ddlDriveTrain.Value = New String() {"front wheel drive", "rear wheel drive", "four wheel drive"}
        Me.ddlDriveTrain.Vmc = 0
        '
        'lblDriveTrain
        '
        Me.lblDriveTrain.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblDriveTrain.ImageAlign = Nothing
        Me.lblDriveTrain.Location = New System.Drawing.Point(159, 95)
        Me.lblDriveTrain.Name = "lblDriveTrain"
        Me.lblDriveTrain.Size = New System.Drawing.Size(52, 13)
        Me.lblDriveTrain.TabIndex = 14
        Me.lblDriveTrain.Text = "Drive Train"
        Me.lblDriveTrain.TextAlign = Nothing
        '
        'ddlTransmission
        '
        Me.ddlTransmission.AllowCreate = False
        Me.ddlTransmission.Amc = 7
        Me.ddlTransmission.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ddlTransmission.Appearance.Options.UseFont = True
        Me.ddlTransmission.CacheResults = False
        Me.ddlTransmission.DefaultValue = Nothing
        Me.ddlTransmission.Description = New String() {"Automatic", "DSG", "CVT (Auto)", "Tiptronic", "Auto Clutch", "Semi-Automatic", "Manual"}
        Me.ddlTransmission.DmsDataControl = Nothing
        Me.ddlTransmission.DmsRecordName = "tmp"
        Me.ddlTransmission.IsCompany = False
        Me.ddlTransmission.Location = New System.Drawing.Point(159, 70)
        Me.ddlTransmission.LookupAmc = "0"
        Me.ddlTransmission.LookupData = Nothing
        Me.ddlTransmission.LookupFileName = "PROFILE.TABLES"
        Me.ddlTransmission.LookupItemName = Nothing
        Me.ddlTransmission.Name = "ddlTransmission"
        Me.ddlTransmission.Size = New System.Drawing.Size(140, 24)
        Me.ddlTransmission.Svmc = 0
        Me.ddlTransmission.TabIndex = 13
        Me.ddlTransmission.Value = New String() {"automatic", "dsg", "cvt (auto)", "tiptronic", "auto clutch", "semi-automatic", "manual"}
        Me.ddlTransmission.Vmc = 0
        '
        'lblTransmission
        '
        Me.lblTransmission.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblTransmission.ImageAlign = Nothing
        Me.lblTransmission.Location = New System.Drawing.Point(159, 50)
        Me.lblTransmission.Name = "lblTransmission"
        Me.lblTransmission.Size = New System.Drawing.Size(61, 13)
        Me.lblTransmission.TabIndex = 12
        Me.lblTransmission.Text = "Transmission"
        Me.lblTransmission.TextAlign = Nothing
        '
        'ddlBodyType
        '
        Me.ddlBodyType.AllowCreate = False
        Me.ddlBodyType.Amc = 6
        Me.ddlBodyType.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ddlBodyType.Appearance.Options.UseFont = True
        Me.ddlBodyType.CacheResults = False
        Me.ddlBodyType.DefaultValue = Nothing
        Me.ddlBodyType.Description = New String() {"4x4 Vehicle", "4x4", "Compact Car", "Convertible", "Cabriolet", "Soft Top", "Hard Top", "Coupe", "Estate", "Station Wagon", "Hatchback", "Light Truck", "MPV", "Pickup", "Van", "Bus", "Mini Bus", "Crewbus", "Panel Van", "Box", "Box Van", "Roadster", "Saloon", "Sports Car", "Crossovers", "Jeep", "SUV", "Sports", "Targa", "Liftback", "Fastback", "Limousine", "Combi"}
        Me.ddlBodyType.DmsDataControl = Nothing
        Me.ddlBodyType.DmsRecordName = "tmp"
        Me.ddlBodyType.IsCompany = False
        Me.ddlBodyType.Location = New System.Drawing.Point(159, 23)
        Me.ddlBodyType.LookupAmc = "0"
        Me.ddlBodyType.LookupData = Nothing
        Me.ddlBodyType.LookupFileName = "PROFILE.TABLES"
        Me.ddlBodyType.LookupItemName = Nothing
        Me.ddlBodyType.Name = "ddlBodyType"
        Me.ddlBodyType.Size = New System.Drawing.Size(140, 24)
        Me.ddlBodyType.Svmc = 0
        Me.ddlBodyType.TabIndex = 11
        Me.ddlBodyType.Value = New String() {"4x4 vehicle", "4x4", "compact car", "convertible", "cabriolet", "soft top", "hard top", "coupe", "estate", "station wagon", "hatchback", "light truck", "MPV", "pickup", "van", "bus", "mini bus", "crewbus", "panel van", "box", "box van", "roadster", "saloon", "sports car", "crossovers", "jeep", "suv", "sports", "targa", "liftback", "fastback", "limousine", "combi"}
        Me.ddlBodyType.Vmc = 0
        '
        'lblBodyType
        '
        Me.lblBodyType.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblBodyType.ImageAlign = Nothing
        Me.lblBodyType.Location = New System.Drawing.Point(159, 5)
        Me.lblBodyType.Name = "lblBodyType"
        Me.lblBodyType.Size = New System.Drawing.Size(51, 13)
        Me.lblBodyType.TabIndex = 10
        Me.lblBodyType.Text = "Body Type"
        Me.lblBodyType.TextAlign = Nothing
        '
        'txtInteriorMaterial
        '
        Me.txtInteriorMaterial.AIPrompt = ""
        Me.txtInteriorMaterial.Amc = 5
        Me.txtInteriorMaterial.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtInteriorMaterial.DmsDataControl = Nothing
        Me.txtInteriorMaterial.HintText = ""
        Me.txtInteriorMaterial.IsModified = False
        Me.txtInteriorMaterial.IsSage = False
        Me.txtInteriorMaterial.Location = New System.Drawing.Point(3, 204)
        Me.txtInteriorMaterial.MultiLine = False
        Me.txtInteriorMaterial.MultiLineSeperator = "ü"
        Me.txtInteriorMaterial.Name = "txtInteriorMaterial"
        Me.txtInteriorMaterial.Password = False
        Me.txtInteriorMaterial.ReadOnly = False
        Me.txtInteriorMaterial.RecordName = "tmp"
        Me.txtInteriorMaterial.SelectionStart = 0
        Me.txtInteriorMaterial.Size = New System.Drawing.Size(140, 23)
        Me.txtInteriorMaterial.Svmc = 0
        Me.txtInteriorMaterial.TabIndex = 9
        Me.txtInteriorMaterial.Type = DorleVo.DmsTextBox.DataType.String
        Me.txtInteriorMaterial.Vmc = 0
        Me.txtInteriorMaterial.WordWrap = False
        '
        'lblInteriorMaterial
        '
        Me.lblInteriorMaterial.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblInteriorMaterial.ImageAlign = Nothing
        Me.lblInteriorMaterial.Location = New System.Drawing.Point(3, 185)
        Me.lblInteriorMaterial.Name = "lblInteriorMaterial"
        Me.lblInteriorMaterial.Size = New System.Drawing.Size(77, 13)
        Me.lblInteriorMaterial.TabIndex = 8
        Me.lblInteriorMaterial.Text = "Interior Material"
        Me.lblInteriorMaterial.TextAlign = Nothing
        '
        'txtInteriorColour
        '
        Me.txtInteriorColour.AIPrompt = ""
        Me.txtInteriorColour.Amc = 4
        Me.txtInteriorColour.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtInteriorColour.DmsDataControl = Nothing
        Me.txtInteriorColour.HintText = ""
        Me.txtInteriorColour.IsModified = False
        Me.txtInteriorColour.IsSage = False
        Me.txtInteriorColour.Location = New System.Drawing.Point(3, 160)
        Me.txtInteriorColour.MultiLine = False
        Me.txtInteriorColour.MultiLineSeperator = "ü"
        Me.txtInteriorColour.Name = "txtInteriorColour"
        Me.txtInteriorColour.Password = False
        Me.txtInteriorColour.ReadOnly = False
        Me.txtInteriorColour.RecordName = "tmp"
        Me.txtInteriorColour.SelectionStart = 0
        Me.txtInteriorColour.Size = New System.Drawing.Size(140, 23)
        Me.txtInteriorColour.Svmc = 0
        Me.txtInteriorColour.TabIndex = 7
        Me.txtInteriorColour.Type = DorleVo.DmsTextBox.DataType.String
        Me.txtInteriorColour.Vmc = 0
        Me.txtInteriorColour.WordWrap = False
        '
        'lblInteriorColour
        '
        Me.lblInteriorColour.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblInteriorColour.ImageAlign = Nothing
        Me.lblInteriorColour.Location = New System.Drawing.Point(3, 140)
        Me.lblInteriorColour.Name = "lblInteriorColour"
        Me.lblInteriorColour.Size = New System.Drawing.Size(70, 13)
        Me.lblInteriorColour.TabIndex = 6
        Me.lblInteriorColour.Text = "Interior Colour"
        Me.lblInteriorColour.TextAlign = Nothing
        '
        'ddlPrimaryColour
        '
        Me.ddlPrimaryColour.AllowCreate = False
        Me.ddlPrimaryColour.Amc = 3
        Me.ddlPrimaryColour.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ddlPrimaryColour.Appearance.Options.UseFont = True
        Me.ddlPrimaryColour.CacheResults = False
        Me.ddlPrimaryColour.DefaultValue = Nothing
        Me.ddlPrimaryColour.Description = New String() {"Beige", "Blue", "Brown", "Yellow", "Gold", "Grey", "Green", "Orange", "Pink", "Red", "Black", "Silver", "Purple", "White"}
        Me.ddlPrimaryColour.DmsDataControl = Nothing
        Me.ddlPrimaryColour.DmsRecordName = "tmp"
        Me.ddlPrimaryColour.IsCompany = False
        Me.ddlPrimaryColour.Location = New System.Drawing.Point(3, 115)
        Me.ddlPrimaryColour.LookupAmc = "0"
        Me.ddlPrimaryColour.LookupData = Nothing
        Me.ddlPrimaryColour.LookupFileName = "PROFILE.TABLES"
        Me.ddlPrimaryColour.LookupItemName = ""
        Me.ddlPrimaryColour.Name = "ddlPrimaryColour"
        Me.ddlPrimaryColour.Size = New System.Drawing.Size(140, 24)
        Me.ddlPrimaryColour.Svmc = 0
        Me.ddlPrimaryColour.TabIndex = 5
        Me.ddlPrimaryColour.Value = New String() {"beige", "blue", "brown", "yellow", "gold", "grey", "green", "orange", "pink", "red", "black", "silver", "purple", "white"}
        Me.ddlPrimaryColour.Vmc = 0
        '
        'lblPrimaryColour
        '
        Me.lblPrimaryColour.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblPrimaryColour.ImageAlign = Nothing
        Me.lblPrimaryColour.Location = New System.Drawing.Point(3, 95)
        Me.lblPrimaryColour.Name = "lblPrimaryColour"
        Me.lblPrimaryColour.Size = New System.Drawing.Size(70, 13)
        Me.lblPrimaryColour.TabIndex = 4
        Me.lblPrimaryColour.Text = "Primary Colour"
        Me.lblPrimaryColour.TextAlign = Nothing
        '
        'ddlPaintType
        '
        Me.ddlPaintType.AllowCreate = False
        Me.ddlPaintType.Amc = 2
        Me.ddlPaintType.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ddlPaintType.Appearance.Options.UseFont = True
        Me.ddlPaintType.CacheResults = False
        Me.ddlPaintType.DefaultValue = Nothing
        Me.ddlPaintType.Description = New String() {"Solid", "Metallic", "Pearlescent", "Matte", "Custom", "Crystal Effect", "Metallic Two Tone", "Mica", "Mica Two Tone", "Pearl Effect", "Special"}
        Me.ddlPaintType.DmsDataControl = Nothing
        Me.ddlPaintType.DmsRecordName = "tmp"
        Me.ddlPaintType.IsCompany = False
        Me.ddlPaintType.Location = New System.Drawing.Point(3, 70)
        Me.ddlPaintType.LookupAmc = "0"
        Me.ddlPaintType.LookupData = ""
        Me.ddlPaintType.LookupFileName = "PROFILE.TABLES"
        Me.ddlPaintType.LookupItemName = Nothing
        Me.ddlPaintType.Name = "ddlPaintType"
        Me.ddlPaintType.Size = New System.Drawing.Size(140, 24)
        Me.ddlPaintType.Svmc = 0
        Me.ddlPaintType.TabIndex = 3
        Me.ddlPaintType.Value = New String() {"solid", "metallic", "Pearlescent", "matte", "custom", "crystal effect", "metallic two tone", "mica", "mica two tone", "pearl effect", "special"}
        Me.ddlPaintType.Vmc = 0
        '
        'lblPaintType
        '
        Me.lblPaintType.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblPaintType.ImageAlign = Nothing
        Me.lblPaintType.Location = New System.Drawing.Point(3, 50)
        Me.lblPaintType.Name = "lblPaintType"
        Me.lblPaintType.Size = New System.Drawing.Size(51, 13)
        Me.lblPaintType.TabIndex = 2
        Me.lblPaintType.Text = "Paint Type"
        Me.lblPaintType.TextAlign = Nothing
        '
        'txtModelVersion
        '
        Me.txtModelVersion.AIPrompt = ""
        Me.txtModelVersion.Amc = 1
        Me.txtModelVersion.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtModelVersion.DmsDataControl = Nothing
        Me.txtModelVersion.HintText = ""
        Me.txtModelVersion.IsModified = False
        Me.txtModelVersion.IsSage = False
        Me.txtModelVersion.Location = New System.Drawing.Point(3, 25)
        Me.txtModelVersion.MultiLine = False
        Me.txtModelVersion.MultiLineSeperator = "ü"
        Me.txtModelVersion.Name = "txtModelVersion"
        Me.txtModelVersion.Password = False
        Me.txtModelVersion.ReadOnly = False
        Me.txtModelVersion.RecordName = "tmp"
        Me.txtModelVersion.SelectionStart = 0
        Me.txtModelVersion.Size = New System.Drawing.Size(140, 22)
        Me.txtModelVersion.Svmc = 0
        Me.txtModelVersion.TabIndex = 1
        Me.txtModelVersion.Type = DorleVo.DmsTextBox.DataType.String
        Me.txtModelVersion.Vmc = 0
        Me.txtModelVersion.WordWrap = False
        '
        'lblModelVersion
        '
        Me.lblModelVersion.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblModelVersion.ImageAlign = Nothing
        Me.lblModelVersion.Location = New System.Drawing.Point(3, 5)
        Me.lblModelVersion.Name = "lblModelVersion"
        Me.lblModelVersion.Size = New System.Drawing.Size(66, 13)
        Me.lblModelVersion.TabIndex = 0
        Me.lblModelVersion.Text = "Model Version"
        Me.lblModelVersion.TextAlign = Nothing
        '
        'GroupControl4
        '
        Me.GroupControl4.Appearance.BackColor = System.Drawing.Color.AliceBlue
        Me.GroupControl4.Appearance.Options.UseBackColor = True
        Me.GroupControl4.AutoSize = True
        Me.GroupControl4.Controls.Add(Me.XtraTabControl1)
        Me.GroupControl4.Location = New System.Drawing.Point(12, 313)
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupControl4.Size = New System.Drawing.Size(502, 325)
        Me.GroupControl4.TabIndex = 129
        Me.GroupControl4.Text = "Advanced Options"
        '
        'GroupControl6
        '
        Me.GroupControl6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl6.Appearance.BackColor = System.Drawing.Color.AliceBlue
        Me.GroupControl6.Appearance.Options.UseBackColor = True
        Me.GroupControl6.AutoSize = True
        Me.GroupControl6.Controls.Add(Me.DmsButton5)
        Me.GroupControl6.Controls.Add(Me.DmsButton4)
        Me.GroupControl6.Controls.Add(Me.DmsButton2)
        Me.GroupControl6.Controls.Add(Me.DmsComboBox1)
        Me.GroupControl6.Controls.Add(Me.advertisingResport)
        Me.GroupControl6.Location = New System.Drawing.Point(520, 313)
        Me.GroupControl6.Name = "GroupControl6"
        Me.GroupControl6.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupControl6.Size = New System.Drawing.Size(837, 325)
        Me.GroupControl6.TabIndex = 130
        Me.GroupControl6.Text = "Feature List"
        '
        'DmsButton5
        '
        Me.DmsButton5.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.DmsButton5.Appearance.ForeColor = System.Drawing.Color.Black
        Me.DmsButton5.Appearance.Options.UseBackColor = True
        Me.DmsButton5.Appearance.Options.UseForeColor = True
        Me.DmsButton5.DefaultButton = False
        Me.DmsButton5.DmsDataControl = Nothing
        Me.DmsButton5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsButton5.Location = New System.Drawing.Point(455, 26)
        Me.DmsButton5.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.DmsButton5.Name = "DmsButton5"
        Me.DmsButton5.Size = New System.Drawing.Size(86, 21)
        Me.DmsButton5.TabIndex = 140
        Me.DmsButton5.Text = "Manual"
        Me.DmsButton5.UseVisualStyleBackColor = False
        '
        'DmsButton4
        '
        Me.DmsButton4.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.DmsButton4.Appearance.ForeColor = System.Drawing.Color.Black
        Me.DmsButton4.Appearance.Options.UseBackColor = True
        Me.DmsButton4.Appearance.Options.UseForeColor = True
        Me.DmsButton4.DefaultButton = False
        Me.DmsButton4.DmsDataControl = Nothing
        Me.DmsButton4.Enabled = False
        Me.DmsButton4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsButton4.Location = New System.Drawing.Point(366, 26)
        Me.DmsButton4.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.DmsButton4.Name = "DmsButton4"
        Me.DmsButton4.Size = New System.Drawing.Size(86, 21)
        Me.DmsButton4.TabIndex = 139
        Me.DmsButton4.Text = "View Data"
        Me.DmsButton4.UseVisualStyleBackColor = False
        '
        'DmsButton2
        '
        Me.DmsButton2.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.DmsButton2.Appearance.ForeColor = System.Drawing.Color.Black
        Me.DmsButton2.Appearance.Options.UseBackColor = True
        Me.DmsButton2.Appearance.Options.UseForeColor = True
        Me.DmsButton2.DefaultButton = False
        Me.DmsButton2.DmsDataControl = Nothing
        Me.DmsButton2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsButton2.Location = New System.Drawing.Point(274, 26)
        Me.DmsButton2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.DmsButton2.Name = "DmsButton2"
        Me.DmsButton2.Size = New System.Drawing.Size(86, 21)
        Me.DmsButton2.TabIndex = 135
        Me.DmsButton2.Text = "Get Data"
        Me.DmsButton2.UseVisualStyleBackColor = False
        '
        'DmsComboBox1
        '
        Me.DmsComboBox1.Amc = 0
        Me.DmsComboBox1.DmsDataControl = Nothing
        Me.DmsComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.DmsComboBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsComboBox1.ForeColor = System.Drawing.Color.Blue
        Me.DmsComboBox1.FormattingEnabled = True
        Me.DmsComboBox1.Location = New System.Drawing.Point(7, 26)
        Me.DmsComboBox1.Name = "DmsComboBox1"
        Me.DmsComboBox1.RecordName = "Vehicle"
        Me.DmsComboBox1.Size = New System.Drawing.Size(261, 21)
        Me.DmsComboBox1.Svmc = 0
        Me.DmsComboBox1.TabIndex = 134
        Me.DmsComboBox1.Vmc = 0
        '
        'speclb
        '
        Me.speclb.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.speclb.Appearance.Options.UseFont = True
        Me.speclb.AutoEllipsis = True
        Me.speclb.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.speclb.ImageAlign = Nothing
        Me.speclb.Location = New System.Drawing.Point(15, 704)
        Me.speclb.Name = "speclb"
        Me.speclb.Size = New System.Drawing.Size(41, 23)
        Me.speclb.TabIndex = 134
        Me.speclb.Text = "Spec"
        Me.speclb.TextAlign = Nothing
        '
        'DmsLabel6
        '
        Me.DmsLabel6.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLabel6.Appearance.Options.UseFont = True
        Me.DmsLabel6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel6.ImageAlign = Nothing
        Me.DmsLabel6.Location = New System.Drawing.Point(123, 800)
        Me.DmsLabel6.Name = "DmsLabel6"
        Me.DmsLabel6.Size = New System.Drawing.Size(83, 19)
        Me.DmsLabel6.TabIndex = 138
        Me.DmsLabel6.Text = "PUBLISHED"
        Me.DmsLabel6.TextAlign = Nothing
        '
        'modellb
        '
        Me.modellb.Appearance.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.modellb.Appearance.Options.UseFont = True
        Me.modellb.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.modellb.ImageAlign = Nothing
        Me.modellb.Location = New System.Drawing.Point(15, 676)
        Me.modellb.Name = "modellb"
        Me.modellb.Size = New System.Drawing.Size(142, 29)
        Me.modellb.TabIndex = 142
        Me.modellb.Text = "Make Model"
        Me.modellb.TextAlign = Nothing
        '
        'longSpeclb
        '
        Me.longSpeclb.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.longSpeclb.Appearance.Options.UseFont = True
        Me.longSpeclb.AutoEllipsis = True
        Me.longSpeclb.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.longSpeclb.ImageAlign = Nothing
        Me.longSpeclb.Location = New System.Drawing.Point(15, 733)
        Me.longSpeclb.Name = "longSpeclb"
        Me.longSpeclb.Size = New System.Drawing.Size(41, 23)
        Me.longSpeclb.TabIndex = 143
        Me.longSpeclb.Text = "Spec"
        Me.longSpeclb.TextAlign = Nothing
        '
        'Appearance
        '
        Me.Appearance.BackColor = System.Drawing.Color.White
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseFont = True
        '
        'frmViewVehicleStatusAdvertising
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1366, 878)
        Me.Controls.Add(Me.longSpeclb)
        Me.Controls.Add(Me.modellb)
        Me.Controls.Add(Me.DmsLabel6)
        Me.Controls.Add(Me.speclb)
        Me.Controls.Add(Me.GroupControl6)
        Me.Controls.Add(Me.GroupControl4)
        Me.Controls.Add(Me.GroupControl5)
        Me.Controls.Add(Me.DmsLabel5)
        Me.Controls.Add(Me.GroupControl3)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.GroupControl2)
        Me.Controls.Add(Me.DmsLabel4)
        Me.Controls.Add(Me.DmsLabel3)
        Me.Controls.Add(Me.makeLb)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.IconOptions.Icon = CType(resources.GetObject("frmViewVehicleStatusAdvertising.IconOptions.Icon"), System.Drawing.Icon)
        Me.IconOptions.SvgImage = CType(resources.GetObject("frmViewVehicleStatusAdvertising.IconOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "frmViewVehicleStatusAdvertising"
        Me.Text = "frmViewVehicleStatusAdvertising [BR: 0 CO: ]"
        Me.Controls.SetChildIndex(Me.makeLb, 0)
        Me.Controls.SetChildIndex(Me.DmsLabel3, 0)
        Me.Controls.SetChildIndex(Me.DmsLabel4, 0)
        Me.Controls.SetChildIndex(Me.GroupControl2, 0)
        Me.Controls.SetChildIndex(Me.GroupControl1, 0)
        Me.Controls.SetChildIndex(Me.GroupControl3, 0)
        Me.Controls.SetChildIndex(Me.DmsLabel5, 0)
        Me.Controls.SetChildIndex(Me.GroupControl5, 0)
        Me.Controls.SetChildIndex(Me.GroupControl4, 0)
        Me.Controls.SetChildIndex(Me.GroupControl6, 0)
        Me.Controls.SetChildIndex(Me.speclb, 0)
        Me.Controls.SetChildIndex(Me.DmsLabel6, 0)
        Me.Controls.SetChildIndex(Me.modellb, 0)
        Me.Controls.SetChildIndex(Me.longSpeclb, 0)
        CType(Me.ImageSlider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.RgVehicleOwnership.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        Me.GroupControl3.PerformLayout()
        CType(Me.DmsXtraTextEdit14.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsXtraTextEdit18.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsXtraTextEdit29.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsXtraTextEdit12.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsXtraTextEdit11.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsXtraTextEdit10.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsXtraTextEdit9.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsXtraTextEdit8.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsXtraTextEdit7.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsXtraTextEdit6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsXtraTextEdit5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsXtraTextEdit4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsXtraTextEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl5.ResumeLayout(False)
        CType(Me.DmsCheckBoxModified8.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox17.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBoxModified3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBoxModified2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBoxModified1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage2.ResumeLayout(False)
        Me.XtraTabPage2.PerformLayout()
        CType(Me.cbMOTInsurance.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbMOTInc.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBoxModified5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsXtraTextEdit15.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsXtraTextEdit17.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabImages2.ResumeLayout(False)
        Me.tabImages2.PerformLayout()
        CType(Me.DmsXtraTextEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsXtraTextEdit3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage1.ResumeLayout(False)
        CType(Me.DmsCheckBox18.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox29.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox28.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox27.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox15.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox10.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox11.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox12.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox8.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox16.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox14.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox9.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox7.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage7.ResumeLayout(False)
        Me.XtraTabPage3.ResumeLayout(False)
        Me.XtraTabPage3.PerformLayout()
        Me.XtraTabPage4.ResumeLayout(False)
        Me.XtraTabPage4.PerformLayout()
        CType(Me.DmsXtraTextEdit19.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsXtraMemoEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBoxModified4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsXtraDateEdit6.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsXtraDateEdit6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsXtraDateEdit3.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsXtraDateEdit3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsXtraDateEdit2.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsXtraDateEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsXtraDateEdit1.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsXtraDateEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsXtraTextEdit28.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsXtraTextEdit25.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsXtraTextEdit26.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsXtraTextEdit27.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsXtraTextEdit13.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsXtraTextEdit21.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsXtraTextEdit22.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsXtraTextEdit23.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsXtraTextEdit24.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage5.ResumeLayout(False)
        CType(Me.DmsCheckBox13.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBoxModified6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBoxModified7.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage6.ResumeLayout(False)
        Me.XtraTabPage6.PerformLayout()
        Me.XtraTabPage8.ResumeLayout(False)
        Me.XtraTabPage8.PerformLayout()
        Me.tbModix.ResumeLayout(False)
        Me.tbModix.PerformLayout()
        CType(Me.chkOnlineReservable.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl4.ResumeLayout(False)
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl6.ResumeLayout(False)
        ResumeLayout(False)
        PerformLayout()

    End Sub

End Class
