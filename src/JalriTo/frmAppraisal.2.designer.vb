Partial Class frmAppraisal
    Inherits TalvoTia.frmDmsBase

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Me.DmsTextBox10.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox10.Password = False
        Me.DmsTextBox10.ReadOnly = False
        Me.DmsTextBox10.RecordName = "Appraisal"
        Me.DmsTextBox10.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DmsTextBox10.SelectionStart = 0
        Me.DmsTextBox10.Size = New System.Drawing.Size(146, 24)
        Me.DmsTextBox10.Svmc = 0
        Me.DmsTextBox10.TabIndex = 133
        Me.DmsTextBox10.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox10.Vmc = 0
        Me.DmsTextBox10.WordWrap = False
        '
        'DmsLabel1
        '
        Me.DmsLabel1.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.DmsLabel1.Appearance.Options.UseBackColor = True
        Me.DmsLabel1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.DmsLabel1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel1.ImageAlign = Nothing
        Me.DmsLabel1.Location = New System.Drawing.Point(473, 121)
        Me.DmsLabel1.Name = "DmsLabel1"
        Me.DmsLabel1.Size = New System.Drawing.Size(42, 26)
        Me.DmsLabel1.TabIndex = 134
        Me.DmsLabel1.Text = "Trim Colour"
        Me.DmsLabel1.TextAlign = "MiddleRight"
        '
        'lblBoatName
        '
        Me.lblBoatName.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblBoatName.ImageAlign = Nothing
        Me.lblBoatName.Location = New System.Drawing.Point(44, 191)
        Me.lblBoatName.Name = "lblBoatName"
        Me.lblBoatName.Size = New System.Drawing.Size(52, 13)
        Me.lblBoatName.TabIndex = 132
        Me.lblBoatName.Text = "Boat Name"
        Me.lblBoatName.TextAlign = "MiddleRight"
        Me.lblBoatName.Visible = False
        '
        'dmsTxtBoatName
        '
        Me.dmsTxtBoatName.AIPrompt = ""
        Me.dmsTxtBoatName.Amc = 23
        Me.dmsTxtBoatName.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dmsTxtBoatName.Appearance.Options.UseFont = True
        Me.dmsTxtBoatName.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.dmsTxtBoatName.DmsDataControl = Nothing
        Me.dmsTxtBoatName.HintText = ""
        Me.dmsTxtBoatName.IsModified = False
        Me.dmsTxtBoatName.IsSage = False
        Me.dmsTxtBoatName.Location = New System.Drawing.Point(129, 186)
        Me.dmsTxtBoatName.MultiLine = False
        Me.dmsTxtBoatName.MultiLineSeperator = "ü"
        Me.dmsTxtBoatName.Name = "dmsTxtBoatName"
        Me.dmsTxtBoatName.Padding = New System.Windows.Forms.Padding(1)
        Me.dmsTxtBoatName.Password = False
        Me.dmsTxtBoatName.ReadOnly = False
        Me.dmsTxtBoatName.RecordName = "Appraisal"
        Me.dmsTxtBoatName.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.dmsTxtBoatName.SelectionStart = 0
        Me.dmsTxtBoatName.Size = New System.Drawing.Size(296, 24)
        Me.dmsTxtBoatName.Svmc = 0
        Me.dmsTxtBoatName.TabIndex = 14
        Me.dmsTxtBoatName.Type = DorleVo.DmsTextBox.DataType.All
        Me.dmsTxtBoatName.Visible = False
        Me.dmsTxtBoatName.Vmc = 0
        Me.dmsTxtBoatName.WordWrap = False
        '
        'DmsTextBox7
        '
        Me.DmsTextBox7.AIPrompt = ""
        Me.DmsTextBox7.Amc = 220
        Me.DmsTextBox7.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox7.Appearance.Options.UseFont = True
        Me.DmsTextBox7.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox7.DmsDataControl = Nothing
        Me.DmsTextBox7.HintText = ""
        Me.DmsTextBox7.IsModified = False
        Me.DmsTextBox7.IsSage = False
        Me.DmsTextBox7.Location = New System.Drawing.Point(567, 186)
        Me.DmsTextBox7.MultiLine = False
        Me.DmsTextBox7.MultiLineSeperator = "ü"
        Me.DmsTextBox7.Name = "DmsTextBox7"
        Me.DmsTextBox7.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox7.Password = False
        Me.DmsTextBox7.ReadOnly = False
        Me.DmsTextBox7.RecordName = "Appraisal"
        Me.DmsTextBox7.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DmsTextBox7.SelectionStart = 0
        Me.DmsTextBox7.Size = New System.Drawing.Size(64, 24)
        Me.DmsTextBox7.Svmc = 0
        Me.DmsTextBox7.TabIndex = 15
        Me.DmsTextBox7.Type = DorleVo.DmsTextBox.DataType.FormattedNumber
        Me.DmsTextBox7.Vmc = 0
        Me.DmsTextBox7.WordWrap = False
        '
        'Label71
        '
        Me.Label71.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.Label71.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label71.ImageAlign = Nothing
        Me.Label71.Location = New System.Drawing.Point(473, 184)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(87, 26)
        Me.Label71.TabIndex = 47
        Me.Label71.Text = "Number of Previous Owners"
        Me.Label71.TextAlign = "MiddleRight"
        '
        'dmsTxtVIN
        '
        Me.dmsTxtVIN.AIPrompt = ""
        Me.dmsTxtVIN.Amc = 17
        Me.dmsTxtVIN.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dmsTxtVIN.Appearance.Options.UseFont = True
        Me.dmsTxtVIN.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.dmsTxtVIN.DmsDataControl = Nothing
        Me.dmsTxtVIN.HintText = ""
        Me.dmsTxtVIN.IsModified = False
        Me.dmsTxtVIN.IsSage = False
        Me.dmsTxtVIN.Location = New System.Drawing.Point(129, 154)
        Me.dmsTxtVIN.MultiLine = False
        Me.dmsTxtVIN.MultiLineSeperator = "ü"
        Me.dmsTxtVIN.Name = "dmsTxtVIN"
        Me.dmsTxtVIN.Padding = New System.Windows.Forms.Padding(1)
        Me.dmsTxtVIN.Password = False
        Me.dmsTxtVIN.ReadOnly = False
        Me.dmsTxtVIN.RecordName = "Appraisal"
        Me.dmsTxtVIN.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.dmsTxtVIN.SelectionStart = 0
        Me.dmsTxtVIN.Size = New System.Drawing.Size(296, 25)
        Me.dmsTxtVIN.Svmc = 0
        Me.dmsTxtVIN.TabIndex = 16
        Me.dmsTxtVIN.Type = DorleVo.DmsTextBox.DataType.Text
        Me.dmsTxtVIN.Vmc = 0
        Me.dmsTxtVIN.WordWrap = False
        '
        'Label35
        '
        Me.Label35.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.Label35.Appearance.Options.UseBackColor = True
        Me.Label35.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label35.ImageAlign = Nothing
        Me.Label35.Location = New System.Drawing.Point(17, 124)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(85, 13)
        Me.Label35.TabIndex = 28
        Me.Label35.Text = "Layout (Caravan)"
        Me.Label35.TextAlign = "MiddleRight"
        '
        'dmsTxtMileage
        '
        Me.dmsTxtMileage.AIPrompt = ""
        Me.dmsTxtMileage.Amc = 24
        Me.dmsTxtMileage.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dmsTxtMileage.Appearance.Options.UseFont = True
        Me.dmsTxtMileage.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.dmsTxtMileage.DmsDataControl = Nothing
        Me.dmsTxtMileage.HintText = ""
        Me.dmsTxtMileage.IsModified = False
        Me.dmsTxtMileage.IsSage = False
        Me.dmsTxtMileage.Location = New System.Drawing.Point(321, 124)
        Me.dmsTxtMileage.MultiLine = False
        Me.dmsTxtMileage.MultiLineSeperator = "ü"
        Me.dmsTxtMileage.Name = "dmsTxtMileage"
        Me.dmsTxtMileage.Padding = New System.Windows.Forms.Padding(1)
        Me.dmsTxtMileage.Password = False
        Me.dmsTxtMileage.ReadOnly = False
        Me.dmsTxtMileage.RecordName = "Appraisal"
        Me.dmsTxtMileage.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.dmsTxtMileage.SelectionStart = 0
        Me.dmsTxtMileage.Size = New System.Drawing.Size(104, 24)
        Me.dmsTxtMileage.Svmc = 0
        Me.dmsTxtMileage.TabIndex = 12
        Me.dmsTxtMileage.Type = DorleVo.DmsTextBox.DataType.FormattedNumber
        Me.dmsTxtMileage.Vmc = 0
        Me.dmsTxtMileage.WordWrap = False
        '
        'Label33
        '
        Me.Label33.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.Label33.Appearance.Options.UseBackColor = True
        Me.Label33.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label33.ImageAlign = Nothing
        Me.Label33.Location = New System.Drawing.Point(271, 93)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(31, 13)
        Me.Label33.TabIndex = 26
        Me.Label33.Text = "Colour"
        Me.Label33.TextAlign = "MiddleRight"
        '
        'Label6
        '
        Me.Label6.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Appearance.Options.UseBackColor = True
        Me.Label6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label6.ImageAlign = Nothing
        Me.Label6.Location = New System.Drawing.Point(41, 64)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(57, 13)
        Me.Label6.TabIndex = 17
        Me.Label6.Text = "Make/Model"
        Me.Label6.TextAlign = "MiddleRight"
        '
        'Label30
        '
        Me.Label30.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.Label30.Appearance.Options.UseBackColor = True
        Me.Label30.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label30.ImageAlign = Nothing
        Me.Label30.Location = New System.Drawing.Point(265, 124)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(36, 13)
        Me.Label30.TabIndex = 15
        Me.Label30.Text = "Mileage"
        Me.Label30.TextAlign = "MiddleRight"
        '
        'dmsTxtTrim
        '
        Me.dmsTxtTrim.AIPrompt = ""
        Me.dmsTxtTrim.Amc = 14
        Me.dmsTxtTrim.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dmsTxtTrim.Appearance.Options.UseFont = True
        Me.dmsTxtTrim.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.dmsTxtTrim.DmsDataControl = Nothing
        Me.dmsTxtTrim.HintText = ""
        Me.dmsTxtTrim.IsModified = False
        Me.dmsTxtTrim.IsSage = False
        Me.dmsTxtTrim.Location = New System.Drawing.Point(567, 93)
        Me.dmsTxtTrim.MultiLine = False
        Me.dmsTxtTrim.MultiLineSeperator = "ü"
        Me.dmsTxtTrim.Name = "dmsTxtTrim"
        Me.dmsTxtTrim.Padding = New System.Windows.Forms.Padding(1)
        Me.dmsTxtTrim.Password = False
        Me.dmsTxtTrim.ReadOnly = False
        Me.dmsTxtTrim.RecordName = "Appraisal"
        Me.dmsTxtTrim.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.dmsTxtTrim.SelectionStart = 0
        Me.dmsTxtTrim.Size = New System.Drawing.Size(146, 24)
        Me.dmsTxtTrim.Svmc = 0
        Me.dmsTxtTrim.TabIndex = 10
        Me.dmsTxtTrim.Type = DorleVo.DmsTextBox.DataType.Text
        Me.dmsTxtTrim.Vmc = 0
        Me.dmsTxtTrim.WordWrap = False
        '
        'Label39
        '
        Me.Label39.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.Label39.Appearance.Options.UseBackColor = True
        Me.Label39.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label39.ImageAlign = Nothing
        Me.Label39.Location = New System.Drawing.Point(257, 32)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(45, 13)
        Me.Label39.TabIndex = 38
        Me.Label39.Text = "Reg Date"
        Me.Label39.TextAlign = "MiddleRight"
        '
        'QualaVelType
        '
        Me.QualaVelType.allowAll = False
        Me.QualaVelType.Amc = 10
        Me.QualaVelType.BackColor = System.Drawing.Color.White
        Me.QualaVelType.DefaultValue = "0"
        Me.QualaVelType.DmsDataControl = Nothing
        Me.QualaVelType.DmsRecordName = "Appraisal"
        Me.QualaVelType.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QualaVelType.Location = New System.Drawing.Point(129, 93)
        Me.QualaVelType.Name = "QualaVelType"
        Me.QualaVelType.Size = New System.Drawing.Size(104, 24)
        Me.QualaVelType.Svmc = 0
        Me.QualaVelType.TabIndex = 8
        Me.QualaVelType.Vmc = 0
        '
        'DmsCheckBox5
        '
        Me.DmsCheckBox5.Amc = 62
        Me.DmsCheckBox5.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.DmsCheckBox5.DmsDataControl = Nothing
        Me.DmsCheckBox5.enabled = True
        Me.DmsCheckBox5.FlatStyle = "Flat"
        Me.DmsCheckBox5.Location = New System.Drawing.Point(81, 227)
        Me.DmsCheckBox5.Name = "DmsCheckBox5"
        Me.DmsCheckBox5.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox5.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox5.Properties.Appearance.Options.UseForeColor = True
        Me.DmsCheckBox5.Properties.Caption = "VAT Qualifying"
        Me.DmsCheckBox5.RecordName = "Appraisal"
        Me.DmsCheckBox5.Size = New System.Drawing.Size(104, 19)
        Me.DmsCheckBox5.Svmc = 0
        Me.DmsCheckBox5.TabIndex = 17
        Me.DmsCheckBox5.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DmsCheckBox5.TextImageRelation = Nothing
        Me.DmsCheckBox5.UseVisualStyleBackColor = False
        Me.DmsCheckBox5.Vmc = 0
        '
        'Label43
        '
        Me.Label43.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.Label43.Appearance.Options.UseBackColor = True
        Me.Label43.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label43.ImageAlign = Nothing
        Me.Label43.Location = New System.Drawing.Point(473, 32)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(38, 13)
        Me.Label43.TabIndex = 46
        Me.Label43.Text = "Svc Hist"
        Me.Label43.TextAlign = "MiddleRight"
        '
        'DmsModel
        '
        Me.DmsModel.Amc = 11
        Me.DmsModel.BackColor = System.Drawing.Color.Transparent
        Me.DmsModel.Boat = False
        Me.DmsModel.Caravan = False
        Me.DmsModel.DmsDataControl = Nothing
        Me.DmsModel.Location = New System.Drawing.Point(129, 64)
        Me.DmsModel.MultiValued = True
        Me.DmsModel.Name = "DmsModel"
        Me.DmsModel.PriceListOnly = False
        Me.DmsModel.ReadOnly = True
        Me.DmsModel.RecordName = "Appraisal"
        Me.DmsModel.Size = New System.Drawing.Size(584, 24)
        Me.DmsModel.Svmc = 0
        Me.DmsModel.TabIndex = 7
        Me.DmsModel.VehicleType = Nothing
        Me.DmsModel.ViewOnly = True
        Me.DmsModel.Vmc = 1
        '
        'dmsTxtRegDate
        '
        Me.dmsTxtRegDate.AIPrompt = ""
        Me.dmsTxtRegDate.Amc = 18
        Me.dmsTxtRegDate.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dmsTxtRegDate.Appearance.Options.UseFont = True
        Me.dmsTxtRegDate.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.dmsTxtRegDate.DmsDataControl = Nothing
        Me.dmsTxtRegDate.HintText = ""
        Me.dmsTxtRegDate.IsModified = False
        Me.dmsTxtRegDate.IsSage = False
        Me.dmsTxtRegDate.Location = New System.Drawing.Point(321, 32)
        Me.dmsTxtRegDate.MultiLine = False
        Me.dmsTxtRegDate.MultiLineSeperator = "ü"
        Me.dmsTxtRegDate.Name = "dmsTxtRegDate"
        Me.dmsTxtRegDate.Padding = New System.Windows.Forms.Padding(1)
        Me.dmsTxtRegDate.Password = False
        Me.dmsTxtRegDate.ReadOnly = False
        Me.dmsTxtRegDate.RecordName = "Appraisal"
        Me.dmsTxtRegDate.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.dmsTxtRegDate.SelectionStart = 0
        Me.dmsTxtRegDate.Size = New System.Drawing.Size(104, 25)
        Me.dmsTxtRegDate.Svmc = 0
        Me.dmsTxtRegDate.TabIndex = 5
        Me.dmsTxtRegDate.Type = DorleVo.DmsTextBox.DataType.PrettyDate
        Me.dmsTxtRegDate.Vmc = 0
        Me.dmsTxtRegDate.WordWrap = False
        '
        'Label31
        '
        Me.Label31.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label31.ImageAlign = Nothing
        Me.Label31.Location = New System.Drawing.Point(81, 159)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(17, 13)
        Me.Label31.TabIndex = 19
        Me.Label31.Text = "VIN"
        Me.Label31.TextAlign = "MiddleRight"
        '
        'dmsTxtReg
        '
        Me.dmsTxtReg.AIPrompt = ""
        Me.dmsTxtReg.Amc = 12
        Me.dmsTxtReg.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dmsTxtReg.Appearance.Options.UseFont = True
        Me.dmsTxtReg.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.dmsTxtReg.DmsDataControl = Nothing
        Me.dmsTxtReg.HintText = ""
        Me.dmsTxtReg.IsModified = False
        Me.dmsTxtReg.IsSage = False
        Me.dmsTxtReg.Location = New System.Drawing.Point(129, 32)
        Me.dmsTxtReg.MultiLine = False
        Me.dmsTxtReg.MultiLineSeperator = "ü"
        Me.dmsTxtReg.Name = "dmsTxtReg"
        Me.dmsTxtReg.Padding = New System.Windows.Forms.Padding(1)
        Me.dmsTxtReg.Password = False
        Me.dmsTxtReg.ReadOnly = False
        Me.dmsTxtReg.RecordName = "Appraisal"
        Me.dmsTxtReg.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.dmsTxtReg.SelectionStart = 0
        Me.dmsTxtReg.Size = New System.Drawing.Size(104, 27)
        Me.dmsTxtReg.Svmc = 0
        Me.dmsTxtReg.TabIndex = 4
        Me.dmsTxtReg.Type = DorleVo.DmsTextBox.DataType.Text
        Me.dmsTxtReg.Vmc = 0
        Me.dmsTxtReg.WordWrap = False
        '
        'Label32
        '
        Me.Label32.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.Label32.Appearance.Options.UseBackColor = True
        Me.Label32.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label32.ImageAlign = Nothing
        Me.Label32.Location = New System.Drawing.Point(41, 32)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(63, 13)
        Me.Label32.TabIndex = 24
        Me.Label32.Text = "Reg/CRIS No"
        Me.Label32.TextAlign = "MiddleRight"
        '
        'dmsLuServHist
        '
        Me.dmsLuServHist.AllowCreate = True
        Me.dmsLuServHist.Amc = 201
        Me.dmsLuServHist.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dmsLuServHist.Appearance.Options.UseFont = True
        Me.dmsLuServHist.CacheResults = False
        Me.dmsLuServHist.DefaultValue = Nothing
        Me.dmsLuServHist.Description = Nothing
        Me.dmsLuServHist.DmsDataControl = Nothing
        Me.dmsLuServHist.DmsRecordName = "Appraisal"
        Me.dmsLuServHist.IsCompany = False
        Me.dmsLuServHist.Location = New System.Drawing.Point(567, 31)
        Me.dmsLuServHist.LookupAmc = "1"
        Me.dmsLuServHist.LookupData = ""
        Me.dmsLuServHist.LookupFileName = "DMS.TEXT"
        Me.dmsLuServHist.LookupItemName = "SERVICE.HISTORY"
        Me.dmsLuServHist.Name = "dmsLuServHist"
        Me.dmsLuServHist.Size = New System.Drawing.Size(146, 24)
        Me.dmsLuServHist.Svmc = 0
        Me.dmsLuServHist.TabIndex = 6
        Me.dmsLuServHist.Value = Nothing
        Me.dmsLuServHist.Vmc = 0
        '
        'DmsCheckBox8
        '
        Me.DmsCheckBox8.Amc = 66
        Me.DmsCheckBox8.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox8.DmsDataControl = Nothing
        Me.DmsCheckBox8.enabled = True
        Me.DmsCheckBox8.FlatStyle = "Flat"
        Me.DmsCheckBox8.Location = New System.Drawing.Point(530, 227)
        Me.DmsCheckBox8.Name = "DmsCheckBox8"
        Me.DmsCheckBox8.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox8.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox8.Properties.Appearance.Options.UseForeColor = True
        Me.DmsCheckBox8.Properties.Caption = "Paint && Upholstery Cert"
        Me.DmsCheckBox8.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox8.RecordName = "Appraisal"
        Me.DmsCheckBox8.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.DmsCheckBox8.Size = New System.Drawing.Size(143, 19)
        Me.DmsCheckBox8.Svmc = 0
        Me.DmsCheckBox8.TabIndex = 13
        Me.DmsCheckBox8.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DmsCheckBox8.TextImageRelation = Nothing
        Me.DmsCheckBox8.UseVisualStyleBackColor = False
        Me.DmsCheckBox8.Vmc = 0
        '
        'Label36
        '
        Me.Label36.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.Label36.Appearance.Options.UseBackColor = True
        Me.Label36.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label36.ImageAlign = Nothing
        Me.Label36.Location = New System.Drawing.Point(473, 93)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(20, 13)
        Me.Label36.TabIndex = 32
        Me.Label36.Text = "Trim"
        Me.Label36.TextAlign = "MiddleRight"
        '
        'dmsTxtColour
        '
        Me.dmsTxtColour.AIPrompt = ""
        Me.dmsTxtColour.Amc = 13
        Me.dmsTxtColour.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dmsTxtColour.Appearance.Options.UseFont = True
        Me.dmsTxtColour.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.dmsTxtColour.DmsDataControl = Nothing
        Me.dmsTxtColour.HintText = ""
        Me.dmsTxtColour.IsModified = False
        Me.dmsTxtColour.IsSage = False
        Me.dmsTxtColour.Location = New System.Drawing.Point(321, 93)
        Me.dmsTxtColour.MultiLine = False
        Me.dmsTxtColour.MultiLineSeperator = "ü"
        Me.dmsTxtColour.Name = "dmsTxtColour"
        Me.dmsTxtColour.Padding = New System.Windows.Forms.Padding(1)
        Me.dmsTxtColour.Password = False
        Me.dmsTxtColour.ReadOnly = False
        Me.dmsTxtColour.RecordName = "Appraisal"
        Me.dmsTxtColour.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.dmsTxtColour.SelectionStart = 0
        Me.dmsTxtColour.Size = New System.Drawing.Size(104, 24)
        Me.dmsTxtColour.Svmc = 0
        Me.dmsTxtColour.TabIndex = 9
        Me.dmsTxtColour.Type = DorleVo.DmsTextBox.DataType.Text
        Me.dmsTxtColour.Vmc = 0
        Me.dmsTxtColour.WordWrap = False
        '
        'dmsLuLayout
        '
        Me.dmsLuLayout.AllowCreate = False
        Me.dmsLuLayout.Amc = 224
        Me.dmsLuLayout.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dmsLuLayout.Appearance.Options.UseFont = True
        Me.dmsLuLayout.CacheResults = False
        Me.dmsLuLayout.DefaultValue = Nothing
        Me.dmsLuLayout.Description = Nothing
        Me.dmsLuLayout.DmsDataControl = Nothing
        Me.dmsLuLayout.DmsRecordName = "Appraisal"
        Me.dmsLuLayout.IsCompany = False
        Me.dmsLuLayout.Location = New System.Drawing.Point(129, 124)
        Me.dmsLuLayout.LookupAmc = "0"
        Me.dmsLuLayout.LookupData = ""
        Me.dmsLuLayout.LookupFileName = "TEXT"
        Me.dmsLuLayout.LookupItemName = "CARAVAN.LAYOUTS"
        Me.dmsLuLayout.Name = "dmsLuLayout"
        Me.dmsLuLayout.Size = New System.Drawing.Size(104, 32)
        Me.dmsLuLayout.Svmc = 0
        Me.dmsLuLayout.TabIndex = 11
        Me.dmsLuLayout.Value = Nothing
        Me.dmsLuLayout.Vmc = 0
        '
        'Label4
        '
        Me.Label4.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Appearance.Options.UseBackColor = True
        Me.Label4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label4.ImageAlign = Nothing
        Me.Label4.Location = New System.Drawing.Point(81, 93)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(24, 13)
        Me.Label4.TabIndex = 22
        Me.Label4.Text = "Type"
        Me.Label4.TextAlign = "MiddleRight"
        '
        'DmsCheckBox1
        '
        Me.DmsCheckBox1.Amc = 59
        Me.DmsCheckBox1.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.DmsCheckBox1.DmsDataControl = Nothing
        Me.DmsCheckBox1.enabled = True
        Me.DmsCheckBox1.FlatStyle = "Flat"
        Me.DmsCheckBox1.Location = New System.Drawing.Point(193, 227)
        Me.DmsCheckBox1.Name = "DmsCheckBox1"
        Me.DmsCheckBox1.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox1.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox1.Properties.Appearance.Options.UseForeColor = True
        Me.DmsCheckBox1.Properties.Caption = "Imported Vehicle"
        Me.DmsCheckBox1.RecordName = "Appraisal"
        Me.DmsCheckBox1.Size = New System.Drawing.Size(120, 19)
        Me.DmsCheckBox1.Svmc = 0
        Me.DmsCheckBox1.TabIndex = 18
        Me.DmsCheckBox1.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DmsCheckBox1.TextImageRelation = Nothing
        Me.DmsCheckBox1.UseVisualStyleBackColor = False
        Me.DmsCheckBox1.Vmc = 0
        '
        'gbMainComments
        '
        Me.gbMainComments.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gbMainComments.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.gbMainComments.Appearance.Options.UseBackColor = True
        Me.gbMainComments.Controls.Add(Me.DmsTextBox1)
        Me.gbMainComments.Location = New System.Drawing.Point(772, 9)
        Me.gbMainComments.Name = "gbMainComments"
        Me.gbMainComments.Padding = New System.Windows.Forms.Padding(2)
        Me.gbMainComments.Size = New System.Drawing.Size(518, 267)
        Me.gbMainComments.TabIndex = 49
        Me.gbMainComments.Text = "General Comments"
        '
        'DmsTextBox1
        '
        Me.DmsTextBox1.AIPrompt = ""
        Me.DmsTextBox1.Amc = 69
        Me.DmsTextBox1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DmsTextBox1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox1.Appearance.Options.UseFont = True
        Me.DmsTextBox1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox1.DmsDataControl = Nothing
        Me.DmsTextBox1.HintText = ""
        Me.DmsTextBox1.IsModified = False
        Me.DmsTextBox1.IsSage = False
        Me.DmsTextBox1.Location = New System.Drawing.Point(8, 24)
        Me.DmsTextBox1.MultiLine = True
        Me.DmsTextBox1.MultiLineSeperator = "ü"
        Me.DmsTextBox1.Name = "DmsTextBox1"
        Me.DmsTextBox1.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox1.Password = False
        Me.DmsTextBox1.ReadOnly = False
        Me.DmsTextBox1.RecordName = "Appraisal"
        Me.DmsTextBox1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DmsTextBox1.SelectionStart = 0
        Me.DmsTextBox1.Size = New System.Drawing.Size(503, 235)
        Me.DmsTextBox1.Svmc = 0
        Me.DmsTextBox1.TabIndex = 19
        Me.DmsTextBox1.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox1.Vmc = 0
        Me.DmsTextBox1.WordWrap = False
        '
        'gbCondDates
        '
        Me.gbCondDates.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.gbCondDates.Appearance.Options.UseBackColor = True
        Me.gbCondDates.Controls.Add(Me.DmsTextBox25)
        Me.gbCondDates.Controls.Add(Me.Label59)
        Me.gbCondDates.Controls.Add(Me.dmsTxtWarrantyExp)
        Me.gbCondDates.Controls.Add(Me.Label81)
        Me.gbCondDates.Controls.Add(Me.dmsTxtmotExpires)
        Me.gbCondDates.Controls.Add(Me.Label77)
        Me.gbCondDates.Controls.Add(Me.DmsTextBox27)
        Me.gbCondDates.Controls.Add(Me.Label44)
        Me.gbCondDates.Location = New System.Drawing.Point(647, 284)
        Me.gbCondDates.Name = "gbCondDates"
        Me.gbCondDates.Padding = New System.Windows.Forms.Padding(2)
        Me.gbCondDates.Size = New System.Drawing.Size(352, 168)
        Me.gbCondDates.TabIndex = 51
        Me.gbCondDates.Text = "Important Dates"
        '
        'DmsTextBox25
        '
        Me.DmsTextBox25.AIPrompt = ""
        Me.DmsTextBox25.Amc = 20
        Me.DmsTextBox25.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DmsTextBox25.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox25.Appearance.Options.UseFont = True
        Me.DmsTextBox25.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox25.DmsDataControl = Nothing
        Me.DmsTextBox25.HintText = ""
        Me.DmsTextBox25.IsModified = False
        Me.DmsTextBox25.IsSage = False
        Me.DmsTextBox25.Location = New System.Drawing.Point(224, 64)
        Me.DmsTextBox25.MultiLine = False
        Me.DmsTextBox25.MultiLineSeperator = "ü"
        Me.DmsTextBox25.Name = "DmsTextBox25"
        Me.DmsTextBox25.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox25.Password = False
        Me.DmsTextBox25.ReadOnly = False
        Me.DmsTextBox25.RecordName = "Appraisal"
        Me.DmsTextBox25.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DmsTextBox25.SelectionStart = 0
        Me.DmsTextBox25.Size = New System.Drawing.Size(112, 25)
        Me.DmsTextBox25.Svmc = 0
        Me.DmsTextBox25.TabIndex = 30
        Me.DmsTextBox25.Type = DorleVo.DmsTextBox.DataType.PrettyDate
        Me.DmsTextBox25.Vmc = 0
        Me.DmsTextBox25.WordWrap = False
        '
        'Label59
        '
        Me.Label59.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label59.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.Appearance.Options.UseFont = True
        Me.Label59.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label59.ImageAlign = Nothing
        Me.Label59.Location = New System.Drawing.Point(120, 96)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(80, 13)
        Me.Label59.TabIndex = 0
        Me.Label59.Text = "Warranty Expires"
        Me.Label59.TextAlign = "MiddleRight"
        '
        'dmsTxtWarrantyExp
        '
        Me.dmsTxtWarrantyExp.AIPrompt = ""
        Me.dmsTxtWarrantyExp.Amc = 19
        Me.dmsTxtWarrantyExp.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dmsTxtWarrantyExp.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dmsTxtWarrantyExp.Appearance.Options.UseFont = True
        Me.dmsTxtWarrantyExp.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.dmsTxtWarrantyExp.DmsDataControl = Nothing
        Me.dmsTxtWarrantyExp.HintText = ""
        Me.dmsTxtWarrantyExp.IsModified = False
        Me.dmsTxtWarrantyExp.IsSage = False
        Me.dmsTxtWarrantyExp.Location = New System.Drawing.Point(224, 96)
        Me.dmsTxtWarrantyExp.MultiLine = False
        Me.dmsTxtWarrantyExp.MultiLineSeperator = "ü"
        Me.dmsTxtWarrantyExp.Name = "dmsTxtWarrantyExp"
        Me.dmsTxtWarrantyExp.Padding = New System.Windows.Forms.Padding(1)
        Me.dmsTxtWarrantyExp.Password = False
        Me.dmsTxtWarrantyExp.ReadOnly = False
        Me.dmsTxtWarrantyExp.RecordName = "Appraisal"
        Me.dmsTxtWarrantyExp.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.dmsTxtWarrantyExp.SelectionStart = 0
        Me.dmsTxtWarrantyExp.Size = New System.Drawing.Size(112, 24)
        Me.dmsTxtWarrantyExp.Svmc = 0
        Me.dmsTxtWarrantyExp.TabIndex = 31
        Me.dmsTxtWarrantyExp.Type = DorleVo.DmsTextBox.DataType.PrettyDate
        Me.dmsTxtWarrantyExp.Vmc = 0
        Me.dmsTxtWarrantyExp.WordWrap = False
        '
        'Label81
        '
        Me.Label81.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label81.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label81.Appearance.Options.UseFont = True
        Me.Label81.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label81.ImageAlign = Nothing
        Me.Label81.Location = New System.Drawing.Point(136, 32)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(61, 13)
        Me.Label81.TabIndex = 65
        Me.Label81.Text = "MOT Expires"
        Me.Label81.TextAlign = "MiddleRight"
        '
        'dmsTxtmotExpires
        '
        Me.dmsTxtmotExpires.AIPrompt = ""
        Me.dmsTxtmotExpires.Amc = 21
        Me.dmsTxtmotExpires.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dmsTxtmotExpires.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dmsTxtmotExpires.Appearance.Options.UseFont = True
        Me.dmsTxtmotExpires.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.dmsTxtmotExpires.DmsDataControl = Nothing
        Me.dmsTxtmotExpires.HintText = ""
        Me.dmsTxtmotExpires.IsModified = False
        Me.dmsTxtmotExpires.IsSage = False
        Me.dmsTxtmotExpires.Location = New System.Drawing.Point(224, 32)
        Me.dmsTxtmotExpires.MultiLine = False
        Me.dmsTxtmotExpires.MultiLineSeperator = "ü"
        Me.dmsTxtmotExpires.Name = "dmsTxtmotExpires"
        Me.dmsTxtmotExpires.Padding = New System.Windows.Forms.Padding(1)
        Me.dmsTxtmotExpires.Password = False
        Me.dmsTxtmotExpires.ReadOnly = False
        Me.dmsTxtmotExpires.RecordName = "Appraisal"
        Me.dmsTxtmotExpires.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.dmsTxtmotExpires.SelectionStart = 0
        Me.dmsTxtmotExpires.Size = New System.Drawing.Size(112, 27)
        Me.dmsTxtmotExpires.Svmc = 0
        Me.dmsTxtmotExpires.TabIndex = 29
        Me.dmsTxtmotExpires.Type = DorleVo.DmsTextBox.DataType.PrettyDate
        Me.dmsTxtmotExpires.Vmc = 0
        Me.dmsTxtmotExpires.WordWrap = False
        '
        'Label77
        '
        Me.Label77.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label77.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.Label77.Appearance.Options.UseBackColor = True
        Me.Label77.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label77.ImageAlign = Nothing
        Me.Label77.Location = New System.Drawing.Point(72, 128)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(130, 13)
        Me.Label77.TabIndex = 59
        Me.Label77.Text = "Cambelt Replacement Date"
        Me.Label77.TextAlign = "MiddleRight"
        '
        'DmsTextBox27
        '
        Me.DmsTextBox27.AIPrompt = ""
        Me.DmsTextBox27.Amc = 73
        Me.DmsTextBox27.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DmsTextBox27.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox27.Appearance.Options.UseFont = True
        Me.DmsTextBox27.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox27.DmsDataControl = Nothing
        Me.DmsTextBox27.HintText = ""
        Me.DmsTextBox27.IsModified = False
        Me.DmsTextBox27.IsSage = False
        Me.DmsTextBox27.Location = New System.Drawing.Point(224, 128)
        Me.DmsTextBox27.MultiLine = False
        Me.DmsTextBox27.MultiLineSeperator = "ü"
        Me.DmsTextBox27.Name = "DmsTextBox27"
        Me.DmsTextBox27.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox27.Password = False
        Me.DmsTextBox27.ReadOnly = False
        Me.DmsTextBox27.RecordName = "Appraisal"
        Me.DmsTextBox27.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DmsTextBox27.SelectionStart = 0
        Me.DmsTextBox27.Size = New System.Drawing.Size(112, 25)
        Me.DmsTextBox27.Svmc = 0
        Me.DmsTextBox27.TabIndex = 32
        Me.DmsTextBox27.Type = DorleVo.DmsTextBox.DataType.PrettyDate
        Me.DmsTextBox27.Vmc = 0
        Me.DmsTextBox27.WordWrap = False
        '
        'Label44
        '
        Me.Label44.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label44.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label44.ImageAlign = Nothing
        Me.Label44.Location = New System.Drawing.Point(144, 64)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(56, 13)
        Me.Label44.TabIndex = 66
        Me.Label44.Text = "RFL Expires"
        Me.Label44.TextAlign = "MiddleRight"
        '
        'gbServInfo
        '
        Me.gbServInfo.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.gbServInfo.Appearance.Options.UseBackColor = True
        Me.gbServInfo.Controls.Add(Me.DmsCheckBox17)
        Me.gbServInfo.Controls.Add(Me.Label70)
        Me.gbServInfo.Controls.Add(Me.DmsTextBox21)
        Me.gbServInfo.Controls.Add(Me.Label69)
        Me.gbServInfo.Controls.Add(Me.DmsTextBox20)
        Me.gbServInfo.Controls.Add(Me.Label80)
        Me.gbServInfo.Controls.Add(Me.dmsTxtNextSrvc)
        Me.gbServInfo.Location = New System.Drawing.Point(296, 284)
        Me.gbServInfo.Name = "gbServInfo"
        Me.gbServInfo.Padding = New System.Windows.Forms.Padding(2)
        Me.gbServInfo.Size = New System.Drawing.Size(344, 168)
        Me.gbServInfo.TabIndex = 50
        Me.gbServInfo.Text = "Service Information"
        '
        'DmsCheckBox17
        '
        Me.DmsCheckBox17.Amc = 77
        Me.DmsCheckBox17.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.DmsCheckBox17.DmsDataControl = Nothing
        Me.DmsCheckBox17.enabled = True
        Me.DmsCheckBox17.FlatStyle = "Flat"
        Me.DmsCheckBox17.Location = New System.Drawing.Point(80, 29)
        Me.DmsCheckBox17.Name = "DmsCheckBox17"
        Me.DmsCheckBox17.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox17.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox17.Properties.Appearance.Options.UseForeColor = True
        Me.DmsCheckBox17.Properties.Caption = "Service History Book Seen"
        Me.DmsCheckBox17.RecordName = "Appraisal"
        Me.DmsCheckBox17.Size = New System.Drawing.Size(168, 19)
        Me.DmsCheckBox17.Svmc = 0
        Me.DmsCheckBox17.TabIndex = 25
        Me.DmsCheckBox17.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DmsCheckBox17.TextImageRelation = Nothing
        Me.DmsCheckBox17.UseVisualStyleBackColor = False
        Me.DmsCheckBox17.Vmc = 5
        '
        'Label70
        '
        Me.Label70.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label70.ImageAlign = Nothing
        Me.Label70.Location = New System.Drawing.Point(80, 65)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(97, 13)
        Me.Label70.TabIndex = 48
        Me.Label70.Text = "Mileage Last Service"
        Me.Label70.TextAlign = "MiddleRight"
        '
        'DmsTextBox21
        '
        Me.DmsTextBox21.AIPrompt = ""
        Me.DmsTextBox21.Amc = 75
        Me.DmsTextBox21.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox21.Appearance.Options.UseFont = True
        Me.DmsTextBox21.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox21.DmsDataControl = Nothing
        Me.DmsTextBox21.HintText = ""
        Me.DmsTextBox21.IsModified = False
        Me.DmsTextBox21.IsSage = False
        Me.DmsTextBox21.Location = New System.Drawing.Point(200, 65)
        Me.DmsTextBox21.MultiLine = False
        Me.DmsTextBox21.MultiLineSeperator = "ü"
        Me.DmsTextBox21.Name = "DmsTextBox21"
        Me.DmsTextBox21.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox21.Password = False
        Me.DmsTextBox21.ReadOnly = False
        Me.DmsTextBox21.RecordName = "Appraisal"
        Me.DmsTextBox21.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DmsTextBox21.SelectionStart = 0
        Me.DmsTextBox21.Size = New System.Drawing.Size(109, 24)
        Me.DmsTextBox21.Svmc = 0
        Me.DmsTextBox21.TabIndex = 26
        Me.DmsTextBox21.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox21.Vmc = 0
        Me.DmsTextBox21.WordWrap = False
        '
        'Label69
        '
        Me.Label69.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.Appearance.Options.UseFont = True
        Me.Label69.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label69.ImageAlign = Nothing
        Me.Label69.Location = New System.Drawing.Point(92, 97)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(85, 13)
        Me.Label69.TabIndex = 42
        Me.Label69.Text = "Date Last Service"
        Me.Label69.TextAlign = "MiddleRight"
        '
        'DmsTextBox20
        '
        Me.DmsTextBox20.AIPrompt = ""
        Me.DmsTextBox20.Amc = 71
        Me.DmsTextBox20.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox20.Appearance.Options.UseFont = True
        Me.DmsTextBox20.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox20.DmsDataControl = Nothing
        Me.DmsTextBox20.HintText = ""
        Me.DmsTextBox20.IsModified = False
        Me.DmsTextBox20.IsSage = False
        Me.DmsTextBox20.Location = New System.Drawing.Point(200, 97)
        Me.DmsTextBox20.MultiLine = False
        Me.DmsTextBox20.MultiLineSeperator = "ü"
        Me.DmsTextBox20.Name = "DmsTextBox20"
        Me.DmsTextBox20.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox20.Password = False
        Me.DmsTextBox20.ReadOnly = False
        Me.DmsTextBox20.RecordName = "Appraisal"
        Me.DmsTextBox20.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DmsTextBox20.SelectionStart = 0
        Me.DmsTextBox20.Size = New System.Drawing.Size(112, 24)
        Me.DmsTextBox20.Svmc = 0
    End Sub
End Class
