Partial Class frmViewReadOnlyAppraisal
    Inherits TalvoTia.frmDmsBase

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Me.dmsTxtGuidePr.Name = "dmsTxtGuidePr"
        Me.dmsTxtGuidePr.Password = False
        Me.dmsTxtGuidePr.RecordName = "Appraisal"
        Me.dmsTxtGuidePr.SelectionStart = CType(0, Object)
        Me.dmsTxtGuidePr.Size = New System.Drawing.Size(80, 24)
        Me.dmsTxtGuidePr.Svmc = 0
        Me.dmsTxtGuidePr.TabIndex = 150
        Me.dmsTxtGuidePr.Type = DorleVo.DmsTextBox.DataType.dtNumeric3
        Me.dmsTxtGuidePr.Visible = False
        Me.dmsTxtGuidePr.Vmc = 0
        '
        'dmsTxtMilAdj
        '
        Me.dmsTxtMilAdj.Amc = 90
        Me.dmsTxtMilAdj.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dmsTxtMilAdj.Appearance.Options.UseFont = True
        Me.dmsTxtMilAdj.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.dmsTxtMilAdj.DmsDataControl = Nothing
        Me.dmsTxtMilAdj.Enabled = False
        Me.dmsTxtMilAdj.IsModified = False
        Me.dmsTxtMilAdj.IsSage = False
        Me.dmsTxtMilAdj.Location = New System.Drawing.Point(80, 72)
        Me.dmsTxtMilAdj.MultiLine = False
        Me.dmsTxtMilAdj.MultiLineSeperator = "ü"
        Me.dmsTxtMilAdj.Name = "dmsTxtMilAdj"
        Me.dmsTxtMilAdj.Password = False
        Me.dmsTxtMilAdj.RecordName = "Appraisal"
        Me.dmsTxtMilAdj.SelectionStart = CType(0, Object)
        Me.dmsTxtMilAdj.Size = New System.Drawing.Size(80, 24)
        Me.dmsTxtMilAdj.Svmc = 0
        Me.dmsTxtMilAdj.TabIndex = 149
        Me.dmsTxtMilAdj.Type = DorleVo.DmsTextBox.DataType.dtNumeric3
        Me.dmsTxtMilAdj.Visible = False
        Me.dmsTxtMilAdj.Vmc = 0
        '
        'tpVehData
        '
        Me.tpVehData.Appearance.PageClient.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.tpVehData.Appearance.PageClient.Options.UseBackColor = True
        Me.tpVehData.Controls.Add(Me.TabControl2)
        Me.tpVehData.Controls.Add(Me.pbA1)
        Me.tpVehData.Controls.Add(Me.pbA2)
        Me.tpVehData.Controls.Add(Me.pbA3)
        Me.tpVehData.Controls.Add(Me.pbA4)
        Me.tpVehData.Controls.Add(Me.pbA5)
        Me.tpVehData.Name = "tpVehData"
        Me.tpVehData.Size = New System.Drawing.Size(986, 564)
        Me.tpVehData.Text = "Vehicle Data"
        '
        'TabControl2
        '
        Me.TabControl2.Location = New System.Drawing.Point(8, 8)
        Me.TabControl2.Name = "TabControl2"
        Me.TabControl2.SelectedTabPage = Me.TabPage4
        Me.TabControl2.Size = New System.Drawing.Size(952, 552)
        Me.TabControl2.TabIndex = 135
        Me.TabControl2.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.TabPage4, Me.TabPage6, Me.TabPage7})
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.gbCarDim)
        Me.TabPage4.Controls.Add(Me.gbMetrics)
        Me.TabPage4.Controls.Add(Me.gbMass)
        Me.TabPage4.Controls.Add(Me.gbVanDim)
        Me.TabPage4.Controls.Add(Me.gbVehTech)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(946, 524)
        Me.TabPage4.Text = "Measurements"
        '
        'gbCarDim
        '
        Me.gbCarDim.Controls.Add(Me.lblMinKerbWt)
        Me.gbCarDim.Controls.Add(Me.lbldc2)
        Me.gbCarDim.Controls.Add(Me.lblGrWeight)
        Me.gbCarDim.Controls.Add(Me.lblSeats)
        Me.gbCarDim.Controls.Add(Me.lbldc3)
        Me.gbCarDim.Controls.Add(Me.lblm1)
        Me.gbCarDim.Controls.Add(Me.lblHeight)
        Me.gbCarDim.Controls.Add(Me.lblm2)
        Me.gbCarDim.Controls.Add(Me.lblLength)
        Me.gbCarDim.Controls.Add(Me.lblm3)
        Me.gbCarDim.Controls.Add(Me.lblWidth)
        Me.gbCarDim.Controls.Add(Me.lbldc1)
        Me.gbCarDim.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbCarDim.Location = New System.Drawing.Point(8, 8)
        Me.gbCarDim.Name = "gbCarDim"
        Me.gbCarDim.Size = New System.Drawing.Size(304, 216)
        Me.gbCarDim.TabIndex = 129
        Me.gbCarDim.TabStop = False
        Me.gbCarDim.Text = "Dimensions (Car)"
        '
        'lblMinKerbWt
        '
        Me.lblMinKerbWt.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMinKerbWt.Appearance.Options.UseFont = True
        Me.lblMinKerbWt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblMinKerbWt.ImageAlign = "Default"
        Me.lblMinKerbWt.Location = New System.Drawing.Point(144, 152)
        Me.lblMinKerbWt.Name = "lblMinKerbWt"
        Me.lblMinKerbWt.Size = New System.Drawing.Size(15, 13)
        Me.lblMinKerbWt.TabIndex = 6
        Me.lblMinKerbWt.Text = "0.0"
        Me.lblMinKerbWt.TextAlign = "MiddleRight"
        '
        'lbldc2
        '
        Me.lbldc2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbldc2.Appearance.Options.UseFont = True
        Me.lbldc2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lbldc2.ImageAlign = "Default"
        Me.lbldc2.Location = New System.Drawing.Point(24, 152)
        Me.lbldc2.Name = "lbldc2"
        Me.lbldc2.Size = New System.Drawing.Size(79, 13)
        Me.lbldc2.TabIndex = 5
        Me.lbldc2.Text = "Min Kerb Weight"
        Me.lbldc2.TextAlign = "MiddleRight"
        '
        'lblGrWeight
        '
        Me.lblGrWeight.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGrWeight.Appearance.Options.UseFont = True
        Me.lblGrWeight.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblGrWeight.ImageAlign = "Default"
        Me.lblGrWeight.Location = New System.Drawing.Point(144, 184)
        Me.lblGrWeight.Name = "lblGrWeight"
        Me.lblGrWeight.Size = New System.Drawing.Size(15, 13)
        Me.lblGrWeight.TabIndex = 4
        Me.lblGrWeight.Text = "0.0"
        Me.lblGrWeight.TextAlign = "MiddleRight"
        '
        'lblSeats
        '
        Me.lblSeats.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSeats.Appearance.Options.UseFont = True
        Me.lblSeats.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSeats.ImageAlign = "Default"
        Me.lblSeats.Location = New System.Drawing.Point(144, 120)
        Me.lblSeats.Name = "lblSeats"
        Me.lblSeats.Size = New System.Drawing.Size(6, 13)
        Me.lblSeats.TabIndex = 2
        Me.lblSeats.Text = "0"
        Me.lblSeats.TextAlign = "MiddleRight"
        '
        'lbldc3
        '
        Me.lbldc3.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbldc3.Appearance.Options.UseFont = True
        Me.lbldc3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lbldc3.ImageAlign = "Default"
        Me.lbldc3.Location = New System.Drawing.Point(40, 120)
        Me.lbldc3.Name = "lbldc3"
        Me.lbldc3.Size = New System.Drawing.Size(27, 13)
        Me.lbldc3.TabIndex = 1
        Me.lbldc3.Text = "Seats"
        Me.lbldc3.TextAlign = "MiddleRight"
        '
        'lblm1
        '
        Me.lblm1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblm1.Appearance.Options.UseFont = True
        Me.lblm1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblm1.ImageAlign = "Default"
        Me.lblm1.Location = New System.Drawing.Point(48, 24)
        Me.lblm1.Name = "lblm1"
        Me.lblm1.Size = New System.Drawing.Size(31, 13)
        Me.lblm1.TabIndex = 1
        Me.lblm1.Text = "Height"
        Me.lblm1.TextAlign = "MiddleRight"
        '
        'lblHeight
        '
        Me.lblHeight.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHeight.Appearance.Options.UseFont = True
        Me.lblHeight.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblHeight.ImageAlign = "Default"
        Me.lblHeight.Location = New System.Drawing.Point(144, 24)
        Me.lblHeight.Name = "lblHeight"
        Me.lblHeight.Size = New System.Drawing.Size(6, 13)
        Me.lblHeight.TabIndex = 2
        Me.lblHeight.Text = "0"
        Me.lblHeight.TextAlign = "MiddleRight"
        '
        'lblm2
        '
        Me.lblm2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblm2.Appearance.Options.UseFont = True
        Me.lblm2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblm2.ImageAlign = "Default"
        Me.lblm2.Location = New System.Drawing.Point(88, 56)
        Me.lblm2.Name = "lblm2"
        Me.lblm2.Size = New System.Drawing.Size(33, 13)
        Me.lblm2.TabIndex = 3
        Me.lblm2.Text = "Length"
        Me.lblm2.TextAlign = "MiddleRight"
        '
        'lblLength
        '
        Me.lblLength.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLength.Appearance.Options.UseFont = True
        Me.lblLength.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblLength.ImageAlign = "Default"
        Me.lblLength.Location = New System.Drawing.Point(144, 56)
        Me.lblLength.Name = "lblLength"
        Me.lblLength.Size = New System.Drawing.Size(6, 13)
        Me.lblLength.TabIndex = 4
        Me.lblLength.Text = "0"
        Me.lblLength.TextAlign = "MiddleRight"
        '
        'lblm3
        '
        Me.lblm3.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblm3.Appearance.Options.UseFont = True
        Me.lblm3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblm3.ImageAlign = "Default"
        Me.lblm3.Location = New System.Drawing.Point(80, 88)
        Me.lblm3.Name = "lblm3"
        Me.lblm3.Size = New System.Drawing.Size(28, 13)
        Me.lblm3.TabIndex = 7
        Me.lblm3.Text = "Width"
        Me.lblm3.TextAlign = "MiddleRight"
        '
        'lblWidth
        '
        Me.lblWidth.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWidth.Appearance.Options.UseFont = True
        Me.lblWidth.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblWidth.ImageAlign = "Default"
        Me.lblWidth.Location = New System.Drawing.Point(144, 88)
        Me.lblWidth.Name = "lblWidth"
        Me.lblWidth.Size = New System.Drawing.Size(6, 13)
        Me.lblWidth.TabIndex = 8
        Me.lblWidth.Text = "0"
        Me.lblWidth.TextAlign = "MiddleRight"
        '
        'lbldc1
        '
        Me.lbldc1.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.lbldc1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbldc1.Appearance.Options.UseBackColor = True
        Me.lbldc1.Appearance.Options.UseFont = True
        Me.lbldc1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lbldc1.ImageAlign = "Default"
        Me.lbldc1.Location = New System.Drawing.Point(48, 184)
        Me.lbldc1.Name = "lbldc1"
        Me.lbldc1.Size = New System.Drawing.Size(70, 13)
        Me.lbldc1.TabIndex = 3
        Me.lbldc1.Text = "Gr Weight (Kg)"
        Me.lbldc1.TextAlign = "MiddleRight"
        '
        'gbMetrics
        '
        Me.gbMetrics.Controls.Add(Me.lblMaxTrunk)
        Me.gbMetrics.Controls.Add(Me.lblm7)
        Me.gbMetrics.Controls.Add(Me.lblMinTrunk)
        Me.gbMetrics.Controls.Add(Me.lblm6)
        Me.gbMetrics.Controls.Add(Me.lblRoofWeight)
        Me.gbMetrics.Controls.Add(Me.lblm5)
        Me.gbMetrics.Controls.Add(Me.lblExhaustTreat)
        Me.gbMetrics.Controls.Add(Me.lblm10)
        Me.gbMetrics.Controls.Add(Me.lblrtNote)
        Me.gbMetrics.Controls.Add(Me.lblm9)
        Me.gbMetrics.Controls.Add(Me.lblftNote)
        Me.gbMetrics.Controls.Add(Me.lblm8)
        Me.gbMetrics.Controls.Add(Me.lblWheelBase)
        Me.gbMetrics.Controls.Add(Me.lblm4)
        Me.gbMetrics.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbMetrics.Location = New System.Drawing.Point(640, 8)
        Me.gbMetrics.Name = "gbMetrics"
        Me.gbMetrics.Size = New System.Drawing.Size(288, 264)
        Me.gbMetrics.TabIndex = 130
        Me.gbMetrics.TabStop = False
        Me.gbMetrics.Text = "Metrics"
        '
        'lblMaxTrunk
        '
        Me.lblMaxTrunk.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMaxTrunk.Appearance.Options.UseFont = True
        Me.lblMaxTrunk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblMaxTrunk.ImageAlign = "Default"
        Me.lblMaxTrunk.Location = New System.Drawing.Point(144, 120)
        Me.lblMaxTrunk.Name = "lblMaxTrunk"
        Me.lblMaxTrunk.Size = New System.Drawing.Size(6, 13)
        Me.lblMaxTrunk.TabIndex = 23
        Me.lblMaxTrunk.Text = "0"
        Me.lblMaxTrunk.TextAlign = "MiddleRight"
        '
        'lblm7
        '
        Me.lblm7.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblm7.Appearance.Options.UseFont = True
        Me.lblm7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblm7.ImageAlign = "Default"
        Me.lblm7.Location = New System.Drawing.Point(48, 120)
        Me.lblm7.Name = "lblm7"
        Me.lblm7.Size = New System.Drawing.Size(69, 13)
        Me.lblm7.TabIndex = 22
        Me.lblm7.Text = "Max Trunk Vol"
        Me.lblm7.TextAlign = "MiddleRight"
        '
        'lblMinTrunk
        '
        Me.lblMinTrunk.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMinTrunk.Appearance.Options.UseFont = True
        Me.lblMinTrunk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblMinTrunk.ImageAlign = "Default"
        Me.lblMinTrunk.Location = New System.Drawing.Point(144, 88)
        Me.lblMinTrunk.Name = "lblMinTrunk"
        Me.lblMinTrunk.Size = New System.Drawing.Size(6, 13)
        Me.lblMinTrunk.TabIndex = 21
        Me.lblMinTrunk.Text = "0"
        Me.lblMinTrunk.TextAlign = "MiddleRight"
        '
        'lblm6
        '
        Me.lblm6.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblm6.Appearance.Options.UseFont = True
        Me.lblm6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblm6.ImageAlign = "Default"
        Me.lblm6.Location = New System.Drawing.Point(56, 88)
        Me.lblm6.Name = "lblm6"
        Me.lblm6.Size = New System.Drawing.Size(66, 13)
        Me.lblm6.TabIndex = 20
        Me.lblm6.Text = "Min Trunk Vol"
        Me.lblm6.TextAlign = "MiddleRight"
        '
        'lblRoofWeight
        '
        Me.lblRoofWeight.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRoofWeight.Appearance.Options.UseFont = True
        Me.lblRoofWeight.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblRoofWeight.ImageAlign = "Default"
        Me.lblRoofWeight.Location = New System.Drawing.Point(144, 56)
        Me.lblRoofWeight.Name = "lblRoofWeight"
        Me.lblRoofWeight.Size = New System.Drawing.Size(6, 13)
        Me.lblRoofWeight.TabIndex = 19
        Me.lblRoofWeight.Text = "0"
        Me.lblRoofWeight.TextAlign = "MiddleRight"
        '
        'lblm5
        '
        Me.lblm5.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblm5.Appearance.Options.UseFont = True
        Me.lblm5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblm5.ImageAlign = "Default"
        Me.lblm5.Location = New System.Drawing.Point(40, 56)
        Me.lblm5.Name = "lblm5"
        Me.lblm5.Size = New System.Drawing.Size(87, 13)
        Me.lblm5.TabIndex = 18
        Me.lblm5.Text = "Roof Load Weight"
        Me.lblm5.TextAlign = "MiddleRight"
        '
        'lblExhaustTreat
        '
        Me.lblExhaustTreat.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblExhaustTreat.Appearance.Options.UseFont = True
        Me.lblExhaustTreat.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblExhaustTreat.ImageAlign = "Default"
        Me.lblExhaustTreat.Location = New System.Drawing.Point(144, 232)
        Me.lblExhaustTreat.Name = "lblExhaustTreat"
        Me.lblExhaustTreat.Size = New System.Drawing.Size(17, 13)
        Me.lblExhaustTreat.TabIndex = 17
        Me.lblExhaustTreat.Text = "n/a"
        Me.lblExhaustTreat.TextAlign = "MiddleRight"
        '
        'lblm10
        '
        Me.lblm10.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.lblm10.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblm10.Appearance.Options.UseBackColor = True
        Me.lblm10.Appearance.Options.UseFont = True
        Me.lblm10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblm10.ImageAlign = "Default"
        Me.lblm10.Location = New System.Drawing.Point(8, 232)
        Me.lblm10.Name = "lblm10"
        Me.lblm10.Size = New System.Drawing.Size(109, 13)
        Me.lblm10.TabIndex = 16
        Me.lblm10.Text = "Exhaust Treatment Sys"
        Me.lblm10.TextAlign = "MiddleRight"
        '
        'lblrtNote
        '
        Me.lblrtNote.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblrtNote.Appearance.Options.UseFont = True
        Me.lblrtNote.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblrtNote.ImageAlign = "Default"
        Me.lblrtNote.Location = New System.Drawing.Point(144, 192)
        Me.lblrtNote.Name = "lblrtNote"
        Me.lblrtNote.Size = New System.Drawing.Size(17, 13)
        Me.lblrtNote.TabIndex = 15
        Me.lblrtNote.Text = "n/a"
        Me.lblrtNote.TextAlign = "Default"
        '
        'lblm9
        '
        Me.lblm9.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblm9.Appearance.Options.UseFont = True
        Me.lblm9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblm9.ImageAlign = "Default"
        Me.lblm9.Location = New System.Drawing.Point(32, 192)
        Me.lblm9.Name = "lblm9"
        Me.lblm9.Size = New System.Drawing.Size(90, 13)
        Me.lblm9.TabIndex = 14
        Me.lblm9.Text = "Rear Tyre Notation"
        Me.lblm9.TextAlign = "MiddleRight"
        '
        'lblftNote
        '
        Me.lblftNote.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblftNote.Appearance.Options.UseFont = True
        Me.lblftNote.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblftNote.ImageAlign = "Default"
        Me.lblftNote.Location = New System.Drawing.Point(144, 160)
        Me.lblftNote.Name = "lblftNote"
        Me.lblftNote.Size = New System.Drawing.Size(17, 13)
        Me.lblftNote.TabIndex = 13
        Me.lblftNote.Text = "n/a"
        Me.lblftNote.TextAlign = "MiddleRight"
        '
        'lblm8
        '
        Me.lblm8.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblm8.Appearance.Options.UseFont = True
        Me.lblm8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblm8.ImageAlign = "Default"
        Me.lblm8.Location = New System.Drawing.Point(32, 160)
        Me.lblm8.Name = "lblm8"
        Me.lblm8.Size = New System.Drawing.Size(91, 13)
        Me.lblm8.TabIndex = 12
        Me.lblm8.Text = "Front Tyre Notation"
        Me.lblm8.TextAlign = "MiddleRight"
        '
        'lblWheelBase
        '
        Me.lblWheelBase.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWheelBase.Appearance.Options.UseFont = True
        Me.lblWheelBase.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblWheelBase.ImageAlign = "Default"
        Me.lblWheelBase.Location = New System.Drawing.Point(144, 24)
        Me.lblWheelBase.Name = "lblWheelBase"
        Me.lblWheelBase.Size = New System.Drawing.Size(6, 13)
        Me.lblWheelBase.TabIndex = 11
        Me.lblWheelBase.Text = "0"
        Me.lblWheelBase.TextAlign = "MiddleRight"
        '
        'lblm4
        '
        Me.lblm4.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblm4.Appearance.Options.UseFont = True
        Me.lblm4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblm4.ImageAlign = "Default"
        Me.lblm4.Location = New System.Drawing.Point(64, 24)
        Me.lblm4.Name = "lblm4"
        Me.lblm4.Size = New System.Drawing.Size(54, 13)
        Me.lblm4.TabIndex = 10
        Me.lblm4.Text = "Wheelbase"
        Me.lblm4.TextAlign = "MiddleRight"
        '
        'gbMass
        '
        Me.gbMass.Controls.Add(Me.lblTechMassTrailerBrkd)
        Me.gbMass.Controls.Add(Me.lbltp2)
        Me.gbMass.Controls.Add(Me.lblTechPermMass)
        Me.gbMass.Controls.Add(Me.lbltp1)
        Me.gbMass.Controls.Add(Me.lblTechMassTrailerUbrkd)
        Me.gbMass.Controls.Add(Me.lbltp3)
        Me.gbMass.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbMass.Location = New System.Drawing.Point(8, 400)
        Me.gbMass.Name = "gbMass"
        Me.gbMass.Size = New System.Drawing.Size(304, 120)
        Me.gbMass.TabIndex = 131
        Me.gbMass.TabStop = False
        Me.gbMass.Text = "Technically Permissible Mass"
        '
        'lblTechMassTrailerBrkd
        '
        Me.lblTechMassTrailerBrkd.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTechMassTrailerBrkd.Appearance.Options.UseFont = True
        Me.lblTechMassTrailerBrkd.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblTechMassTrailerBrkd.ImageAlign = "Default"
        Me.lblTechMassTrailerBrkd.Location = New System.Drawing.Point(144, 56)
        Me.lblTechMassTrailerBrkd.Name = "lblTechMassTrailerBrkd"
        Me.lblTechMassTrailerBrkd.Size = New System.Drawing.Size(15, 13)
        Me.lblTechMassTrailerBrkd.TabIndex = 6
        Me.lblTechMassTrailerBrkd.Text = "0.0"
        Me.lblTechMassTrailerBrkd.TextAlign = "MiddleRight"
        '
        'lbltp2
        '
        Me.lbltp2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbltp2.Appearance.Options.UseFont = True
        Me.lbltp2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lbltp2.ImageAlign = "Default"
        Me.lbltp2.Location = New System.Drawing.Point(24, 56)
        Me.lbltp2.Name = "lbltp2"
        Me.lbltp2.Size = New System.Drawing.Size(72, 13)
        Me.lbltp2.TabIndex = 5
        Me.lbltp2.Text = "Trailer (Braked)"
        Me.lbltp2.TextAlign = "MiddleRight"
        '
        'lblTechPermMass
        '
        Me.lblTechPermMass.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTechPermMass.Appearance.Options.UseFont = True
        Me.lblTechPermMass.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblTechPermMass.ImageAlign = "Default"
        Me.lblTechPermMass.Location = New System.Drawing.Point(144, 24)
        Me.lblTechPermMass.Name = "lblTechPermMass"
        Me.lblTechPermMass.Size = New System.Drawing.Size(15, 13)
        Me.lblTechPermMass.TabIndex = 4
        Me.lblTechPermMass.Text = "0.0"
        Me.lblTechPermMass.TextAlign = "MiddleRight"
        '
        'lbltp1
        '
        Me.lbltp1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbltp1.Appearance.Options.UseFont = True
        Me.lbltp1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lbltp1.ImageAlign = "Default"
        Me.lbltp1.Location = New System.Drawing.Point(56, 24)
        Me.lbltp1.Name = "lbltp1"
        Me.lbltp1.Size = New System.Drawing.Size(35, 13)
        Me.lbltp1.TabIndex = 3
        Me.lbltp1.Text = "Vehicle"
        Me.lbltp1.TextAlign = "MiddleRight"
        '
        'lblTechMassTrailerUbrkd
        '
        Me.lblTechMassTrailerUbrkd.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTechMassTrailerUbrkd.Appearance.Options.UseFont = True
        Me.lblTechMassTrailerUbrkd.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblTechMassTrailerUbrkd.ImageAlign = "Default"
        Me.lblTechMassTrailerUbrkd.Location = New System.Drawing.Point(144, 88)
        Me.lblTechMassTrailerUbrkd.Name = "lblTechMassTrailerUbrkd"
        Me.lblTechMassTrailerUbrkd.Size = New System.Drawing.Size(15, 13)
        Me.lblTechMassTrailerUbrkd.TabIndex = 2
        Me.lblTechMassTrailerUbrkd.Text = "0.0"
        Me.lblTechMassTrailerUbrkd.TextAlign = "MiddleRight"
        '
        'lbltp3
        '
        Me.lbltp3.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbltp3.Appearance.Options.UseFont = True
        Me.lbltp3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lbltp3.ImageAlign = "Default"
        Me.lbltp3.Location = New System.Drawing.Point(16, 88)
        Me.lbltp3.Name = "lbltp3"
        Me.lbltp3.Size = New System.Drawing.Size(85, 13)
        Me.lbltp3.TabIndex = 1
        Me.lbltp3.Text = "Trailer (Unbraked)"
        Me.lbltp3.TextAlign = "MiddleRight"
        '
        'gbVanDim
        '
        Me.gbVanDim.Controls.Add(Me.lblWheelBaseVan)
        Me.gbVanDim.Controls.Add(Me.lbldv4)
        Me.gbVanDim.Controls.Add(Me.lblPayloadVan)
        Me.gbVanDim.Controls.Add(Me.lbldv1)
        Me.gbVanDim.Controls.Add(Me.lblUnladenWtVan)
        Me.gbVanDim.Controls.Add(Me.lbldv2)
        Me.gbVanDim.Controls.Add(Me.lblLoadLenVan)
        Me.gbVanDim.Controls.Add(Me.lbldv3)
        Me.gbVanDim.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbVanDim.Location = New System.Drawing.Point(8, 232)
        Me.gbVanDim.Name = "gbVanDim"
        Me.gbVanDim.Size = New System.Drawing.Size(304, 160)
        Me.gbVanDim.TabIndex = 133
        Me.gbVanDim.TabStop = False
        Me.gbVanDim.Text = "Metrics (Van)"
        '
        'lblWheelBaseVan
        '
        Me.lblWheelBaseVan.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWheelBaseVan.Appearance.Options.UseFont = True
        Me.lblWheelBaseVan.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblWheelBaseVan.ImageAlign = "Default"
        Me.lblWheelBaseVan.Location = New System.Drawing.Point(144, 128)
        Me.lblWheelBaseVan.Name = "lblWheelBaseVan"
        Me.lblWheelBaseVan.Size = New System.Drawing.Size(6, 13)
        Me.lblWheelBaseVan.TabIndex = 8
        Me.lblWheelBaseVan.Text = "0"
        Me.lblWheelBaseVan.TextAlign = "MiddleRight"
        '
        'lbldv4
        '
        Me.lbldv4.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbldv4.Appearance.Options.UseFont = True
        Me.lbldv4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lbldv4.ImageAlign = "Default"
        Me.lbldv4.Location = New System.Drawing.Point(16, 128)
        Me.lbldv4.Name = "lbldv4"
        Me.lbldv4.Size = New System.Drawing.Size(54, 13)
        Me.lbldv4.TabIndex = 7
        Me.lbldv4.Text = "Wheelbase"
        Me.lbldv4.TextAlign = "MiddleRight"
        '
        'lblPayloadVan
        '
        Me.lblPayloadVan.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPayloadVan.Appearance.Options.UseFont = True
        Me.lblPayloadVan.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblPayloadVan.ImageAlign = "Default"
        Me.lblPayloadVan.Location = New System.Drawing.Point(144, 24)
        Me.lblPayloadVan.Name = "lblPayloadVan"
        Me.lblPayloadVan.Size = New System.Drawing.Size(15, 13)
        Me.lblPayloadVan.TabIndex = 6
        Me.lblPayloadVan.Text = "0.0"
        Me.lblPayloadVan.TextAlign = "MiddleRight"
        '
        'lbldv1
        '
        Me.lbldv1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbldv1.Appearance.Options.UseFont = True
        Me.lbldv1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lbldv1.ImageAlign = "Default"
        Me.lbldv1.Location = New System.Drawing.Point(56, 24)
        Me.lbldv1.Name = "lbldv1"
        Me.lbldv1.Size = New System.Drawing.Size(38, 13)
        Me.lbldv1.TabIndex = 5
        Me.lbldv1.Text = "Payload"
        Me.lbldv1.TextAlign = "MiddleRight"
        '
        'lblUnladenWtVan
        '
        Me.lblUnladenWtVan.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUnladenWtVan.Appearance.Options.UseFont = True
        Me.lblUnladenWtVan.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblUnladenWtVan.ImageAlign = "Default"
        Me.lblUnladenWtVan.Location = New System.Drawing.Point(144, 56)
        Me.lblUnladenWtVan.Name = "lblUnladenWtVan"
        Me.lblUnladenWtVan.Size = New System.Drawing.Size(15, 13)
        Me.lblUnladenWtVan.TabIndex = 4
        Me.lblUnladenWtVan.Text = "0.0"
        Me.lblUnladenWtVan.TextAlign = "MiddleRight"
        '
        'lbldv2
        '
        Me.lbldv2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbldv2.Appearance.Options.UseFont = True
        Me.lbldv2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lbldv2.ImageAlign = "Default"
        Me.lbldv2.Location = New System.Drawing.Point(8, 56)
        Me.lbldv2.Name = "lbldv2"
        Me.lbldv2.Size = New System.Drawing.Size(99, 13)
        Me.lbldv2.TabIndex = 3
        Me.lbldv2.Text = "Unladen Weight (Kg)"
        Me.lbldv2.TextAlign = "MiddleRight"
        '
        'lblLoadLenVan
        '
        Me.lblLoadLenVan.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLoadLenVan.Appearance.Options.UseFont = True
        Me.lblLoadLenVan.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblLoadLenVan.ImageAlign = "Default"
        Me.lblLoadLenVan.Location = New System.Drawing.Point(144, 88)
        Me.lblLoadLenVan.Name = "lblLoadLenVan"
        Me.lblLoadLenVan.Size = New System.Drawing.Size(6, 13)
        Me.lblLoadLenVan.TabIndex = 2
        Me.lblLoadLenVan.Text = "0"
        Me.lblLoadLenVan.TextAlign = "MiddleRight"
        '
        'lbldv3
        '
        Me.lbldv3.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbldv3.Appearance.Options.UseFont = True
        Me.lbldv3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lbldv3.ImageAlign = "Default"
        Me.lbldv3.Location = New System.Drawing.Point(24, 88)
        Me.lbldv3.Name = "lbldv3"
        Me.lbldv3.Size = New System.Drawing.Size(60, 13)
        Me.lbldv3.TabIndex = 1
        Me.lbldv3.Text = "Load Length"
        Me.lbldv3.TextAlign = "MiddleRight"
        '
        'gbVehTech
        '
        Me.gbVehTech.Controls.Add(Me.pnlSplit)
        Me.gbVehTech.Controls.Add(Me.lblEffClass)
        Me.gbVehTech.Controls.Add(Me.lblTaxHP)
        Me.gbVehTech.Controls.Add(Me.lblvt11)
        Me.gbVehTech.Controls.Add(Me.lblvt10)
        Me.gbVehTech.Controls.Add(Me.lblFuelTankCap)
        Me.gbVehTech.Controls.Add(Me.lblGBoxType)
        Me.gbVehTech.Controls.Add(Me.lblNoGears)
        Me.gbVehTech.Controls.Add(Me.lblValvesCylinders)
        Me.gbVehTech.Controls.Add(Me.lblNoCylinders)
        Me.gbVehTech.Controls.Add(Me.lblvt9)
        Me.gbVehTech.Controls.Add(Me.lblvt8)
        Me.gbVehTech.Controls.Add(Me.lblvt7)
        Me.gbVehTech.Controls.Add(Me.lblvt5)
        Me.gbVehTech.Controls.Add(Me.lblvt6)
        Me.gbVehTech.Controls.Add(Me.lblTorque)
        Me.gbVehTech.Controls.Add(Me.lblvt4)
        Me.gbVehTech.Controls.Add(Me.lblEngineLayout)
        Me.gbVehTech.Controls.Add(Me.lblvt1)
        Me.gbVehTech.Controls.Add(Me.lblDisplacement)
        Me.gbVehTech.Controls.Add(Me.lblvt2)
        Me.gbVehTech.Controls.Add(Me.lblPower)
        Me.gbVehTech.Controls.Add(Me.lblvt3)
        Me.gbVehTech.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbVehTech.Location = New System.Drawing.Point(320, 8)
        Me.gbVehTech.Name = "gbVehTech"
        Me.gbVehTech.Size = New System.Drawing.Size(304, 512)
        Me.gbVehTech.TabIndex = 134
        Me.gbVehTech.TabStop = False
        Me.gbVehTech.Text = "Vehicle Technics"
        '
        'pnlSplit
        '
        Me.pnlSplit.BackColor = System.Drawing.Color.DarkBlue
        Me.pnlSplit.Location = New System.Drawing.Point(8, 336)
        Me.pnlSplit.Name = "pnlSplit"
        Me.pnlSplit.Size = New System.Drawing.Size(282, 4)
        Me.pnlSplit.TabIndex = 24
        '
        'lblEffClass
        '
        Me.lblEffClass.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEffClass.Appearance.Options.UseFont = True
        Me.lblEffClass.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblEffClass.ImageAlign = "Default"
        Me.lblEffClass.Location = New System.Drawing.Point(176, 448)
        Me.lblEffClass.Name = "lblEffClass"
        Me.lblEffClass.Size = New System.Drawing.Size(74, 13)
        Me.lblEffClass.TabIndex = 23
        Me.lblEffClass.Text = "Efficiency Class"
        Me.lblEffClass.TextAlign = "MiddleLeft"
        '
        'lblTaxHP
        '
        Me.lblTaxHP.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTaxHP.Appearance.Options.UseFont = True
        Me.lblTaxHP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblTaxHP.ImageAlign = "Default"
        Me.lblTaxHP.Location = New System.Drawing.Point(168, 128)
        Me.lblTaxHP.Name = "lblTaxHP"
        Me.lblTaxHP.Size = New System.Drawing.Size(6, 13)
        Me.lblTaxHP.TabIndex = 22
        Me.lblTaxHP.Text = "0"
        Me.lblTaxHP.TextAlign = "MiddleRight"
        '
        'lblvt11
        '
        Me.lblvt11.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.lblvt11.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblvt11.Appearance.Options.UseBackColor = True
        Me.lblvt11.Appearance.Options.UseFont = True
        Me.lblvt11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblvt11.ImageAlign = "Default"
        Me.lblvt11.Location = New System.Drawing.Point(16, 448)
        Me.lblvt11.Name = "lblvt11"
        Me.lblvt11.Size = New System.Drawing.Size(85, 13)
        Me.lblvt11.TabIndex = 21
        Me.lblvt11.Text = "Energy Efcy Class"
        Me.lblvt11.TextAlign = "MiddleRight"
        '
        'lblvt10
        '
        Me.lblvt10.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.lblvt10.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblvt10.Appearance.Options.UseBackColor = True
        Me.lblvt10.Appearance.Options.UseFont = True
        Me.lblvt10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblvt10.ImageAlign = "Default"
        Me.lblvt10.Location = New System.Drawing.Point(48, 128)
        Me.lblvt10.Name = "lblvt10"
        Me.lblvt10.Size = New System.Drawing.Size(82, 13)
        Me.lblvt10.TabIndex = 20
        Me.lblvt10.Text = "Tax Horse Power"
        Me.lblvt10.TextAlign = "MiddleRight"
        '
        'lblFuelTankCap
        '
        Me.lblFuelTankCap.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFuelTankCap.Appearance.Options.UseFont = True
        Me.lblFuelTankCap.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblFuelTankCap.ImageAlign = "Default"
        Me.lblFuelTankCap.Location = New System.Drawing.Point(168, 280)
        Me.lblFuelTankCap.Name = "lblFuelTankCap"
        Me.lblFuelTankCap.Size = New System.Drawing.Size(6, 13)
        Me.lblFuelTankCap.TabIndex = 19
        Me.lblFuelTankCap.Text = "0"
        Me.lblFuelTankCap.TextAlign = "MiddleRight"
        '
        'lblGBoxType
        '
        Me.lblGBoxType.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGBoxType.Appearance.Options.UseFont = True
        Me.lblGBoxType.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblGBoxType.ImageAlign = "Default"
        Me.lblGBoxType.Location = New System.Drawing.Point(176, 368)
        Me.lblGBoxType.Name = "lblGBoxType"
        Me.lblGBoxType.Size = New System.Drawing.Size(71, 13)
        Me.lblGBoxType.TabIndex = 18
        Me.lblGBoxType.Text = "Gear Box Type"
        Me.lblGBoxType.TextAlign = "MiddleLeft"
        '
        'lblNoGears
        '
        Me.lblNoGears.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNoGears.Appearance.Options.UseFont = True
        Me.lblNoGears.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblNoGears.ImageAlign = "Default"
        Me.lblNoGears.Location = New System.Drawing.Point(168, 240)
        Me.lblNoGears.Name = "lblNoGears"
        Me.lblNoGears.Size = New System.Drawing.Size(6, 13)
        Me.lblNoGears.TabIndex = 17
        Me.lblNoGears.Text = "0"
        Me.lblNoGears.TextAlign = "MiddleRight"
        '
        'lblValvesCylinders
        '
        Me.lblValvesCylinders.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblValvesCylinders.Appearance.Options.UseFont = True
        Me.lblValvesCylinders.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblValvesCylinders.ImageAlign = "Default"
        Me.lblValvesCylinders.Location = New System.Drawing.Point(168, 200)
        Me.lblValvesCylinders.Name = "lblValvesCylinders"
        Me.lblValvesCylinders.Size = New System.Drawing.Size(6, 13)
        Me.lblValvesCylinders.TabIndex = 16
        Me.lblValvesCylinders.Text = "0"
        Me.lblValvesCylinders.TextAlign = "MiddleRight"
    End Sub

End Class
