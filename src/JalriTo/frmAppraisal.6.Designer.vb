Partial Class frmAppraisal
    Inherits TalvoTia.frmDmsBase

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        gbIns.Controls.Add(lblIns50)
        gbIns.Controls.Add(lblig3)
        gbIns.Controls.Add(lblIns20)
        gbIns.Controls.Add(lblig2)
        gbIns.Controls.Add(lblInsNormal)
        gbIns.Controls.Add(lblig1)
        gbIns.Location = New System.Drawing.Point(9, 9)
        gbIns.Name = "gbIns"
        gbIns.Padding = New System.Windows.Forms.Padding(2)
        gbIns.Size = New System.Drawing.Size(304, 128)
        gbIns.TabIndex = 138
        gbIns.Text = "Insurance Groups"
        lblIns50.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblIns50.Appearance.Options.UseFont = True
        lblIns50.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        lblIns50.ImageAlign = Nothing
        lblIns50.Location = New System.Drawing.Point(136, 97)
        lblIns50.Name = "lblIns50"
        lblIns50.Size = New System.Drawing.Size(6, 13)
        lblIns50.TabIndex = 8
        lblIns50.Text = "0"
        lblIns50.TextAlign = "MiddleRight"
        lblig3.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblig3.Appearance.Options.UseFont = True
        lblig3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        lblig3.ImageAlign = Nothing
        lblig3.Location = New System.Drawing.Point(29, 97)
        lblig3.Name = "lblig3"
        lblig3.Size = New System.Drawing.Size(38, 13)
        lblig3.TabIndex = 7
        lblig3.Text = "Over 50"
        lblig3.TextAlign = "MiddleRight"
        lblIns20.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblIns20.Appearance.Options.UseFont = True
        lblIns20.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        lblIns20.ImageAlign = Nothing
        lblIns20.Location = New System.Drawing.Point(136, 65)
        lblIns20.Name = "lblIns20"
        lblIns20.Size = New System.Drawing.Size(6, 13)
        lblIns20.TabIndex = 4
        lblIns20.Text = "0"
        lblIns20.TextAlign = "MiddleRight"
        lblig2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblig2.Appearance.Options.UseFont = True
        lblig2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        lblig2.ImageAlign = Nothing
        lblig2.Location = New System.Drawing.Point(23, 65)
        lblig2.Name = "lblig2"
        lblig2.Size = New System.Drawing.Size(44, 13)
        lblig2.TabIndex = 3
        lblig2.Text = "Under 20"
        lblig2.TextAlign = "MiddleRight"
        lblInsNormal.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblInsNormal.Appearance.Options.UseFont = True
        lblInsNormal.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        lblInsNormal.ImageAlign = Nothing
        lblInsNormal.Location = New System.Drawing.Point(136, 33)
        lblInsNormal.Name = "lblInsNormal"
        lblInsNormal.Size = New System.Drawing.Size(6, 13)
        lblInsNormal.TabIndex = 2
        lblInsNormal.Text = "0"
        lblInsNormal.TextAlign = "MiddleRight"
        lblig1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblig1.Appearance.Options.UseFont = True
        lblig1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        lblig1.ImageAlign = Nothing
        lblig1.Location = New System.Drawing.Point(30, 33)
        lblig1.Name = "lblig1"
        lblig1.Size = New System.Drawing.Size(37, 13)
        lblig1.TabIndex = 1
        lblig1.Text = "General"
        lblig1.TextAlign = "MiddleRight"
        gbNcap.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(252, Byte), Integer))
        gbNcap.Appearance.Options.UseBackColor = True
        gbNcap.Controls.Add(pbNcapOverall)
        gbNcap.Controls.Add(pbNcapSafety)
        gbNcap.Controls.Add(pbNcapPed)
        gbNcap.Controls.Add(pbNcapChild)
        gbNcap.Controls.Add(Label79)
        gbNcap.Controls.Add(Label57)
        gbNcap.Controls.Add(Label56)
        gbNcap.Controls.Add(Label34)
        gbNcap.Controls.Add(pbNcapAdult)
        gbNcap.Controls.Add(lblsr5)
        gbNcap.Controls.Add(lblsr4)
        gbNcap.Controls.Add(lblsr3)
        gbNcap.Controls.Add(lblsr2)
        gbNcap.Controls.Add(lblNcapAdult)
        gbNcap.Controls.Add(lblsr1)
        gbNcap.Location = New System.Drawing.Point(9, 147)
        gbNcap.Name = "gbNcap"
        gbNcap.Padding = New System.Windows.Forms.Padding(2)
        gbNcap.Size = New System.Drawing.Size(304, 208)
        gbNcap.TabIndex = 136
        gbNcap.Text = "Safety Ratings"
        pbNcapOverall.Location = New System.Drawing.Point(104, 175)
        pbNcapOverall.Name = "pbNcapOverall"
        pbNcapOverall.Size = New System.Drawing.Size(175, 24)
        pbNcapOverall.TabIndex = 18
        pbNcapOverall.TabStop = False
        pbNcapOverall.Visible = False
        pbNcapSafety.Location = New System.Drawing.Point(104, 138)
        pbNcapSafety.Name = "pbNcapSafety"
        pbNcapSafety.Size = New System.Drawing.Size(175, 25)
        pbNcapSafety.TabIndex = 17
        pbNcapSafety.TabStop = False
        pbNcapSafety.Visible = False
        pbNcapPed.Location = New System.Drawing.Point(104, 104)
        pbNcapPed.Name = "pbNcapPed"
        pbNcapPed.Size = New System.Drawing.Size(175, 23)
        pbNcapPed.TabIndex = 16
        pbNcapPed.TabStop = False
        pbNcapPed.Visible = False
        pbNcapChild.Location = New System.Drawing.Point(104, 69)
        pbNcapChild.Name = "pbNcapChild"
        pbNcapChild.Size = New System.Drawing.Size(175, 24)
        pbNcapChild.TabIndex = 15
        pbNcapChild.TabStop = False
        pbNcapChild.Visible = False
        Label79.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label79.Appearance.Options.UseFont = True
        Label79.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Label79.ImageAlign = Nothing
        Label79.Location = New System.Drawing.Point(240, 180)
        Label79.Name = "Label79"
        Label79.Size = New System.Drawing.Size(17, 13)
        Label79.TabIndex = 22
        Label79.Text = "n/a"
        Label79.TextAlign = "MiddleRight"
        Label57.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label57.Appearance.Options.UseFont = True
        Label57.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Label57.ImageAlign = Nothing
        Label57.Location = New System.Drawing.Point(240, 145)
        Label57.Name = "Label57"
        Label57.Size = New System.Drawing.Size(17, 13)
        Label57.TabIndex = 21
        Label57.Text = "n/a"
        Label57.TextAlign = "MiddleRight"
        Label56.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label56.Appearance.Options.UseFont = True
        Label56.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Label56.ImageAlign = Nothing
        Label56.Location = New System.Drawing.Point(240, 109)
        Label56.Name = "Label56"
        Label56.Size = New System.Drawing.Size(17, 13)
        Label56.TabIndex = 20
        Label56.Text = "n/a"
        Label56.TextAlign = "MiddleRight"
        Label34.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label34.Appearance.Options.UseFont = True
        Label34.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Label34.ImageAlign = Nothing
        Label34.Location = New System.Drawing.Point(240, 75)
        Label34.Name = "Label34"
        Label34.Size = New System.Drawing.Size(17, 13)
        Label34.TabIndex = 19
        Label34.Text = "n/a"
        Label34.TextAlign = "MiddleRight"
        pbNcapAdult.Location = New System.Drawing.Point(104, 31)
        pbNcapAdult.Name = "pbNcapAdult"
        pbNcapAdult.Size = New System.Drawing.Size(175, 26)
        pbNcapAdult.TabIndex = 14
        pbNcapAdult.TabStop = False
        pbNcapAdult.Visible = False
        lblsr5.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblsr5.Appearance.Options.UseFont = True
        lblsr5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        lblsr5.ImageAlign = Nothing
        lblsr5.Location = New System.Drawing.Point(37, 180)
        lblsr5.Name = "lblsr5"
        lblsr5.Size = New System.Drawing.Size(33, 13)
        lblsr5.TabIndex = 8
        lblsr5.Text = "Overall"
        lblsr5.TextAlign = "MiddleRight"
        lblsr4.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblsr4.Appearance.Options.UseFont = True
        lblsr4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        lblsr4.ImageAlign = Nothing
        lblsr4.Location = New System.Drawing.Point(37, 145)
        lblsr4.Name = "lblsr4"
        lblsr4.Size = New System.Drawing.Size(30, 13)
        lblsr4.TabIndex = 7
        lblsr4.Text = "Safety"
        lblsr4.TextAlign = "MiddleRight"
        lblsr3.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblsr3.Appearance.Options.UseFont = True
        lblsr3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        lblsr3.ImageAlign = Nothing
        lblsr3.Location = New System.Drawing.Point(17, 109)
        lblsr3.Name = "lblsr3"
        lblsr3.Size = New System.Drawing.Size(50, 13)
        lblsr3.TabIndex = 5
        lblsr3.Text = "Pedestrian"
        lblsr3.TextAlign = "MiddleRight"
        lblsr2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblsr2.Appearance.Options.UseFont = True
        lblsr2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        lblsr2.ImageAlign = Nothing
        lblsr2.Location = New System.Drawing.Point(44, 75)
        lblsr2.Name = "lblsr2"
        lblsr2.Size = New System.Drawing.Size(23, 13)
        lblsr2.TabIndex = 3
        lblsr2.Text = "Child"
        lblsr2.TextAlign = "MiddleRight"
        lblNcapAdult.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblNcapAdult.Appearance.Options.UseFont = True
        lblNcapAdult.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        lblNcapAdult.ImageAlign = Nothing
        lblNcapAdult.Location = New System.Drawing.Point(240, 37)
        lblNcapAdult.Name = "lblNcapAdult"
        lblNcapAdult.Size = New System.Drawing.Size(17, 13)
        lblNcapAdult.TabIndex = 2
        lblNcapAdult.Text = "n/a"
        lblNcapAdult.TextAlign = "MiddleRight"
        lblsr1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblsr1.Appearance.Options.UseFont = True
        lblsr1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        lblsr1.ImageAlign = Nothing
        lblsr1.Location = New System.Drawing.Point(43, 37)
        lblsr1.Name = "lblsr1"
        lblsr1.Size = New System.Drawing.Size(24, 13)
        lblsr1.TabIndex = 1
        lblsr1.Text = "Adult"
        lblsr1.TextAlign = "MiddleRight"
        gbPerf.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(252, Byte), Integer))
        gbPerf.Appearance.Options.UseBackColor = True
        gbPerf.Controls.Add(lblAcceleration)
        gbPerf.Controls.Add(lblp2)
        gbPerf.Controls.Add(lblMaxSpeed)
        gbPerf.Controls.Add(lblp1)
        gbPerf.Location = New System.Drawing.Point(324, 9)
        gbPerf.Name = "gbPerf"
        gbPerf.Padding = New System.Windows.Forms.Padding(2)
        gbPerf.Size = New System.Drawing.Size(304, 96)
        gbPerf.TabIndex = 134
        gbPerf.Text = "Performance"
        lblAcceleration.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblAcceleration.Appearance.Options.UseFont = True
        lblAcceleration.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        lblAcceleration.ImageAlign = Nothing
        lblAcceleration.Location = New System.Drawing.Point(184, 65)
        lblAcceleration.Name = "lblAcceleration"
        lblAcceleration.Size = New System.Drawing.Size(15, 13)
        lblAcceleration.TabIndex = 4
        lblAcceleration.Text = "0.0"
        lblAcceleration.TextAlign = "MiddleRight"
        lblp2.Appearance.BackColor = System.Drawing.Color.Transparent
        lblp2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblp2.Appearance.Options.UseBackColor = True
        lblp2.Appearance.Options.UseFont = True
        lblp2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        lblp2.ImageAlign = Nothing
        lblp2.Location = New System.Drawing.Point(24, 64)
        lblp2.Name = "lblp2"
        lblp2.Size = New System.Drawing.Size(132, 13)
        lblp2.TabIndex = 3
        lblp2.Text = "Acceleration (0-62Mph Sec)"
        lblp2.TextAlign = "MiddleRight"
        lblMaxSpeed.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblMaxSpeed.Appearance.Options.UseFont = True
        lblMaxSpeed.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        lblMaxSpeed.ImageAlign = Nothing
        lblMaxSpeed.Location = New System.Drawing.Point(184, 33)
        lblMaxSpeed.Name = "lblMaxSpeed"
        lblMaxSpeed.Size = New System.Drawing.Size(15, 13)
        lblMaxSpeed.TabIndex = 2
        lblMaxSpeed.Text = "0.0"
        lblMaxSpeed.TextAlign = "MiddleRight"
        lblp1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblp1.Appearance.Options.UseFont = True
        lblp1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        lblp1.ImageAlign = Nothing
        lblp1.Location = New System.Drawing.Point(72, 32)
        lblp1.Name = "lblp1"
        lblp1.Size = New System.Drawing.Size(84, 13)
        lblp1.TabIndex = 1
        lblp1.Text = "Max Speed (Mph)"
        lblp1.TextAlign = "MiddleRight"
        gbDate.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(252, Byte), Integer))
        gbDate.Appearance.Options.UseBackColor = True
        gbDate.Controls.Add(lblCKDate)
        gbDate.Controls.Add(lbldi2)
        gbDate.Controls.Add(lblCherishedDate)
        gbDate.Controls.Add(lbldi1)
        gbDate.Location = New System.Drawing.Point(324, 114)
        gbDate.Name = "gbDate"
        gbDate.Padding = New System.Windows.Forms.Padding(2)
        gbDate.Size = New System.Drawing.Size(304, 96)
        gbDate.TabIndex = 137
        gbDate.Text = "Dates of Interest"
        lblCKDate.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblCKDate.Appearance.Options.UseFont = True
        lblCKDate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        lblCKDate.ImageAlign = Nothing
        lblCKDate.Location = New System.Drawing.Point(189, 64)
        lblCKDate.Name = "lblCKDate"
        lblCKDate.Size = New System.Drawing.Size(17, 13)
        lblCKDate.TabIndex = 4
        lblCKDate.Text = "n/a"
        lblCKDate.TextAlign = "MiddleCenter"
        lbldi2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lbldi2.Appearance.Options.UseFont = True
        lbldi2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        lbldi2.ImageAlign = Nothing
        lbldi2.Location = New System.Drawing.Point(60, 64)
        lbldi2.Name = "lbldi2"
        lbldi2.Size = New System.Drawing.Size(96, 13)
        lbldi2.TabIndex = 3
        lbldi2.Text = "Current Keeper Start"
        lbldi2.TextAlign = "MiddleRight"
        lblCherishedDate.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblCherishedDate.Appearance.Options.UseFont = True
        lblCherishedDate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        lblCherishedDate.ImageAlign = Nothing
        lblCherishedDate.Location = New System.Drawing.Point(189, 32)
        lblCherishedDate.Name = "lblCherishedDate"
        lblCherishedDate.Size = New System.Drawing.Size(17, 13)
        lblCherishedDate.TabIndex = 2
        lblCherishedDate.Text = "n/a"
        lblCherishedDate.TextAlign = "MiddleCenter"
        lbldi1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lbldi1.Appearance.Options.UseFont = True
        lbldi1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        lbldi1.ImageAlign = Nothing
        lbldi1.Location = New System.Drawing.Point(67, 32)
        lbldi1.Name = "lbldi1"
        lbldi1.Size = New System.Drawing.Size(89, 13)
        lbldi1.TabIndex = 1
        lbldi1.Text = "Cherished Transfer"
        lbldi1.TextAlign = "MiddleRight"
        gbScrap.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(252, Byte), Integer))
        gbScrap.Appearance.Options.UseBackColor = True
        gbScrap.Controls.Add(lblScrapRemovedMarker)
        gbScrap.Controls.Add(lblsd3)
        gbScrap.Controls.Add(lblScrapDate)
        gbScrap.Controls.Add(lblsd2)
        gbScrap.Controls.Add(lblScrapMarker)
        gbScrap.Controls.Add(lblsd1)
        gbScrap.Location = New System.Drawing.Point(324, 219)
        gbScrap.Name = "gbScrap"
        gbScrap.Padding = New System.Windows.Forms.Padding(2)
        gbScrap.Size = New System.Drawing.Size(304, 136)
        gbScrap.TabIndex = 135
        gbScrap.Text = "Scrapping Details"
        lblScrapRemovedMarker.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblScrapRemovedMarker.Appearance.Options.UseFont = True
        lblScrapRemovedMarker.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        lblScrapRemovedMarker.ImageAlign = Nothing
        lblScrapRemovedMarker.Location = New System.Drawing.Point(189, 95)
        lblScrapRemovedMarker.Name = "lblScrapRemovedMarker"
        lblScrapRemovedMarker.Size = New System.Drawing.Size(14, 13)
        lblScrapRemovedMarker.TabIndex = 6
        lblScrapRemovedMarker.Text = "No"
        lblScrapRemovedMarker.TextAlign = "MiddleCenter"
        lblsd3.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblsd3.Appearance.Options.UseFont = True
        lblsd3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        lblsd3.ImageAlign = Nothing
        lblsd3.Location = New System.Drawing.Point(74, 95)
        lblsd3.Name = "lblsd3"
        lblsd3.Size = New System.Drawing.Size(82, 13)
        lblsd3.TabIndex = 5
        lblsd3.Text = "Removed Marker"
        lblsd3.TextAlign = "MiddleRight"
        lblScrapDate.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblScrapDate.Appearance.Options.UseFont = True
        lblScrapDate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        lblScrapDate.ImageAlign = Nothing
        lblScrapDate.Location = New System.Drawing.Point(189, 63)
        lblScrapDate.Name = "lblScrapDate"
        lblScrapDate.Size = New System.Drawing.Size(17, 13)
        lblScrapDate.TabIndex = 4
        lblScrapDate.Text = "n/a"
        lblScrapDate.TextAlign = "MiddleCenter"
        lblsd2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblsd2.Appearance.Options.UseFont = True
        lblsd2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        lblsd2.ImageAlign = Nothing
        lblsd2.Location = New System.Drawing.Point(133, 63)
        lblsd2.Name = "lblsd2"
        lblsd2.Size = New System.Drawing.Size(23, 13)
        lblsd2.TabIndex = 3
        lblsd2.Text = "Date"
        lblsd2.TextAlign = "MiddleRight"
        lblScrapMarker.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblScrapMarker.Appearance.Options.UseFont = True
        lblScrapMarker.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        lblScrapMarker.ImageAlign = Nothing
        lblScrapMarker.Location = New System.Drawing.Point(189, 31)
        lblScrapMarker.Name = "lblScrapMarker"
        lblScrapMarker.Size = New System.Drawing.Size(14, 13)
        lblScrapMarker.TabIndex = 2
        lblScrapMarker.Text = "No"
        lblScrapMarker.TextAlign = "MiddleCenter"
        lblsd1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblsd1.Appearance.Options.UseFont = True
        lblsd1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        lblsd1.ImageAlign = Nothing
        lblsd1.Location = New System.Drawing.Point(123, 31)
        lblsd1.Name = "lblsd1"
        lblsd1.Size = New System.Drawing.Size(33, 13)
        lblsd1.TabIndex = 1
        lblsd1.Text = "Marker"
        lblsd1.TextAlign = "MiddleRight"
        gbCode.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(252, Byte), Integer))
        gbCode.Appearance.Options.UseBackColor = True
        gbCode.Controls.Add(lblGlass)
        gbCode.Controls.Add(lblvc2)
        gbCode.Controls.Add(lblCap)
        gbCode.Controls.Add(lblvc1)
        gbCode.Location = New System.Drawing.Point(9, 364)
        gbCode.Name = "gbCode"
        gbCode.Padding = New System.Windows.Forms.Padding(2)
        gbCode.Size = New System.Drawing.Size(616, 72)
        gbCode.TabIndex = 133
        gbCode.Text = "Vehicle Codes"
        lblGlass.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblGlass.Appearance.Options.UseFont = True
        lblGlass.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        lblGlass.ImageAlign = Nothing
        lblGlass.Location = New System.Drawing.Point(440, 32)
        lblGlass.Name = "lblGlass"
        lblGlass.Size = New System.Drawing.Size(6, 13)
        lblGlass.TabIndex = 4
        lblGlass.Text = "0"
        lblGlass.TextAlign = "MiddleRight"
        lblvc2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblvc2.Appearance.Options.UseFont = True
        lblvc2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        lblvc2.ImageAlign = Nothing
        lblvc2.Location = New System.Drawing.Point(344, 32)
        lblvc2.Name = "lblvc2"
        lblvc2.Size = New System.Drawing.Size(67, 13)
        lblvc2.TabIndex = 3
        lblvc2.Text = "National Code"
        lblvc2.TextAlign = "MiddleRight"
        lblCap.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblCap.Appearance.Options.UseFont = True
        lblCap.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        lblCap.ImageAlign = Nothing
        lblCap.Location = New System.Drawing.Point(119, 32)
        lblCap.Name = "lblCap"
        lblCap.Size = New System.Drawing.Size(6, 13)
        lblCap.TabIndex = 2
        lblCap.Text = "0"
        lblCap.TextAlign = "MiddleRight"
        lblvc1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblvc1.Appearance.Options.UseFont = True
        lblvc1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        lblvc1.ImageAlign = Nothing
        lblvc1.Location = New System.Drawing.Point(23, 32)
        lblvc1.Name = "lblvc1"
        lblvc1.Size = New System.Drawing.Size(76, 13)
        lblvc1.TabIndex = 1
        lblvc1.Text = "Cap Network ID"
        lblvc1.TextAlign = "MiddleRight"
        XtraTabPage8.Appearance.PageClient.BackColor = System.Drawing.Color.White
        XtraTabPage8.Appearance.PageClient.Options.UseBackColor = True
        XtraTabPage8.Controls.Add(gbEm)
        XtraTabPage8.Controls.Add(gbFuel)
        XtraTabPage8.Name = "XtraTabPage8"
        XtraTabPage8.Size = New System.Drawing.Size(1296, 494)
        XtraTabPage8.Text = "Eco"
        gbEm.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(252, Byte), Integer))
        gbEm.Appearance.Options.UseBackColor = True
        gbEm.Controls.Add(lblCO2)
        gbEm.Controls.Add(lble1)
        gbEm.Controls.Add(lblPaticulates)
        gbEm.Controls.Add(lble2)
        gbEm.Location = New System.Drawing.Point(9, 9)
        gbEm.Name = "gbEm"
        gbEm.Padding = New System.Windows.Forms.Padding(2)
        gbEm.Size = New System.Drawing.Size(220, 88)
        gbEm.TabIndex = 126
        gbEm.Text = "Emmissions"
        lblCO2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblCO2.Appearance.Options.UseFont = True
        lblCO2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        lblCO2.ImageAlign = Nothing
        lblCO2.Location = New System.Drawing.Point(156, 32)
        lblCO2.Name = "lblCO2"
        lblCO2.Size = New System.Drawing.Size(15, 13)
        lblCO2.TabIndex = 4
        lblCO2.Text = "0.0"
        lblCO2.TextAlign = "MiddleRight"
        lble1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lble1.Appearance.Options.UseFont = True
        lble1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        lble1.ImageAlign = Nothing
        lble1.Location = New System.Drawing.Point(20, 32)
        lble1.Name = "lble1"
        lble1.Size = New System.Drawing.Size(21, 13)
        lble1.TabIndex = 3
        lble1.Text = "CO2"
        lble1.TextAlign = "MiddleRight"
        lblPaticulates.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblPaticulates.Appearance.Options.UseFont = True
        lblPaticulates.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        lblPaticulates.ImageAlign = Nothing
        lblPaticulates.Location = New System.Drawing.Point(156, 60)
        lblPaticulates.Name = "lblPaticulates"
        lblPaticulates.Size = New System.Drawing.Size(15, 13)
        lblPaticulates.TabIndex = 2
        lblPaticulates.Text = "0.0"
        lblPaticulates.TextAlign = "MiddleRight"
        lble2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lble2.Appearance.Options.UseFont = True
        lble2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        lble2.ImageAlign = Nothing
        lble2.Location = New System.Drawing.Point(20, 60)
        lble2.Name = "lble2"
        lble2.Size = New System.Drawing.Size(96, 13)
        lble2.TabIndex = 1
        lble2.Text = "Particulates (GtoKm)"
        lble2.TextAlign = "MiddleRight"
        gbFuel.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(252, Byte), Integer))
        gbFuel.Appearance.Options.UseBackColor = True
        gbFuel.Controls.Add(lblEconCombined)
        gbFuel.Controls.Add(lblfc3)
        gbFuel.Controls.Add(lblEconExtraUrban)
        gbFuel.Controls.Add(lblfc2)
        gbFuel.Controls.Add(lblEconUrban)
        gbFuel.Controls.Add(lblfc1)
        gbFuel.Location = New System.Drawing.Point(9, 106)
        gbFuel.Name = "gbFuel"
        gbFuel.Padding = New System.Windows.Forms.Padding(2)
        gbFuel.Size = New System.Drawing.Size(220, 120)
        gbFuel.TabIndex = 127
        gbFuel.Text = "Fuel Consumption (Mpg)"
        lblEconCombined.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblEconCombined.Appearance.Options.UseFont = True
        lblEconCombined.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        lblEconCombined.ImageAlign = Nothing
        lblEconCombined.Location = New System.Drawing.Point(93, 93)
        lblEconCombined.Name = "lblEconCombined"
        lblEconCombined.Size = New System.Drawing.Size(15, 13)
        lblEconCombined.TabIndex = 6
        lblEconCombined.Text = "0.0"
        lblEconCombined.TextAlign = "MiddleRight"
        lblfc3.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblfc3.Appearance.Options.UseFont = True
        lblfc3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        lblfc3.ImageAlign = Nothing
        lblfc3.Location = New System.Drawing.Point(21, 93)
        lblfc3.Name = "lblfc3"
        lblfc3.Size = New System.Drawing.Size(47, 13)
        lblfc3.TabIndex = 5
        lblfc3.Text = "Combined"
        lblfc3.TextAlign = "MiddleRight"
        lblEconExtraUrban.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblEconExtraUrban.Appearance.Options.UseFont = True
        lblEconExtraUrban.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        lblEconExtraUrban.ImageAlign = Nothing
        lblEconExtraUrban.Location = New System.Drawing.Point(93, 61)
        lblEconExtraUrban.Name = "lblEconExtraUrban"
        lblEconExtraUrban.Size = New System.Drawing.Size(15, 13)
        lblEconExtraUrban.TabIndex = 4
        lblEconExtraUrban.Text = "0.0"
        lblEconExtraUrban.TextAlign = "MiddleRight"
        lblfc2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblfc2.Appearance.Options.UseFont = True
        lblfc2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        lblfc2.ImageAlign = Nothing
        lblfc2.Location = New System.Drawing.Point(21, 61)
        lblfc2.Name = "lblfc2"
        lblfc2.Size = New System.Drawing.Size(56, 13)
        lblfc2.TabIndex = 3
        lblfc2.Text = "Extra Urban"
        lblfc2.TextAlign = "MiddleRight"
        lblEconUrban.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblEconUrban.Appearance.Options.UseFont = True
        lblEconUrban.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        lblEconUrban.ImageAlign = Nothing
        lblEconUrban.Location = New System.Drawing.Point(93, 29)
        lblEconUrban.Name = "lblEconUrban"
        lblEconUrban.Size = New System.Drawing.Size(15, 13)
        lblEconUrban.TabIndex = 2
        lblEconUrban.Text = "0.0"
        lblEconUrban.TextAlign = "MiddleRight"
        lblfc1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblfc1.Appearance.Options.UseFont = True
        lblfc1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        lblfc1.ImageAlign = Nothing
        lblfc1.Location = New System.Drawing.Point(21, 29)
        lblfc1.Name = "lblfc1"
        lblfc1.Size = New System.Drawing.Size(29, 13)
        lblfc1.TabIndex = 1
        lblfc1.Text = "Urban"
        lblfc1.TextAlign = "MiddleRight"
        tpCond.Appearance.PageClient.BackColor = System.Drawing.Color.White
        tpCond.Appearance.PageClient.Options.UseBackColor = True
        tpCond.Controls.Add(Label67)
        tpCond.Controls.Add(Label24)
        tpCond.Controls.Add(DmsTextBox12)
        tpCond.Controls.Add(txtCommentOnAnnotation)
        tpCond.Controls.Add(Label58)
        tpCond.Controls.Add(dmsBtnDelSelected)
        tpCond.Controls.Add(lvwAnnotation)
        tpCond.Controls.Add(dmsBtnStartOver)
        tpCond.Controls.Add(dmsBtnQuickUndo)
        tpCond.Controls.Add(pnlCarCondition)
        tpCond.Name = "tpCond"
        tpCond.Size = New System.Drawing.Size(1328, 538)
        tpCond.Text = "Condition (Vis Inspection)"
        Label67.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label67.Appearance.Options.UseFont = True
        Label67.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Label67.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Label67.ImageAlign = Nothing
        Label67.Location = New System.Drawing.Point(547, 493)
        Label67.Name = "Label67"
        Label67.Size = New System.Drawing.Size(142, 39)
        Label67.TabIndex = 131
        Label67.Text = "NB: Changing the vehicle type will reset this form!"
        Label67.TextAlign = Nothing
        Label24.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Label24.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Label24.ImageAlign = Nothing
        Label24.Location = New System.Drawing.Point(547, 430)
        Label24.Name = "Label24"
        Label24.Size = New System.Drawing.Size(451, 13)
        Label24.TabIndex = 130
        Label24.Text = "Move the mouse pointer over the vehicle graphic and left click to add a defect an" &
    "notation"
        Label24.TextAlign = Nothing
        DmsTextBox12.AIPrompt = ""
        DmsTextBox12.Amc = 82
        DmsTextBox12.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Top
        DmsTextBox12.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    End Sub
End Class
