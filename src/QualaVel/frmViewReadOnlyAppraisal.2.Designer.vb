Partial Public Class frmViewReadOnlyAppraisal
    Inherits TalvoTia.frmDmsBase


    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        '
        'QualaVelType
        '
        Me.QualaVelType.Name = "QualaVelType"
        Me.QualaVelType.Size = New System.Drawing.Size(104, 24)
        Me.QualaVelType.Svmc = 0
        Me.QualaVelType.TabIndex = 5
        Me.QualaVelType.Vmc = 0
        '
        'DmsCheckBox5
        '
        Me.DmsCheckBox5.Amc = 62
        Me.DmsCheckBox5.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.DmsCheckBox5.DmsDataControl = Nothing
        Me.DmsCheckBox5.enabled = False
        Me.DmsCheckBox5.FlatStyle = "Flat"
        Me.DmsCheckBox5.Location = New System.Drawing.Point(112, 265)
        Me.DmsCheckBox5.Name = "DmsCheckBox5"
        Me.DmsCheckBox5.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox5.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox5.Properties.Caption = "VAT Qualifying"
        Me.DmsCheckBox5.RecordName = "Appraisal"
        Me.DmsCheckBox5.Size = New System.Drawing.Size(104, 19)
        Me.DmsCheckBox5.Svmc = 0
        Me.DmsCheckBox5.TabIndex = 14
        Me.DmsCheckBox5.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox5.TextImageRelation = Nothing
        Me.DmsCheckBox5.UseVisualStyleBackColor = False
        Me.DmsCheckBox5.Vmc = 0
        '
        'Label43
        '
        Me.Label43.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.Label43.Appearance.Options.UseBackColor = True
        Me.Label43.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label43.ImageAlign = "Default"
        Me.Label43.Location = New System.Drawing.Point(424, 32)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(38, 13)
        Me.Label43.TabIndex = 46
        Me.Label43.Text = "Svc Hist"
        Me.Label43.TextAlign = "MiddleRight"
        '
        'dmsTxtRegDate
        '
        Me.dmsTxtRegDate.Amc = 18
        Me.dmsTxtRegDate.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dmsTxtRegDate.Appearance.Options.UseFont = True
        Me.dmsTxtRegDate.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.dmsTxtRegDate.DmsDataControl = Nothing
        Me.dmsTxtRegDate.Enabled = False
        Me.dmsTxtRegDate.IsModified = False
        Me.dmsTxtRegDate.IsSage = False
        Me.dmsTxtRegDate.Location = New System.Drawing.Point(304, 32)
        Me.dmsTxtRegDate.MultiLine = False
        Me.dmsTxtRegDate.MultiLineSeperator = "ü"
        Me.dmsTxtRegDate.Name = "dmsTxtRegDate"
        Me.dmsTxtRegDate.Password = False
        Me.dmsTxtRegDate.RecordName = "Appraisal"
        Me.dmsTxtRegDate.SelectionStart = 0
        Me.dmsTxtRegDate.Size = New System.Drawing.Size(104, 25)
        Me.dmsTxtRegDate.Svmc = 0
        Me.dmsTxtRegDate.TabIndex = 2
        Me.dmsTxtRegDate.Type = DorleVo.DmsTextBox.DataType.SdateGrid
        Me.dmsTxtRegDate.Vmc = 0
        '
        'Label31
        '
        Me.Label31.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label31.ImageAlign = "Default"
        Me.Label31.Location = New System.Drawing.Point(64, 230)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(17, 13)
        Me.Label31.TabIndex = 19
        Me.Label31.Text = "VIN"
        Me.Label31.TextAlign = "MiddleRight"
        '
        'dmsTxtReg
        '
        Me.dmsTxtReg.Amc = 12
        Me.dmsTxtReg.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dmsTxtReg.Appearance.Options.UseFont = True
        Me.dmsTxtReg.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.dmsTxtReg.DmsDataControl = Nothing
        Me.dmsTxtReg.Enabled = False
        Me.dmsTxtReg.IsModified = False
        Me.dmsTxtReg.IsSage = False
        Me.dmsTxtReg.Location = New System.Drawing.Point(112, 32)
        Me.dmsTxtReg.MultiLine = False
        Me.dmsTxtReg.MultiLineSeperator = "ü"
        Me.dmsTxtReg.Name = "dmsTxtReg"
        Me.dmsTxtReg.Password = False
        Me.dmsTxtReg.RecordName = "Appraisal"
        Me.dmsTxtReg.SelectionStart = 0
        Me.dmsTxtReg.Size = New System.Drawing.Size(104, 24)
        Me.dmsTxtReg.Svmc = 0
        Me.dmsTxtReg.TabIndex = 1
        Me.dmsTxtReg.Type = DorleVo.DmsTextBox.DataType.Text
        Me.dmsTxtReg.Vmc = 0
        '
        'Label32
        '
        Me.Label32.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.Label32.Appearance.Options.UseBackColor = True
        Me.Label32.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label32.ImageAlign = "Default"
        Me.Label32.Location = New System.Drawing.Point(24, 32)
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
        Me.dmsLuServHist.DefaultValue = Nothing
        Me.dmsLuServHist.Description = Nothing
        Me.dmsLuServHist.DmsDataControl = Nothing
        Me.dmsLuServHist.DmsRecordName = "Appraisal"
        Me.dmsLuServHist.Enabled = False
        Me.dmsLuServHist.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dmsLuServHist.IsCompany = False
        Me.dmsLuServHist.Location = New System.Drawing.Point(504, 32)
        Me.dmsLuServHist.LookupAmc = "1"
        Me.dmsLuServHist.LookupFileName = "PARAMETERS"
        Me.dmsLuServHist.LookupItemName = "SERVICE.HISTORY"
        Me.dmsLuServHist.Name = "dmsLuServHist"
        Me.dmsLuServHist.Size = New System.Drawing.Size(192, 24)
        Me.dmsLuServHist.Svmc = 0
        Me.dmsLuServHist.TabIndex = 3
        Me.dmsLuServHist.Value = Nothing
        Me.dmsLuServHist.Vmc = 0
        '
        'DmsCheckBox8
        '
        Me.DmsCheckBox8.Amc = 66
        Me.DmsCheckBox8.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.DmsCheckBox8.DmsDataControl = Nothing
        Me.DmsCheckBox8.enabled = False
        Me.DmsCheckBox8.FlatStyle = "Flat"
        Me.DmsCheckBox8.Location = New System.Drawing.Point(530, 150)
        Me.DmsCheckBox8.Name = "DmsCheckBox8"
        Me.DmsCheckBox8.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox8.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox8.Properties.Caption = "Paint && Upholstery Cert"
        Me.DmsCheckBox8.RecordName = "Appraisal"
        Me.DmsCheckBox8.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.DmsCheckBox8.Size = New System.Drawing.Size(152, 19)
        Me.DmsCheckBox8.Svmc = 0
        Me.DmsCheckBox8.TabIndex = 10
        Me.DmsCheckBox8.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox8.TextImageRelation = Nothing
        Me.DmsCheckBox8.UseVisualStyleBackColor = False
        Me.DmsCheckBox8.Vmc = 0
        '
        'Label36
        '
        Me.Label36.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.Label36.Appearance.Options.UseBackColor = True
        Me.Label36.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label36.ImageAlign = "Default"
        Me.Label36.Location = New System.Drawing.Point(442, 112)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(20, 13)
        Me.Label36.TabIndex = 32
        Me.Label36.Text = "Trim"
        Me.Label36.TextAlign = "MiddleRight"
        '
        'dmsTxtColour
        '
        Me.dmsTxtColour.Amc = 13
        Me.dmsTxtColour.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dmsTxtColour.Appearance.Options.UseFont = True
        Me.dmsTxtColour.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.dmsTxtColour.DmsDataControl = Nothing
        Me.dmsTxtColour.Enabled = False
        Me.dmsTxtColour.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.dmsTxtColour.IsModified = False
        Me.dmsTxtColour.IsSage = False
        Me.dmsTxtColour.Location = New System.Drawing.Point(304, 112)
        Me.dmsTxtColour.MultiLine = False
        Me.dmsTxtColour.MultiLineSeperator = "ü"
        Me.dmsTxtColour.Name = "dmsTxtColour"
        Me.dmsTxtColour.Password = False
        Me.dmsTxtColour.RecordName = "Appraisal"
        Me.dmsTxtColour.SelectionStart = 0
        Me.dmsTxtColour.Size = New System.Drawing.Size(104, 24)
        Me.dmsTxtColour.Svmc = 0
        Me.dmsTxtColour.TabIndex = 6
        Me.dmsTxtColour.Type = DorleVo.DmsTextBox.DataType.Text
        Me.dmsTxtColour.Vmc = 0
        '
        'dmsLuLayout
        '
        Me.dmsLuLayout.AllowCreate = False
        Me.dmsLuLayout.Amc = 224
        Me.dmsLuLayout.DefaultValue = Nothing
        Me.dmsLuLayout.Description = Nothing
        Me.dmsLuLayout.DmsDataControl = Nothing
        Me.dmsLuLayout.DmsRecordName = "Appraisal"
        Me.dmsLuLayout.Enabled = False
        Me.dmsLuLayout.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dmsLuLayout.IsCompany = False
        Me.dmsLuLayout.Location = New System.Drawing.Point(112, 152)
        Me.dmsLuLayout.LookupAmc = "0"
        Me.dmsLuLayout.LookupFileName = "TEXT"
        Me.dmsLuLayout.LookupItemName = "CARAVAN.LAYOUTS"
        Me.dmsLuLayout.Name = "dmsLuLayout"
        Me.dmsLuLayout.Size = New System.Drawing.Size(104, 32)
        Me.dmsLuLayout.Svmc = 0
        Me.dmsLuLayout.TabIndex = 8
        Me.dmsLuLayout.Value = Nothing
        Me.dmsLuLayout.Vmc = 0
        '
        'Label4
        '
        Me.Label4.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Appearance.Options.UseBackColor = True
        Me.Label4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label4.ImageAlign = "Default"
        Me.Label4.Location = New System.Drawing.Point(64, 112)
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
        Me.DmsCheckBox1.enabled = False
        Me.DmsCheckBox1.FlatStyle = "Flat"
        Me.DmsCheckBox1.Location = New System.Drawing.Point(224, 263)
        Me.DmsCheckBox1.Name = "DmsCheckBox1"
        Me.DmsCheckBox1.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox1.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox1.Properties.Caption = "Imported Vehicle"
        Me.DmsCheckBox1.RecordName = "Appraisal"
        Me.DmsCheckBox1.Size = New System.Drawing.Size(120, 19)
        Me.DmsCheckBox1.Svmc = 0
        Me.DmsCheckBox1.TabIndex = 15
        Me.DmsCheckBox1.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox1.TextImageRelation = Nothing
        Me.DmsCheckBox1.UseVisualStyleBackColor = False
        Me.DmsCheckBox1.Vmc = 0
        '
        'gbMainComments
        '
        Me.gbMainComments.Controls.Add(Me.DmsTextBox1)
        Me.gbMainComments.Location = New System.Drawing.Point(720, 8)
        Me.gbMainComments.Name = "gbMainComments"
        Me.gbMainComments.Size = New System.Drawing.Size(232, 310)
        Me.gbMainComments.TabIndex = 29
        Me.gbMainComments.TabStop = False
        Me.gbMainComments.Text = "General Comments"
        '
        'DmsTextBox1
        '
        Me.DmsTextBox1.Amc = 69
        Me.DmsTextBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.DmsTextBox1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox1.Appearance.Options.UseFont = True
        Me.DmsTextBox1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox1.DmsDataControl = Nothing
        Me.DmsTextBox1.Enabled = False
        Me.DmsTextBox1.IsModified = False
        Me.DmsTextBox1.IsSage = False
        Me.DmsTextBox1.Location = New System.Drawing.Point(8, 24)
        Me.DmsTextBox1.MultiLine = True
        Me.DmsTextBox1.MultiLineSeperator = "ü"
        Me.DmsTextBox1.Name = "DmsTextBox1"
        Me.DmsTextBox1.Password = False
        Me.DmsTextBox1.RecordName = "Appraisal"
        Me.DmsTextBox1.SelectionStart = 0
        Me.DmsTextBox1.Size = New System.Drawing.Size(216, 278)
        Me.DmsTextBox1.Svmc = 0
        Me.DmsTextBox1.TabIndex = 18
        Me.DmsTextBox1.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox1.Vmc = 0
        '
        'gbCondDates
        '
        Me.gbCondDates.BackColor = System.Drawing.Color.White
        Me.gbCondDates.Controls.Add(Me.DmsTextBox25)
        Me.gbCondDates.Controls.Add(Me.Label59)
        Me.gbCondDates.Controls.Add(Me.dmsTxtWarrantyExp)
        Me.gbCondDates.Controls.Add(Me.Label81)
        Me.gbCondDates.Controls.Add(Me.dmsTxtmotExpires)
        Me.gbCondDates.Controls.Add(Me.Label77)
        Me.gbCondDates.Controls.Add(Me.DmsTextBox27)
        Me.gbCondDates.Controls.Add(Me.Label44)
        Me.gbCondDates.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbCondDates.Location = New System.Drawing.Point(650, 324)
        Me.gbCondDates.Name = "gbCondDates"
        Me.gbCondDates.Size = New System.Drawing.Size(304, 168)
        Me.gbCondDates.TabIndex = 46
        Me.gbCondDates.TabStop = False
        Me.gbCondDates.Text = "Important Dates"
        '
        'DmsTextBox25
        '
        Me.DmsTextBox25.Amc = 20
        Me.DmsTextBox25.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DmsTextBox25.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox25.Appearance.Options.UseFont = True
        Me.DmsTextBox25.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox25.DmsDataControl = Nothing
        Me.DmsTextBox25.Enabled = False
        Me.DmsTextBox25.IsModified = False
        Me.DmsTextBox25.IsSage = False
        Me.DmsTextBox25.Location = New System.Drawing.Point(176, 64)
        Me.DmsTextBox25.MultiLine = False
        Me.DmsTextBox25.MultiLineSeperator = "ü"
        Me.DmsTextBox25.Name = "DmsTextBox25"
        Me.DmsTextBox25.Password = False
        Me.DmsTextBox25.RecordName = "Appraisal"
        Me.DmsTextBox25.SelectionStart = 0
        Me.DmsTextBox25.Size = New System.Drawing.Size(112, 25)
        Me.DmsTextBox25.Svmc = 0
        Me.DmsTextBox25.TabIndex = 26
        Me.DmsTextBox25.Type = DorleVo.DmsTextBox.DataType.SdateGrid
        Me.DmsTextBox25.Vmc = 0
        '
        'Label59
        '
        Me.Label59.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label59.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.Appearance.Options.UseFont = True
        Me.Label59.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label59.ImageAlign = "Default"
        Me.Label59.Location = New System.Drawing.Point(72, 96)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(80, 13)
        Me.Label59.TabIndex = 0
        Me.Label59.Text = "Warranty Expires"
        Me.Label59.TextAlign = "MiddleRight"
        '
        'dmsTxtWarrantyExp
        '
        Me.dmsTxtWarrantyExp.Amc = 19
        Me.dmsTxtWarrantyExp.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dmsTxtWarrantyExp.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dmsTxtWarrantyExp.Appearance.Options.UseFont = True
        Me.dmsTxtWarrantyExp.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.dmsTxtWarrantyExp.DmsDataControl = Nothing
        Me.dmsTxtWarrantyExp.Enabled = False
        Me.dmsTxtWarrantyExp.IsModified = False
        Me.dmsTxtWarrantyExp.IsSage = False
        Me.dmsTxtWarrantyExp.Location = New System.Drawing.Point(176, 96)
        Me.dmsTxtWarrantyExp.MultiLine = False
        Me.dmsTxtWarrantyExp.MultiLineSeperator = "ü"
        Me.dmsTxtWarrantyExp.Name = "dmsTxtWarrantyExp"
        Me.dmsTxtWarrantyExp.Password = False
        Me.dmsTxtWarrantyExp.RecordName = "Appraisal"
        Me.dmsTxtWarrantyExp.SelectionStart = 0
        Me.dmsTxtWarrantyExp.Size = New System.Drawing.Size(112, 24)
        Me.dmsTxtWarrantyExp.Svmc = 0
        Me.dmsTxtWarrantyExp.TabIndex = 27
        Me.dmsTxtWarrantyExp.Type = DorleVo.DmsTextBox.DataType.SdateGrid
        Me.dmsTxtWarrantyExp.Vmc = 0
        '
        'Label81
        '
        Me.Label81.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label81.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label81.Appearance.Options.UseFont = True
        Me.Label81.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label81.ImageAlign = "Default"
        Me.Label81.Location = New System.Drawing.Point(88, 32)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(61, 13)
        Me.Label81.TabIndex = 65
        Me.Label81.Text = "MOT Expires"
        Me.Label81.TextAlign = "MiddleRight"
        '
        'dmsTxtmotExpires
        '
        Me.dmsTxtmotExpires.Amc = 21
        Me.dmsTxtmotExpires.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dmsTxtmotExpires.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dmsTxtmotExpires.Appearance.Options.UseFont = True
        Me.dmsTxtmotExpires.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.dmsTxtmotExpires.DmsDataControl = Nothing
        Me.dmsTxtmotExpires.Enabled = False
        Me.dmsTxtmotExpires.IsModified = False
        Me.dmsTxtmotExpires.IsSage = False
        Me.dmsTxtmotExpires.Location = New System.Drawing.Point(176, 32)
        Me.dmsTxtmotExpires.MultiLine = False
        Me.dmsTxtmotExpires.MultiLineSeperator = "ü"
        Me.dmsTxtmotExpires.Name = "dmsTxtmotExpires"
        Me.dmsTxtmotExpires.Password = False
        Me.dmsTxtmotExpires.RecordName = "Appraisal"
        Me.dmsTxtmotExpires.SelectionStart = 0
        Me.dmsTxtmotExpires.Size = New System.Drawing.Size(112, 27)
        Me.dmsTxtmotExpires.Svmc = 0
        Me.dmsTxtmotExpires.TabIndex = 25
        Me.dmsTxtmotExpires.Type = DorleVo.DmsTextBox.DataType.SdateGrid
        Me.dmsTxtmotExpires.Vmc = 0
        '
        'Label77
        '
        Me.Label77.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label77.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.Label77.Appearance.Options.UseBackColor = True
        Me.Label77.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label77.ImageAlign = "Default"
        Me.Label77.Location = New System.Drawing.Point(24, 128)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(130, 13)
        Me.Label77.TabIndex = 59
        Me.Label77.Text = "Cambelt Replacement Date"
        Me.Label77.TextAlign = "MiddleRight"
        '
        'DmsTextBox27
        '
        Me.DmsTextBox27.Amc = 73
        Me.DmsTextBox27.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DmsTextBox27.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox27.Appearance.Options.UseFont = True
        Me.DmsTextBox27.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox27.DmsDataControl = Nothing
        Me.DmsTextBox27.Enabled = False
        Me.DmsTextBox27.IsModified = False
        Me.DmsTextBox27.IsSage = False
        Me.DmsTextBox27.Location = New System.Drawing.Point(176, 128)
        Me.DmsTextBox27.MultiLine = False
        Me.DmsTextBox27.MultiLineSeperator = "ü"
        Me.DmsTextBox27.Name = "DmsTextBox27"
        Me.DmsTextBox27.Password = False
        Me.DmsTextBox27.RecordName = "Appraisal"
        Me.DmsTextBox27.SelectionStart = 0
        Me.DmsTextBox27.Size = New System.Drawing.Size(112, 25)
        Me.DmsTextBox27.Svmc = 0
        Me.DmsTextBox27.TabIndex = 28
        Me.DmsTextBox27.Type = DorleVo.DmsTextBox.DataType.SdateGrid
        Me.DmsTextBox27.Vmc = 0
        '
        'Label44
        '
        Me.Label44.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label44.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label44.ImageAlign = "Default"
        Me.Label44.Location = New System.Drawing.Point(96, 64)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(56, 13)
        Me.Label44.TabIndex = 66
        Me.Label44.Text = "RFL Expires"
        Me.Label44.TextAlign = "MiddleRight"
        '
        'gbServInfo
        '
        Me.gbServInfo.Controls.Add(Me.DmsCheckBox17)
        Me.gbServInfo.Controls.Add(Me.Label70)
        Me.gbServInfo.Controls.Add(Me.DmsTextBox21)
        Me.gbServInfo.Controls.Add(Me.Label69)
        Me.gbServInfo.Controls.Add(Me.DmsTextBox20)
        Me.gbServInfo.Controls.Add(Me.Label80)
        Me.gbServInfo.Controls.Add(Me.dmsTxtNextSrvc)
        Me.gbServInfo.Location = New System.Drawing.Point(298, 324)
        Me.gbServInfo.Name = "gbServInfo"
        Me.gbServInfo.Size = New System.Drawing.Size(344, 168)
        Me.gbServInfo.TabIndex = 41
        Me.gbServInfo.TabStop = False
        Me.gbServInfo.Text = "Service Information"
        '
        'DmsCheckBox17
        '
        Me.DmsCheckBox17.Amc = 77
        Me.DmsCheckBox17.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.DmsCheckBox17.DmsDataControl = Nothing
        Me.DmsCheckBox17.enabled = False
        Me.DmsCheckBox17.FlatStyle = "Flat"
        Me.DmsCheckBox17.Location = New System.Drawing.Point(8, 24)
        Me.DmsCheckBox17.Name = "DmsCheckBox17"
        Me.DmsCheckBox17.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox17.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox17.Properties.Caption = "Service History Book Seen"
        Me.DmsCheckBox17.RecordName = "Appraisal"
        Me.DmsCheckBox17.Size = New System.Drawing.Size(168, 19)
        Me.DmsCheckBox17.Svmc = 0
        Me.DmsCheckBox17.TabIndex = 21
        Me.DmsCheckBox17.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox17.TextImageRelation = Nothing
        Me.DmsCheckBox17.UseVisualStyleBackColor = False
        Me.DmsCheckBox17.Vmc = 5
        '
        'Label70
        '
        Me.Label70.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label70.ImageAlign = "Default"
        Me.Label70.Location = New System.Drawing.Point(80, 56)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(97, 13)
        Me.Label70.TabIndex = 48
        Me.Label70.Text = "Mileage Last Service"
        Me.Label70.TextAlign = "MiddleRight"
        '
        'DmsTextBox21
        '
        Me.DmsTextBox21.Amc = 75
        Me.DmsTextBox21.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox21.Appearance.Options.UseFont = True
        Me.DmsTextBox21.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox21.DmsDataControl = Nothing
        Me.DmsTextBox21.Enabled = False
        Me.DmsTextBox21.IsModified = False
        Me.DmsTextBox21.IsSage = False
        Me.DmsTextBox21.Location = New System.Drawing.Point(200, 56)
        Me.DmsTextBox21.MultiLine = False
        Me.DmsTextBox21.MultiLineSeperator = "ü"
        Me.DmsTextBox21.Name = "DmsTextBox21"
        Me.DmsTextBox21.Password = False
        Me.DmsTextBox21.RecordName = "Appraisal"
        Me.DmsTextBox21.SelectionStart = 0
        Me.DmsTextBox21.Size = New System.Drawing.Size(109, 25)
        Me.DmsTextBox21.Svmc = 0
        Me.DmsTextBox21.TabIndex = 22
        Me.DmsTextBox21.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox21.Vmc = 0
        '
        'Label69
        '
        Me.Label69.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.Appearance.Options.UseFont = True
        Me.Label69.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label69.ImageAlign = "Default"
        Me.Label69.Location = New System.Drawing.Point(88, 88)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(85, 13)
        Me.Label69.TabIndex = 42
        Me.Label69.Text = "Date Last Service"
        Me.Label69.TextAlign = "MiddleRight"
        '
        'DmsTextBox20
        '
        Me.DmsTextBox20.Amc = 71
        Me.DmsTextBox20.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox20.Appearance.Options.UseFont = True
        Me.DmsTextBox20.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox20.DmsDataControl = Nothing
        Me.DmsTextBox20.Enabled = False
        Me.DmsTextBox20.IsModified = False
        Me.DmsTextBox20.IsSage = False
        Me.DmsTextBox20.Location = New System.Drawing.Point(200, 88)
        Me.DmsTextBox20.MultiLine = False
        Me.DmsTextBox20.MultiLineSeperator = "ü"
        Me.DmsTextBox20.Name = "DmsTextBox20"
        Me.DmsTextBox20.Password = False
        Me.DmsTextBox20.RecordName = "Appraisal"
        Me.DmsTextBox20.SelectionStart = 0
        Me.DmsTextBox20.Size = New System.Drawing.Size(112, 24)
        Me.DmsTextBox20.Svmc = 0
        Me.DmsTextBox20.TabIndex = 23
        Me.DmsTextBox20.Type = DorleVo.DmsTextBox.DataType.SdateGrid
        Me.DmsTextBox20.Vmc = 0
        '
        'Label80
        '
        Me.Label80.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label80.Appearance.Options.UseFont = True
        Me.Label80.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label80.ImageAlign = "Default"
        Me.Label80.Location = New System.Drawing.Point(96, 120)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(87, 13)
        Me.Label80.TabIndex = 63
        Me.Label80.Text = "Date Next Service"
        Me.Label80.TextAlign = "MiddleRight"
        '
        'dmsTxtNextSrvc
        '
        Me.dmsTxtNextSrvc.Amc = 72
        Me.dmsTxtNextSrvc.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dmsTxtNextSrvc.Appearance.Options.UseFont = True
        Me.dmsTxtNextSrvc.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.dmsTxtNextSrvc.DmsDataControl = Nothing
        Me.dmsTxtNextSrvc.Enabled = False
        Me.dmsTxtNextSrvc.IsModified = False
        Me.dmsTxtNextSrvc.IsSage = False
        Me.dmsTxtNextSrvc.Location = New System.Drawing.Point(200, 120)
        Me.dmsTxtNextSrvc.MultiLine = False
        Me.dmsTxtNextSrvc.MultiLineSeperator = "ü"
        Me.dmsTxtNextSrvc.Name = "dmsTxtNextSrvc"
        Me.dmsTxtNextSrvc.Password = False
        Me.dmsTxtNextSrvc.RecordName = "Appraisal"
        Me.dmsTxtNextSrvc.SelectionStart = 0
        Me.dmsTxtNextSrvc.Size = New System.Drawing.Size(112, 32)
        Me.dmsTxtNextSrvc.Svmc = 0
        Me.dmsTxtNextSrvc.TabIndex = 24
        Me.dmsTxtNextSrvc.Type = DorleVo.DmsTextBox.DataType.SdateGrid
        Me.dmsTxtNextSrvc.Vmc = 0
        '
        'gbFin
        '
        Me.gbFin.Controls.Add(Me.DmsCheckBox12)
        Me.gbFin.Controls.Add(Me.DmsCheckBox11)
        Me.gbFin.Controls.Add(Me.DmsCheckBox10)
        Me.gbFin.Controls.Add(Me.DmsCheckBox9)
        Me.gbFin.Controls.Add(Me.DmsCheckBox6)
        Me.gbFin.Location = New System.Drawing.Point(10, 324)
        Me.gbFin.Name = "gbFin"
        Me.gbFin.Size = New System.Drawing.Size(280, 168)
        Me.gbFin.TabIndex = 22
        Me.gbFin.TabStop = False
        Me.gbFin.Text = "Finance"
        '
        'DmsCheckBox12
        '
        Me.DmsCheckBox12.Amc = 68
        Me.DmsCheckBox12.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.DmsCheckBox12.DmsDataControl = Nothing
        Me.DmsCheckBox12.enabled = False
        Me.DmsCheckBox12.FlatStyle = "Flat"
        Me.DmsCheckBox12.Location = New System.Drawing.Point(72, 104)
        Me.DmsCheckBox12.Name = "DmsCheckBox12"
        Me.DmsCheckBox12.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox12.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox12.Properties.Caption = "Any Hire Purchase Agreement"
        Me.DmsCheckBox12.RecordName = "Appraisal"
        Me.DmsCheckBox12.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.DmsCheckBox12.Size = New System.Drawing.Size(176, 19)
        Me.DmsCheckBox12.Svmc = 0
        Me.DmsCheckBox12.TabIndex = 19
        Me.DmsCheckBox12.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox12.TextImageRelation = Nothing
        Me.DmsCheckBox12.UseVisualStyleBackColor = False
        Me.DmsCheckBox12.Vmc = 0
        '
        'DmsCheckBox11
        '
        Me.DmsCheckBox11.Amc = 67
        Me.DmsCheckBox11.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.DmsCheckBox11.DmsDataControl = Nothing
        Me.DmsCheckBox11.enabled = False
        Me.DmsCheckBox11.FlatStyle = "Flat"
        Me.DmsCheckBox11.Location = New System.Drawing.Point(152, 80)
        Me.DmsCheckBox11.Name = "DmsCheckBox11"
        Me.DmsCheckBox11.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox11.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox11.Properties.Caption = "Personal Loan"
        Me.DmsCheckBox11.RecordName = "Appraisal"
        Me.DmsCheckBox11.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.DmsCheckBox11.Size = New System.Drawing.Size(96, 19)
        Me.DmsCheckBox11.Svmc = 0
        Me.DmsCheckBox11.TabIndex = 18
        Me.DmsCheckBox11.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox11.TextImageRelation = Nothing
        Me.DmsCheckBox11.UseVisualStyleBackColor = False
        Me.DmsCheckBox11.Vmc = 3
        '
        'DmsCheckBox10
        '
        Me.DmsCheckBox10.Amc = 67
        Me.DmsCheckBox10.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.DmsCheckBox10.DmsDataControl = Nothing
        Me.DmsCheckBox10.enabled = False
        Me.DmsCheckBox10.FlatStyle = "Flat"
        Me.DmsCheckBox10.Location = New System.Drawing.Point(144, 56)
        Me.DmsCheckBox10.Name = "DmsCheckBox10"
        Me.DmsCheckBox10.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox10.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox10.Properties.Caption = "Settled"
        Me.DmsCheckBox10.RecordName = "Appraisal"
        Me.DmsCheckBox10.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.DmsCheckBox10.Size = New System.Drawing.Size(104, 19)
        Me.DmsCheckBox10.Svmc = 0
        Me.DmsCheckBox10.TabIndex = 17
        Me.DmsCheckBox10.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox10.TextImageRelation = Nothing
        Me.DmsCheckBox10.UseVisualStyleBackColor = False
        Me.DmsCheckBox10.Vmc = 2
        '
        'DmsCheckBox9
        '
        Me.DmsCheckBox9.Amc = 67
        Me.DmsCheckBox9.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.DmsCheckBox9.DmsDataControl = Nothing
        Me.DmsCheckBox9.enabled = False
        Me.DmsCheckBox9.FlatStyle = "Flat"
        Me.DmsCheckBox9.Location = New System.Drawing.Point(56, 24)
        Me.DmsCheckBox9.Name = "DmsCheckBox9"
        Me.DmsCheckBox9.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox9.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox9.Properties.Caption = "Oustanding Finance on Vehicle"
        Me.DmsCheckBox9.RecordName = "Appraisal"
        Me.DmsCheckBox9.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.DmsCheckBox9.Size = New System.Drawing.Size(192, 19)
        Me.DmsCheckBox9.Svmc = 0
        Me.DmsCheckBox9.TabIndex = 16
        Me.DmsCheckBox9.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox9.TextImageRelation = Nothing
        Me.DmsCheckBox9.UseVisualStyleBackColor = False
        Me.DmsCheckBox9.Vmc = 1
        '
        'DmsCheckBox6
        '
        Me.DmsCheckBox6.Amc = 63
        Me.DmsCheckBox6.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.DmsCheckBox6.DmsDataControl = Nothing
        Me.DmsCheckBox6.enabled = False
        Me.DmsCheckBox6.FlatStyle = "Flat"
        Me.DmsCheckBox6.Location = New System.Drawing.Point(80, 136)
        Me.DmsCheckBox6.Name = "DmsCheckBox6"
        Me.DmsCheckBox6.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox6.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox6.Properties.Caption = "Vehicle on PCP"
        Me.DmsCheckBox6.RecordName = "Appraisal"
        Me.DmsCheckBox6.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.DmsCheckBox6.Size = New System.Drawing.Size(168, 19)
        Me.DmsCheckBox6.Svmc = 0
        Me.DmsCheckBox6.TabIndex = 20
        Me.DmsCheckBox6.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox6.TextImageRelation = Nothing
        Me.DmsCheckBox6.UseVisualStyleBackColor = False
        Me.DmsCheckBox6.Vmc = 0
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.lvwOpts)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(962, 508)
        Me.TabPage3.Text = "Options"
        '
        'lvwOpts
        '
        Me.lvwOpts.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvwOpts.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lvwOpts.CheckBoxes = True
        Me.lvwOpts.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.Features})
        Me.lvwOpts.FullRowSelect = True
        Me.lvwOpts.HideSelection = False
        Me.lvwOpts.Location = New System.Drawing.Point(8, 8)
        Me.lvwOpts.MultiSelect = False
        Me.lvwOpts.Name = "lvwOpts"
        Me.lvwOpts.Size = New System.Drawing.Size(944, 496)
        Me.lvwOpts.TabIndex = 27
        Me.lvwOpts.UseCompatibleStateImageBehavior = False
        Me.lvwOpts.View = System.Windows.Forms.View.Details
        '
        'Features
        '
        Me.Features.Text = "Features"
        Me.Features.Width = 697
        '
        'tpValuation
        '
        Me.tpValuation.Appearance.PageClient.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.tpValuation.Appearance.PageClient.Options.UseBackColor = True
        Me.tpValuation.Controls.Add(Me.GroupBox11)
        Me.tpValuation.Controls.Add(Me.GroupBox5)
        Me.tpValuation.Controls.Add(Me.GroupBox19)
        Me.tpValuation.Controls.Add(Me.GroupBox18)
        Me.tpValuation.Controls.Add(Me.GroupBox17)
        Me.tpValuation.Controls.Add(Me.GroupBox8)
        Me.tpValuation.Name = "tpValuation"
        Me.tpValuation.Size = New System.Drawing.Size(986, 564)
        Me.tpValuation.Text = "Valuation"
        '
        'GroupBox11
        '
        Me.GroupBox11.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GroupBox11.Controls.Add(Me.DmsTextBox17)
        Me.GroupBox11.Controls.Add(Me.Label22)
        Me.GroupBox11.Controls.Add(Me.DmsTextBox14)
        Me.GroupBox11.Controls.Add(Me.Label21)
        Me.GroupBox11.Controls.Add(Me.DmsTextBox13)
        Me.GroupBox11.Controls.Add(Me.Label17)
        Me.GroupBox11.Location = New System.Drawing.Point(8, 96)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(344, 104)
        Me.GroupBox11.TabIndex = 143
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "Road Fund Licence"
        '
        'DmsTextBox17
        '
        Me.DmsTextBox17.Amc = 110
        Me.DmsTextBox17.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox17.Appearance.Options.UseFont = True
        Me.DmsTextBox17.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox17.DmsDataControl = Nothing
        Me.DmsTextBox17.Enabled = False
        Me.DmsTextBox17.IsModified = False
        Me.DmsTextBox17.IsSage = False
        Me.DmsTextBox17.Location = New System.Drawing.Point(248, 72)
        Me.DmsTextBox17.MultiLine = False
        Me.DmsTextBox17.MultiLineSeperator = "ü"
        Me.DmsTextBox17.Name = "DmsTextBox17"
        Me.DmsTextBox17.Password = False
        Me.DmsTextBox17.RecordName = "Appraisal"
        Me.DmsTextBox17.SelectionStart = 0
        Me.DmsTextBox17.Size = New System.Drawing.Size(80, 24)
        Me.DmsTextBox17.Svmc = 0
        Me.DmsTextBox17.TabIndex = 97
        Me.DmsTextBox17.Type = DorleVo.DmsTextBox.DataType.Currency
        Me.DmsTextBox17.Vmc = 0
        '
        'Label22
        '
        Me.Label22.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Appearance.Options.UseBackColor = True
        Me.Label22.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label22.ImageAlign = "Default"
        Me.Label22.Location = New System.Drawing.Point(160, 72)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(60, 13)
        Me.Label22.TabIndex = 35
        Me.Label22.Text = "Amount Paid"
        Me.Label22.TextAlign = "MiddleRight"
        '
        'DmsTextBox14
        '
        Me.DmsTextBox14.Amc = 109
        Me.DmsTextBox14.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox14.Appearance.Options.UseFont = True
        Me.DmsTextBox14.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox14.DmsDataControl = Nothing
        Me.DmsTextBox14.Enabled = False
        Me.DmsTextBox14.IsModified = False
        Me.DmsTextBox14.IsSage = False
        Me.DmsTextBox14.Location = New System.Drawing.Point(248, 24)
        Me.DmsTextBox14.MultiLine = False
        Me.DmsTextBox14.MultiLineSeperator = "ü"
        Me.DmsTextBox14.Name = "DmsTextBox14"
        Me.DmsTextBox14.Password = False
        Me.DmsTextBox14.RecordName = "Appraisal"
        Me.DmsTextBox14.SelectionStart = 0
        Me.DmsTextBox14.Size = New System.Drawing.Size(80, 24)
        Me.DmsTextBox14.Svmc = 0
        Me.DmsTextBox14.TabIndex = 96
        Me.DmsTextBox14.Type = DorleVo.DmsTextBox.DataType.Numeric
        Me.DmsTextBox14.Vmc = 0
        '
        'Label21
        '
        Me.Label21.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Appearance.Options.UseBackColor = True
        Me.Label21.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label21.ImageAlign = "Default"
        Me.Label21.Location = New System.Drawing.Point(120, 24)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(104, 13)
        Me.Label21.TabIndex = 33
        Me.Label21.Text = "No Months Purchased"
        Me.Label21.TextAlign = "MiddleRight"
        '
        'DmsTextBox13
        '
        Me.DmsTextBox13.Amc = 108
        Me.DmsTextBox13.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox13.Appearance.Options.UseFont = True
        Me.DmsTextBox13.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox13.DmsDataControl = Nothing
        Me.DmsTextBox13.Enabled = False
        Me.DmsTextBox13.IsModified = False
        Me.DmsTextBox13.IsSage = False
        Me.DmsTextBox13.Location = New System.Drawing.Point(248, 48)
        Me.DmsTextBox13.MultiLine = False
        Me.DmsTextBox13.MultiLineSeperator = "ü"
        Me.DmsTextBox13.Name = "DmsTextBox13"
        Me.DmsTextBox13.Password = False
        Me.DmsTextBox13.RecordName = "Appraisal"
        Me.DmsTextBox13.SelectionStart = 0
        Me.DmsTextBox13.Size = New System.Drawing.Size(80, 24)
        Me.DmsTextBox13.Svmc = 0
        Me.DmsTextBox13.TabIndex = 95
        Me.DmsTextBox13.Type = DorleVo.DmsTextBox.DataType.Numeric
        Me.DmsTextBox13.Vmc = 0
        '
        'Label17
        '
        Me.Label17.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Appearance.Options.UseBackColor = True
        Me.Label17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label17.ImageAlign = "Default"
        Me.Label17.Location = New System.Drawing.Point(120, 48)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(106, 13)
        Me.Label17.TabIndex = 31
        Me.Label17.Text = "Full Months Remaining"
        Me.Label17.TextAlign = "MiddleRight"
        '
        'GroupBox5
        '
        Me.GroupBox5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GroupBox5.Controls.Add(Me.DmsTextBox23)
        Me.GroupBox5.Controls.Add(Me.DmsTextBox9)
        Me.GroupBox5.Controls.Add(Me.DmsTextBox11)
        Me.GroupBox5.Controls.Add(Me.Label47)
        Me.GroupBox5.Controls.Add(Me.Label48)
        Me.GroupBox5.Controls.Add(Me.Label78)
        Me.GroupBox5.Location = New System.Drawing.Point(8, 208)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(344, 168)
        Me.GroupBox5.TabIndex = 11
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Customer Allowance"
        '
        'DmsTextBox23
        '
        Me.DmsTextBox23.Amc = 111
        Me.DmsTextBox23.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox23.Appearance.Options.UseFont = True
        Me.DmsTextBox23.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox23.DmsDataControl = Nothing
        Me.DmsTextBox23.Enabled = False
        Me.DmsTextBox23.IsModified = False
        Me.DmsTextBox23.IsSage = False
        Me.DmsTextBox23.Location = New System.Drawing.Point(8, 64)
        Me.DmsTextBox23.MultiLine = True
        Me.DmsTextBox23.MultiLineSeperator = "ü"
        Me.DmsTextBox23.Name = "DmsTextBox23"
        Me.DmsTextBox23.Password = False
        Me.DmsTextBox23.RecordName = "Appraisal"
        Me.DmsTextBox23.SelectionStart = 0
        Me.DmsTextBox23.Size = New System.Drawing.Size(320, 88)
        Me.DmsTextBox23.Svmc = 0
        Me.DmsTextBox23.TabIndex = 100
        Me.DmsTextBox23.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox23.Vmc = 0
        '
        'DmsTextBox9
        '
        Me.DmsTextBox9.Amc = 96
        Me.DmsTextBox9.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox9.Appearance.Options.UseFont = True
    End Sub

    Friend WithEvents QualaVelType As DorleVo.QualaVelType
    Friend WithEvents DmsCheckBox5 As DorleVo.DmsCheckBox
    Friend WithEvents Label43 As DorleVo.DmsLabel
    Friend WithEvents dmsTxtRegDate As DorleVo.DmsTextBox
    Friend WithEvents Label31 As DorleVo.DmsLabel
    Friend WithEvents dmsTxtReg As DorleVo.DmsTextBox
    Friend WithEvents Label32 As DorleVo.DmsLabel
    Friend WithEvents dmsLuServHist As DorleVo.DmsLookup
    Friend WithEvents DmsCheckBox8 As DorleVo.DmsCheckBox
    Friend WithEvents Label36 As DorleVo.DmsLabel
    Friend WithEvents dmsTxtColour As DorleVo.DmsTextBox
    Friend WithEvents dmsLuLayout As DorleVo.DmsLookup
    Friend WithEvents Label4 As DorleVo.DmsLabel
    Friend WithEvents DmsCheckBox1 As DorleVo.DmsCheckBox
    Friend WithEvents gbMainComments As System.Windows.Forms.GroupBox
    Friend WithEvents DmsTextBox1 As DorleVo.DmsTextBox
    Friend WithEvents gbCondDates As System.Windows.Forms.GroupBox
    Friend WithEvents DmsTextBox25 As DorleVo.DmsTextBox
    Friend WithEvents Label59 As DorleVo.DmsLabel
    Friend WithEvents dmsTxtWarrantyExp As DorleVo.DmsTextBox
    Friend WithEvents Label81 As DorleVo.DmsLabel
    Friend WithEvents dmsTxtmotExpires As DorleVo.DmsTextBox
    Friend WithEvents Label77 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox27 As DorleVo.DmsTextBox
    Friend WithEvents Label44 As DorleVo.DmsLabel
    Friend WithEvents gbServInfo As System.Windows.Forms.GroupBox
    Friend WithEvents DmsCheckBox17 As DorleVo.DmsCheckBox
    Friend WithEvents Label70 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox21 As DorleVo.DmsTextBox
    Friend WithEvents Label69 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox20 As DorleVo.DmsTextBox
    Friend WithEvents Label80 As DorleVo.DmsLabel
    Friend WithEvents dmsTxtNextSrvc As DorleVo.DmsTextBox
    Friend WithEvents gbFin As System.Windows.Forms.GroupBox
    Friend WithEvents DmsCheckBox12 As DorleVo.DmsCheckBox
    Friend WithEvents DmsCheckBox11 As DorleVo.DmsCheckBox
    Friend WithEvents DmsCheckBox10 As DorleVo.DmsCheckBox
    Friend WithEvents DmsCheckBox9 As DorleVo.DmsCheckBox
    Friend WithEvents DmsCheckBox6 As DorleVo.DmsCheckBox
    Friend WithEvents TabPage3 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents lvwOpts As System.Windows.Forms.ListView
    Friend WithEvents Features As System.Windows.Forms.ColumnHeader
    Friend WithEvents tpValuation As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents DmsTextBox17 As DorleVo.DmsTextBox
    Friend WithEvents Label22 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox14 As DorleVo.DmsTextBox
    Friend WithEvents Label21 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox13 As DorleVo.DmsTextBox
    Friend WithEvents Label17 As DorleVo.DmsLabel
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents DmsTextBox23 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox9 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox11 As DorleVo.DmsTextBox
    Friend WithEvents Label47 As DorleVo.DmsLabel
    Friend WithEvents Label48 As DorleVo.DmsLabel
    Friend WithEvents Label78 As DorleVo.DmsLabel
    Friend WithEvents GroupBox19 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox18 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox17 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox

End Class
