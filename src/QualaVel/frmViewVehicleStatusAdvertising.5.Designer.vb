Partial Class frmViewVehicleStatusAdvertising
    Inherits TalvoTia.frmDmsBase

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        'DmsXtraDateEdit1
        '
        Me.DmsXtraDateEdit1.Location = New System.Drawing.Point(6, 166)
        Me.DmsXtraDateEdit1.Name = "DmsXtraDateEdit1"
        Me.DmsXtraDateEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Clear)})
        Me.DmsXtraDateEdit1.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Clear)})
        Me.DmsXtraDateEdit1.Properties.ReadOnly = True
        Me.DmsXtraDateEdit1.QmData = Nothing
        Me.DmsXtraDateEdit1.RecordName = "Vehicle"
        Me.DmsXtraDateEdit1.Size = New System.Drawing.Size(84, 20)
        Me.DmsXtraDateEdit1.Svmc = 0
        Me.DmsXtraDateEdit1.TabIndex = 94
        Me.DmsXtraDateEdit1.Vmc = 0
        '
        'DmsXtraTextEdit28
        '
        Me.DmsXtraTextEdit28.Amc = 104
        Me.DmsXtraTextEdit28.DmsDataControl = Nothing
        Me.DmsXtraTextEdit28.IsMandatory = False
        Me.DmsXtraTextEdit28.Location = New System.Drawing.Point(328, 25)
        Me.DmsXtraTextEdit28.Name = "DmsXtraTextEdit28"
        Me.DmsXtraTextEdit28.Properties.ReadOnly = True
        Me.DmsXtraTextEdit28.QmData = Nothing
        Me.DmsXtraTextEdit28.RecordName = "AutoTraderData"
        Me.DmsXtraTextEdit28.Size = New System.Drawing.Size(100, 20)
        Me.DmsXtraTextEdit28.Svmc = 0
        Me.DmsXtraTextEdit28.TabIndex = 93
        Me.DmsXtraTextEdit28.Type = DorleVo.DmsXtraTextEdit.DataType.Decimal
        Me.DmsXtraTextEdit28.Vmc = 0
        '
        'LabelControl55
        '
        Me.LabelControl55.Location = New System.Drawing.Point(328, 5)
        Me.LabelControl55.Name = "LabelControl55"
        Me.LabelControl55.Size = New System.Drawing.Size(26, 13)
        Me.LabelControl55.TabIndex = 92
        Me.LabelControl55.Text = "Profit"
        '
        'DmsXtraTextEdit25
        '
        Me.DmsXtraTextEdit25.Amc = 31
        Me.DmsXtraTextEdit25.DmsDataControl = Nothing
        Me.DmsXtraTextEdit25.IsMandatory = False
        Me.DmsXtraTextEdit25.Location = New System.Drawing.Point(220, 218)
        Me.DmsXtraTextEdit25.Name = "DmsXtraTextEdit25"
        Me.DmsXtraTextEdit25.Properties.ReadOnly = True
        Me.DmsXtraTextEdit25.QmData = Nothing
        Me.DmsXtraTextEdit25.RecordName = "Vehicle"
        Me.DmsXtraTextEdit25.Size = New System.Drawing.Size(100, 20)
        Me.DmsXtraTextEdit25.Svmc = 0
        Me.DmsXtraTextEdit25.TabIndex = 91
        Me.DmsXtraTextEdit25.Type = DorleVo.DmsXtraTextEdit.DataType.Decimal
        Me.DmsXtraTextEdit25.Vmc = 0
        '
        'LabelControl52
        '
        Me.LabelControl52.Location = New System.Drawing.Point(220, 198)
        Me.LabelControl52.Name = "LabelControl52"
        Me.LabelControl52.Size = New System.Drawing.Size(68, 13)
        Me.LabelControl52.TabIndex = 90
        Me.LabelControl52.Text = "Stand in value"
        '
        'DmsXtraTextEdit26
        '
        Me.DmsXtraTextEdit26.Amc = 0
        Me.DmsXtraTextEdit26.DmsDataControl = Nothing
        Me.DmsXtraTextEdit26.IsMandatory = False
        Me.DmsXtraTextEdit26.Location = New System.Drawing.Point(105, 218)
        Me.DmsXtraTextEdit26.Name = "DmsXtraTextEdit26"
        Me.DmsXtraTextEdit26.Properties.ReadOnly = True
        Me.DmsXtraTextEdit26.QmData = Nothing
        Me.DmsXtraTextEdit26.RecordName = "vehicle"
        Me.DmsXtraTextEdit26.Size = New System.Drawing.Size(100, 20)
        Me.DmsXtraTextEdit26.Svmc = 0
        Me.DmsXtraTextEdit26.TabIndex = 89
        Me.DmsXtraTextEdit26.Type = DorleVo.DmsXtraTextEdit.DataType.Decimal
        Me.DmsXtraTextEdit26.Vmc = 0
        '
        'LabelControl53
        '
        Me.LabelControl53.Location = New System.Drawing.Point(105, 198)
        Me.LabelControl53.Name = "LabelControl53"
        Me.LabelControl53.Size = New System.Drawing.Size(75, 13)
        Me.LabelControl53.TabIndex = 88
        Me.LabelControl53.Text = "Additional costs"
        '
        'DmsXtraTextEdit27
        '
        Me.DmsXtraTextEdit27.Amc = 51
        Me.DmsXtraTextEdit27.DmsDataControl = Nothing
        Me.DmsXtraTextEdit27.IsMandatory = False
        Me.DmsXtraTextEdit27.Location = New System.Drawing.Point(6, 218)
        Me.DmsXtraTextEdit27.Name = "DmsXtraTextEdit27"
        Me.DmsXtraTextEdit27.Properties.ReadOnly = True
        Me.DmsXtraTextEdit27.QmData = Nothing
        Me.DmsXtraTextEdit27.RecordName = "Vehicle"
        Me.DmsXtraTextEdit27.Size = New System.Drawing.Size(84, 20)
        Me.DmsXtraTextEdit27.Svmc = 0
        Me.DmsXtraTextEdit27.TabIndex = 87
        Me.DmsXtraTextEdit27.Type = DorleVo.DmsXtraTextEdit.DataType.Decimal
        Me.DmsXtraTextEdit27.Vmc = 0
        '
        'LabelControl54
        '
        Me.LabelControl54.Location = New System.Drawing.Point(6, 198)
        Me.LabelControl54.Name = "LabelControl54"
        Me.LabelControl54.Size = New System.Drawing.Size(76, 13)
        Me.LabelControl54.TabIndex = 86
        Me.LabelControl54.Text = "Purchased price"
        '
        'LabelControl51
        '
        Me.LabelControl51.Location = New System.Drawing.Point(105, 145)
        Me.LabelControl51.Name = "LabelControl51"
        Me.LabelControl51.Size = New System.Drawing.Size(55, 13)
        Me.LabelControl51.TabIndex = 85
        Me.LabelControl51.Text = "Due in date"
        '
        'LabelControl40
        '
        Me.LabelControl40.Location = New System.Drawing.Point(220, 145)
        Me.LabelControl40.Name = "LabelControl40"
        Me.LabelControl40.Size = New System.Drawing.Size(86, 13)
        Me.LabelControl40.TabIndex = 84
        Me.LabelControl40.Text = "Date on forecourt"
        '
        'LabelControl41
        '
        Me.LabelControl41.Location = New System.Drawing.Point(220, 96)
        Me.LabelControl41.Name = "LabelControl41"
        Me.LabelControl41.Size = New System.Drawing.Size(94, 13)
        Me.LabelControl41.TabIndex = 83
        Me.LabelControl41.Text = "Date of registration"
        '
        'LabelControl42
        '
        Me.LabelControl42.Location = New System.Drawing.Point(6, 145)
        Me.LabelControl42.Name = "LabelControl42"
        Me.LabelControl42.Size = New System.Drawing.Size(69, 13)
        Me.LabelControl42.TabIndex = 82
        Me.LabelControl42.Text = "Purchase date"
        '
        'DmsXtraTextEdit13
        '
        Me.DmsXtraTextEdit13.Amc = 38
        Me.DmsXtraTextEdit13.DmsDataControl = Nothing
        Me.DmsXtraTextEdit13.Enabled = False
        Me.DmsXtraTextEdit13.IsMandatory = False
        Me.DmsXtraTextEdit13.Location = New System.Drawing.Point(105, 117)
        Me.DmsXtraTextEdit13.Name = "DmsXtraTextEdit13"
        Me.DmsXtraTextEdit13.Properties.ReadOnly = True
        Me.DmsXtraTextEdit13.QmData = Nothing
        Me.DmsXtraTextEdit13.RecordName = "Vehicle"
        Me.DmsXtraTextEdit13.Size = New System.Drawing.Size(100, 20)
        Me.DmsXtraTextEdit13.Svmc = 0
        Me.DmsXtraTextEdit13.TabIndex = 81
        Me.DmsXtraTextEdit13.Type = DorleVo.DmsXtraTextEdit.DataType.Text
        Me.DmsXtraTextEdit13.Vmc = 2
        '
        'LabelControl43
        '
        Me.LabelControl43.Location = New System.Drawing.Point(105, 98)
        Me.LabelControl43.Name = "LabelControl43"
        Me.LabelControl43.Size = New System.Drawing.Size(61, 13)
        Me.LabelControl43.TabIndex = 80
        Me.LabelControl43.Text = "Stock source"
        '
        'LabelControl44
        '
        Me.LabelControl44.Location = New System.Drawing.Point(6, 97)
        Me.LabelControl44.Name = "LabelControl44"
        Me.LabelControl44.Size = New System.Drawing.Size(52, 13)
        Me.LabelControl44.TabIndex = 79
        Me.LabelControl44.Text = "VAT status"
        '
        'DmsXtraTextEdit21
        '
        Me.DmsXtraTextEdit21.Amc = 231
        Me.DmsXtraTextEdit21.DmsDataControl = Nothing
        Me.DmsXtraTextEdit21.IsMandatory = False
        Me.DmsXtraTextEdit21.Location = New System.Drawing.Point(105, 71)
        Me.DmsXtraTextEdit21.Name = "DmsXtraTextEdit21"
        Me.DmsXtraTextEdit21.QmData = Nothing
        Me.DmsXtraTextEdit21.RecordName = "Vehicle"
        Me.DmsXtraTextEdit21.Size = New System.Drawing.Size(100, 20)
        Me.DmsXtraTextEdit21.Svmc = 0
        Me.DmsXtraTextEdit21.TabIndex = 78
        Me.DmsXtraTextEdit21.Type = DorleVo.DmsXtraTextEdit.DataType.Text
        Me.DmsXtraTextEdit21.Vmc = 23
        '
        'LabelControl45
        '
        Me.LabelControl45.Location = New System.Drawing.Point(105, 51)
        Me.LabelControl45.Name = "LabelControl45"
        Me.LabelControl45.Size = New System.Drawing.Size(76, 13)
        Me.LabelControl45.TabIndex = 77
        Me.LabelControl45.Text = "Number of Keys"
        '
        'LabelControl47
        '
        Me.LabelControl47.Location = New System.Drawing.Point(6, 52)
        Me.LabelControl47.Name = "LabelControl47"
        Me.LabelControl47.Size = New System.Drawing.Size(28, 13)
        Me.LabelControl47.TabIndex = 76
        Me.LabelControl47.Text = "Origin"
        '
        'DmsXtraTextEdit22
        '
        Me.DmsXtraTextEdit22.Amc = 9
        Me.DmsXtraTextEdit22.DmsDataControl = Nothing
        Me.DmsXtraTextEdit22.IsMandatory = False
        Me.DmsXtraTextEdit22.Location = New System.Drawing.Point(220, 25)
        Me.DmsXtraTextEdit22.Name = "DmsXtraTextEdit22"
        Me.DmsXtraTextEdit22.Properties.ReadOnly = True
        Me.DmsXtraTextEdit22.QmData = Nothing
        Me.DmsXtraTextEdit22.RecordName = "Vehicle"
        Me.DmsXtraTextEdit22.Size = New System.Drawing.Size(100, 20)
        Me.DmsXtraTextEdit22.Svmc = 0
        Me.DmsXtraTextEdit22.TabIndex = 75
        Me.DmsXtraTextEdit22.Type = DorleVo.DmsXtraTextEdit.DataType.Text
        Me.DmsXtraTextEdit22.Vmc = 0
        '
        'LabelControl48
        '
        Me.LabelControl48.Location = New System.Drawing.Point(220, 5)
        Me.LabelControl48.Name = "LabelControl48"
        Me.LabelControl48.Size = New System.Drawing.Size(71, 13)
        Me.LabelControl48.TabIndex = 74
        Me.LabelControl48.Text = "Engine number"
        '
        'DmsXtraTextEdit23
        '
        Me.DmsXtraTextEdit23.Amc = 175
        Me.DmsXtraTextEdit23.DmsDataControl = Nothing
        Me.DmsXtraTextEdit23.IsMandatory = False
        Me.DmsXtraTextEdit23.Location = New System.Drawing.Point(105, 25)
        Me.DmsXtraTextEdit23.Name = "DmsXtraTextEdit23"
        Me.DmsXtraTextEdit23.Properties.ReadOnly = True
        Me.DmsXtraTextEdit23.QmData = Nothing
        Me.DmsXtraTextEdit23.RecordName = "Vehicle"
        Me.DmsXtraTextEdit23.Size = New System.Drawing.Size(100, 20)
        Me.DmsXtraTextEdit23.Svmc = 0
        Me.DmsXtraTextEdit23.TabIndex = 73
        Me.DmsXtraTextEdit23.Type = DorleVo.DmsXtraTextEdit.DataType.Text
        Me.DmsXtraTextEdit23.Vmc = 0
        '
        'LabelControl49
        '
        Me.LabelControl49.Location = New System.Drawing.Point(105, 5)
        Me.LabelControl49.Name = "LabelControl49"
        Me.LabelControl49.Size = New System.Drawing.Size(17, 13)
        Me.LabelControl49.TabIndex = 72
        Me.LabelControl49.Text = "VIN"
        '
        'DmsXtraTextEdit24
        '
        Me.DmsXtraTextEdit24.Amc = 91
        Me.DmsXtraTextEdit24.DmsDataControl = Nothing
        Me.DmsXtraTextEdit24.IsMandatory = False
        Me.DmsXtraTextEdit24.Location = New System.Drawing.Point(6, 25)
        Me.DmsXtraTextEdit24.Name = "DmsXtraTextEdit24"
        Me.DmsXtraTextEdit24.QmData = Nothing
        Me.DmsXtraTextEdit24.RecordName = "AutoTraderData"
        Me.DmsXtraTextEdit24.Size = New System.Drawing.Size(84, 20)
        Me.DmsXtraTextEdit24.Svmc = 0
        Me.DmsXtraTextEdit24.TabIndex = 71
        Me.DmsXtraTextEdit24.Type = DorleVo.DmsXtraTextEdit.DataType.Text
        Me.DmsXtraTextEdit24.Vmc = 0
        '
        'LabelControl50
        '
        Me.LabelControl50.Location = New System.Drawing.Point(6, 5)
        Me.LabelControl50.Name = "LabelControl50"
        Me.LabelControl50.Size = New System.Drawing.Size(32, 13)
        Me.LabelControl50.TabIndex = 70
        Me.LabelControl50.Text = "My ref"
        '
        'XtraTabPage5
        '
        Me.XtraTabPage5.Controls.Add(Me.DmsCheckBox13)
        Me.XtraTabPage5.Controls.Add(Me.DmsCheckBox5)
        Me.XtraTabPage5.Controls.Add(Me.DmsCheckBox4)
        Me.XtraTabPage5.Controls.Add(Me.DmsCheckBox3)
        Me.XtraTabPage5.Controls.Add(Me.DmsCheckBoxModified6)
        Me.XtraTabPage5.Controls.Add(Me.DmsCheckBoxModified7)
        Me.XtraTabPage5.Controls.Add(Me.DmsCheckBox1)
        Me.XtraTabPage5.Controls.Add(Me.DmsCheckBox2)
        Me.XtraTabPage5.Name = "XtraTabPage5"
        Me.XtraTabPage5.Size = New System.Drawing.Size(486, 266)
        Me.XtraTabPage5.Text = "AutoTrader"
        '
        'DmsCheckBox13
        '
        Me.DmsCheckBox13.Amc = 0
        Me.DmsCheckBox13.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.DmsCheckBox13.DmsDataControl = Nothing
        Me.DmsCheckBox13.enabled = True
        Me.DmsCheckBox13.FlatStyle = Nothing
        Me.DmsCheckBox13.Location = New System.Drawing.Point(15, 234)
        Me.DmsCheckBox13.Name = "DmsCheckBox13"
        Me.DmsCheckBox13.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox13.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox13.Properties.Caption = "Use Derivative ID"
        Me.DmsCheckBox13.RecordName = "vehicle"
        Me.DmsCheckBox13.Size = New System.Drawing.Size(172, 19)
        Me.DmsCheckBox13.Svmc = 0
        Me.DmsCheckBox13.TabIndex = 140
        Me.DmsCheckBox13.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox13.TextImageRelation = Nothing
        Me.DmsCheckBox13.UseVisualStyleBackColor = False
        Me.DmsCheckBox13.Vmc = 0
        '
        'DmsCheckBox5
        '
        Me.DmsCheckBox5.Amc = 231
        Me.DmsCheckBox5.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.DmsCheckBox5.DmsDataControl = Nothing
        Me.DmsCheckBox5.enabled = True
        Me.DmsCheckBox5.FlatStyle = Nothing
        Me.DmsCheckBox5.Location = New System.Drawing.Point(15, 94)
        Me.DmsCheckBox5.Name = "DmsCheckBox5"
        Me.DmsCheckBox5.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox5.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox5.Properties.Caption = "Include Strapline"
        Me.DmsCheckBox5.RecordName = "Vehicle"
        Me.DmsCheckBox5.Size = New System.Drawing.Size(107, 19)
        Me.DmsCheckBox5.Svmc = 0
        Me.DmsCheckBox5.TabIndex = 136
        Me.DmsCheckBox5.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox5.TextImageRelation = Nothing
        Me.DmsCheckBox5.UseVisualStyleBackColor = False
        Me.DmsCheckBox5.Vmc = 32
        '
        'DmsCheckBox4
        '
        Me.DmsCheckBox4.Amc = 231
        Me.DmsCheckBox4.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.DmsCheckBox4.DmsDataControl = Nothing
        Me.DmsCheckBox4.enabled = True
        Me.DmsCheckBox4.FlatStyle = Nothing
        Me.DmsCheckBox4.Location = New System.Drawing.Point(160, 68)
        Me.DmsCheckBox4.Name = "DmsCheckBox4"
        Me.DmsCheckBox4.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox4.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox4.Properties.Caption = "Include exterior condition"
        Me.DmsCheckBox4.RecordName = "Vehicle"
        Me.DmsCheckBox4.Size = New System.Drawing.Size(151, 19)
        Me.DmsCheckBox4.Svmc = 0
        Me.DmsCheckBox4.TabIndex = 137
        Me.DmsCheckBox4.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox4.TextImageRelation = Nothing
        Me.DmsCheckBox4.UseVisualStyleBackColor = False
        Me.DmsCheckBox4.Vmc = 29
        '
        'DmsCheckBox3
        '
        Me.DmsCheckBox3.Amc = 231
        Me.DmsCheckBox3.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.DmsCheckBox3.DmsDataControl = Nothing
        Me.DmsCheckBox3.enabled = True
        Me.DmsCheckBox3.FlatStyle = Nothing
        Me.DmsCheckBox3.Location = New System.Drawing.Point(15, 68)
        Me.DmsCheckBox3.Name = "DmsCheckBox3"
        Me.DmsCheckBox3.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox3.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox3.Properties.Caption = "Include tyre condition"
        Me.DmsCheckBox3.RecordName = "Vehicle"
        Me.DmsCheckBox3.Size = New System.Drawing.Size(134, 19)
        Me.DmsCheckBox3.Svmc = 0
        Me.DmsCheckBox3.TabIndex = 136
        Me.DmsCheckBox3.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox3.TextImageRelation = Nothing
        Me.DmsCheckBox3.UseVisualStyleBackColor = False
        Me.DmsCheckBox3.Vmc = 28
        '
        'DmsCheckBoxModified6
        '
        Me.DmsCheckBoxModified6.Amc = 231
        Me.DmsCheckBoxModified6.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.DmsCheckBoxModified6.DmsDataControl = Nothing
        Me.DmsCheckBoxModified6.enabled = True
        Me.DmsCheckBoxModified6.FlatStyle = Nothing
        Me.DmsCheckBoxModified6.Location = New System.Drawing.Point(160, 42)
        Me.DmsCheckBoxModified6.Name = "DmsCheckBoxModified6"
        Me.DmsCheckBoxModified6.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBoxModified6.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBoxModified6.Properties.Caption = "Include previous owner info"
        Me.DmsCheckBoxModified6.RecordName = "Vehicle"
        Me.DmsCheckBoxModified6.Size = New System.Drawing.Size(189, 19)
        Me.DmsCheckBoxModified6.Svmc = 0
        Me.DmsCheckBoxModified6.TabIndex = 139
        Me.DmsCheckBoxModified6.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBoxModified6.TextImageRelation = Nothing
        Me.DmsCheckBoxModified6.UseVisualStyleBackColor = False
        Me.DmsCheckBoxModified6.Vmc = 31
        '
        'DmsCheckBoxModified7
        '
        Me.DmsCheckBoxModified7.Amc = 231
        Me.DmsCheckBoxModified7.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.DmsCheckBoxModified7.DmsDataControl = Nothing
        Me.DmsCheckBoxModified7.enabled = True
        Me.DmsCheckBoxModified7.FlatStyle = Nothing
        Me.DmsCheckBoxModified7.Location = New System.Drawing.Point(15, 42)
        Me.DmsCheckBoxModified7.Name = "DmsCheckBoxModified7"
        Me.DmsCheckBoxModified7.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBoxModified7.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBoxModified7.Properties.Caption = "Include interior details"
        Me.DmsCheckBoxModified7.RecordName = "Vehicle"
        Me.DmsCheckBoxModified7.Size = New System.Drawing.Size(139, 19)
        Me.DmsCheckBoxModified7.Svmc = 0
        Me.DmsCheckBoxModified7.TabIndex = 138
        Me.DmsCheckBoxModified7.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBoxModified7.TextImageRelation = Nothing
        Me.DmsCheckBoxModified7.UseVisualStyleBackColor = False
        Me.DmsCheckBoxModified7.Vmc = 30
        '
        'DmsCheckBox1
        '
        Me.DmsCheckBox1.Amc = 231
        Me.DmsCheckBox1.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.DmsCheckBox1.DmsDataControl = Nothing
        Me.DmsCheckBox1.enabled = True
        Me.DmsCheckBox1.FlatStyle = Nothing
        Me.DmsCheckBox1.Location = New System.Drawing.Point(15, 16)
        Me.DmsCheckBox1.Name = "DmsCheckBox1"
        Me.DmsCheckBox1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox1.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox1.Properties.Caption = "Include MOT"
        Me.DmsCheckBox1.RecordName = "Vehicle"
        Me.DmsCheckBox1.Size = New System.Drawing.Size(107, 19)
        Me.DmsCheckBox1.Svmc = 0
        Me.DmsCheckBox1.TabIndex = 136
        Me.DmsCheckBox1.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox1.TextImageRelation = Nothing
        Me.DmsCheckBox1.UseVisualStyleBackColor = False
        Me.DmsCheckBox1.Vmc = 26
        '
        'DmsCheckBox2
        '
        Me.DmsCheckBox2.Amc = 231
        Me.DmsCheckBox2.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.DmsCheckBox2.DmsDataControl = Nothing
        Me.DmsCheckBox2.enabled = True
        Me.DmsCheckBox2.FlatStyle = Nothing
        Me.DmsCheckBox2.Location = New System.Drawing.Point(160, 16)
        Me.DmsCheckBox2.Name = "DmsCheckBox2"
        Me.DmsCheckBox2.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox2.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox2.Properties.Caption = "Include warranty"
        Me.DmsCheckBox2.RecordName = "Vehicle"
        Me.DmsCheckBox2.Size = New System.Drawing.Size(107, 19)
        Me.DmsCheckBox2.Svmc = 0
        Me.DmsCheckBox2.TabIndex = 137
        Me.DmsCheckBox2.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox2.TextImageRelation = Nothing
        Me.DmsCheckBox2.UseVisualStyleBackColor = False
        Me.DmsCheckBox2.Vmc = 27
        '
        'XtraTabPage6
        '
        Me.XtraTabPage6.Controls.Add(Me.DmsLookup3)
        Me.XtraTabPage6.Controls.Add(Me.DmsLabel7)
        Me.XtraTabPage6.Controls.Add(Me.DmsTextBox73)
        Me.XtraTabPage6.Controls.Add(Me.DmsLabel8)
        Me.XtraTabPage6.Controls.Add(Me.DmsLabel12)
        Me.XtraTabPage6.Controls.Add(Me.DmsTextBox75)
        Me.XtraTabPage6.Controls.Add(Me.DmsTextBox74)
        Me.XtraTabPage6.Controls.Add(Me.DmsLabel11)
        Me.XtraTabPage6.Name = "XtraTabPage6"
        Me.XtraTabPage6.Size = New System.Drawing.Size(486, 266)
        Me.XtraTabPage6.Text = "Pricing"
        '
        'DmsLookup3
        '
        Me.DmsLookup3.AllowCreate = True
        Me.DmsLookup3.Amc = 188
        Me.DmsLookup3.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup3.Appearance.Options.UseFont = True
        Me.DmsLookup3.CacheResults = True
        Me.DmsLookup3.DefaultValue = Nothing
        Me.DmsLookup3.Description = Nothing
        Me.DmsLookup3.DmsDataControl = Nothing
        Me.DmsLookup3.DmsRecordName = "Vehicle"
        Me.DmsLookup3.IsCompany = False
        Me.DmsLookup3.Location = New System.Drawing.Point(93, 96)
        Me.DmsLookup3.LookupAmc = "1"
        Me.DmsLookup3.LookupData = ""
        Me.DmsLookup3.LookupFileName = "PROFILE.TABLES"
        Me.DmsLookup3.LookupItemName = "VEHICLE.ADVERT.CATEGORY"
        Me.DmsLookup3.Name = "DmsLookup3"
        Me.DmsLookup3.Size = New System.Drawing.Size(114, 24)
        Me.DmsLookup3.Svmc = 0
        Me.DmsLookup3.TabIndex = 144
        Me.DmsLookup3.Value = Nothing
        Me.DmsLookup3.Vmc = 1
        '
        'DmsLabel7
        '
        Me.DmsLabel7.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.DmsLabel7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel7.ImageAlign = Nothing
        Me.DmsLabel7.Location = New System.Drawing.Point(3, 94)
        Me.DmsLabel7.Name = "DmsLabel7"
        Me.DmsLabel7.Size = New System.Drawing.Size(85, 26)
        Me.DmsLabel7.TabIndex = 146
        Me.DmsLabel7.Text = "Advertising Vehicle Category"
        Me.DmsLabel7.TextAlign = Nothing
        '
        'DmsTextBox73
        '
        Me.DmsTextBox73.AIPrompt = ""
        Me.DmsTextBox73.Amc = 187
        Me.DmsTextBox73.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox73.Appearance.Options.UseFont = True
        Me.DmsTextBox73.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox73.DmsDataControl = Nothing
        Me.DmsTextBox73.HintText = ""
        Me.DmsTextBox73.IsModified = False
        Me.DmsTextBox73.IsSage = False
        Me.DmsTextBox73.Location = New System.Drawing.Point(93, 7)
        Me.DmsTextBox73.MultiLine = False
        Me.DmsTextBox73.MultiLineSeperator = "ü"
        Me.DmsTextBox73.Name = "DmsTextBox73"
        Me.DmsTextBox73.Password = False
        Me.DmsTextBox73.ReadOnly = False
        Me.DmsTextBox73.RecordName = "Vehicle"
        Me.DmsTextBox73.SelectionStart = 0
        Me.DmsTextBox73.Size = New System.Drawing.Size(79, 24)
        Me.DmsTextBox73.Svmc = 0
        Me.DmsTextBox73.TabIndex = 140
        Me.DmsTextBox73.Type = DorleVo.DmsTextBox.DataType.Decimal
        Me.DmsTextBox73.Vmc = 1
        Me.DmsTextBox73.WordWrap = False
        '
        'DmsLabel8
        '
        Me.DmsLabel8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel8.ImageAlign = Nothing
        Me.DmsLabel8.Location = New System.Drawing.Point(3, 67)
        Me.DmsLabel8.Name = "DmsLabel8"
        Me.DmsLabel8.Size = New System.Drawing.Size(57, 13)
        Me.DmsLabel8.TabIndex = 145
        Me.DmsLabel8.Text = "Guide Retail"
        Me.DmsLabel8.TextAlign = Nothing
        '
        'DmsLabel12
        '
        Me.DmsLabel12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel12.ImageAlign = Nothing
        Me.DmsLabel12.Location = New System.Drawing.Point(3, 7)
        Me.DmsLabel12.Name = "DmsLabel12"
        Me.DmsLabel12.Size = New System.Drawing.Size(48, 13)
        Me.DmsLabel12.TabIndex = 139
        Me.DmsLabel12.Text = "Web Price"
        Me.DmsLabel12.TextAlign = Nothing
        '
        'DmsTextBox75
        '
        Me.DmsTextBox75.AIPrompt = ""
        Me.DmsTextBox75.Amc = 187
        Me.DmsTextBox75.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox75.Appearance.Options.UseFont = True
        Me.DmsTextBox75.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox75.DmsDataControl = Nothing
        Me.DmsTextBox75.HintText = ""
        Me.DmsTextBox75.IsModified = False
        Me.DmsTextBox75.IsSage = False
        Me.DmsTextBox75.Location = New System.Drawing.Point(93, 67)
        Me.DmsTextBox75.MultiLine = False
        Me.DmsTextBox75.MultiLineSeperator = "ü"
        Me.DmsTextBox75.Name = "DmsTextBox75"
        Me.DmsTextBox75.Password = False
        Me.DmsTextBox75.ReadOnly = False
        Me.DmsTextBox75.RecordName = "Vehicle"
        Me.DmsTextBox75.SelectionStart = 0
        Me.DmsTextBox75.Size = New System.Drawing.Size(79, 24)
        Me.DmsTextBox75.Svmc = 0
        Me.DmsTextBox75.TabIndex = 143
        Me.DmsTextBox75.Type = DorleVo.DmsTextBox.DataType.Decimal
        Me.DmsTextBox75.Vmc = 3
        Me.DmsTextBox75.WordWrap = False
        '
        'DmsTextBox74
        '
        Me.DmsTextBox74.AIPrompt = ""
        Me.DmsTextBox74.Amc = 187
        Me.DmsTextBox74.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox74.Appearance.Options.UseFont = True
        Me.DmsTextBox74.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox74.DmsDataControl = Nothing
        Me.DmsTextBox74.HintText = ""
        Me.DmsTextBox74.IsModified = False
        Me.DmsTextBox74.IsSage = False
        Me.DmsTextBox74.Location = New System.Drawing.Point(93, 37)
        Me.DmsTextBox74.MultiLine = False
        Me.DmsTextBox74.MultiLineSeperator = "ü"
        Me.DmsTextBox74.Name = "DmsTextBox74"
        Me.DmsTextBox74.Password = False
        Me.DmsTextBox74.ReadOnly = False
        Me.DmsTextBox74.RecordName = "Vehicle"
        Me.DmsTextBox74.SelectionStart = 0
        Me.DmsTextBox74.Size = New System.Drawing.Size(79, 24)
        Me.DmsTextBox74.Svmc = 0
        Me.DmsTextBox74.TabIndex = 142
        Me.DmsTextBox74.Type = DorleVo.DmsTextBox.DataType.Decimal
        Me.DmsTextBox74.Vmc = 2
        Me.DmsTextBox74.WordWrap = False
        '
        'DmsLabel11
        '
        Me.DmsLabel11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel11.ImageAlign = Nothing
        Me.DmsLabel11.Location = New System.Drawing.Point(3, 37)
        Me.DmsLabel11.Name = "DmsLabel11"
        Me.DmsLabel11.Size = New System.Drawing.Size(67, 13)
        Me.DmsLabel11.TabIndex = 141
        Me.DmsLabel11.Text = "Previous Price"
        Me.DmsLabel11.TextAlign = Nothing
        '
        'XtraTabPage8
        '
        Me.XtraTabPage8.Controls.Add(Me.DmsLabel15)
        Me.XtraTabPage8.Controls.Add(Me.DmsLabel14)
        Me.XtraTabPage8.Controls.Add(Me.DmsLabel13)
        Me.XtraTabPage8.Controls.Add(Me.DmsTextBox6)
        Me.XtraTabPage8.Controls.Add(Me.DmsTextBox5)
        Me.XtraTabPage8.Controls.Add(Me.DmsTextBox4)
        Me.XtraTabPage8.Name = "XtraTabPage8"
        Me.XtraTabPage8.PageEnabled = False
        Me.XtraTabPage8.PageVisible = False
        Me.XtraTabPage8.Size = New System.Drawing.Size(486, 266)
        Me.XtraTabPage8.Text = "Trade Data"
        '
        'DmsLabel15
        '
        Me.DmsLabel15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel15.ImageAlign = Nothing
        Me.DmsLabel15.Location = New System.Drawing.Point(13, 104)
        Me.DmsLabel15.Name = "DmsLabel15"
        Me.DmsLabel15.Size = New System.Drawing.Size(79, 13)
        Me.DmsLabel15.TabIndex = 5
        Me.DmsLabel15.Text = "Buy It Now Price"
        Me.DmsLabel15.TextAlign = Nothing
        '
        'DmsLabel14
        '
        Me.DmsLabel14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel14.ImageAlign = Nothing
        Me.DmsLabel14.Location = New System.Drawing.Point(13, 63)
        Me.DmsLabel14.Name = "DmsLabel14"
        Me.DmsLabel14.Size = New System.Drawing.Size(66, 13)
        Me.DmsLabel14.TabIndex = 4
        Me.DmsLabel14.Text = "Reserve Price"
        Me.DmsLabel14.TextAlign = Nothing
        '
        'DmsLabel13
        '
        Me.DmsLabel13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel13.ImageAlign = Nothing
        Me.DmsLabel13.Location = New System.Drawing.Point(13, 22)
        Me.DmsLabel13.Name = "DmsLabel13"
        Me.DmsLabel13.Size = New System.Drawing.Size(66, 13)
        Me.DmsLabel13.TabIndex = 3
        Me.DmsLabel13.Text = "Minimum Price"
        Me.DmsLabel13.TextAlign = Nothing
        '
        'DmsTextBox6
        '
        Me.DmsTextBox6.AIPrompt = ""
        Me.DmsTextBox6.Amc = 242
        Me.DmsTextBox6.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox6.DmsDataControl = Nothing
        Me.DmsTextBox6.HintText = ""
        Me.DmsTextBox6.IsModified = False
        Me.DmsTextBox6.IsSage = False
        Me.DmsTextBox6.Location = New System.Drawing.Point(98, 104)
        Me.DmsTextBox6.MultiLine = False
        Me.DmsTextBox6.MultiLineSeperator = "ü"
        Me.DmsTextBox6.Name = "DmsTextBox6"
        Me.DmsTextBox6.Password = False
        Me.DmsTextBox6.ReadOnly = False
        Me.DmsTextBox6.RecordName = "Vehicle"
        Me.DmsTextBox6.SelectionStart = 0
        Me.DmsTextBox6.Size = New System.Drawing.Size(93, 26)
        Me.DmsTextBox6.Svmc = 3
        Me.DmsTextBox6.TabIndex = 2
        Me.DmsTextBox6.Type = DorleVo.DmsTextBox.DataType.Decimal
        Me.DmsTextBox6.Vmc = 4
        Me.DmsTextBox6.WordWrap = False
        '
        'DmsTextBox5
        '
        Me.DmsTextBox5.AIPrompt = ""
        Me.DmsTextBox5.Amc = 242
        Me.DmsTextBox5.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox5.DmsDataControl = Nothing
        Me.DmsTextBox5.HintText = ""
        Me.DmsTextBox5.IsModified = False
        Me.DmsTextBox5.IsSage = False
        Me.DmsTextBox5.Location = New System.Drawing.Point(98, 63)
        Me.DmsTextBox5.MultiLine = False
        Me.DmsTextBox5.MultiLineSeperator = "ü"
        Me.DmsTextBox5.Name = "DmsTextBox5"
        Me.DmsTextBox5.Password = False
        Me.DmsTextBox5.ReadOnly = False
        Me.DmsTextBox5.RecordName = "Vehicle"
        Me.DmsTextBox5.SelectionStart = 0
        Me.DmsTextBox5.Size = New System.Drawing.Size(93, 26)
        Me.DmsTextBox5.Svmc = 2
        Me.DmsTextBox5.TabIndex = 1
        Me.DmsTextBox5.Type = DorleVo.DmsTextBox.DataType.Decimal
        Me.DmsTextBox5.Vmc = 4
        Me.DmsTextBox5.WordWrap = False
        '
        'DmsTextBox4
        '
        Me.DmsTextBox4.AIPrompt = ""
        Me.DmsTextBox4.Amc = 242
        Me.DmsTextBox4.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox4.DmsDataControl = Nothing
        Me.DmsTextBox4.HintText = ""
        Me.DmsTextBox4.IsModified = False
        Me.DmsTextBox4.IsSage = False
        Me.DmsTextBox4.Location = New System.Drawing.Point(98, 22)
        Me.DmsTextBox4.MultiLine = False
        Me.DmsTextBox4.MultiLineSeperator = "ü"
        Me.DmsTextBox4.Name = "DmsTextBox4"
        Me.DmsTextBox4.Password = False
        Me.DmsTextBox4.ReadOnly = False
        Me.DmsTextBox4.RecordName = "Vehicle"
        Me.DmsTextBox4.SelectionStart = 0
        Me.DmsTextBox4.Size = New System.Drawing.Size(93, 26)
        Me.DmsTextBox4.Svmc = 1
        Me.DmsTextBox4.TabIndex = 0
        Me.DmsTextBox4.Type = DorleVo.DmsTextBox.DataType.Decimal
        Me.DmsTextBox4.Vmc = 4
        Me.DmsTextBox4.WordWrap = False
        '
        'tbModix
        '
        Me.tbModix.Controls.Add(Me.chkOnlineReservable)
        Me.tbModix.Controls.Add(Me.btnSaveModix)
        Me.tbModix.Controls.Add(Me.btnEditEquipment)
        Me.tbModix.Controls.Add(Me.ddlBatteryType)
        Me.tbModix.Controls.Add(Me.lblBatteryType)
        Me.tbModix.Controls.Add(Me.lblEquipment)
        Me.tbModix.Controls.Add(Me.ddlVatType)
        Me.tbModix.Controls.Add(Me.lblVatType)
        Me.tbModix.Controls.Add(Me.ddlPreviousUsage)
        Me.tbModix.Controls.Add(Me.lblPreviousUsage)
        Me.tbModix.Controls.Add(Me.ddlFuelType)
        Me.tbModix.Controls.Add(Me.lblFuelType)
        Me.tbModix.Controls.Add(Me.ddlDriveTrain)
        Me.tbModix.Controls.Add(Me.lblDriveTrain)
        Me.tbModix.Controls.Add(Me.ddlTransmission)
        Me.tbModix.Controls.Add(Me.lblTransmission)
        Me.tbModix.Controls.Add(Me.ddlBodyType)
        Me.tbModix.Controls.Add(Me.lblBodyType)
        Me.tbModix.Controls.Add(Me.txtInteriorMaterial)
        Me.tbModix.Controls.Add(Me.lblInteriorMaterial)
        Me.tbModix.Controls.Add(Me.txtInteriorColour)
        Me.tbModix.Controls.Add(Me.lblInteriorColour)
        Me.tbModix.Controls.Add(Me.ddlPrimaryColour)
        Me.tbModix.Controls.Add(Me.lblPrimaryColour)
        Me.tbModix.Controls.Add(Me.ddlPaintType)
        Me.tbModix.Controls.Add(Me.lblPaintType)
        Me.tbModix.Controls.Add(Me.txtModelVersion)
        Me.tbModix.Controls.Add(Me.lblModelVersion)
        Me.tbModix.Name = "tbModix"
        Me.tbModix.PageEnabled = False
        Me.tbModix.PageVisible = False
        Me.tbModix.Size = New System.Drawing.Size(486, 266)
        Me.tbModix.Text = "Modix"
        '
        'chkOnlineReservable
        '
        Me.chkOnlineReservable.Amc = 11
        Me.chkOnlineReservable.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.chkOnlineReservable.DmsDataControl = Nothing
        Me.chkOnlineReservable.enabled = True
        Me.chkOnlineReservable.FlatStyle = Nothing
        Me.chkOnlineReservable.Location = New System.Drawing.Point(325, 20)
        Me.chkOnlineReservable.Name = "chkOnlineReservable"
        Me.chkOnlineReservable.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkOnlineReservable.Properties.Appearance.Options.UseFont = True
        Me.chkOnlineReservable.Properties.Caption = "Online Reservable"
        Me.chkOnlineReservable.RecordName = "tmp"
        Me.chkOnlineReservable.Size = New System.Drawing.Size(139, 19)
        Me.chkOnlineReservable.Svmc = 0
        Me.chkOnlineReservable.TabIndex = 32
        Me.chkOnlineReservable.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.chkOnlineReservable.TextImageRelation = Nothing
        Me.chkOnlineReservable.UseVisualStyleBackColor = False
        Me.chkOnlineReservable.Vmc = 0
        '
        'btnSaveModix
        '
        Me.btnSaveModix.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnSaveModix.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnSaveModix.Appearance.Options.UseBackColor = True
        Me.btnSaveModix.Appearance.Options.UseForeColor = True
        Me.btnSaveModix.DefaultButton = False
        Me.btnSaveModix.DmsDataControl = Nothing
        Me.btnSaveModix.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSaveModix.Location = New System.Drawing.Point(324, 204)
        Me.btnSaveModix.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnSaveModix.Name = "btnSaveModix"
        Me.btnSaveModix.Size = New System.Drawing.Size(140, 23)
        Me.btnSaveModix.TabIndex = 31
        Me.btnSaveModix.Text = "Save"
        Me.btnSaveModix.UseVisualStyleBackColor = False
        '
        'btnEditEquipment
        '
        Me.btnEditEquipment.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnEditEquipment.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnEditEquipment.Appearance.Options.UseBackColor = True
        Me.btnEditEquipment.Appearance.Options.UseForeColor = True
        Me.btnEditEquipment.DefaultButton = False
        Me.btnEditEquipment.DmsDataControl = Nothing
        Me.btnEditEquipment.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnEditEquipment.Location = New System.Drawing.Point(325, 115)
        Me.btnEditEquipment.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnEditEquipment.Name = "btnEditEquipment"
        Me.btnEditEquipment.Size = New System.Drawing.Size(139, 24)
        Me.btnEditEquipment.TabIndex = 30
        Me.btnEditEquipment.Text = "View/Edit"
        Me.btnEditEquipment.UseVisualStyleBackColor = False
        '
        'ddlBatteryType
        '
        Me.ddlBatteryType.AllowCreate = False
        Me.ddlBatteryType.Amc = 13
        Me.ddlBatteryType.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ddlBatteryType.Appearance.Options.UseFont = True
        Me.ddlBatteryType.CacheResults = False
        Me.ddlBatteryType.DefaultValue = Nothing
        Me.ddlBatteryType.Description = New String() {"", "Lithium-ion"}
        Me.ddlBatteryType.DmsDataControl = Nothing
        Me.ddlBatteryType.DmsRecordName = "tmp"
        Me.ddlBatteryType.IsCompany = False
        Me.ddlBatteryType.Location = New System.Drawing.Point(324, 160)
        Me.ddlBatteryType.LookupAmc = "0"
        Me.ddlBatteryType.LookupData = Nothing
        Me.ddlBatteryType.LookupFileName = "PROFILE.TABLES"
        Me.ddlBatteryType.LookupItemName = Nothing
        Me.ddlBatteryType.Name = "ddlBatteryType"
        Me.ddlBatteryType.Size = New System.Drawing.Size(140, 24)
        Me.ddlBatteryType.Svmc = 0
        Me.ddlBatteryType.TabIndex = 29
        Me.ddlBatteryType.Value = New String() {"", "Lithium-ion"}
        Me.ddlBatteryType.Vmc = 0
        '
        'lblBatteryType
        '
        Me.lblBatteryType.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblBatteryType.ImageAlign = Nothing
        Me.lblBatteryType.Location = New System.Drawing.Point(324, 140)
        Me.lblBatteryType.Name = "lblBatteryType"
        Me.lblBatteryType.Size = New System.Drawing.Size(63, 13)
        Me.lblBatteryType.TabIndex = 26
        Me.lblBatteryType.Text = "Battery Type"
        Me.lblBatteryType.TextAlign = Nothing
        '
        'lblEquipment
        '
        Me.lblEquipment.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblEquipment.ImageAlign = Nothing
        Me.lblEquipment.Location = New System.Drawing.Point(324, 95)
        Me.lblEquipment.Name = "lblEquipment"
        Me.lblEquipment.Size = New System.Drawing.Size(50, 13)
        Me.lblEquipment.TabIndex = 24
        Me.lblEquipment.Text = "Equipment"
        Me.lblEquipment.TextAlign = Nothing
        '
        'ddlVatType
        '
        Me.ddlVatType.AllowCreate = False
        Me.ddlVatType.Amc = 12
        Me.ddlVatType.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ddlVatType.Appearance.Options.UseFont = True
        Me.ddlVatType.CacheResults = False
        Me.ddlVatType.DefaultValue = Nothing
        Me.ddlVatType.Description = New String() {"VAT Qualifying", "+ VAT", "Margin", "Non-VAT Qualifying"}
        Me.ddlVatType.DmsDataControl = Nothing
        Me.ddlVatType.DmsRecordName = "tmp"
        Me.ddlVatType.IsCompany = False
        Me.ddlVatType.Location = New System.Drawing.Point(324, 70)
        Me.ddlVatType.LookupAmc = "0"
        Me.ddlVatType.LookupData = Nothing
        Me.ddlVatType.LookupFileName = "PROFILE.TABLES"
        Me.ddlVatType.LookupItemName = Nothing
        Me.ddlVatType.Name = "ddlVatType"
        Me.ddlVatType.Size = New System.Drawing.Size(140, 24)
        Me.ddlVatType.Svmc = 0
        Me.ddlVatType.TabIndex = 23
        Me.ddlVatType.Value = New String() {"vat qualifying", "+ vat", "margin", "non vat qualifying"}
        Me.ddlVatType.Vmc = 0
        '
        'lblVatType
        '
        Me.lblVatType.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblVatType.ImageAlign = Nothing
        Me.lblVatType.Location = New System.Drawing.Point(324, 50)
        Me.lblVatType.Name = "lblVatType"
        Me.lblVatType.Size = New System.Drawing.Size(46, 13)
    End Sub


End Class
