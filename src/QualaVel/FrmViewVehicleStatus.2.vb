Partial Public Class FrmViewVehicleStatus
    Inherits TalvoTia.frmDmsBase

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Label88.Size = New System.Drawing.Size(50, 13)
        Label88.TabIndex = 0
        Label88.Text = "Plan Name"
        Label88.TextAlign = Nothing
        '
        'DmsTextBox58
        '
        DmsTextBox58.AIPrompt = ""
        DmsTextBox58.Amc = 129
        DmsTextBox58.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DmsTextBox58.Appearance.Options.UseFont = True
        DmsTextBox58.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        DmsTextBox58.DmsDataControl = Nothing
        DmsTextBox58.Enabled = False
        DmsTextBox58.HintText = ""
        DmsTextBox58.IsModified = False
        DmsTextBox58.IsSage = False
        DmsTextBox58.Location = New System.Drawing.Point(131, 28)
        DmsTextBox58.MultiLine = False
        DmsTextBox58.MultiLineSeperator = "ü"
        DmsTextBox58.Name = "DmsTextBox58"
        DmsTextBox58.Padding = New System.Windows.Forms.Padding(1)
        DmsTextBox58.Password = False
        DmsTextBox58.ReadOnly = False
        DmsTextBox58.RecordName = "Vehicle"
        DmsTextBox58.SelectionStart = 0
        DmsTextBox58.Size = New System.Drawing.Size(288, 24)
        DmsTextBox58.Svmc = 0
        DmsTextBox58.TabIndex = 28
        DmsTextBox58.Type = DorleVo.DmsTextBox.DataType.Text
        DmsTextBox58.Vmc = 1
        DmsTextBox58.WordWrap = False
        '
        'Label87
        '
        Label87.Appearance.Options.UseTextOptions = True
        Label87.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Label87.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Label87.ImageAlign = Nothing
        Label87.Location = New System.Drawing.Point(63, 351)
        Label87.Name = "Label87"
        Label87.Size = New System.Drawing.Size(60, 13)
        Label87.TabIndex = 67
        Label87.Text = "Vehicle Type"
        Label87.TextAlign = Nothing
        '
        'GroupBox4
        '
        GroupBox4.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(252, Byte), Integer))
        GroupBox4.Appearance.Options.UseBackColor = True
        GroupBox4.Controls.Add(DmsTextBox46)
        GroupBox4.Controls.Add(Label67)
        GroupBox4.Controls.Add(DmsTextBox47)
        GroupBox4.Controls.Add(Label68)
        GroupBox4.Controls.Add(DmsTextBox48)
        GroupBox4.Controls.Add(Label69)
        GroupBox4.Location = New System.Drawing.Point(477, 10)
        GroupBox4.Name = "GroupBox4"
        GroupBox4.Padding = New System.Windows.Forms.Padding(2)
        GroupBox4.Size = New System.Drawing.Size(467, 72)
        GroupBox4.TabIndex = 66
        GroupBox4.Text = "Warranty"
        '
        'DmsTextBox46
        '
        DmsTextBox46.AIPrompt = ""
        DmsTextBox46.Amc = 68
        DmsTextBox46.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DmsTextBox46.Appearance.Options.UseFont = True
        DmsTextBox46.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        DmsTextBox46.DmsDataControl = Nothing
        DmsTextBox46.Enabled = False
        DmsTextBox46.HintText = ""
        DmsTextBox46.IsModified = False
        DmsTextBox46.IsSage = False
        DmsTextBox46.Location = New System.Drawing.Point(388, 40)
        DmsTextBox46.MultiLine = False
        DmsTextBox46.MultiLineSeperator = "ü"
        DmsTextBox46.Name = "DmsTextBox46"
        DmsTextBox46.Padding = New System.Windows.Forms.Padding(1)
        DmsTextBox46.Password = False
        DmsTextBox46.ReadOnly = False
        DmsTextBox46.RecordName = "Vehicle"
        DmsTextBox46.SelectionStart = 0
        DmsTextBox46.Size = New System.Drawing.Size(72, 24)
        DmsTextBox46.Svmc = 0
        DmsTextBox46.TabIndex = 27
        DmsTextBox46.Type = DorleVo.DmsTextBox.DataType.Numeric
        DmsTextBox46.Vmc = 0
        DmsTextBox46.WordWrap = False
        '
        'Label67
        '
        Label67.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Label67.ImageAlign = Nothing
        Label67.Location = New System.Drawing.Point(405, 24)
        Label67.Name = "Label67"
        Label67.Size = New System.Drawing.Size(55, 13)
        Label67.TabIndex = 4
        Label67.Text = "Actual Cost"
        Label67.TextAlign = Nothing
        '
        'DmsTextBox47
        '
        DmsTextBox47.AIPrompt = ""
        DmsTextBox47.Amc = 67
        DmsTextBox47.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DmsTextBox47.Appearance.Options.UseFont = True
        DmsTextBox47.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        DmsTextBox47.DmsDataControl = Nothing
        DmsTextBox47.Enabled = False
        DmsTextBox47.HintText = ""
        DmsTextBox47.IsModified = False
        DmsTextBox47.IsSage = False
        DmsTextBox47.Location = New System.Drawing.Point(300, 40)
        DmsTextBox47.MultiLine = False
        DmsTextBox47.MultiLineSeperator = "ü"
        DmsTextBox47.Name = "DmsTextBox47"
        DmsTextBox47.Padding = New System.Windows.Forms.Padding(1)
        DmsTextBox47.Password = False
        DmsTextBox47.ReadOnly = False
        DmsTextBox47.RecordName = "Vehicle"
        DmsTextBox47.SelectionStart = 0
        DmsTextBox47.Size = New System.Drawing.Size(80, 24)
        DmsTextBox47.Svmc = 0
        DmsTextBox47.TabIndex = 26
        DmsTextBox47.Type = DorleVo.DmsTextBox.DataType.Numeric
        DmsTextBox47.Vmc = 0
        DmsTextBox47.WordWrap = False
        '
        'Label68
        '
        Label68.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Label68.ImageAlign = Nothing
        Label68.Location = New System.Drawing.Point(310, 24)
        Label68.Name = "Label68"
        Label68.Size = New System.Drawing.Size(70, 13)
        Label68.TabIndex = 2
        Label68.Text = "Expected Cost"
        Label68.TextAlign = Nothing
        '
        'DmsTextBox48
        '
        DmsTextBox48.AIPrompt = ""
        DmsTextBox48.Amc = 66
        DmsTextBox48.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DmsTextBox48.Appearance.Options.UseFont = True
        DmsTextBox48.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        DmsTextBox48.DmsDataControl = Nothing
        DmsTextBox48.Enabled = False
        DmsTextBox48.HintText = ""
        DmsTextBox48.IsModified = False
        DmsTextBox48.IsSage = False
        DmsTextBox48.Location = New System.Drawing.Point(16, 40)
        DmsTextBox48.MultiLine = False
        DmsTextBox48.MultiLineSeperator = "ü"
        DmsTextBox48.Name = "DmsTextBox48"
        DmsTextBox48.Padding = New System.Windows.Forms.Padding(1)
        DmsTextBox48.Password = False
        DmsTextBox48.ReadOnly = False
        DmsTextBox48.RecordName = "Vehicle"
        DmsTextBox48.SelectionStart = 0
        DmsTextBox48.Size = New System.Drawing.Size(278, 24)
        DmsTextBox48.Svmc = 0
        DmsTextBox48.TabIndex = 25
        DmsTextBox48.Type = DorleVo.DmsTextBox.DataType.Text
        DmsTextBox48.Vmc = 0
        DmsTextBox48.WordWrap = False
        '
        'Label69
        '
        Label69.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Label69.ImageAlign = Nothing
        Label69.Location = New System.Drawing.Point(16, 24)
        Label69.Name = "Label69"
        Label69.Size = New System.Drawing.Size(53, 13)
        Label69.TabIndex = 0
        Label69.Text = "Description"
        Label69.TextAlign = Nothing
        '
        'GroupBox2
        '
        GroupBox2.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(252, Byte), Integer))
        GroupBox2.Appearance.Options.UseBackColor = True
        GroupBox2.Controls.Add(DmsTextBox45)
        GroupBox2.Controls.Add(Label66)
        GroupBox2.Controls.Add(DmsTextBox43)
        GroupBox2.Controls.Add(Label65)
        GroupBox2.Controls.Add(DmsTextBox32)
        GroupBox2.Controls.Add(Label64)
        GroupBox2.Location = New System.Drawing.Point(477, 94)
        GroupBox2.Name = "GroupBox2"
        GroupBox2.Padding = New System.Windows.Forms.Padding(2)
        GroupBox2.Size = New System.Drawing.Size(467, 72)
        GroupBox2.TabIndex = 65
        GroupBox2.Text = "Road Fund Licence"
        '
        'DmsTextBox45
        '
        DmsTextBox45.AIPrompt = ""
        DmsTextBox45.Amc = 65
        DmsTextBox45.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DmsTextBox45.Appearance.Options.UseFont = True
        DmsTextBox45.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        DmsTextBox45.DmsDataControl = Nothing
        DmsTextBox45.Enabled = False
        DmsTextBox45.HintText = ""
        DmsTextBox45.IsModified = False
        DmsTextBox45.IsSage = False
        DmsTextBox45.Location = New System.Drawing.Point(380, 41)
        DmsTextBox45.MultiLine = False
        DmsTextBox45.MultiLineSeperator = "ü"
        DmsTextBox45.Name = "DmsTextBox45"
        DmsTextBox45.Padding = New System.Windows.Forms.Padding(1)
        DmsTextBox45.Password = False
        DmsTextBox45.ReadOnly = False
        DmsTextBox45.RecordName = "Vehicle"
        DmsTextBox45.SelectionStart = 0
        DmsTextBox45.Size = New System.Drawing.Size(80, 24)
        DmsTextBox45.Svmc = 0
        DmsTextBox45.TabIndex = 24
        DmsTextBox45.Type = DorleVo.DmsTextBox.DataType.Numeric
        DmsTextBox45.Vmc = 0
        DmsTextBox45.WordWrap = False
        '
        'Label66
        '
        Label66.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Label66.ImageAlign = Nothing
        Label66.Location = New System.Drawing.Point(405, 24)
        Label66.Name = "Label66"
        Label66.Size = New System.Drawing.Size(55, 13)
        Label66.TabIndex = 4
        Label66.Text = "Actual Cost"
        Label66.TextAlign = Nothing
        '
        'DmsTextBox43
        '
        DmsTextBox43.AIPrompt = ""
        DmsTextBox43.Amc = 64
        DmsTextBox43.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DmsTextBox43.Appearance.Options.UseFont = True
        DmsTextBox43.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        DmsTextBox43.DmsDataControl = Nothing
        DmsTextBox43.Enabled = False
        DmsTextBox43.HintText = ""
        DmsTextBox43.IsModified = False
        DmsTextBox43.IsSage = False
        DmsTextBox43.Location = New System.Drawing.Point(300, 41)
        DmsTextBox43.MultiLine = False
        DmsTextBox43.MultiLineSeperator = "ü"
        DmsTextBox43.Name = "DmsTextBox43"
        DmsTextBox43.Padding = New System.Windows.Forms.Padding(1)
        DmsTextBox43.Password = False
        DmsTextBox43.ReadOnly = False
        DmsTextBox43.RecordName = "Vehicle"
        DmsTextBox43.SelectionStart = 0
        DmsTextBox43.Size = New System.Drawing.Size(72, 24)
        DmsTextBox43.Svmc = 0
        DmsTextBox43.TabIndex = 23
        DmsTextBox43.Type = DorleVo.DmsTextBox.DataType.Numeric
        DmsTextBox43.Vmc = 0
        DmsTextBox43.WordWrap = False
        '
        'Label65
        '
        Label65.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Label65.ImageAlign = Nothing
        Label65.Location = New System.Drawing.Point(300, 22)
        Label65.Name = "Label65"
        Label65.Size = New System.Drawing.Size(70, 13)
        Label65.TabIndex = 2
        Label65.Text = "Expected Cost"
        Label65.TextAlign = Nothing
        '
        'DmsTextBox32
        '
        DmsTextBox32.AIPrompt = ""
        DmsTextBox32.Amc = 63
        DmsTextBox32.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DmsTextBox32.Appearance.Options.UseFont = True
        DmsTextBox32.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        DmsTextBox32.DmsDataControl = Nothing
        DmsTextBox32.Enabled = False
        DmsTextBox32.HintText = ""
        DmsTextBox32.IsModified = False
        DmsTextBox32.IsSage = False
        DmsTextBox32.Location = New System.Drawing.Point(16, 40)
        DmsTextBox32.MultiLine = False
        DmsTextBox32.MultiLineSeperator = "ü"
        DmsTextBox32.Name = "DmsTextBox32"
        DmsTextBox32.Padding = New System.Windows.Forms.Padding(1)
        DmsTextBox32.Password = False
        DmsTextBox32.ReadOnly = False
        DmsTextBox32.RecordName = "Vehicle"
        DmsTextBox32.SelectionStart = 0
        DmsTextBox32.Size = New System.Drawing.Size(278, 24)
        DmsTextBox32.Svmc = 0
        DmsTextBox32.TabIndex = 22
        DmsTextBox32.Type = DorleVo.DmsTextBox.DataType.Text
        DmsTextBox32.Vmc = 0
        DmsTextBox32.WordWrap = False
        '
        'Label64
        '
        Label64.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Label64.ImageAlign = Nothing
        Label64.Location = New System.Drawing.Point(16, 24)
        Label64.Name = "Label64"
        Label64.Size = New System.Drawing.Size(53, 13)
        Label64.TabIndex = 0
        Label64.Text = "Description"
        Label64.TextAlign = Nothing
        '
        'Label59
        '
        Label59.Appearance.Options.UseTextOptions = True
        Label59.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Label59.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Label59.ImageAlign = Nothing
        Label59.Location = New System.Drawing.Point(53, 70)
        Label59.Name = "Label59"
        Label59.Size = New System.Drawing.Size(70, 13)
        Label59.TabIndex = 63
        Label59.Text = "Our Order Ref"
        Label59.TextAlign = Nothing
        '
        'lblMarginType
        '
        lblMarginType.Appearance.Options.UseTextOptions = True
        lblMarginType.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        lblMarginType.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        lblMarginType.ImageAlign = Nothing
        lblMarginType.Location = New System.Drawing.Point(33, 317)
        lblMarginType.Name = "lblMarginType"
        lblMarginType.Size = New System.Drawing.Size(90, 13)
        lblMarginType.TabIndex = 61
        lblMarginType.Text = "Margin / Qualifying"
        lblMarginType.TextAlign = Nothing
        '
        'lblMarginPurchase
        '
        lblMarginPurchase.Appearance.Options.UseTextOptions = True
        lblMarginPurchase.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        lblMarginPurchase.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        lblMarginPurchase.ImageAlign = Nothing
        lblMarginPurchase.Location = New System.Drawing.Point(62, 287)
        lblMarginPurchase.Name = "lblMarginPurchase"
        lblMarginPurchase.Size = New System.Drawing.Size(61, 13)
        lblMarginPurchase.TabIndex = 57
        lblMarginPurchase.Text = "Margin  Price"
        lblMarginPurchase.TextAlign = Nothing
        '
        'Label6
        '
        Label6.Appearance.Options.UseTextOptions = True
        Label6.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Label6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Label6.ImageAlign = Nothing
        Label6.Location = New System.Drawing.Point(77, 254)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(46, 13)
        Label6.TabIndex = 52
        Label6.Text = "Adopted?"
        Label6.TextAlign = Nothing
        '
        'Label5
        '
        Label5.Appearance.Options.UseTextOptions = True
        Label5.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Label5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Label5.ImageAlign = Nothing
        Label5.Location = New System.Drawing.Point(54, 223)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(69, 13)
        Label5.TabIndex = 50
        Label5.Text = "Adoption Date"
        Label5.TextAlign = Nothing
        '
        'Label4
        '
        Label4.Appearance.Options.UseTextOptions = True
        Label4.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Label4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Label4.ImageAlign = Nothing
        Label4.Location = New System.Drawing.Point(35, 191)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(88, 13)
        Label4.TabIndex = 47
        Label4.Text = "Consignment Date"
        Label4.TextAlign = Nothing
        '
        'Label41
        '
        Label41.Appearance.Options.UseTextOptions = True
        Label41.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Label41.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Label41.ImageAlign = Nothing
        Label41.Location = New System.Drawing.Point(57, 99)
        Label41.Name = "Label41"
        Label41.Size = New System.Drawing.Size(66, 13)
        Label41.TabIndex = 41
        Label41.Text = "Date Ordered"
        Label41.TextAlign = Nothing
        '
        'Label21
        '
        Label21.Appearance.Options.UseTextOptions = True
        Label21.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Label21.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Label21.ImageAlign = Nothing
        Label21.Location = New System.Drawing.Point(33, 41)
        Label21.Name = "Label21"
        Label21.Size = New System.Drawing.Size(90, 13)
        Label21.TabIndex = 37
        Label21.Text = "Supplier Order Ref"
        Label21.TextAlign = Nothing
        '
        'Label40
        '
        Label40.Appearance.Options.UseTextOptions = True
        Label40.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Label40.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Label40.ImageAlign = Nothing
        Label40.Location = New System.Drawing.Point(61, 128)
        Label40.Name = "Label40"
        Label40.Size = New System.Drawing.Size(62, 13)
        Label40.TabIndex = 39
        Label40.Text = "Order Status"
        Label40.TextAlign = Nothing
        '
        'Label16
        '
        Label16.Appearance.Options.UseTextOptions = True
        Label16.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Label16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Label16.ImageAlign = Nothing
        Label16.Location = New System.Drawing.Point(85, 13)
        Label16.Name = "Label16"
        Label16.Size = New System.Drawing.Size(38, 13)
        Label16.TabIndex = 35
        Label16.Text = "Supplier"
        Label16.TextAlign = Nothing
        '
        'DmsTextBox3
        '
        DmsTextBox3.AIPrompt = ""
        DmsTextBox3.Amc = 39
        DmsTextBox3.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DmsTextBox3.Appearance.Options.UseFont = True
        DmsTextBox3.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        DmsTextBox3.DmsDataControl = Nothing
        DmsTextBox3.HintText = ""
        DmsTextBox3.IsModified = False
        DmsTextBox3.IsSage = False
        DmsTextBox3.Location = New System.Drawing.Point(129, 159)
        DmsTextBox3.MultiLine = False
        DmsTextBox3.MultiLineSeperator = "ü"
        DmsTextBox3.Name = "DmsTextBox3"
        DmsTextBox3.Padding = New System.Windows.Forms.Padding(1)
        DmsTextBox3.Password = False
        DmsTextBox3.ReadOnly = False
        DmsTextBox3.RecordName = "Vehicle"
        DmsTextBox3.SelectionStart = 0
        DmsTextBox3.Size = New System.Drawing.Size(96, 24)
        DmsTextBox3.Svmc = 0
        DmsTextBox3.TabIndex = 46
        DmsTextBox3.Type = DorleVo.DmsTextBox.DataType.Text
        DmsTextBox3.Vmc = 2
        DmsTextBox3.WordWrap = False
        '
        'DmsTextBox65
        '
        DmsTextBox65.AIPrompt = ""
        DmsTextBox65.Amc = 144
        DmsTextBox65.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DmsTextBox65.Appearance.Options.UseFont = True
        DmsTextBox65.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        DmsTextBox65.DmsDataControl = Nothing
        DmsTextBox65.Enabled = False
        DmsTextBox65.HintText = ""
        DmsTextBox65.IsModified = False
        DmsTextBox65.IsSage = False
        DmsTextBox65.Location = New System.Drawing.Point(129, 386)
        DmsTextBox65.MultiLine = False
        DmsTextBox65.MultiLineSeperator = "ü"
        DmsTextBox65.Name = "DmsTextBox65"
        DmsTextBox65.Padding = New System.Windows.Forms.Padding(1)
        DmsTextBox65.Password = False
        DmsTextBox65.ReadOnly = False
        DmsTextBox65.RecordName = "Vehicle"
        DmsTextBox65.SelectionStart = 0
        DmsTextBox65.Size = New System.Drawing.Size(168, 24)
        DmsTextBox65.Svmc = 0
        DmsTextBox65.TabIndex = 64
        DmsTextBox65.Type = DorleVo.DmsTextBox.DataType.Text
        DmsTextBox65.Vmc = 0
        DmsTextBox65.WordWrap = False
        '
        'txtVehicleType
        '
        txtVehicleType.AllowCreate = False
        txtVehicleType.Amc = 125
        txtVehicleType.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtVehicleType.Appearance.Options.UseFont = True
        txtVehicleType.CacheResults = False
        txtVehicleType.DefaultValue = "0"
        txtVehicleType.Description = New String() {"Car", "Commercial", "Tourer", "Motor Home", "Camper", "Holiday Home", "Boat", "Motorcycle"}
        txtVehicleType.DmsDataControl = Nothing
        txtVehicleType.DmsRecordName = "Vehicle"
        txtVehicleType.IsCompany = False
        txtVehicleType.Location = New System.Drawing.Point(128, 351)
        txtVehicleType.LookupAmc = "0"
        txtVehicleType.LookupData = ""
        txtVehicleType.LookupFileName = "PROFILE.TABLES"
        txtVehicleType.LookupItemName = Nothing
        txtVehicleType.Name = "txtVehicleType"
        txtVehicleType.Size = New System.Drawing.Size(168, 24)
        txtVehicleType.Svmc = 0
        txtVehicleType.TabIndex = 62
        txtVehicleType.Value = New String() {"0", "1", "2", "3", "4", "5", "6", "7"}
        txtVehicleType.Vmc = 0
        '
        'DmsTextBox35
        '
        DmsTextBox35.AIPrompt = ""
        DmsTextBox35.Amc = 101
        DmsTextBox35.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DmsTextBox35.Appearance.Options.UseFont = True
        DmsTextBox35.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        DmsTextBox35.DmsDataControl = Nothing
        DmsTextBox35.HintText = ""
        DmsTextBox35.IsModified = False
        DmsTextBox35.IsSage = False
        DmsTextBox35.Location = New System.Drawing.Point(129, 70)
        DmsTextBox35.MultiLine = False
        DmsTextBox35.MultiLineSeperator = "ü"
        DmsTextBox35.Name = "DmsTextBox35"
        DmsTextBox35.Padding = New System.Windows.Forms.Padding(1)
        DmsTextBox35.Password = False
        DmsTextBox35.ReadOnly = False
        DmsTextBox35.RecordName = "Vehicle"
        DmsTextBox35.SelectionStart = 0
        DmsTextBox35.Size = New System.Drawing.Size(96, 24)
        DmsTextBox35.Svmc = 0
        DmsTextBox35.TabIndex = 43
        DmsTextBox35.Type = DorleVo.DmsTextBox.DataType.Text
        DmsTextBox35.Vmc = 0
        DmsTextBox35.WordWrap = False
        '
        'txtMargin
        '
        txtMargin.AllowCreate = False
        txtMargin.Amc = 93
        txtMargin.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtMargin.Appearance.Options.UseFont = True
        txtMargin.CacheResults = False
        txtMargin.DefaultValue = ""
        txtMargin.Description = New String() {"Qualifying", "Margin"}
        txtMargin.DmsDataControl = Nothing
        txtMargin.DmsRecordName = "Vehicle"
        txtMargin.IsCompany = False
        txtMargin.Location = New System.Drawing.Point(128, 317)
        txtMargin.LookupAmc = "0"
        txtMargin.LookupData = ""
        txtMargin.LookupFileName = "PROFILE.TABLES"
        txtMargin.LookupItemName = Nothing
        txtMargin.Name = "txtMargin"
        txtMargin.Size = New System.Drawing.Size(128, 24)
        txtMargin.Svmc = 0
        txtMargin.TabIndex = 54
        txtMargin.Value = New String() {"0", "1"}
        txtMargin.Vmc = 0
        '
        'txtMarginPurchase
        '
        txtMarginPurchase.AIPrompt = ""
        txtMarginPurchase.Amc = 51
        txtMarginPurchase.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtMarginPurchase.Appearance.Options.UseFont = True
        txtMarginPurchase.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        txtMarginPurchase.DmsDataControl = Nothing
        txtMarginPurchase.HintText = ""
        txtMarginPurchase.IsModified = False
        txtMarginPurchase.IsSage = False
        txtMarginPurchase.Location = New System.Drawing.Point(129, 287)
        txtMarginPurchase.MultiLine = False
        txtMarginPurchase.MultiLineSeperator = "ü"
        txtMarginPurchase.Name = "txtMarginPurchase"
        txtMarginPurchase.Padding = New System.Windows.Forms.Padding(1)
        txtMarginPurchase.Password = False
        txtMarginPurchase.ReadOnly = False
        txtMarginPurchase.RecordName = "Vehicle"
        txtMarginPurchase.SelectionStart = 0
        txtMarginPurchase.Size = New System.Drawing.Size(96, 24)
        txtMarginPurchase.Svmc = 0
        txtMarginPurchase.TabIndex = 53
        txtMarginPurchase.Type = DorleVo.DmsTextBox.DataType.Numeric
        txtMarginPurchase.Vmc = 0
        txtMarginPurchase.WordWrap = False
        '
        'DmsLookup1
        '
        DmsLookup1.AllowCreate = False
        DmsLookup1.Amc = 43
        DmsLookup1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DmsLookup1.Appearance.Options.UseFont = True
        DmsLookup1.CacheResults = False
        DmsLookup1.DefaultValue = "0"
        DmsLookup1.Description = New String() {"Yes", "No"}
        DmsLookup1.DmsDataControl = Nothing
        DmsLookup1.DmsRecordName = "Vehicle"
        DmsLookup1.Enabled = False
        DmsLookup1.IsCompany = False
        DmsLookup1.Location = New System.Drawing.Point(129, 254)
        DmsLookup1.LookupAmc = "0"
        DmsLookup1.LookupData = ""
        DmsLookup1.LookupFileName = "PROFILE.TABLES"
        DmsLookup1.LookupItemName = Nothing
        DmsLookup1.Name = "DmsLookup1"
        DmsLookup1.Size = New System.Drawing.Size(96, 24)
        DmsLookup1.Svmc = 0
        DmsLookup1.TabIndex = 51
        DmsLookup1.Value = New String() {"1", "0"}
        DmsLookup1.Vmc = 0
        '
        'DmsTextBox24
        '
        DmsTextBox24.AIPrompt = ""
        DmsTextBox24.Amc = 42
        DmsTextBox24.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DmsTextBox24.Appearance.Options.UseFont = True
        DmsTextBox24.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        DmsTextBox24.DmsDataControl = Nothing
        DmsTextBox24.Enabled = False
        DmsTextBox24.HintText = ""
        DmsTextBox24.IsModified = False
        DmsTextBox24.IsSage = False
        DmsTextBox24.Location = New System.Drawing.Point(129, 223)
        DmsTextBox24.MultiLine = False
        DmsTextBox24.MultiLineSeperator = "ü"
        DmsTextBox24.Name = "DmsTextBox24"
        DmsTextBox24.Padding = New System.Windows.Forms.Padding(1)
        DmsTextBox24.Password = False
        DmsTextBox24.ReadOnly = False
        DmsTextBox24.RecordName = "Vehicle"
        DmsTextBox24.SelectionStart = 0
        DmsTextBox24.Size = New System.Drawing.Size(96, 24)
        DmsTextBox24.Svmc = 0
        DmsTextBox24.TabIndex = 49
        DmsTextBox24.Type = DorleVo.DmsTextBox.DataType.Date
        DmsTextBox24.Vmc = 0
        DmsTextBox24.WordWrap = False
        '
        'DmsTextBox23
        '
        DmsTextBox23.AIPrompt = ""
        DmsTextBox23.Amc = 40
        DmsTextBox23.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DmsTextBox23.Appearance.Options.UseFont = True
        DmsTextBox23.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        DmsTextBox23.DmsDataControl = Nothing
        DmsTextBox23.HintText = ""
        DmsTextBox23.IsModified = False
        DmsTextBox23.IsSage = False
        DmsTextBox23.Location = New System.Drawing.Point(129, 191)
        DmsTextBox23.MultiLine = False
        DmsTextBox23.MultiLineSeperator = "ü"
        DmsTextBox23.Name = "DmsTextBox23"
        DmsTextBox23.Padding = New System.Windows.Forms.Padding(1)
        DmsTextBox23.Password = False
        DmsTextBox23.ReadOnly = False
        DmsTextBox23.RecordName = "Vehicle"
        DmsTextBox23.SelectionStart = 0
        DmsTextBox23.Size = New System.Drawing.Size(96, 24)
        DmsTextBox23.Svmc = 0
        DmsTextBox23.TabIndex = 48
        DmsTextBox23.Type = DorleVo.DmsTextBox.DataType.Date
        DmsTextBox23.Vmc = 0
        DmsTextBox23.WordWrap = False
        '
        'DmsTextBox22
        '
        DmsTextBox22.AIPrompt = ""
        DmsTextBox22.Amc = 39
        DmsTextBox22.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DmsTextBox22.Appearance.Options.UseFont = True
        DmsTextBox22.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        DmsTextBox22.DmsDataControl = Nothing
        DmsTextBox22.HintText = ""
        DmsTextBox22.IsModified = False
        DmsTextBox22.IsSage = False
        DmsTextBox22.Location = New System.Drawing.Point(129, 128)
        DmsTextBox22.MultiLine = False
        DmsTextBox22.MultiLineSeperator = "ü"
        DmsTextBox22.Name = "DmsTextBox22"
        DmsTextBox22.Padding = New System.Windows.Forms.Padding(1)
        DmsTextBox22.Password = False
        DmsTextBox22.ReadOnly = False
        DmsTextBox22.RecordName = "Vehicle"
        DmsTextBox22.SelectionStart = 0
        DmsTextBox22.Size = New System.Drawing.Size(96, 24)
        DmsTextBox22.Svmc = 0
        DmsTextBox22.TabIndex = 45
        DmsTextBox22.Type = DorleVo.DmsTextBox.DataType.Text
        DmsTextBox22.Vmc = 1
        DmsTextBox22.WordWrap = False
        '
        'DmsTextBox21
        '
        DmsTextBox21.AIPrompt = ""
        DmsTextBox21.Amc = 37
        DmsTextBox21.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DmsTextBox21.Appearance.Options.UseFont = True
        DmsTextBox21.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        DmsTextBox21.DmsDataControl = Nothing
        DmsTextBox21.Enabled = False
        DmsTextBox21.HintText = ""
        DmsTextBox21.IsModified = False
        DmsTextBox21.IsSage = False
        DmsTextBox21.Location = New System.Drawing.Point(129, 99)
        DmsTextBox21.MultiLine = False
        DmsTextBox21.MultiLineSeperator = "ü"
        DmsTextBox21.Name = "DmsTextBox21"
        DmsTextBox21.Padding = New System.Windows.Forms.Padding(1)
        DmsTextBox21.Password = False
        DmsTextBox21.ReadOnly = False
        DmsTextBox21.RecordName = "Vehicle"
        DmsTextBox21.SelectionStart = 0
        DmsTextBox21.Size = New System.Drawing.Size(96, 24)
        DmsTextBox21.Svmc = 0
        DmsTextBox21.TabIndex = 44
        DmsTextBox21.Type = DorleVo.DmsTextBox.DataType.Date
        DmsTextBox21.Vmc = 0
        DmsTextBox21.WordWrap = False
        '
        'txtSupplier
        '
        txtSupplier.AIPrompt = ""
        txtSupplier.Amc = 38
        txtSupplier.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtSupplier.Appearance.Options.UseFont = True
        txtSupplier.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        txtSupplier.DmsDataControl = Nothing
        txtSupplier.Enabled = False
        txtSupplier.HintText = ""
        txtSupplier.IsModified = False
        txtSupplier.IsSage = False
        txtSupplier.Location = New System.Drawing.Point(129, 10)
        txtSupplier.MultiLine = False
        txtSupplier.MultiLineSeperator = "ü"
        txtSupplier.Name = "txtSupplier"
        txtSupplier.Padding = New System.Windows.Forms.Padding(1)
        txtSupplier.Password = False
        txtSupplier.ReadOnly = False
        txtSupplier.RecordName = "Vehicle"
        txtSupplier.SelectionStart = 0
        txtSupplier.Size = New System.Drawing.Size(176, 24)
        txtSupplier.Svmc = 0
        txtSupplier.TabIndex = 36
        txtSupplier.TabStop = False
        txtSupplier.Type = DorleVo.DmsTextBox.DataType.Text
        txtSupplier.Vmc = 1
        txtSupplier.WordWrap = False
        '
        'DmsTextBox20
        '
        DmsTextBox20.AIPrompt = ""
        DmsTextBox20.Amc = 12
        DmsTextBox20.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DmsTextBox20.Appearance.Options.UseFont = True
        DmsTextBox20.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        DmsTextBox20.DmsDataControl = Nothing
        DmsTextBox20.HintText = ""
        DmsTextBox20.IsModified = False
        DmsTextBox20.IsSage = False
        DmsTextBox20.Location = New System.Drawing.Point(129, 41)
        DmsTextBox20.MultiLine = False
        DmsTextBox20.MultiLineSeperator = "ü"
        DmsTextBox20.Name = "DmsTextBox20"
        DmsTextBox20.Padding = New System.Windows.Forms.Padding(1)
        DmsTextBox20.Password = False
        DmsTextBox20.ReadOnly = False
        DmsTextBox20.RecordName = "Vehicle"
        DmsTextBox20.SelectionStart = 0
        DmsTextBox20.Size = New System.Drawing.Size(96, 24)
        DmsTextBox20.Svmc = 0
        DmsTextBox20.TabIndex = 40
        DmsTextBox20.Type = DorleVo.DmsTextBox.DataType.Text
        DmsTextBox20.Vmc = 0
        DmsTextBox20.WordWrap = False
        '
        'TabDetails
        '
        TabDetails.Appearance.PageClient.BackColor = System.Drawing.Color.White
        TabDetails.Appearance.PageClient.Options.UseBackColor = True
        TabDetails.Controls.Add(LblSerial)
        TabDetails.Controls.Add(TxtSerialNumber)
        TabDetails.Controls.Add(CheckBox1)
        TabDetails.Controls.Add(txtSpareKeyNotes)
        TabDetails.Controls.Add(lblSpareKeyNotes)
        TabDetails.Controls.Add(DmsCheckBox26)
        TabDetails.Controls.Add(Label103)
        TabDetails.Controls.Add(DmsTextBox68)
        TabDetails.Controls.Add(DmsLabel18)
        TabDetails.Controls.Add(DmsLookup9)
        TabDetails.Controls.Add(DmsLabel16)
        TabDetails.Controls.Add(DmsTextBox83)
        TabDetails.Controls.Add(DmsCheckBox25)
        TabDetails.Controls.Add(DmsLabel15)
        TabDetails.Controls.Add(DmsTextBox82)
        TabDetails.Controls.Add(DmsCheckBox24)
        TabDetails.Controls.Add(DmsCheckBox23)
        TabDetails.Controls.Add(DmsLabel14)
        TabDetails.Controls.Add(DmsTextBox81)
        TabDetails.Controls.Add(DmsLabel13)
        TabDetails.Controls.Add(DmsTextBox80)
        TabDetails.Controls.Add(DmsCheckBox22)
        TabDetails.Controls.Add(DmsCheckBox21)
        TabDetails.Controls.Add(DmsCheckBox20)
        TabDetails.Controls.Add(DmsLookup7)
        TabDetails.Controls.Add(DmsLabel11)
        TabDetails.Controls.Add(DmsCheckBox13)
        TabDetails.Controls.Add(btnChangeLocation)
        TabDetails.Controls.Add(lblBoatName)
        TabDetails.Controls.Add(dmsTxtBoatName)
        TabDetails.Controls.Add(DmsLookup6)
        TabDetails.Controls.Add(VANDmsTextBox)
        TabDetails.Controls.Add(VANLabel)
        TabDetails.Controls.Add(DmsTextBox40)
        TabDetails.Controls.Add(Label93)
        TabDetails.Controls.Add(Label10)
        TabDetails.Controls.Add(DmsTextBox18)
        TabDetails.Controls.Add(DmsTextBox26)
        TabDetails.Controls.Add(Label8)
        TabDetails.Controls.Add(Label7)
        TabDetails.Controls.Add(DmsTextBox25)
        TabDetails.Controls.Add(DmsTextBox2)
        TabDetails.Controls.Add(DmsTextBox6)
        TabDetails.Controls.Add(Label34)
        TabDetails.Controls.Add(txtRegNo)
        TabDetails.Controls.Add(Label35)
        TabDetails.Controls.Add(Label12)
        TabDetails.Controls.Add(DmsTextBox9)
        TabDetails.Controls.Add(Label38)
        TabDetails.Controls.Add(Label39)
        TabDetails.Controls.Add(DmsTextBox10)
        TabDetails.Controls.Add(DmsTextBox7)
        TabDetails.Controls.Add(Label36)
        TabDetails.Controls.Add(Label37)
        TabDetails.Controls.Add(DmsTextBox8)
        TabDetails.Name = "TabDetails"
        TabDetails.Size = New System.Drawing.Size(1132, 602)
        TabDetails.Text = "Details"
        '
        'LblSerial
        '
        LblSerial.Appearance.Options.UseTextOptions = True
        LblSerial.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        LblSerial.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        LblSerial.ImageAlign = Nothing
        LblSerial.Location = New System.Drawing.Point(17, 490)
        LblSerial.Name = "LblSerial"
        LblSerial.Size = New System.Drawing.Size(85, 13)
        LblSerial.TabIndex = 181
        LblSerial.Text = "Manufacturer VIN"
        LblSerial.TextAlign = Nothing
        '
        'TxtSerialNumber
        '
        TxtSerialNumber.AIPrompt = ""
        TxtSerialNumber.Amc = 261
        TxtSerialNumber.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TxtSerialNumber.Appearance.Options.UseFont = True
        TxtSerialNumber.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        TxtSerialNumber.DmsDataControl = Nothing
        TxtSerialNumber.HintText = ""
        TxtSerialNumber.IsModified = False
        TxtSerialNumber.IsSage = False
        TxtSerialNumber.Location = New System.Drawing.Point(119, 490)
        TxtSerialNumber.MultiLine = False
        TxtSerialNumber.MultiLineSeperator = "ü"
        TxtSerialNumber.Name = "TxtSerialNumber"
        TxtSerialNumber.Padding = New System.Windows.Forms.Padding(1)
        TxtSerialNumber.Password = False
        TxtSerialNumber.ReadOnly = False
        TxtSerialNumber.RecordName = "Vehicle"
        TxtSerialNumber.SelectionStart = 0
        TxtSerialNumber.Size = New System.Drawing.Size(176, 24)
        TxtSerialNumber.Svmc = 0
        TxtSerialNumber.TabIndex = 182
        TxtSerialNumber.Type = DorleVo.DmsTextBox.DataType.Text
        TxtSerialNumber.Vmc = 0
        TxtSerialNumber.WordWrap = False
        '
        'CheckBox1
        '
        CheckBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        CheckBox1.AutoSize = True
        CheckBox1.Location = New System.Drawing.Point(1104, 573)
        CheckBox1.Name = "CheckBox1"
        CheckBox1.Size = New System.Drawing.Size(15, 14)
        CheckBox1.TabIndex = 180
        CheckBox1.UseVisualStyleBackColor = True
        '
        'txtSpareKeyNotes
        '
        txtSpareKeyNotes.AIPrompt = ""
        txtSpareKeyNotes.Amc = 211
        txtSpareKeyNotes.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        txtSpareKeyNotes.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    End Sub
End Class
