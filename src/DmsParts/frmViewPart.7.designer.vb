Partial Public Class frmViewPart
    Inherits TalvoTia.frmDmsBase

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Me.DmsTextBox48.Amc = 108
        Me.DmsTextBox48.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox48.Appearance.Options.UseFont = True
        Me.DmsTextBox48.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox48.DmsDataControl = Nothing
        Me.DmsTextBox48.HintText = ""
        Me.DmsTextBox48.IsModified = False
        Me.DmsTextBox48.IsSage = False
        Me.DmsTextBox48.Location = New System.Drawing.Point(97, 343)
        Me.DmsTextBox48.MultiLine = False
        Me.DmsTextBox48.MultiLineSeperator = "ü"
        Me.DmsTextBox48.Name = "DmsTextBox48"
        Me.DmsTextBox48.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox48.Password = False
        Me.DmsTextBox48.ReadOnly = False
        Me.DmsTextBox48.RecordName = "Part"
        Me.DmsTextBox48.SelectionStart = 0
        Me.DmsTextBox48.Size = New System.Drawing.Size(254, 24)
        Me.DmsTextBox48.Svmc = 0
        Me.DmsTextBox48.TabIndex = 37
        Me.DmsTextBox48.Type = DorleVo.DmsTextBox.DataType.varchar
        Me.DmsTextBox48.Vmc = 1
        Me.DmsTextBox48.WordWrap = False
        '
        'DmsLabel23
        '
        Me.DmsLabel23.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel23.ImageAlign = Nothing
        Me.DmsLabel23.Location = New System.Drawing.Point(5, 343)
        Me.DmsLabel23.Name = "DmsLabel23"
        Me.DmsLabel23.Size = New System.Drawing.Size(62, 13)
        Me.DmsLabel23.TabIndex = 36
        Me.DmsLabel23.Text = "Product Line "
        Me.DmsLabel23.TextAlign = Nothing
        '
        'DmsTextBox47
        '
        Me.DmsTextBox47.AIPrompt = ""
        Me.DmsTextBox47.Amc = 106
        Me.DmsTextBox47.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox47.Appearance.Options.UseFont = True
        Me.DmsTextBox47.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox47.DmsDataControl = Nothing
        Me.DmsTextBox47.HintText = ""
        Me.DmsTextBox47.IsModified = False
        Me.DmsTextBox47.IsSage = False
        Me.DmsTextBox47.Location = New System.Drawing.Point(97, 283)
        Me.DmsTextBox47.MultiLine = False
        Me.DmsTextBox47.MultiLineSeperator = "ü"
        Me.DmsTextBox47.Name = "DmsTextBox47"
        Me.DmsTextBox47.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox47.Password = False
        Me.DmsTextBox47.ReadOnly = False
        Me.DmsTextBox47.RecordName = "Part"
        Me.DmsTextBox47.SelectionStart = 0
        Me.DmsTextBox47.Size = New System.Drawing.Size(254, 24)
        Me.DmsTextBox47.Svmc = 0
        Me.DmsTextBox47.TabIndex = 35
        Me.DmsTextBox47.Type = DorleVo.DmsTextBox.DataType.varchar
        Me.DmsTextBox47.Vmc = 1
        Me.DmsTextBox47.WordWrap = False
        '
        'DmsLabel22
        '
        Me.DmsLabel22.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel22.ImageAlign = Nothing
        Me.DmsLabel22.Location = New System.Drawing.Point(5, 283)
        Me.DmsLabel22.Name = "DmsLabel22"
        Me.DmsLabel22.Size = New System.Drawing.Size(79, 13)
        Me.DmsLabel22.TabIndex = 34
        Me.DmsLabel22.Text = "Unit of Measure "
        Me.DmsLabel22.TextAlign = Nothing
        '
        'DmsTextBox46
        '
        Me.DmsTextBox46.AIPrompt = ""
        Me.DmsTextBox46.Amc = 105
        Me.DmsTextBox46.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox46.Appearance.Options.UseFont = True
        Me.DmsTextBox46.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox46.DmsDataControl = Nothing
        Me.DmsTextBox46.HintText = ""
        Me.DmsTextBox46.IsModified = False
        Me.DmsTextBox46.IsSage = False
        Me.DmsTextBox46.Location = New System.Drawing.Point(97, 251)
        Me.DmsTextBox46.MultiLine = False
        Me.DmsTextBox46.MultiLineSeperator = "ü"
        Me.DmsTextBox46.Name = "DmsTextBox46"
        Me.DmsTextBox46.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox46.Password = False
        Me.DmsTextBox46.ReadOnly = False
        Me.DmsTextBox46.RecordName = "Part"
        Me.DmsTextBox46.SelectionStart = 0
        Me.DmsTextBox46.Size = New System.Drawing.Size(254, 24)
        Me.DmsTextBox46.Svmc = 0
        Me.DmsTextBox46.TabIndex = 33
        Me.DmsTextBox46.Type = DorleVo.DmsTextBox.DataType.varchar
        Me.DmsTextBox46.Vmc = 1
        Me.DmsTextBox46.WordWrap = False
        '
        'DmsLabel21
        '
        Me.DmsLabel21.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel21.ImageAlign = Nothing
        Me.DmsLabel21.Location = New System.Drawing.Point(5, 251)
        Me.DmsLabel21.Name = "DmsLabel21"
        Me.DmsLabel21.Size = New System.Drawing.Size(91, 13)
        Me.DmsLabel21.TabIndex = 32
        Me.DmsLabel21.Text = "Product Life Status"
        Me.DmsLabel21.TextAlign = Nothing
        '
        'DmsTextBox45
        '
        Me.DmsTextBox45.AIPrompt = ""
        Me.DmsTextBox45.Amc = 104
        Me.DmsTextBox45.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox45.Appearance.Options.UseFont = True
        Me.DmsTextBox45.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox45.DmsDataControl = Nothing
        Me.DmsTextBox45.HintText = ""
        Me.DmsTextBox45.IsModified = False
        Me.DmsTextBox45.IsSage = False
        Me.DmsTextBox45.Location = New System.Drawing.Point(97, 220)
        Me.DmsTextBox45.MultiLine = False
        Me.DmsTextBox45.MultiLineSeperator = "ü"
        Me.DmsTextBox45.Name = "DmsTextBox45"
        Me.DmsTextBox45.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox45.Password = False
        Me.DmsTextBox45.ReadOnly = False
        Me.DmsTextBox45.RecordName = "Part"
        Me.DmsTextBox45.SelectionStart = 0
        Me.DmsTextBox45.Size = New System.Drawing.Size(254, 24)
        Me.DmsTextBox45.Svmc = 0
        Me.DmsTextBox45.TabIndex = 31
        Me.DmsTextBox45.Type = DorleVo.DmsTextBox.DataType.varchar
        Me.DmsTextBox45.Vmc = 1
        Me.DmsTextBox45.WordWrap = False
        '
        'DmsLabel20
        '
        Me.DmsLabel20.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel20.ImageAlign = Nothing
        Me.DmsLabel20.Location = New System.Drawing.Point(5, 220)
        Me.DmsLabel20.Name = "DmsLabel20"
        Me.DmsLabel20.Size = New System.Drawing.Size(71, 13)
        Me.DmsLabel20.TabIndex = 30
        Me.DmsLabel20.Text = "Product Model "
        Me.DmsLabel20.TextAlign = Nothing
        '
        'DmsTextBox44
        '
        Me.DmsTextBox44.AIPrompt = ""
        Me.DmsTextBox44.Amc = 103
        Me.DmsTextBox44.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox44.Appearance.Options.UseFont = True
        Me.DmsTextBox44.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox44.DmsDataControl = Nothing
        Me.DmsTextBox44.HintText = ""
        Me.DmsTextBox44.IsModified = False
        Me.DmsTextBox44.IsSage = False
        Me.DmsTextBox44.Location = New System.Drawing.Point(97, 190)
        Me.DmsTextBox44.MultiLine = False
        Me.DmsTextBox44.MultiLineSeperator = "ü"
        Me.DmsTextBox44.Name = "DmsTextBox44"
        Me.DmsTextBox44.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox44.Password = False
        Me.DmsTextBox44.ReadOnly = False
        Me.DmsTextBox44.RecordName = "Part"
        Me.DmsTextBox44.SelectionStart = 0
        Me.DmsTextBox44.Size = New System.Drawing.Size(254, 24)
        Me.DmsTextBox44.Svmc = 0
        Me.DmsTextBox44.TabIndex = 29
        Me.DmsTextBox44.Type = DorleVo.DmsTextBox.DataType.varchar
        Me.DmsTextBox44.Vmc = 1
        Me.DmsTextBox44.WordWrap = False
        '
        'DmsLabel19
        '
        Me.DmsLabel19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel19.ImageAlign = Nothing
        Me.DmsLabel19.Location = New System.Drawing.Point(5, 190)
        Me.DmsLabel19.Name = "DmsLabel19"
        Me.DmsLabel19.Size = New System.Drawing.Size(65, 13)
        Me.DmsLabel19.TabIndex = 28
        Me.DmsLabel19.Text = "Product Make"
        Me.DmsLabel19.TextAlign = Nothing
        '
        'DmsCheckBox9
        '
        Me.DmsCheckBox9.Amc = 101
        Me.DmsCheckBox9.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox9.DmsDataControl = Nothing
        Me.DmsCheckBox9.enabled = True
        Me.DmsCheckBox9.FlatStyle = Nothing
        Me.DmsCheckBox9.Location = New System.Drawing.Point(5, 160)
        Me.DmsCheckBox9.Name = "DmsCheckBox9"
        Me.DmsCheckBox9.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox9.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox9.Properties.Caption = "IAM ?"
        Me.DmsCheckBox9.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox9.RecordName = "Part"
        Me.DmsCheckBox9.Size = New System.Drawing.Size(113, 19)
        Me.DmsCheckBox9.Svmc = 0
        Me.DmsCheckBox9.TabIndex = 27
        Me.DmsCheckBox9.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox9.TextImageRelation = Nothing
        Me.DmsCheckBox9.UseVisualStyleBackColor = False
        Me.DmsCheckBox9.Vmc = 0
        '
        'DmsTextBox36
        '
        Me.DmsTextBox36.AIPrompt = ""
        Me.DmsTextBox36.Amc = 100
        Me.DmsTextBox36.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox36.Appearance.Options.UseFont = True
        Me.DmsTextBox36.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox36.DmsDataControl = Nothing
        Me.DmsTextBox36.HintText = ""
        Me.DmsTextBox36.IsModified = False
        Me.DmsTextBox36.IsSage = False
        Me.DmsTextBox36.Location = New System.Drawing.Point(97, 130)
        Me.DmsTextBox36.MultiLine = False
        Me.DmsTextBox36.MultiLineSeperator = "ü"
        Me.DmsTextBox36.Name = "DmsTextBox36"
        Me.DmsTextBox36.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox36.Password = False
        Me.DmsTextBox36.ReadOnly = False
        Me.DmsTextBox36.RecordName = "Part"
        Me.DmsTextBox36.SelectionStart = 0
        Me.DmsTextBox36.Size = New System.Drawing.Size(254, 24)
        Me.DmsTextBox36.Svmc = 0
        Me.DmsTextBox36.TabIndex = 26
        Me.DmsTextBox36.Type = DorleVo.DmsTextBox.DataType.varchar
        Me.DmsTextBox36.Vmc = 1
        Me.DmsTextBox36.WordWrap = False
        '
        'DmsLabel11
        '
        Me.DmsLabel11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel11.ImageAlign = Nothing
        Me.DmsLabel11.Location = New System.Drawing.Point(5, 130)
        Me.DmsLabel11.Name = "DmsLabel11"
        Me.DmsLabel11.Size = New System.Drawing.Size(82, 13)
        Me.DmsLabel11.TabIndex = 25
        Me.DmsLabel11.Text = "Eurorepar Prefix "
        Me.DmsLabel11.TextAlign = Nothing
        '
        'DmsTextBox37
        '
        Me.DmsTextBox37.AIPrompt = ""
        Me.DmsTextBox37.Amc = 99
        Me.DmsTextBox37.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox37.Appearance.Options.UseFont = True
        Me.DmsTextBox37.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox37.DmsDataControl = Nothing
        Me.DmsTextBox37.HintText = ""
        Me.DmsTextBox37.IsModified = False
        Me.DmsTextBox37.IsSage = False
        Me.DmsTextBox37.Location = New System.Drawing.Point(97, 100)
        Me.DmsTextBox37.MultiLine = False
        Me.DmsTextBox37.MultiLineSeperator = "ü"
        Me.DmsTextBox37.Name = "DmsTextBox37"
        Me.DmsTextBox37.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox37.Password = False
        Me.DmsTextBox37.ReadOnly = False
        Me.DmsTextBox37.RecordName = "Part"
        Me.DmsTextBox37.SelectionStart = 0
        Me.DmsTextBox37.Size = New System.Drawing.Size(254, 24)
        Me.DmsTextBox37.Svmc = 0
        Me.DmsTextBox37.TabIndex = 24
        Me.DmsTextBox37.Type = DorleVo.DmsTextBox.DataType.varchar
        Me.DmsTextBox37.Vmc = 1
        Me.DmsTextBox37.WordWrap = False
        '
        'DmsLabel12
        '
        Me.DmsLabel12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel12.ImageAlign = Nothing
        Me.DmsLabel12.Location = New System.Drawing.Point(3, 100)
        Me.DmsLabel12.Name = "DmsLabel12"
        Me.DmsLabel12.Size = New System.Drawing.Size(48, 13)
        Me.DmsLabel12.TabIndex = 23
        Me.DmsLabel12.Text = "ADV Code"
        Me.DmsLabel12.TextAlign = Nothing
        '
        'DmsTextBox38
        '
        Me.DmsTextBox38.AIPrompt = ""
        Me.DmsTextBox38.Amc = 98
        Me.DmsTextBox38.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox38.Appearance.Options.UseFont = True
        Me.DmsTextBox38.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox38.DmsDataControl = Nothing
        Me.DmsTextBox38.HintText = ""
        Me.DmsTextBox38.IsModified = False
        Me.DmsTextBox38.IsSage = False
        Me.DmsTextBox38.Location = New System.Drawing.Point(97, 67)
        Me.DmsTextBox38.MultiLine = False
        Me.DmsTextBox38.MultiLineSeperator = "ü"
        Me.DmsTextBox38.Name = "DmsTextBox38"
        Me.DmsTextBox38.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox38.Password = False
        Me.DmsTextBox38.ReadOnly = False
        Me.DmsTextBox38.RecordName = "Part"
        Me.DmsTextBox38.SelectionStart = 0
        Me.DmsTextBox38.Size = New System.Drawing.Size(254, 24)
        Me.DmsTextBox38.Svmc = 0
        Me.DmsTextBox38.TabIndex = 22
        Me.DmsTextBox38.Type = DorleVo.DmsTextBox.DataType.varchar
        Me.DmsTextBox38.Vmc = 1
        Me.DmsTextBox38.WordWrap = False
        '
        'DmsLabel13
        '
        Me.DmsLabel13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel13.ImageAlign = Nothing
        Me.DmsLabel13.Location = New System.Drawing.Point(5, 67)
        Me.DmsLabel13.Name = "DmsLabel13"
        Me.DmsLabel13.Size = New System.Drawing.Size(46, 13)
        Me.DmsLabel13.TabIndex = 21
        Me.DmsLabel13.Text = "Hierarchy"
        Me.DmsLabel13.TextAlign = Nothing
        '
        'DmsTextBox39
        '
        Me.DmsTextBox39.AIPrompt = ""
        Me.DmsTextBox39.Amc = 97
        Me.DmsTextBox39.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox39.Appearance.Options.UseFont = True
        Me.DmsTextBox39.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox39.DmsDataControl = Nothing
        Me.DmsTextBox39.HintText = ""
        Me.DmsTextBox39.IsModified = False
        Me.DmsTextBox39.IsSage = False
        Me.DmsTextBox39.Location = New System.Drawing.Point(97, 37)
        Me.DmsTextBox39.MultiLine = False
        Me.DmsTextBox39.MultiLineSeperator = "ü"
        Me.DmsTextBox39.Name = "DmsTextBox39"
        Me.DmsTextBox39.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox39.Password = False
        Me.DmsTextBox39.ReadOnly = False
        Me.DmsTextBox39.RecordName = "Part"
        Me.DmsTextBox39.SelectionStart = 0
        Me.DmsTextBox39.Size = New System.Drawing.Size(254, 24)
        Me.DmsTextBox39.Svmc = 0
        Me.DmsTextBox39.TabIndex = 20
        Me.DmsTextBox39.Type = DorleVo.DmsTextBox.DataType.varchar
        Me.DmsTextBox39.Vmc = 1
        Me.DmsTextBox39.WordWrap = False
        '
        'DmsLabel14
        '
        Me.DmsLabel14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel14.ImageAlign = Nothing
        Me.DmsLabel14.Location = New System.Drawing.Point(5, 37)
        Me.DmsLabel14.Name = "DmsLabel14"
        Me.DmsLabel14.Size = New System.Drawing.Size(24, 13)
        Me.DmsLabel14.TabIndex = 19
        Me.DmsLabel14.Text = "Type"
        Me.DmsLabel14.TextAlign = Nothing
        '
        'DmsTextBox35
        '
        Me.DmsTextBox35.AIPrompt = ""
        Me.DmsTextBox35.Amc = 96
        Me.DmsTextBox35.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox35.Appearance.Options.UseFont = True
        Me.DmsTextBox35.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox35.DmsDataControl = Nothing
        Me.DmsTextBox35.HintText = ""
        Me.DmsTextBox35.IsModified = False
        Me.DmsTextBox35.IsSage = False
        Me.DmsTextBox35.Location = New System.Drawing.Point(513, 33)
        Me.DmsTextBox35.MultiLine = False
        Me.DmsTextBox35.MultiLineSeperator = "ü"
        Me.DmsTextBox35.Name = "DmsTextBox35"
        Me.DmsTextBox35.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox35.Password = False
        Me.DmsTextBox35.ReadOnly = False
        Me.DmsTextBox35.RecordName = "Part"
        Me.DmsTextBox35.SelectionStart = 0
        Me.DmsTextBox35.Size = New System.Drawing.Size(254, 24)
        Me.DmsTextBox35.Svmc = 0
        Me.DmsTextBox35.TabIndex = 31
        Me.DmsTextBox35.Type = DorleVo.DmsTextBox.DataType.varchar
        Me.DmsTextBox35.Vmc = 1
        Me.DmsTextBox35.WordWrap = False
        '
        'DmsLabel10
        '
        Me.DmsLabel10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel10.ImageAlign = Nothing
        Me.DmsLabel10.Location = New System.Drawing.Point(513, 15)
        Me.DmsLabel10.Name = "DmsLabel10"
        Me.DmsLabel10.Size = New System.Drawing.Size(59, 13)
        Me.DmsLabel10.TabIndex = 30
        Me.DmsLabel10.Text = "TARIC Code"
        Me.DmsLabel10.TextAlign = Nothing
        '
        'GroupControl1
        '
        Me.GroupControl1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.GroupControl1.Appearance.Options.UseBackColor = True
        Me.GroupControl1.Controls.Add(Me.DmsTextBox43)
        Me.GroupControl1.Controls.Add(Me.DmsLabel18)
        Me.GroupControl1.Controls.Add(Me.DmsTextBox42)
        Me.GroupControl1.Controls.Add(Me.DmsLabel17)
        Me.GroupControl1.Controls.Add(Me.DmsTextBox41)
        Me.GroupControl1.Controls.Add(Me.DmsLabel16)
        Me.GroupControl1.Controls.Add(Me.DmsTextBox40)
        Me.GroupControl1.Controls.Add(Me.DmsLabel15)
        Me.GroupControl1.Controls.Add(Me.DmsTextBox34)
        Me.GroupControl1.Controls.Add(Me.DmsLabel9)
        Me.GroupControl1.Controls.Add(Me.DmsTextBox33)
        Me.GroupControl1.Controls.Add(Me.DmsLabel8)
        Me.GroupControl1.Controls.Add(Me.DmsTextBox32)
        Me.GroupControl1.Controls.Add(Me.DmsLabel7)
        Me.GroupControl1.Location = New System.Drawing.Point(13, 81)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupControl1.Size = New System.Drawing.Size(382, 292)
        Me.GroupControl1.TabIndex = 29
        Me.GroupControl1.Text = "Tyre Details"
        '
        'DmsTextBox43
        '
        Me.DmsTextBox43.AIPrompt = ""
        Me.DmsTextBox43.Amc = 102
        Me.DmsTextBox43.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox43.Appearance.Options.UseFont = True
        Me.DmsTextBox43.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox43.DmsDataControl = Nothing
        Me.DmsTextBox43.HintText = ""
        Me.DmsTextBox43.IsModified = False
        Me.DmsTextBox43.IsSage = False
        Me.DmsTextBox43.Location = New System.Drawing.Point(290, 197)
        Me.DmsTextBox43.MultiLine = False
        Me.DmsTextBox43.MultiLineSeperator = "ü"
        Me.DmsTextBox43.Name = "DmsTextBox43"
        Me.DmsTextBox43.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox43.Password = False
        Me.DmsTextBox43.ReadOnly = False
        Me.DmsTextBox43.RecordName = "Part"
        Me.DmsTextBox43.SelectionStart = 0
        Me.DmsTextBox43.Size = New System.Drawing.Size(87, 24)
        Me.DmsTextBox43.Svmc = 0
        Me.DmsTextBox43.TabIndex = 32
        Me.DmsTextBox43.Type = DorleVo.DmsTextBox.DataType.varchar
        Me.DmsTextBox43.Vmc = 4
        Me.DmsTextBox43.WordWrap = False
        '
        'DmsLabel18
        '
        Me.DmsLabel18.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel18.ImageAlign = Nothing
        Me.DmsLabel18.Location = New System.Drawing.Point(198, 197)
        Me.DmsLabel18.Name = "DmsLabel18"
        Me.DmsLabel18.Size = New System.Drawing.Size(89, 13)
        Me.DmsLabel18.TabIndex = 31
        Me.DmsLabel18.Text = "Sound Wave Class"
        Me.DmsLabel18.TextAlign = Nothing
        '
        'DmsTextBox42
        '
        Me.DmsTextBox42.AIPrompt = ""
        Me.DmsTextBox42.Amc = 102
        Me.DmsTextBox42.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox42.Appearance.Options.UseFont = True
        Me.DmsTextBox42.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox42.DmsDataControl = Nothing
        Me.DmsTextBox42.HintText = ""
        Me.DmsTextBox42.IsModified = False
        Me.DmsTextBox42.IsSage = False
        Me.DmsTextBox42.Location = New System.Drawing.Point(290, 159)
        Me.DmsTextBox42.MultiLine = False
        Me.DmsTextBox42.MultiLineSeperator = "ü"
        Me.DmsTextBox42.Name = "DmsTextBox42"
        Me.DmsTextBox42.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox42.Password = False
        Me.DmsTextBox42.ReadOnly = False
        Me.DmsTextBox42.RecordName = "Part"
        Me.DmsTextBox42.SelectionStart = 0
        Me.DmsTextBox42.Size = New System.Drawing.Size(87, 24)
        Me.DmsTextBox42.Svmc = 0
        Me.DmsTextBox42.TabIndex = 30
        Me.DmsTextBox42.Type = DorleVo.DmsTextBox.DataType.varchar
        Me.DmsTextBox42.Vmc = 3
        Me.DmsTextBox42.WordWrap = False
        '
        'DmsLabel17
        '
        Me.DmsLabel17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel17.ImageAlign = Nothing
        Me.DmsLabel17.Location = New System.Drawing.Point(198, 159)
        Me.DmsLabel17.Name = "DmsLabel17"
        Me.DmsLabel17.Size = New System.Drawing.Size(81, 13)
        Me.DmsLabel17.TabIndex = 29
        Me.DmsLabel17.Text = "Ext Driving Noise"
        Me.DmsLabel17.TextAlign = Nothing
        '
        'DmsTextBox41
        '
        Me.DmsTextBox41.AIPrompt = ""
        Me.DmsTextBox41.Amc = 102
        Me.DmsTextBox41.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox41.Appearance.Options.UseFont = True
        Me.DmsTextBox41.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox41.DmsDataControl = Nothing
        Me.DmsTextBox41.HintText = ""
        Me.DmsTextBox41.IsModified = False
        Me.DmsTextBox41.IsSage = False
        Me.DmsTextBox41.Location = New System.Drawing.Point(97, 197)
        Me.DmsTextBox41.MultiLine = False
        Me.DmsTextBox41.MultiLineSeperator = "ü"
        Me.DmsTextBox41.Name = "DmsTextBox41"
        Me.DmsTextBox41.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox41.Password = False
        Me.DmsTextBox41.ReadOnly = False
        Me.DmsTextBox41.RecordName = "Part"
        Me.DmsTextBox41.SelectionStart = 0
        Me.DmsTextBox41.Size = New System.Drawing.Size(87, 24)
        Me.DmsTextBox41.Svmc = 0
        Me.DmsTextBox41.TabIndex = 28
        Me.DmsTextBox41.Type = DorleVo.DmsTextBox.DataType.varchar
        Me.DmsTextBox41.Vmc = 2
        Me.DmsTextBox41.WordWrap = False
        '
        'DmsLabel16
        '
        Me.DmsLabel16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel16.ImageAlign = Nothing
        Me.DmsLabel16.Location = New System.Drawing.Point(5, 197)
        Me.DmsLabel16.Name = "DmsLabel16"
        Me.DmsLabel16.Size = New System.Drawing.Size(63, 13)
        Me.DmsLabel16.TabIndex = 27
        Me.DmsLabel16.Text = "Road Holding"
        Me.DmsLabel16.TextAlign = Nothing
        '
        'DmsTextBox40
        '
        Me.DmsTextBox40.AIPrompt = ""
        Me.DmsTextBox40.Amc = 102
        Me.DmsTextBox40.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox40.Appearance.Options.UseFont = True
        Me.DmsTextBox40.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox40.DmsDataControl = Nothing
        Me.DmsTextBox40.HintText = ""
        Me.DmsTextBox40.IsModified = False
        Me.DmsTextBox40.IsSage = False
        Me.DmsTextBox40.Location = New System.Drawing.Point(97, 159)
        Me.DmsTextBox40.MultiLine = False
        Me.DmsTextBox40.MultiLineSeperator = "ü"
        Me.DmsTextBox40.Name = "DmsTextBox40"
        Me.DmsTextBox40.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox40.Password = False
        Me.DmsTextBox40.ReadOnly = False
        Me.DmsTextBox40.RecordName = "Part"
        Me.DmsTextBox40.SelectionStart = 0
        Me.DmsTextBox40.Size = New System.Drawing.Size(87, 24)
        Me.DmsTextBox40.Svmc = 0
        Me.DmsTextBox40.TabIndex = 26
        Me.DmsTextBox40.Type = DorleVo.DmsTextBox.DataType.varchar
        Me.DmsTextBox40.Vmc = 1
        Me.DmsTextBox40.WordWrap = False
        '
        'DmsLabel15
        '
        Me.DmsLabel15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel15.ImageAlign = Nothing
        Me.DmsLabel15.Location = New System.Drawing.Point(5, 159)
        Me.DmsLabel15.Name = "DmsLabel15"
        Me.DmsLabel15.Size = New System.Drawing.Size(69, 13)
        Me.DmsLabel15.TabIndex = 25
        Me.DmsLabel15.Text = "Fuel Efficiency"
        Me.DmsLabel15.TextAlign = Nothing
        '
        'DmsTextBox34
        '
        Me.DmsTextBox34.AIPrompt = ""
        Me.DmsTextBox34.Amc = 95
        Me.DmsTextBox34.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox34.Appearance.Options.UseFont = True
        Me.DmsTextBox34.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox34.DmsDataControl = Nothing
        Me.DmsTextBox34.HintText = ""
        Me.DmsTextBox34.IsModified = False
        Me.DmsTextBox34.IsSage = False
        Me.DmsTextBox34.Location = New System.Drawing.Point(97, 119)
        Me.DmsTextBox34.MultiLine = False
        Me.DmsTextBox34.MultiLineSeperator = "ü"
        Me.DmsTextBox34.Name = "DmsTextBox34"
        Me.DmsTextBox34.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox34.Password = False
        Me.DmsTextBox34.ReadOnly = False
        Me.DmsTextBox34.RecordName = "Part"
        Me.DmsTextBox34.SelectionStart = 0
        Me.DmsTextBox34.Size = New System.Drawing.Size(254, 24)
        Me.DmsTextBox34.Svmc = 0
        Me.DmsTextBox34.TabIndex = 24
        Me.DmsTextBox34.Type = DorleVo.DmsTextBox.DataType.varchar
        Me.DmsTextBox34.Vmc = 3
        Me.DmsTextBox34.WordWrap = False
        '
        'DmsLabel9
        '
        Me.DmsLabel9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel9.ImageAlign = Nothing
        Me.DmsLabel9.Location = New System.Drawing.Point(5, 119)
        Me.DmsLabel9.Name = "DmsLabel9"
        Me.DmsLabel9.Size = New System.Drawing.Size(58, 13)
        Me.DmsLabel9.TabIndex = 23
        Me.DmsLabel9.Text = "Trade Name"
        Me.DmsLabel9.TextAlign = Nothing
        '
        'DmsTextBox33
        '
        Me.DmsTextBox33.AIPrompt = ""
        Me.DmsTextBox33.Amc = 95
        Me.DmsTextBox33.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox33.Appearance.Options.UseFont = True
        Me.DmsTextBox33.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox33.DmsDataControl = Nothing
        Me.DmsTextBox33.HintText = ""
        Me.DmsTextBox33.IsModified = False
        Me.DmsTextBox33.IsSage = False
        Me.DmsTextBox33.Location = New System.Drawing.Point(97, 77)
        Me.DmsTextBox33.MultiLine = False
        Me.DmsTextBox33.MultiLineSeperator = "ü"
        Me.DmsTextBox33.Name = "DmsTextBox33"
        Me.DmsTextBox33.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox33.Password = False
        Me.DmsTextBox33.ReadOnly = False
        Me.DmsTextBox33.RecordName = "Part"
        Me.DmsTextBox33.SelectionStart = 0
        Me.DmsTextBox33.Size = New System.Drawing.Size(254, 24)
        Me.DmsTextBox33.Svmc = 0
        Me.DmsTextBox33.TabIndex = 22
        Me.DmsTextBox33.Type = DorleVo.DmsTextBox.DataType.varchar
        Me.DmsTextBox33.Vmc = 2
        Me.DmsTextBox33.WordWrap = False
        '
        'DmsLabel8
        '
        Me.DmsLabel8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel8.ImageAlign = Nothing
        Me.DmsLabel8.Location = New System.Drawing.Point(5, 77)
        Me.DmsLabel8.Name = "DmsLabel8"
        Me.DmsLabel8.Size = New System.Drawing.Size(53, 13)
        Me.DmsLabel8.TabIndex = 21
        Me.DmsLabel8.Text = "Dimensions"
        Me.DmsLabel8.TextAlign = Nothing
        '
        'DmsTextBox32
        '
        Me.DmsTextBox32.AIPrompt = ""
        Me.DmsTextBox32.Amc = 95
        Me.DmsTextBox32.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox32.Appearance.Options.UseFont = True
        Me.DmsTextBox32.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox32.DmsDataControl = Nothing
        Me.DmsTextBox32.HintText = ""
        Me.DmsTextBox32.IsModified = False
        Me.DmsTextBox32.IsSage = False
        Me.DmsTextBox32.Location = New System.Drawing.Point(97, 37)
        Me.DmsTextBox32.MultiLine = False
        Me.DmsTextBox32.MultiLineSeperator = "ü"
        Me.DmsTextBox32.Name = "DmsTextBox32"
        Me.DmsTextBox32.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox32.Password = False
        Me.DmsTextBox32.ReadOnly = False
        Me.DmsTextBox32.RecordName = "Part"
        Me.DmsTextBox32.SelectionStart = 0
        Me.DmsTextBox32.Size = New System.Drawing.Size(254, 24)
        Me.DmsTextBox32.Svmc = 0
        Me.DmsTextBox32.TabIndex = 20
        Me.DmsTextBox32.Type = DorleVo.DmsTextBox.DataType.varchar
        Me.DmsTextBox32.Vmc = 1
        Me.DmsTextBox32.WordWrap = False
        '
        'DmsLabel7
        '
        Me.DmsLabel7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel7.ImageAlign = Nothing
        Me.DmsLabel7.Location = New System.Drawing.Point(5, 37)
        Me.DmsLabel7.Name = "DmsLabel7"
        Me.DmsLabel7.Size = New System.Drawing.Size(30, 13)
        Me.DmsLabel7.TabIndex = 19
        Me.DmsLabel7.Text = "Family"
        Me.DmsLabel7.TextAlign = Nothing
        '
        'DmsLabel6
        '
        Me.DmsLabel6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel6.ImageAlign = Nothing
        Me.DmsLabel6.Location = New System.Drawing.Point(438, 14)
        Me.DmsLabel6.Name = "DmsLabel6"
        Me.DmsLabel6.Size = New System.Drawing.Size(51, 13)
        Me.DmsLabel6.TabIndex = 28
        Me.DmsLabel6.Text = "Weight (g)"
        Me.DmsLabel6.TextAlign = Nothing
        '
        'DmsTextBox31
        '
        Me.DmsTextBox31.AIPrompt = ""
        Me.DmsTextBox31.Amc = 94
        Me.DmsTextBox31.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox31.Appearance.Options.UseFont = True
        Me.DmsTextBox31.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox31.DmsDataControl = Nothing
        Me.DmsTextBox31.HintText = ""
        Me.DmsTextBox31.IsModified = False
        Me.DmsTextBox31.IsSage = False
        Me.DmsTextBox31.Location = New System.Drawing.Point(438, 33)
        Me.DmsTextBox31.MultiLine = False
        Me.DmsTextBox31.MultiLineSeperator = "ü"
        Me.DmsTextBox31.Name = "DmsTextBox31"
        Me.DmsTextBox31.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox31.Password = False
        Me.DmsTextBox31.ReadOnly = False
        Me.DmsTextBox31.RecordName = "Part"
        Me.DmsTextBox31.SelectionStart = 0
        Me.DmsTextBox31.Size = New System.Drawing.Size(60, 24)
        Me.DmsTextBox31.Svmc = 0
        Me.DmsTextBox31.TabIndex = 27
        Me.DmsTextBox31.Type = DorleVo.DmsTextBox.DataType.money
        Me.DmsTextBox31.Vmc = 5
        Me.DmsTextBox31.WordWrap = False
        '
        'DmsLabel5
        '
        Me.DmsLabel5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel5.ImageAlign = Nothing
        Me.DmsLabel5.Location = New System.Drawing.Point(357, 14)
        Me.DmsLabel5.Name = "DmsLabel5"
        Me.DmsLabel5.Size = New System.Drawing.Size(65, 13)
        Me.DmsLabel5.TabIndex = 26
        Me.DmsLabel5.Text = "Volume (dm3)"
        Me.DmsLabel5.TextAlign = Nothing
        '
        'DmsTextBox30
        '
        Me.DmsTextBox30.AIPrompt = ""
        Me.DmsTextBox30.Amc = 94
        Me.DmsTextBox30.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox30.Appearance.Options.UseFont = True
        Me.DmsTextBox30.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox30.DmsDataControl = Nothing
        Me.DmsTextBox30.HintText = ""
        Me.DmsTextBox30.IsModified = False
        Me.DmsTextBox30.IsSage = False
        Me.DmsTextBox30.Location = New System.Drawing.Point(357, 33)
        Me.DmsTextBox30.MultiLine = False
        Me.DmsTextBox30.MultiLineSeperator = "ü"
        Me.DmsTextBox30.Name = "DmsTextBox30"
        Me.DmsTextBox30.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox30.Password = False
        Me.DmsTextBox30.ReadOnly = False
        Me.DmsTextBox30.RecordName = "Part"
        Me.DmsTextBox30.SelectionStart = 0
        Me.DmsTextBox30.Size = New System.Drawing.Size(60, 24)
        Me.DmsTextBox30.Svmc = 0
        Me.DmsTextBox30.TabIndex = 25
        Me.DmsTextBox30.Type = DorleVo.DmsTextBox.DataType.money
        Me.DmsTextBox30.Vmc = 4
        Me.DmsTextBox30.WordWrap = False
        '
        'DmsLabel4
        '
        Me.DmsLabel4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel4.ImageAlign = Nothing
        Me.DmsLabel4.Location = New System.Drawing.Point(277, 14)
        Me.DmsLabel4.Name = "DmsLabel4"
        Me.DmsLabel4.Size = New System.Drawing.Size(58, 13)
        Me.DmsLabel4.TabIndex = 24
        Me.DmsLabel4.Text = "Height (mm)"
        Me.DmsLabel4.TextAlign = Nothing
        '
        'DmsTextBox29
        '
        Me.DmsTextBox29.AIPrompt = ""
        Me.DmsTextBox29.Amc = 94
        Me.DmsTextBox29.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox29.Appearance.Options.UseFont = True
        Me.DmsTextBox29.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox29.DmsDataControl = Nothing
        Me.DmsTextBox29.HintText = ""
        Me.DmsTextBox29.IsModified = False
        Me.DmsTextBox29.IsSage = False
        Me.DmsTextBox29.Location = New System.Drawing.Point(277, 33)
        Me.DmsTextBox29.MultiLine = False
        Me.DmsTextBox29.MultiLineSeperator = "ü"
        Me.DmsTextBox29.Name = "DmsTextBox29"
        Me.DmsTextBox29.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox29.Password = False
        Me.DmsTextBox29.ReadOnly = False
        Me.DmsTextBox29.RecordName = "Part"
        Me.DmsTextBox29.SelectionStart = 0
        Me.DmsTextBox29.Size = New System.Drawing.Size(60, 24)
        Me.DmsTextBox29.Svmc = 0
        Me.DmsTextBox29.TabIndex = 23
        Me.DmsTextBox29.Type = DorleVo.DmsTextBox.DataType.money
        Me.DmsTextBox29.Vmc = 3
        Me.DmsTextBox29.WordWrap = False
        '
        'DmsLabel3
        '
        Me.DmsLabel3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel3.ImageAlign = Nothing
        Me.DmsLabel3.Location = New System.Drawing.Point(194, 14)
        Me.DmsLabel3.Name = "DmsLabel3"
        Me.DmsLabel3.Size = New System.Drawing.Size(55, 13)
        Me.DmsLabel3.TabIndex = 22
        Me.DmsLabel3.Text = "Width (mm)"
        Me.DmsLabel3.TextAlign = Nothing
        '
        'DmsTextBox27
        '
        Me.DmsTextBox27.AIPrompt = ""
        Me.DmsTextBox27.Amc = 94
        Me.DmsTextBox27.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox27.Appearance.Options.UseFont = True
        Me.DmsTextBox27.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox27.DmsDataControl = Nothing
        Me.DmsTextBox27.HintText = ""
        Me.DmsTextBox27.IsModified = False
        Me.DmsTextBox27.IsSage = False
        Me.DmsTextBox27.Location = New System.Drawing.Point(194, 33)
        Me.DmsTextBox27.MultiLine = False
        Me.DmsTextBox27.MultiLineSeperator = "ü"
        Me.DmsTextBox27.Name = "DmsTextBox27"
        Me.DmsTextBox27.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox27.Password = False
        Me.DmsTextBox27.ReadOnly = False
        Me.DmsTextBox27.RecordName = "Part"
        Me.DmsTextBox27.SelectionStart = 0
        Me.DmsTextBox27.Size = New System.Drawing.Size(60, 24)
        Me.DmsTextBox27.Svmc = 0
        Me.DmsTextBox27.TabIndex = 21
        Me.DmsTextBox27.Type = DorleVo.DmsTextBox.DataType.money
        Me.DmsTextBox27.Vmc = 2
        Me.DmsTextBox27.WordWrap = False
        '
        'DmsLabel2
        '
        Me.DmsLabel2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel2.ImageAlign = Nothing
        Me.DmsLabel2.Location = New System.Drawing.Point(110, 14)
        Me.DmsLabel2.Name = "DmsLabel2"
        Me.DmsLabel2.Size = New System.Drawing.Size(60, 13)
        Me.DmsLabel2.TabIndex = 20
        Me.DmsLabel2.Text = "Length (mm)"
        Me.DmsLabel2.TextAlign = Nothing
        '
        'DmsTextBox21
        '
        Me.DmsTextBox21.AIPrompt = ""
        Me.DmsTextBox21.Amc = 94
        Me.DmsTextBox21.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox21.Appearance.Options.UseFont = True
        Me.DmsTextBox21.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox21.DmsDataControl = Nothing
        Me.DmsTextBox21.HintText = ""
        Me.DmsTextBox21.IsModified = False
        Me.DmsTextBox21.IsSage = False
        Me.DmsTextBox21.Location = New System.Drawing.Point(110, 33)
        Me.DmsTextBox21.MultiLine = False
        Me.DmsTextBox21.MultiLineSeperator = "ü"
        Me.DmsTextBox21.Name = "DmsTextBox21"
        Me.DmsTextBox21.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox21.Password = False
        Me.DmsTextBox21.ReadOnly = False
        Me.DmsTextBox21.RecordName = "Part"
        Me.DmsTextBox21.SelectionStart = 0
        Me.DmsTextBox21.Size = New System.Drawing.Size(60, 24)
        Me.DmsTextBox21.Svmc = 0
        Me.DmsTextBox21.TabIndex = 19
        Me.DmsTextBox21.Type = DorleVo.DmsTextBox.DataType.money
        Me.DmsTextBox21.Vmc = 1
        Me.DmsTextBox21.WordWrap = False
        '
        'DmsLabel1
        '
        Me.DmsLabel1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel1.ImageAlign = Nothing
        Me.DmsLabel1.Location = New System.Drawing.Point(10, 26)
        Me.DmsLabel1.Name = "DmsLabel1"
        Me.DmsLabel1.Size = New System.Drawing.Size(53, 13)
        Me.DmsLabel1.TabIndex = 18
        Me.DmsLabel1.Text = "Dimensions"
        Me.DmsLabel1.TextAlign = Nothing
        '
        'tbShopify
        '
        Me.tbShopify.Appearance.PageClient.BackColor = System.Drawing.Color.White
        Me.tbShopify.Appearance.PageClient.Options.UseBackColor = True
        Me.tbShopify.Controls.Add(Me.DmsCheckBox10)
        Me.tbShopify.Controls.Add(Me.GroupBox8)
        Me.tbShopify.Controls.Add(Me.GroupBox7)
        Me.tbShopify.Controls.Add(Me.GroupBox9)
        Me.tbShopify.Name = "tbShopify"
        Me.tbShopify.Size = New System.Drawing.Size(1326, 575)
        Me.tbShopify.Text = "Online Store"
        '
        'DmsCheckBox10
        '
        Me.DmsCheckBox10.Amc = 112
        Me.DmsCheckBox10.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.DmsCheckBox10.DmsDataControl = Nothing
        Me.DmsCheckBox10.enabled = True
        Me.DmsCheckBox10.FlatStyle = Nothing
        Me.DmsCheckBox10.Location = New System.Drawing.Point(9, 343)
        Me.DmsCheckBox10.Name = "DmsCheckBox10"
        Me.DmsCheckBox10.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox10.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox10.Properties.Caption = "Advertise on web"
        Me.DmsCheckBox10.RecordName = "Part"
        Me.DmsCheckBox10.Size = New System.Drawing.Size(118, 19)
        Me.DmsCheckBox10.Svmc = 0
        Me.DmsCheckBox10.TabIndex = 21
        Me.DmsCheckBox10.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox10.TextImageRelation = Nothing
        Me.DmsCheckBox10.UseVisualStyleBackColor = False
        Me.DmsCheckBox10.Vmc = 0
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.DmsTxtPrice)
        Me.GroupBox8.Controls.Add(Me.lblPrice)
        Me.GroupBox8.Location = New System.Drawing.Point(501, 13)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(352, 85)
        Me.GroupBox8.TabIndex = 17
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Pricing"
        '
        'DmsTxtPrice
        '
        Me.DmsTxtPrice.AIPrompt = ""
        Me.DmsTxtPrice.Amc = 110
        Me.DmsTxtPrice.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTxtPrice.Appearance.Options.UseFont = True
        Me.DmsTxtPrice.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTxtPrice.DmsDataControl = Nothing
        Me.DmsTxtPrice.HintText = ""
        Me.DmsTxtPrice.IsModified = False
        Me.DmsTxtPrice.IsSage = False
        Me.DmsTxtPrice.Location = New System.Drawing.Point(92, 41)
        Me.DmsTxtPrice.MultiLine = False
        Me.DmsTxtPrice.MultiLineSeperator = "ü"
        Me.DmsTxtPrice.Name = "DmsTxtPrice"
        Me.DmsTxtPrice.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTxtPrice.Password = False
        Me.DmsTxtPrice.ReadOnly = False
        Me.DmsTxtPrice.RecordName = "Part"
        Me.DmsTxtPrice.SelectionStart = 0
        Me.DmsTxtPrice.Size = New System.Drawing.Size(107, 24)
        Me.DmsTxtPrice.Svmc = 0
        Me.DmsTxtPrice.TabIndex = 17
        Me.DmsTxtPrice.Type = DorleVo.DmsTextBox.DataType.money_2dp
        Me.DmsTxtPrice.Vmc = 8
        Me.DmsTxtPrice.WordWrap = False
        '
        'lblPrice
        '
        Me.lblPrice.AutoSize = True
        Me.lblPrice.Location = New System.Drawing.Point(18, 41)
        Me.lblPrice.Name = "lblPrice"
        Me.lblPrice.Size = New System.Drawing.Size(67, 13)
        Me.lblPrice.TabIndex = 16
        Me.lblPrice.Text = "Price ex VAT"
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.txtCategory)
        Me.GroupBox7.Controls.Add(Me.DmsLkpProductStatus)
        Me.GroupBox7.Controls.Add(Me.dmstxtProductTags)
        Me.GroupBox7.Controls.Add(Me.DmstxtmDescription)
        Me.GroupBox7.Controls.Add(Me.txtVendor)
        Me.GroupBox7.Controls.Add(Me.txtProductTitle)
        Me.GroupBox7.Controls.Add(Me.Label47)
        Me.GroupBox7.Controls.Add(Me.lblProductTitle)
        Me.GroupBox7.Controls.Add(Me.lblCategory)
        Me.GroupBox7.Controls.Add(Me.lblSubCategory)
        Me.GroupBox7.Controls.Add(Me.lblDescription)
        Me.GroupBox7.Controls.Add(Me.lblProductStatus)
        Me.GroupBox7.Location = New System.Drawing.Point(9, 13)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(476, 314)
        Me.GroupBox7.TabIndex = 16
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "General"
        '
        'txtCategory
        '
        Me.txtCategory.AllowCreate = False
        Me.txtCategory.Amc = 110
        Me.txtCategory.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCategory.Appearance.Options.UseFont = True
        Me.txtCategory.CacheResults = False
        Me.txtCategory.DefaultValue = "1"
        Me.txtCategory.Description = Nothing
        Me.txtCategory.DmsDataControl = Nothing
    End Sub

End Class
