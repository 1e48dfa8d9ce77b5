Partial Class FrmViewVehicleStatus
    Inherits TalvoTia.frmDmsBase

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        '
        'txtSpareKeyNotes
        '
        Me.txtSpareKeyNotes.Appearance.Options.UseFont = True
        Me.txtSpareKeyNotes.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtSpareKeyNotes.DmsDataControl = Nothing
        Me.txtSpareKeyNotes.HintText = ""
        Me.txtSpareKeyNotes.IsModified = False
        Me.txtSpareKeyNotes.IsSage = False
        Me.txtSpareKeyNotes.Location = New System.Drawing.Point(792, 336)
        Me.txtSpareKeyNotes.MultiLine = True
        Me.txtSpareKeyNotes.MultiLineSeperator = "ü"
        Me.txtSpareKeyNotes.Name = "txtSpareKeyNotes"
        Me.txtSpareKeyNotes.Padding = New System.Windows.Forms.Padding(1)
        Me.txtSpareKeyNotes.Password = False
        Me.txtSpareKeyNotes.ReadOnly = False
        Me.txtSpareKeyNotes.RecordName = "Vehicle"
        Me.txtSpareKeyNotes.SelectionStart = 0
        Me.txtSpareKeyNotes.Size = New System.Drawing.Size(327, 24)
        Me.txtSpareKeyNotes.Svmc = 0
        Me.txtSpareKeyNotes.TabIndex = 179
        Me.txtSpareKeyNotes.Type = DorleVo.DmsTextBox.DataType.UserDefined
        Me.txtSpareKeyNotes.Visible = False
        Me.txtSpareKeyNotes.Vmc = 2
        Me.txtSpareKeyNotes.WordWrap = False
        '
        'lblSpareKeyNotes
        '
        Me.lblSpareKeyNotes.Appearance.Options.UseTextOptions = True
        Me.lblSpareKeyNotes.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblSpareKeyNotes.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSpareKeyNotes.ImageAlign = Nothing
        Me.lblSpareKeyNotes.Location = New System.Drawing.Point(758, 339)
        Me.lblSpareKeyNotes.Name = "lblSpareKeyNotes"
        Me.lblSpareKeyNotes.Size = New System.Drawing.Size(28, 13)
        Me.lblSpareKeyNotes.TabIndex = 178
        Me.lblSpareKeyNotes.Text = "Notes"
        Me.lblSpareKeyNotes.TextAlign = "MiddleRight"
        Me.lblSpareKeyNotes.Visible = False
        '
        'DmsCheckBox26
        '
        Me.DmsCheckBox26.Amc = 211
        Me.DmsCheckBox26.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox26.DmsDataControl = Nothing
        Me.DmsCheckBox26.enabled = True
        Me.DmsCheckBox26.FlatStyle = "Flat"
        Me.DmsCheckBox26.Location = New System.Drawing.Point(539, 336)
        Me.DmsCheckBox26.Name = "DmsCheckBox26"
        Me.DmsCheckBox26.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox26.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox26.Properties.Appearance.Options.UseTextOptions = True
        Me.DmsCheckBox26.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox26.Properties.Caption = "Spare Key Present?"
        Me.DmsCheckBox26.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox26.RecordName = "Vehicle"
        Me.DmsCheckBox26.Size = New System.Drawing.Size(164, 19)
        Me.DmsCheckBox26.Svmc = 0
        Me.DmsCheckBox26.TabIndex = 177
        Me.DmsCheckBox26.TextAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox26.TextImageRelation = Nothing
        Me.DmsCheckBox26.UseVisualStyleBackColor = False
        Me.DmsCheckBox26.Vmc = 1
        '
        'Label103
        '
        Me.Label103.Appearance.Options.UseTextOptions = True
        Me.Label103.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.Label103.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label103.ImageAlign = Nothing
        Me.Label103.Location = New System.Drawing.Point(600, 10)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(81, 13)
        Me.Label103.TabIndex = 176
        Me.Label103.Text = "Previous Owners"
        Me.Label103.TextAlign = Nothing
        '
        'DmsTextBox68
        '
        Me.DmsTextBox68.AIPrompt = ""
        Me.DmsTextBox68.Amc = 149
        Me.DmsTextBox68.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox68.Appearance.Options.UseFont = True
        Me.DmsTextBox68.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox68.DmsDataControl = Nothing
        Me.DmsTextBox68.HintText = ""
        Me.DmsTextBox68.IsModified = False
        Me.DmsTextBox68.IsSage = False
        Me.DmsTextBox68.Location = New System.Drawing.Point(687, 11)
        Me.DmsTextBox68.MultiLine = False
        Me.DmsTextBox68.MultiLineSeperator = "ü"
        Me.DmsTextBox68.Name = "DmsTextBox68"
        Me.DmsTextBox68.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox68.Password = False
        Me.DmsTextBox68.ReadOnly = False
        Me.DmsTextBox68.RecordName = "Vehicle"
        Me.DmsTextBox68.SelectionStart = 0
        Me.DmsTextBox68.Size = New System.Drawing.Size(40, 23)
        Me.DmsTextBox68.Svmc = 0
        Me.DmsTextBox68.TabIndex = 175
        Me.DmsTextBox68.Type = DorleVo.DmsTextBox.DataType.UserDefined
        Me.DmsTextBox68.Vmc = 0
        Me.DmsTextBox68.WordWrap = False
        '
        'DmsLabel18
        '
        Me.DmsLabel18.Appearance.Options.UseTextOptions = True
        Me.DmsLabel18.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsLabel18.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.DmsLabel18.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel18.ImageAlign = Nothing
        Me.DmsLabel18.Location = New System.Drawing.Point(591, 124)
        Me.DmsLabel18.Name = "DmsLabel18"
        Me.DmsLabel18.Size = New System.Drawing.Size(90, 13)
        Me.DmsLabel18.TabIndex = 174
        Me.DmsLabel18.Text = "Preparation Status"
        Me.DmsLabel18.TextAlign = Nothing
        '
        'DmsLookup9
        '
        Me.DmsLookup9.AllowCreate = True
        Me.DmsLookup9.Amc = 185
        Me.DmsLookup9.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup9.Appearance.Options.UseFont = True
        Me.DmsLookup9.CacheResults = True
        Me.DmsLookup9.DefaultValue = ""
        Me.DmsLookup9.Description = Nothing
        Me.DmsLookup9.DmsDataControl = Nothing
        Me.DmsLookup9.DmsRecordName = "Vehicle"
        Me.DmsLookup9.IsCompany = False
        Me.DmsLookup9.Location = New System.Drawing.Point(687, 124)
        Me.DmsLookup9.LookupAmc = "1"
        Me.DmsLookup9.LookupData = ""
        Me.DmsLookup9.LookupFileName = "PROFILE.TABLES"
        Me.DmsLookup9.LookupItemName = "VEHICLE.PREP.STATUS"
        Me.DmsLookup9.Name = "DmsLookup9"
        Me.DmsLookup9.Size = New System.Drawing.Size(153, 24)
        Me.DmsLookup9.Svmc = 0
        Me.DmsLookup9.TabIndex = 173
        Me.DmsLookup9.Value = Nothing
        Me.DmsLookup9.Vmc = 0
        '
        'DmsLabel16
        '
        Me.DmsLabel16.Appearance.Options.UseTextOptions = True
        Me.DmsLabel16.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsLabel16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel16.ImageAlign = Nothing
        Me.DmsLabel16.Location = New System.Drawing.Point(746, 312)
        Me.DmsLabel16.Name = "DmsLabel16"
        Me.DmsLabel16.Size = New System.Drawing.Size(40, 13)
        Me.DmsLabel16.TabIndex = 172
        Me.DmsLabel16.Text = "Location"
        Me.DmsLabel16.TextAlign = "MiddleRight"
        '
        'DmsTextBox83
        '
        Me.DmsTextBox83.AIPrompt = ""
        Me.DmsTextBox83.Amc = 207
        Me.DmsTextBox83.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox83.Appearance.Options.UseFont = True
        Me.DmsTextBox83.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox83.DmsDataControl = Nothing
        Me.DmsTextBox83.HintText = ""
        Me.DmsTextBox83.IsModified = False
        Me.DmsTextBox83.IsSage = False
        Me.DmsTextBox83.Location = New System.Drawing.Point(792, 308)
        Me.DmsTextBox83.MultiLine = False
        Me.DmsTextBox83.MultiLineSeperator = "ü"
        Me.DmsTextBox83.Name = "DmsTextBox83"
        Me.DmsTextBox83.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox83.Password = False
        Me.DmsTextBox83.ReadOnly = False
        Me.DmsTextBox83.RecordName = "Vehicle"
        Me.DmsTextBox83.SelectionStart = 0
        Me.DmsTextBox83.Size = New System.Drawing.Size(122, 24)
        Me.DmsTextBox83.Svmc = 0
        Me.DmsTextBox83.TabIndex = 171
        Me.DmsTextBox83.Type = DorleVo.DmsTextBox.DataType.UserDefined
        Me.DmsTextBox83.Vmc = 9
        Me.DmsTextBox83.WordWrap = False
        '
        'DmsCheckBox25
        '
        Me.DmsCheckBox25.Amc = 207
        Me.DmsCheckBox25.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox25.DmsDataControl = Nothing
        Me.DmsCheckBox25.enabled = True
        Me.DmsCheckBox25.FlatStyle = "Flat"
        Me.DmsCheckBox25.Location = New System.Drawing.Point(539, 309)
        Me.DmsCheckBox25.Name = "DmsCheckBox25"
        Me.DmsCheckBox25.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox25.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox25.Properties.Appearance.Options.UseTextOptions = True
        Me.DmsCheckBox25.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox25.Properties.Caption = "Locking Wheel Nut Present?"
        Me.DmsCheckBox25.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox25.RecordName = "Vehicle"
        Me.DmsCheckBox25.Size = New System.Drawing.Size(164, 19)
        Me.DmsCheckBox25.Svmc = 0
        Me.DmsCheckBox25.TabIndex = 170
        Me.DmsCheckBox25.TextAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox25.TextImageRelation = Nothing
        Me.DmsCheckBox25.UseVisualStyleBackColor = False
        Me.DmsCheckBox25.Vmc = 8
        '
        'DmsLabel15
        '
        Me.DmsLabel15.Appearance.Options.UseTextOptions = True
        Me.DmsLabel15.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsLabel15.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.DmsLabel15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel15.ImageAlign = Nothing
        Me.DmsLabel15.Location = New System.Drawing.Point(746, 287)
        Me.DmsLabel15.Name = "DmsLabel15"
        Me.DmsLabel15.Size = New System.Drawing.Size(40, 13)
        Me.DmsLabel15.TabIndex = 169
        Me.DmsLabel15.Text = "Location"
        Me.DmsLabel15.TextAlign = "MiddleRight"
        '
        'DmsTextBox82
        '
        Me.DmsTextBox82.AIPrompt = ""
        Me.DmsTextBox82.Amc = 207
        Me.DmsTextBox82.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox82.Appearance.Options.UseFont = True
        Me.DmsTextBox82.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox82.DmsDataControl = Nothing
        Me.DmsTextBox82.HintText = ""
        Me.DmsTextBox82.IsModified = False
        Me.DmsTextBox82.IsSage = False
        Me.DmsTextBox82.Location = New System.Drawing.Point(792, 281)
        Me.DmsTextBox82.MultiLine = False
        Me.DmsTextBox82.MultiLineSeperator = "ü"
        Me.DmsTextBox82.Name = "DmsTextBox82"
        Me.DmsTextBox82.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox82.Password = False
        Me.DmsTextBox82.ReadOnly = False
        Me.DmsTextBox82.RecordName = "Vehicle"
        Me.DmsTextBox82.SelectionStart = 0
        Me.DmsTextBox82.Size = New System.Drawing.Size(122, 24)
        Me.DmsTextBox82.Svmc = 0
        Me.DmsTextBox82.TabIndex = 168
        Me.DmsTextBox82.Type = DorleVo.DmsTextBox.DataType.UserDefined
        Me.DmsTextBox82.Vmc = 7
        Me.DmsTextBox82.WordWrap = False
        '
        'DmsCheckBox24
        '
        Me.DmsCheckBox24.Amc = 207
        Me.DmsCheckBox24.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox24.DmsDataControl = Nothing
        Me.DmsCheckBox24.enabled = True
        Me.DmsCheckBox24.FlatStyle = "Flat"
        Me.DmsCheckBox24.Location = New System.Drawing.Point(539, 284)
        Me.DmsCheckBox24.Name = "DmsCheckBox24"
        Me.DmsCheckBox24.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox24.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox24.Properties.Appearance.Options.UseTextOptions = True
        Me.DmsCheckBox24.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox24.Properties.Caption = "Sat Nav CD/Card Present?"
        Me.DmsCheckBox24.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox24.RecordName = "Vehicle"
        Me.DmsCheckBox24.Size = New System.Drawing.Size(164, 19)
        Me.DmsCheckBox24.Svmc = 0
        Me.DmsCheckBox24.TabIndex = 167
        Me.DmsCheckBox24.TextAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox24.TextImageRelation = Nothing
        Me.DmsCheckBox24.UseVisualStyleBackColor = False
        Me.DmsCheckBox24.Vmc = 6
        '
        'DmsCheckBox23
        '
        Me.DmsCheckBox23.Amc = 207
        Me.DmsCheckBox23.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox23.DmsDataControl = Nothing
        Me.DmsCheckBox23.enabled = True
        Me.DmsCheckBox23.FlatStyle = "Flat"
        Me.DmsCheckBox23.Location = New System.Drawing.Point(540, 257)
        Me.DmsCheckBox23.Name = "DmsCheckBox23"
        Me.DmsCheckBox23.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox23.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox23.Properties.Appearance.Options.UseTextOptions = True
        Me.DmsCheckBox23.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox23.Properties.Caption = "Handbook Present?"
        Me.DmsCheckBox23.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox23.RecordName = "Vehicle"
        Me.DmsCheckBox23.Size = New System.Drawing.Size(163, 19)
        Me.DmsCheckBox23.Svmc = 0
        Me.DmsCheckBox23.TabIndex = 166
        Me.DmsCheckBox23.TextAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox23.TextImageRelation = Nothing
        Me.DmsCheckBox23.UseVisualStyleBackColor = False
        Me.DmsCheckBox23.Vmc = 5
        '
        'DmsLabel14
        '
        Me.DmsLabel14.Appearance.Options.UseTextOptions = True
        Me.DmsLabel14.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsLabel14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel14.ImageAlign = Nothing
        Me.DmsLabel14.Location = New System.Drawing.Point(584, 95)
        Me.DmsLabel14.Name = "DmsLabel14"
        Me.DmsLabel14.Size = New System.Drawing.Size(97, 13)
        Me.DmsLabel14.TabIndex = 165
        Me.DmsLabel14.Text = "Last Service Mileage"
        Me.DmsLabel14.TextAlign = "MiddleRight"
        '
        'DmsTextBox81
        '
        Me.DmsTextBox81.AIPrompt = ""
        Me.DmsTextBox81.Amc = 207
        Me.DmsTextBox81.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox81.Appearance.Options.UseFont = True
        Me.DmsTextBox81.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox81.DmsDataControl = Nothing
        Me.DmsTextBox81.HintText = ""
        Me.DmsTextBox81.IsModified = False
        Me.DmsTextBox81.IsSage = False
        Me.DmsTextBox81.Location = New System.Drawing.Point(687, 97)
        Me.DmsTextBox81.MultiLine = False
        Me.DmsTextBox81.MultiLineSeperator = "ü"
        Me.DmsTextBox81.Name = "DmsTextBox81"
        Me.DmsTextBox81.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox81.Password = False
        Me.DmsTextBox81.ReadOnly = False
        Me.DmsTextBox81.RecordName = "Vehicle"
        Me.DmsTextBox81.SelectionStart = 0
        Me.DmsTextBox81.Size = New System.Drawing.Size(118, 24)
        Me.DmsTextBox81.Svmc = 0
        Me.DmsTextBox81.TabIndex = 164
        Me.DmsTextBox81.Type = DorleVo.DmsTextBox.DataType.Number
        Me.DmsTextBox81.Vmc = 4
        Me.DmsTextBox81.WordWrap = False
        '
        'DmsLabel13
        '
        Me.DmsLabel13.Appearance.Options.UseTextOptions = True
        Me.DmsLabel13.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsLabel13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel13.ImageAlign = Nothing
        Me.DmsLabel13.Location = New System.Drawing.Point(597, 65)
        Me.DmsLabel13.Name = "DmsLabel13"
        Me.DmsLabel13.Size = New System.Drawing.Size(84, 13)
        Me.DmsLabel13.TabIndex = 163
        Me.DmsLabel13.Text = "Last Service Date"
        Me.DmsLabel13.TextAlign = "MiddleRight"
        '
        'DmsTextBox80
        '
        Me.DmsTextBox80.AIPrompt = ""
        Me.DmsTextBox80.Amc = 207
        Me.DmsTextBox80.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox80.Appearance.Options.UseFont = True
        Me.DmsTextBox80.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox80.DmsDataControl = Nothing
        Me.DmsTextBox80.HintText = ""
        Me.DmsTextBox80.IsModified = False
        Me.DmsTextBox80.IsSage = False
        Me.DmsTextBox80.Location = New System.Drawing.Point(687, 66)
        Me.DmsTextBox80.MultiLine = False
        Me.DmsTextBox80.MultiLineSeperator = "ü"
        Me.DmsTextBox80.Name = "DmsTextBox80"
        Me.DmsTextBox80.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox80.Password = False
        Me.DmsTextBox80.ReadOnly = False
        Me.DmsTextBox80.RecordName = "Vehicle"
        Me.DmsTextBox80.SelectionStart = 0
        Me.DmsTextBox80.Size = New System.Drawing.Size(118, 24)
        Me.DmsTextBox80.Svmc = 0
        Me.DmsTextBox80.TabIndex = 162
        Me.DmsTextBox80.Type = DorleVo.DmsTextBox.DataType.DateTime
        Me.DmsTextBox80.Vmc = 3
        Me.DmsTextBox80.WordWrap = False
        '
        'DmsCheckBox22
        '
        Me.DmsCheckBox22.Amc = 207
        Me.DmsCheckBox22.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox22.DmsDataControl = Nothing
        Me.DmsCheckBox22.enabled = True
        Me.DmsCheckBox22.FlatStyle = "Flat"
        Me.DmsCheckBox22.Location = New System.Drawing.Point(540, 228)
        Me.DmsCheckBox22.Name = "DmsCheckBox22"
        Me.DmsCheckBox22.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox22.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox22.Properties.Appearance.Options.UseTextOptions = True
        Me.DmsCheckBox22.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox22.Properties.Caption = "Service Book Present?"
        Me.DmsCheckBox22.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox22.RecordName = "Vehicle"
        Me.DmsCheckBox22.Size = New System.Drawing.Size(163, 19)
        Me.DmsCheckBox22.Svmc = 0
        Me.DmsCheckBox22.TabIndex = 161
        Me.DmsCheckBox22.TextAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox22.TextImageRelation = Nothing
        Me.DmsCheckBox22.UseVisualStyleBackColor = False
        Me.DmsCheckBox22.Vmc = 2
        '
        'DmsCheckBox21
        '
        Me.DmsCheckBox21.Amc = 207
        Me.DmsCheckBox21.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox21.DmsDataControl = Nothing
        Me.DmsCheckBox21.enabled = True
        Me.DmsCheckBox21.FlatStyle = "Flat"
        Me.DmsCheckBox21.Location = New System.Drawing.Point(540, 203)
        Me.DmsCheckBox21.Name = "DmsCheckBox21"
        Me.DmsCheckBox21.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox21.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox21.Properties.Appearance.Options.UseTextOptions = True
        Me.DmsCheckBox21.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox21.Properties.Caption = "Mileage Checked?"
        Me.DmsCheckBox21.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox21.RecordName = "Vehicle"
        Me.DmsCheckBox21.Size = New System.Drawing.Size(163, 19)
        Me.DmsCheckBox21.Svmc = 0
        Me.DmsCheckBox21.TabIndex = 160
        Me.DmsCheckBox21.TextAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox21.TextImageRelation = Nothing
        Me.DmsCheckBox21.UseVisualStyleBackColor = False
        Me.DmsCheckBox21.Vmc = 1
        '
        'DmsCheckBox20
        '
        Me.DmsCheckBox20.Amc = 23
        Me.DmsCheckBox20.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox20.DmsDataControl = Nothing
        Me.DmsCheckBox20.enabled = True
        Me.DmsCheckBox20.FlatStyle = "Flat"
        Me.DmsCheckBox20.Location = New System.Drawing.Point(540, 178)
        Me.DmsCheckBox20.Name = "DmsCheckBox20"
        Me.DmsCheckBox20.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox20.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox20.Properties.Appearance.Options.UseTextOptions = True
        Me.DmsCheckBox20.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox20.Properties.Caption = "PDI Complete?"
        Me.DmsCheckBox20.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox20.RecordName = "Vehicle"
        Me.DmsCheckBox20.Size = New System.Drawing.Size(163, 19)
        Me.DmsCheckBox20.Svmc = 0
        Me.DmsCheckBox20.TabIndex = 159
        Me.DmsCheckBox20.TextAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox20.TextImageRelation = Nothing
        Me.DmsCheckBox20.UseVisualStyleBackColor = False
        Me.DmsCheckBox20.Vmc = 1
        '
        'DmsLookup7
        '
        Me.DmsLookup7.AllowCreate = False
        Me.DmsLookup7.Amc = 193
        Me.DmsLookup7.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup7.Appearance.Options.UseFont = True
        Me.DmsLookup7.CacheResults = True
        Me.DmsLookup7.DefaultValue = "4"
        Me.DmsLookup7.Description = Nothing
        Me.DmsLookup7.DmsDataControl = Nothing
        Me.DmsLookup7.DmsRecordName = "Vehicle"
        Me.DmsLookup7.IsCompany = False
        Me.DmsLookup7.Location = New System.Drawing.Point(687, 38)
        Me.DmsLookup7.LookupAmc = "1"
        Me.DmsLookup7.LookupData = ""
        Me.DmsLookup7.LookupFileName = "DMS.TEXT"
        Me.DmsLookup7.LookupItemName = "SERVICE.HISTORY"
        Me.DmsLookup7.Name = "DmsLookup7"
        Me.DmsLookup7.Size = New System.Drawing.Size(153, 24)
        Me.DmsLookup7.Svmc = 0
        Me.DmsLookup7.TabIndex = 157
        Me.DmsLookup7.Value = Nothing
        Me.DmsLookup7.Vmc = 0
        '
        'DmsLabel11
        '
        Me.DmsLabel11.Appearance.Options.UseTextOptions = True
        Me.DmsLabel11.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsLabel11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel11.ImageAlign = Nothing
        Me.DmsLabel11.Location = New System.Drawing.Point(609, 38)
        Me.DmsLabel11.Name = "DmsLabel11"
        Me.DmsLabel11.Size = New System.Drawing.Size(72, 13)
        Me.DmsLabel11.TabIndex = 158
        Me.DmsLabel11.Text = "Service History"
        Me.DmsLabel11.TextAlign = Nothing
        '
        'DmsCheckBox13
        '
        Me.DmsCheckBox13.Amc = 200
        Me.DmsCheckBox13.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox13.DmsDataControl = Nothing
        Me.DmsCheckBox13.enabled = True
        Me.DmsCheckBox13.FlatStyle = "Flat"
        Me.DmsCheckBox13.Location = New System.Drawing.Point(562, 157)
        Me.DmsCheckBox13.Name = "DmsCheckBox13"
        Me.DmsCheckBox13.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox13.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox13.Properties.Appearance.Options.UseTextOptions = True
        Me.DmsCheckBox13.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox13.Properties.Caption = "V5 Present"
        Me.DmsCheckBox13.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox13.RecordName = "Vehicle"
        Me.DmsCheckBox13.Size = New System.Drawing.Size(141, 19)
        Me.DmsCheckBox13.Svmc = 0
        Me.DmsCheckBox13.TabIndex = 156
        Me.DmsCheckBox13.TextAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox13.TextImageRelation = Nothing
        Me.DmsCheckBox13.UseVisualStyleBackColor = False
        Me.DmsCheckBox13.Vmc = 1
        '
        'btnChangeLocation
        '
        Me.btnChangeLocation.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnChangeLocation.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnChangeLocation.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnChangeLocation.Appearance.Options.UseBackColor = True
        Me.btnChangeLocation.Appearance.Options.UseFont = True
        Me.btnChangeLocation.Appearance.Options.UseForeColor = True
        Me.btnChangeLocation.DefaultButton = False
        Me.btnChangeLocation.DmsDataControl = Nothing
        Me.btnChangeLocation.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnChangeLocation.Location = New System.Drawing.Point(333, 404)
        Me.btnChangeLocation.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnChangeLocation.Name = "btnChangeLocation"
        Me.btnChangeLocation.Size = New System.Drawing.Size(30, 23)
        Me.btnChangeLocation.TabIndex = 155
        Me.btnChangeLocation.Text = ">>>"
        Me.btnChangeLocation.UseVisualStyleBackColor = False
        '
        'lblBoatName
        '
        Me.lblBoatName.Appearance.Options.UseTextOptions = True
        Me.lblBoatName.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblBoatName.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblBoatName.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblBoatName.ImageAlign = Nothing
        Me.lblBoatName.Location = New System.Drawing.Point(50, 463)
        Me.lblBoatName.Name = "lblBoatName"
        Me.lblBoatName.Size = New System.Drawing.Size(52, 13)
        Me.lblBoatName.TabIndex = 154
        Me.lblBoatName.Text = "Boat Name"
        Me.lblBoatName.TextAlign = "MiddleRight"
        Me.lblBoatName.Visible = False
        '
        'dmsTxtBoatName
        '
        Me.dmsTxtBoatName.AIPrompt = ""
        Me.dmsTxtBoatName.Amc = 113
        Me.dmsTxtBoatName.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dmsTxtBoatName.Appearance.Options.UseFont = True
        Me.dmsTxtBoatName.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.dmsTxtBoatName.DmsDataControl = Nothing
        Me.dmsTxtBoatName.HintText = ""
        Me.dmsTxtBoatName.IsModified = False
        Me.dmsTxtBoatName.IsSage = False
        Me.dmsTxtBoatName.Location = New System.Drawing.Point(119, 460)
        Me.dmsTxtBoatName.MultiLine = False
        Me.dmsTxtBoatName.MultiLineSeperator = "ü"
        Me.dmsTxtBoatName.Name = "dmsTxtBoatName"
        Me.dmsTxtBoatName.Padding = New System.Windows.Forms.Padding(1)
        Me.dmsTxtBoatName.Password = False
        Me.dmsTxtBoatName.ReadOnly = False
        Me.dmsTxtBoatName.RecordName = "Vehicle"
        Me.dmsTxtBoatName.SelectionStart = 0
        Me.dmsTxtBoatName.Size = New System.Drawing.Size(204, 24)
        Me.dmsTxtBoatName.Svmc = 0
        Me.dmsTxtBoatName.TabIndex = 147
        Me.dmsTxtBoatName.Type = DorleVo.DmsTextBox.DataType.UserDefined
        Me.dmsTxtBoatName.Visible = False
        Me.dmsTxtBoatName.Vmc = 0
        Me.dmsTxtBoatName.WordWrap = False
        '
        'DmsLookup6
        '
        Me.DmsLookup6.AllowCreate = False
        Me.DmsLookup6.Amc = 176
        Me.DmsLookup6.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup6.Appearance.Options.UseFont = True
        Me.DmsLookup6.CacheResults = True
        Me.DmsLookup6.DefaultValue = ""
        Me.DmsLookup6.Description = Nothing
        Me.DmsLookup6.DmsDataControl = Nothing
        Me.DmsLookup6.DmsRecordName = "Vehicle"
        Me.DmsLookup6.IsCompany = False
        Me.DmsLookup6.Location = New System.Drawing.Point(214, 348)
        Me.DmsLookup6.LookupAmc = "1"
        Me.DmsLookup6.LookupData = ""
        Me.DmsLookup6.LookupFileName = "DMS.TEXT"
        Me.DmsLookup6.LookupItemName = "MILEAGE.UNITS"
        Me.DmsLookup6.Name = "DmsLookup6"
        Me.DmsLookup6.Size = New System.Drawing.Size(109, 24)
        Me.DmsLookup6.Svmc = 0
        Me.DmsLookup6.TabIndex = 142
        Me.DmsLookup6.Value = Nothing
        Me.DmsLookup6.Vmc = 0
        '
        'VANDmsTextBox
        '
        Me.VANDmsTextBox.AIPrompt = ""
        Me.VANDmsTextBox.Amc = 174
        Me.VANDmsTextBox.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VANDmsTextBox.Appearance.Options.UseFont = True
        Me.VANDmsTextBox.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.VANDmsTextBox.DmsDataControl = Nothing
        Me.VANDmsTextBox.HintText = ""
        Me.VANDmsTextBox.IsModified = False
        Me.VANDmsTextBox.IsSage = False
        Me.VANDmsTextBox.Location = New System.Drawing.Point(119, 432)
        Me.VANDmsTextBox.MultiLine = False
        Me.VANDmsTextBox.MultiLineSeperator = "ü"
        Me.VANDmsTextBox.Name = "VANDmsTextBox"
        Me.VANDmsTextBox.Padding = New System.Windows.Forms.Padding(1)
        Me.VANDmsTextBox.Password = False
        Me.VANDmsTextBox.ReadOnly = False
        Me.VANDmsTextBox.RecordName = "Vehicle"
        Me.VANDmsTextBox.SelectionStart = 0
        Me.VANDmsTextBox.Size = New System.Drawing.Size(204, 24)
        Me.VANDmsTextBox.Svmc = 0
        Me.VANDmsTextBox.TabIndex = 149
        Me.VANDmsTextBox.Type = DorleVo.DmsTextBox.DataType.UserDefined
        Me.VANDmsTextBox.Vmc = 0
        Me.VANDmsTextBox.WordWrap = False
        '
        'VANLabel
        '
        Me.VANLabel.Appearance.Options.UseTextOptions = True
        Me.VANLabel.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.VANLabel.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.VANLabel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.VANLabel.ImageAlign = Nothing
        Me.VANLabel.Location = New System.Drawing.Point(56, 435)
        Me.VANLabel.Name = "VANLabel"
        Me.VANLabel.Size = New System.Drawing.Size(46, 13)
        Me.VANLabel.TabIndex = 153
        Me.VANLabel.Text = "Van Code"
        Me.VANLabel.TextAlign = Nothing
        '
        'DmsTextBox40
        '
        Me.DmsTextBox40.AIPrompt = ""
        Me.DmsTextBox40.Amc = 134
        Me.DmsTextBox40.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox40.Appearance.Options.UseFont = True
        Me.DmsTextBox40.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox40.DmsDataControl = Nothing
        Me.DmsTextBox40.HintText = ""
        Me.DmsTextBox40.IsModified = False
        Me.DmsTextBox40.IsSage = False
        Me.DmsTextBox40.Location = New System.Drawing.Point(686, 367)
        Me.DmsTextBox40.MultiLine = True
        Me.DmsTextBox40.MultiLineSeperator = "~"
        Me.DmsTextBox40.Name = "DmsTextBox40"
        Me.DmsTextBox40.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox40.Password = False
        Me.DmsTextBox40.ReadOnly = False
        Me.DmsTextBox40.RecordName = "Vehicle"
        Me.DmsTextBox40.SelectionStart = 0
        Me.DmsTextBox40.Size = New System.Drawing.Size(431, 198)
        Me.DmsTextBox40.Svmc = 0
        Me.DmsTextBox40.TabIndex = 152
        Me.DmsTextBox40.Type = DorleVo.DmsTextBox.DataType.UserDefined
        Me.DmsTextBox40.Vmc = 0
        Me.DmsTextBox40.WordWrap = False
        '
        'Label93
        '
        Me.Label93.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label93.ImageAlign = Nothing
        Me.Label93.Location = New System.Drawing.Point(589, 367)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(92, 13)
        Me.Label93.TabIndex = 151
        Me.Label93.Text = "Underwriting Notes"
        Me.Label93.TextAlign = Nothing
        '
        'Label10
        '
        Me.Label10.Appearance.Options.UseTextOptions = True
        Me.Label10.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.Label10.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.Label10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label10.ImageAlign = Nothing
        Me.Label10.Location = New System.Drawing.Point(66, 351)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(36, 13)
        Me.Label10.TabIndex = 150
        Me.Label10.Text = "Mileage"
        Me.Label10.TextAlign = Nothing
        '
        'DmsTextBox18
        '
        Me.DmsTextBox18.AIPrompt = ""
        Me.DmsTextBox18.Amc = 49
        Me.DmsTextBox18.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox18.Appearance.Options.UseFont = True
        Me.DmsTextBox18.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox18.DmsDataControl = Nothing
        Me.DmsTextBox18.HintText = ""
        Me.DmsTextBox18.IsModified = False
        Me.DmsTextBox18.IsSage = False
        Me.DmsTextBox18.Location = New System.Drawing.Point(119, 348)
        Me.DmsTextBox18.MultiLine = False
        Me.DmsTextBox18.MultiLineSeperator = "ü"
        Me.DmsTextBox18.Name = "DmsTextBox18"
        Me.DmsTextBox18.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox18.Password = False
        Me.DmsTextBox18.ReadOnly = False
        Me.DmsTextBox18.RecordName = "Vehicle"
        Me.DmsTextBox18.SelectionStart = 0
        Me.DmsTextBox18.Size = New System.Drawing.Size(80, 24)
        Me.DmsTextBox18.Svmc = 0
        Me.DmsTextBox18.TabIndex = 140
        Me.DmsTextBox18.Type = DorleVo.DmsTextBox.DataType.Number
        Me.DmsTextBox18.Vmc = 0
        Me.DmsTextBox18.WordWrap = False
        '
        'DmsTextBox26
        '
        Me.DmsTextBox26.AIPrompt = ""
        Me.DmsTextBox26.Amc = 48
        Me.DmsTextBox26.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox26.Appearance.Options.UseFont = True
        Me.DmsTextBox26.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox26.DmsDataControl = Nothing
        Me.DmsTextBox26.HintText = ""
        Me.DmsTextBox26.IsModified = False
        Me.DmsTextBox26.IsSage = False
        Me.DmsTextBox26.Location = New System.Drawing.Point(119, 404)
        Me.DmsTextBox26.MultiLine = False
        Me.DmsTextBox26.MultiLineSeperator = "ü"
        Me.DmsTextBox26.Name = "DmsTextBox26"
        Me.DmsTextBox26.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox26.Password = False
        Me.DmsTextBox26.ReadOnly = False
        Me.DmsTextBox26.RecordName = "Vehicle"
        Me.DmsTextBox26.SelectionStart = 0
        Me.DmsTextBox26.Size = New System.Drawing.Size(204, 24)
        Me.DmsTextBox26.Svmc = 0
        Me.DmsTextBox26.TabIndex = 145
        Me.DmsTextBox26.Type = DorleVo.DmsTextBox.DataType.UserDefined
        Me.DmsTextBox26.Vmc = 0
        Me.DmsTextBox26.WordWrap = False
        '
        'Label8
        '
        Me.Label8.Appearance.Options.UseTextOptions = True
        Me.Label8.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.Label8.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.Label8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label8.ImageAlign = Nothing
        Me.Label8.Location = New System.Drawing.Point(62, 407)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(40, 13)
        Me.Label8.TabIndex = 148
        Me.Label8.Text = "Location"
        Me.Label8.TextAlign = Nothing
        '
        'Label7
        '
        Me.Label7.Appearance.Options.UseTextOptions = True
        Me.Label7.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.Label7.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.Label7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label7.ImageAlign = Nothing
        Me.Label7.Location = New System.Drawing.Point(47, 379)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(55, 13)
        Me.Label7.TabIndex = 146
        Me.Label7.Text = "Key Tag No"
        Me.Label7.TextAlign = Nothing
        '
        'DmsTextBox25
        '
        Me.DmsTextBox25.AIPrompt = ""
        Me.DmsTextBox25.Amc = 44
        Me.DmsTextBox25.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox25.Appearance.Options.UseFont = True
        Me.DmsTextBox25.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox25.DmsDataControl = Nothing
        Me.DmsTextBox25.HintText = ""
        Me.DmsTextBox25.IsModified = False
        Me.DmsTextBox25.IsSage = False
        Me.DmsTextBox25.Location = New System.Drawing.Point(119, 376)
        Me.DmsTextBox25.MultiLine = False
        Me.DmsTextBox25.MultiLineSeperator = "ü"
        Me.DmsTextBox25.Name = "DmsTextBox25"
        Me.DmsTextBox25.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox25.Password = False
        Me.DmsTextBox25.ReadOnly = False
        Me.DmsTextBox25.RecordName = "Vehicle"
        Me.DmsTextBox25.SelectionStart = 0
        Me.DmsTextBox25.Size = New System.Drawing.Size(80, 24)
        Me.DmsTextBox25.Svmc = 0
        Me.DmsTextBox25.TabIndex = 143
        Me.DmsTextBox25.Type = DorleVo.DmsTextBox.DataType.UserDefined
        Me.DmsTextBox25.Vmc = 0
        Me.DmsTextBox25.WordWrap = False
        '
        'DmsTextBox2
        '
        Me.DmsTextBox2.AIPrompt = ""
        Me.DmsTextBox2.Amc = 3
        Me.DmsTextBox2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox2.Appearance.Options.UseFont = True
        Me.DmsTextBox2.AutoScroll = False
        Me.DmsTextBox2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox2.DmsDataControl = Nothing
        Me.DmsTextBox2.HintText = ""
        Me.DmsTextBox2.IsModified = False
        Me.DmsTextBox2.IsSage = False
        Me.DmsTextBox2.Location = New System.Drawing.Point(119, 70)
        Me.DmsTextBox2.MultiLine = True
        Me.DmsTextBox2.MultiLineSeperator = "ý"
        Me.DmsTextBox2.Name = "DmsTextBox2"
        Me.DmsTextBox2.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox2.Password = False
        Me.DmsTextBox2.ReadOnly = True
        Me.DmsTextBox2.RecordName = "Vehicle"
        Me.DmsTextBox2.SelectionStart = 0
        Me.DmsTextBox2.Size = New System.Drawing.Size(204, 150)
        Me.DmsTextBox2.Svmc = 0
        Me.DmsTextBox2.TabIndex = 130
        Me.DmsTextBox2.Type = DorleVo.DmsTextBox.DataType.UserDefined
        Me.DmsTextBox2.Vmc = 0
        Me.DmsTextBox2.WordWrap = True
        '
        'DmsTextBox6
        '
        Me.DmsTextBox6.AIPrompt = ""
        Me.DmsTextBox6.Amc = 7
        Me.DmsTextBox6.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox6.Appearance.ForeColor = System.Drawing.SystemColors.ControlText
        Me.DmsTextBox6.Appearance.Options.UseFont = True
        Me.DmsTextBox6.Appearance.Options.UseForeColor = True
        Me.DmsTextBox6.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox6.Cursor = System.Windows.Forms.Cursors.Default
        Me.DmsTextBox6.DmsDataControl = Nothing
        Me.DmsTextBox6.HintText = ""
        Me.DmsTextBox6.IsModified = False
        Me.DmsTextBox6.IsSage = False
        Me.DmsTextBox6.Location = New System.Drawing.Point(119, 40)
        Me.DmsTextBox6.MultiLine = False
        Me.DmsTextBox6.MultiLineSeperator = "ü"
        Me.DmsTextBox6.Name = "DmsTextBox6"
        Me.DmsTextBox6.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox6.Password = False
        Me.DmsTextBox6.ReadOnly = False
        Me.DmsTextBox6.RecordName = "Vehicle"
        Me.DmsTextBox6.SelectionStart = 0
        Me.DmsTextBox6.Size = New System.Drawing.Size(80, 24)
        Me.DmsTextBox6.Svmc = 0
        Me.DmsTextBox6.TabIndex = 128
        Me.DmsTextBox6.Type = DorleVo.DmsTextBox.DataType.DateTime
        Me.DmsTextBox6.Vmc = 0
        Me.DmsTextBox6.WordWrap = False
        '
        'Label34
        '
        Me.Label34.Appearance.Options.UseTextOptions = True
        Me.Label34.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.Label34.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.Label34.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label34.ImageAlign = Nothing
    End Sub

End Class
