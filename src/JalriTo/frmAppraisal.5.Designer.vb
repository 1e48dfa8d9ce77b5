Partial Class frmAppraisal
    Inherits TalvoTia.frmDmsBase
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        Me.gbMetrics.Controls.Add(Me.lblExhaustTreat)
        Me.gbMetrics.Controls.Add(Me.lblm10)
        Me.gbMetrics.Controls.Add(Me.lblrtNote)
        Me.gbMetrics.Controls.Add(Me.lblm9)
        Me.gbMetrics.Controls.Add(Me.lblftNote)
        Me.gbMetrics.Controls.Add(Me.lblm8)
        Me.gbMetrics.Controls.Add(Me.lblWheelBase)
        Me.gbMetrics.Controls.Add(Me.lblm4)
        Me.gbMetrics.Location = New System.Drawing.Point(638, 9)
        Me.gbMetrics.Name = "gbMetrics"
        Me.gbMetrics.Padding = New System.Windows.Forms.Padding(2)
        Me.gbMetrics.Size = New System.Drawing.Size(288, 264)
        Me.gbMetrics.TabIndex = 136
        Me.gbMetrics.Text = "Metrics"
        '
        'lblMaxTrunk
        '
        Me.lblMaxTrunk.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMaxTrunk.Appearance.Options.UseFont = True
        Me.lblMaxTrunk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblMaxTrunk.ImageAlign = Nothing
        Me.lblMaxTrunk.Location = New System.Drawing.Point(185, 130)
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
        Me.lblm7.ImageAlign = Nothing
        Me.lblm7.Location = New System.Drawing.Point(65, 130)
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
        Me.lblMinTrunk.ImageAlign = Nothing
        Me.lblMinTrunk.Location = New System.Drawing.Point(185, 98)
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
        Me.lblm6.ImageAlign = Nothing
        Me.lblm6.Location = New System.Drawing.Point(68, 98)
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
        Me.lblRoofWeight.ImageAlign = Nothing
        Me.lblRoofWeight.Location = New System.Drawing.Point(185, 66)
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
        Me.lblm5.ImageAlign = Nothing
        Me.lblm5.Location = New System.Drawing.Point(47, 66)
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
        Me.lblExhaustTreat.ImageAlign = Nothing
        Me.lblExhaustTreat.Location = New System.Drawing.Point(185, 228)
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
        Me.lblm10.ImageAlign = Nothing
        Me.lblm10.Location = New System.Drawing.Point(25, 228)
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
        Me.lblrtNote.ImageAlign = Nothing
        Me.lblrtNote.Location = New System.Drawing.Point(185, 196)
        Me.lblrtNote.Name = "lblrtNote"
        Me.lblrtNote.Size = New System.Drawing.Size(17, 13)
        Me.lblrtNote.TabIndex = 15
        Me.lblrtNote.Text = "n/a"
        Me.lblrtNote.TextAlign = "MiddleRight"
        '
        'lblm9
        '
        Me.lblm9.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblm9.Appearance.Options.UseFont = True
        Me.lblm9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblm9.ImageAlign = Nothing
        Me.lblm9.Location = New System.Drawing.Point(44, 196)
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
        Me.lblftNote.ImageAlign = Nothing
        Me.lblftNote.Location = New System.Drawing.Point(185, 164)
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
        Me.lblm8.ImageAlign = Nothing
        Me.lblm8.Location = New System.Drawing.Point(43, 164)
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
        Me.lblWheelBase.ImageAlign = Nothing
        Me.lblWheelBase.Location = New System.Drawing.Point(185, 34)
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
        Me.lblm4.ImageAlign = Nothing
        Me.lblm4.Location = New System.Drawing.Point(80, 34)
        Me.lblm4.Name = "lblm4"
        Me.lblm4.Size = New System.Drawing.Size(54, 13)
        Me.lblm4.TabIndex = 10
        Me.lblm4.Text = "Wheelbase"
        Me.lblm4.TextAlign = "MiddleRight"
        '
        'gbMass
        '
        Me.gbMass.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.gbMass.Appearance.Options.UseBackColor = True
        Me.gbMass.Controls.Add(Me.lblTechMassTrailerBrkd)
        Me.gbMass.Controls.Add(Me.lbltp2)
        Me.gbMass.Controls.Add(Me.lblTechPermMass)
        Me.gbMass.Controls.Add(Me.lbltp1)
        Me.gbMass.Controls.Add(Me.lblTechMassTrailerUbrkd)
        Me.gbMass.Controls.Add(Me.lbltp3)
        Me.gbMass.Location = New System.Drawing.Point(9, 235)
        Me.gbMass.Name = "gbMass"
        Me.gbMass.Padding = New System.Windows.Forms.Padding(2)
        Me.gbMass.Size = New System.Drawing.Size(304, 107)
        Me.gbMass.TabIndex = 137
        Me.gbMass.Text = "Technically Permissible Mass"
        '
        'lblTechMassTrailerBrkd
        '
        Me.lblTechMassTrailerBrkd.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTechMassTrailerBrkd.Appearance.Options.UseFont = True
        Me.lblTechMassTrailerBrkd.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblTechMassTrailerBrkd.ImageAlign = Nothing
        Me.lblTechMassTrailerBrkd.Location = New System.Drawing.Point(144, 55)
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
        Me.lbltp2.ImageAlign = Nothing
        Me.lbltp2.Location = New System.Drawing.Point(46, 55)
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
        Me.lblTechPermMass.ImageAlign = Nothing
        Me.lblTechPermMass.Location = New System.Drawing.Point(144, 27)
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
        Me.lbltp1.ImageAlign = Nothing
        Me.lbltp1.Location = New System.Drawing.Point(83, 27)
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
        Me.lblTechMassTrailerUbrkd.ImageAlign = Nothing
        Me.lblTechMassTrailerUbrkd.Location = New System.Drawing.Point(144, 82)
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
        Me.lbltp3.ImageAlign = Nothing
        Me.lbltp3.Location = New System.Drawing.Point(33, 82)
        Me.lbltp3.Name = "lbltp3"
        Me.lbltp3.Size = New System.Drawing.Size(85, 13)
        Me.lbltp3.TabIndex = 1
        Me.lbltp3.Text = "Trailer (Unbraked)"
        Me.lbltp3.TextAlign = "MiddleRight"
        '
        'gbVanDim
        '
        Me.gbVanDim.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.gbVanDim.Appearance.Options.UseBackColor = True
        Me.gbVanDim.Controls.Add(Me.lblWheelBaseVan)
        Me.gbVanDim.Controls.Add(Me.lbldv4)
        Me.gbVanDim.Controls.Add(Me.lblPayloadVan)
        Me.gbVanDim.Controls.Add(Me.lbldv1)
        Me.gbVanDim.Controls.Add(Me.lblUnladenWtVan)
        Me.gbVanDim.Controls.Add(Me.lbldv2)
        Me.gbVanDim.Controls.Add(Me.lblLoadLenVan)
        Me.gbVanDim.Controls.Add(Me.lbldv3)
        Me.gbVanDim.Location = New System.Drawing.Point(638, 282)
        Me.gbVanDim.Name = "gbVanDim"
        Me.gbVanDim.Padding = New System.Windows.Forms.Padding(2)
        Me.gbVanDim.Size = New System.Drawing.Size(288, 160)
        Me.gbVanDim.TabIndex = 138
        Me.gbVanDim.Text = "Metrics (Van)"
        '
        'lblWheelBaseVan
        '
        Me.lblWheelBaseVan.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWheelBaseVan.Appearance.Options.UseFont = True
        Me.lblWheelBaseVan.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblWheelBaseVan.ImageAlign = Nothing
        Me.lblWheelBaseVan.Location = New System.Drawing.Point(185, 131)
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
        Me.lbldv4.ImageAlign = Nothing
        Me.lbldv4.Location = New System.Drawing.Point(80, 131)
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
        Me.lblPayloadVan.ImageAlign = Nothing
        Me.lblPayloadVan.Location = New System.Drawing.Point(185, 32)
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
        Me.lbldv1.ImageAlign = Nothing
        Me.lbldv1.Location = New System.Drawing.Point(96, 32)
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
        Me.lblUnladenWtVan.ImageAlign = Nothing
        Me.lblUnladenWtVan.Location = New System.Drawing.Point(185, 64)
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
        Me.lbldv2.ImageAlign = Nothing
        Me.lbldv2.Location = New System.Drawing.Point(35, 64)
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
        Me.lblLoadLenVan.ImageAlign = Nothing
        Me.lblLoadLenVan.Location = New System.Drawing.Point(185, 96)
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
        Me.lbldv3.ImageAlign = Nothing
        Me.lbldv3.Location = New System.Drawing.Point(74, 96)
        Me.lbldv3.Name = "lbldv3"
        Me.lbldv3.Size = New System.Drawing.Size(60, 13)
        Me.lbldv3.TabIndex = 1
        Me.lbldv3.Text = "Load Length"
        Me.lbldv3.TextAlign = "MiddleRight"
        '
        'gbVehTech
        '
        Me.gbVehTech.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.gbVehTech.Appearance.Options.UseBackColor = True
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
        Me.gbVehTech.Location = New System.Drawing.Point(324, 9)
        Me.gbVehTech.Name = "gbVehTech"
        Me.gbVehTech.Padding = New System.Windows.Forms.Padding(2)
        Me.gbVehTech.Size = New System.Drawing.Size(304, 433)
        Me.gbVehTech.TabIndex = 139
        Me.gbVehTech.Text = "Vehicle Technics"
        '
        'pnlSplit
        '
        Me.pnlSplit.Location = New System.Drawing.Point(12, 296)
        Me.pnlSplit.Name = "pnlSplit"
        Me.pnlSplit.Size = New System.Drawing.Size(282, 10)
        Me.pnlSplit.TabIndex = 24
        '
        'lblEffClass
        '
        Me.lblEffClass.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEffClass.Appearance.Options.UseFont = True
        Me.lblEffClass.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblEffClass.ImageAlign = Nothing
        Me.lblEffClass.Location = New System.Drawing.Point(177, 384)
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
        Me.lblTaxHP.ImageAlign = Nothing
        Me.lblTaxHP.Location = New System.Drawing.Point(177, 125)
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
        Me.lblvt11.ImageAlign = Nothing
        Me.lblvt11.Location = New System.Drawing.Point(46, 384)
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
        Me.lblvt10.ImageAlign = Nothing
        Me.lblvt10.Location = New System.Drawing.Point(49, 125)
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
        Me.lblFuelTankCap.ImageAlign = Nothing
        Me.lblFuelTankCap.Location = New System.Drawing.Point(177, 254)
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
        Me.lblGBoxType.ImageAlign = Nothing
        Me.lblGBoxType.Location = New System.Drawing.Point(177, 332)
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
        Me.lblNoGears.ImageAlign = Nothing
        Me.lblNoGears.Location = New System.Drawing.Point(177, 223)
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
        Me.lblValvesCylinders.ImageAlign = Nothing
        Me.lblValvesCylinders.Location = New System.Drawing.Point(177, 192)
        Me.lblValvesCylinders.Name = "lblValvesCylinders"
        Me.lblValvesCylinders.Size = New System.Drawing.Size(6, 13)
        Me.lblValvesCylinders.TabIndex = 16
        Me.lblValvesCylinders.Text = "0"
        Me.lblValvesCylinders.TextAlign = "MiddleRight"
        '
        'lblNoCylinders
        '
        Me.lblNoCylinders.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNoCylinders.Appearance.Options.UseFont = True
        Me.lblNoCylinders.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblNoCylinders.ImageAlign = Nothing
        Me.lblNoCylinders.Location = New System.Drawing.Point(177, 157)
        Me.lblNoCylinders.Name = "lblNoCylinders"
        Me.lblNoCylinders.Size = New System.Drawing.Size(6, 13)
        Me.lblNoCylinders.TabIndex = 15
        Me.lblNoCylinders.Text = "0"
        Me.lblNoCylinders.TextAlign = "MiddleRight"
        '
        'lblvt9
        '
        Me.lblvt9.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.lblvt9.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblvt9.Appearance.Options.UseBackColor = True
        Me.lblvt9.Appearance.Options.UseFont = True
        Me.lblvt9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblvt9.ImageAlign = Nothing
        Me.lblvt9.Location = New System.Drawing.Point(22, 254)
        Me.lblvt9.Name = "lblvt9"
        Me.lblvt9.Size = New System.Drawing.Size(109, 13)
        Me.lblvt9.TabIndex = 14
        Me.lblvt9.Text = "Fuel Tank Capacity (ltr)"
        Me.lblvt9.TextAlign = "MiddleRight"
        '
        'lblvt8
        '
        Me.lblvt8.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblvt8.Appearance.Options.UseFont = True
        Me.lblvt8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblvt8.ImageAlign = Nothing
        Me.lblvt8.Location = New System.Drawing.Point(60, 332)
        Me.lblvt8.Name = "lblvt8"
        Me.lblvt8.Size = New System.Drawing.Size(71, 13)
        Me.lblvt8.TabIndex = 13
        Me.lblvt8.Text = "Gear Box Type"
        Me.lblvt8.TextAlign = "MiddleRight"
        '
        'lblvt7
        '
        Me.lblvt7.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblvt7.Appearance.Options.UseFont = True
        Me.lblvt7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblvt7.ImageAlign = Nothing
        Me.lblvt7.Location = New System.Drawing.Point(51, 223)
        Me.lblvt7.Name = "lblvt7"
        Me.lblvt7.Size = New System.Drawing.Size(80, 13)
        Me.lblvt7.TabIndex = 12
        Me.lblvt7.Text = "Number of Gears"
        Me.lblvt7.TextAlign = "MiddleRight"
        '
        'lblvt5
        '
        Me.lblvt5.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblvt5.Appearance.Options.UseFont = True
        Me.lblvt5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblvt5.ImageAlign = Nothing
        Me.lblvt5.Location = New System.Drawing.Point(37, 157)
        Me.lblvt5.Name = "lblvt5"
        Me.lblvt5.Size = New System.Drawing.Size(94, 13)
        Me.lblvt5.TabIndex = 11
        Me.lblvt5.Text = "Number of Cylinders"
        Me.lblvt5.TextAlign = "MiddleRight"
        '
        'lblvt6
        '
        Me.lblvt6.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblvt6.Appearance.Options.UseFont = True
        Me.lblvt6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblvt6.ImageAlign = Nothing
        Me.lblvt6.Location = New System.Drawing.Point(40, 192)
        Me.lblvt6.Name = "lblvt6"
        Me.lblvt6.Size = New System.Drawing.Size(91, 13)
        Me.lblvt6.TabIndex = 10
        Me.lblvt6.Text = "Valves Per Cylinder"
        Me.lblvt6.TextAlign = "MiddleRight"
        '
        'lblTorque
        '
        Me.lblTorque.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTorque.Appearance.Options.UseFont = True
        Me.lblTorque.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblTorque.ImageAlign = Nothing
        Me.lblTorque.Location = New System.Drawing.Point(177, 96)
        Me.lblTorque.Name = "lblTorque"
        Me.lblTorque.Size = New System.Drawing.Size(6, 13)
        Me.lblTorque.TabIndex = 8
        Me.lblTorque.Text = "0"
        Me.lblTorque.TextAlign = "MiddleRight"
        '
        'lblvt4
        '
        Me.lblvt4.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblvt4.Appearance.Options.UseFont = True
        Me.lblvt4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblvt4.ImageAlign = Nothing
        Me.lblvt4.Location = New System.Drawing.Point(97, 96)
        Me.lblvt4.Name = "lblvt4"
        Me.lblvt4.Size = New System.Drawing.Size(34, 13)
        Me.lblvt4.TabIndex = 7
        Me.lblvt4.Text = "Torque"
        Me.lblvt4.TextAlign = "MiddleRight"
        '
        'lblEngineLayout
        '
        Me.lblEngineLayout.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEngineLayout.Appearance.Options.UseFont = True
        Me.lblEngineLayout.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblEngineLayout.ImageAlign = Nothing
        Me.lblEngineLayout.Location = New System.Drawing.Point(177, 359)
        Me.lblEngineLayout.Name = "lblEngineLayout"
        Me.lblEngineLayout.Size = New System.Drawing.Size(68, 13)
        Me.lblEngineLayout.TabIndex = 6
        Me.lblEngineLayout.Text = "Engine Layout"
        Me.lblEngineLayout.TextAlign = "MiddleLeft"
        '
        'lblvt1
        '
        Me.lblvt1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblvt1.Appearance.Options.UseFont = True
        Me.lblvt1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblvt1.ImageAlign = Nothing
        Me.lblvt1.Location = New System.Drawing.Point(63, 359)
        Me.lblvt1.Name = "lblvt1"
        Me.lblvt1.Size = New System.Drawing.Size(68, 13)
        Me.lblvt1.TabIndex = 5
        Me.lblvt1.Text = "Engine Layout"
        Me.lblvt1.TextAlign = "MiddleRight"
        '
        'lblDisplacement
        '
        Me.lblDisplacement.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDisplacement.Appearance.Options.UseFont = True
        Me.lblDisplacement.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblDisplacement.ImageAlign = Nothing
        Me.lblDisplacement.Location = New System.Drawing.Point(177, 68)
        Me.lblDisplacement.Name = "lblDisplacement"
        Me.lblDisplacement.Size = New System.Drawing.Size(15, 13)
        Me.lblDisplacement.TabIndex = 4
        Me.lblDisplacement.Text = "0.0"
        Me.lblDisplacement.TextAlign = "MiddleRight"
        '
        'lblvt2
        '
        Me.lblvt2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblvt2.Appearance.Options.UseFont = True
        Me.lblvt2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblvt2.ImageAlign = Nothing
        Me.lblvt2.Location = New System.Drawing.Point(67, 68)
        Me.lblvt2.Name = "lblvt2"
        Me.lblvt2.Size = New System.Drawing.Size(64, 13)
        Me.lblvt2.TabIndex = 3
        Me.lblvt2.Text = "Displacement"
        Me.lblvt2.TextAlign = "MiddleRight"
        '
        'lblPower
        '
        Me.lblPower.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPower.Appearance.Options.UseFont = True
        Me.lblPower.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblPower.ImageAlign = Nothing
        Me.lblPower.Location = New System.Drawing.Point(177, 40)
        Me.lblPower.Name = "lblPower"
        Me.lblPower.Size = New System.Drawing.Size(15, 13)
        Me.lblPower.TabIndex = 2
        Me.lblPower.Text = "0.0"
        Me.lblPower.TextAlign = "MiddleRight"
        '
        'lblvt3
        '
        Me.lblvt3.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblvt3.Appearance.Options.UseFont = True
        Me.lblvt3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblvt3.ImageAlign = Nothing
        Me.lblvt3.Location = New System.Drawing.Point(101, 40)
        Me.lblvt3.Name = "lblvt3"
        Me.lblvt3.Size = New System.Drawing.Size(30, 13)
        Me.lblvt3.TabIndex = 1
        Me.lblvt3.Text = "Power"
        Me.lblvt3.TextAlign = "MiddleRight"
        '
        'XtraTabPage7
        '
        Me.XtraTabPage7.Appearance.PageClient.BackColor = System.Drawing.Color.White
        Me.XtraTabPage7.Appearance.PageClient.Options.UseBackColor = True
        Me.XtraTabPage7.AutoScroll = True
        Me.XtraTabPage7.Controls.Add(Me.gbIns)
        Me.XtraTabPage7.Controls.Add(Me.gbNcap)
        Me.XtraTabPage7.Controls.Add(Me.gbPerf)
        Me.XtraTabPage7.Controls.Add(Me.gbDate)
        Me.XtraTabPage7.Controls.Add(Me.gbScrap)
        Me.XtraTabPage7.Controls.Add(Me.gbCode)
        Me.XtraTabPage7.Name = "XtraTabPage7"
        Me.XtraTabPage7.Size = New System.Drawing.Size(1296, 494)
        Me.XtraTabPage7.Text = "Miscellaneous"
        '
        'gbIns
        '
        Me.gbIns.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.gbIns.Appearance.Options.UseBackColor = True
    End Sub
End Class
