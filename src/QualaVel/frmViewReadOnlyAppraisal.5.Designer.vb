Partial Public Class frmViewReadOnlyAppraisal
    Inherits TalvoTia.frmDmsBase

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Me.lblNoCylinders.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNoCylinders.Appearance.Options.UseFont = True
        Me.lblNoCylinders.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblNoCylinders.ImageAlign = "Default"
        Me.lblNoCylinders.Location = New System.Drawing.Point(168, 160)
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
        Me.lblvt9.ImageAlign = "Default"
        Me.lblvt9.Location = New System.Drawing.Point(24, 280)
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
        Me.lblvt8.ImageAlign = "Default"
        Me.lblvt8.Location = New System.Drawing.Point(24, 368)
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
        Me.lblvt7.ImageAlign = "Default"
        Me.lblvt7.Location = New System.Drawing.Point(64, 240)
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
        Me.lblvt5.ImageAlign = "Default"
        Me.lblvt5.Location = New System.Drawing.Point(32, 160)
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
        Me.lblvt6.ImageAlign = "Default"
        Me.lblvt6.Location = New System.Drawing.Point(48, 200)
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
        Me.lblTorque.ImageAlign = "Default"
        Me.lblTorque.Location = New System.Drawing.Point(168, 88)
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
        Me.lblvt4.ImageAlign = "Default"
        Me.lblvt4.Location = New System.Drawing.Point(72, 88)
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
        Me.lblEngineLayout.ImageAlign = "Default"
        Me.lblEngineLayout.Location = New System.Drawing.Point(176, 408)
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
        Me.lblvt1.ImageAlign = "Default"
        Me.lblvt1.Location = New System.Drawing.Point(24, 408)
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
        Me.lblDisplacement.ImageAlign = "Default"
        Me.lblDisplacement.Location = New System.Drawing.Point(168, 56)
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
        Me.lblvt2.ImageAlign = "Default"
        Me.lblvt2.Location = New System.Drawing.Point(64, 56)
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
        Me.lblPower.ImageAlign = "Default"
        Me.lblPower.Location = New System.Drawing.Point(168, 24)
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
        Me.lblvt3.ImageAlign = "Default"
        Me.lblvt3.Location = New System.Drawing.Point(72, 24)
        Me.lblvt3.Name = "lblvt3"
        Me.lblvt3.Size = New System.Drawing.Size(30, 13)
        Me.lblvt3.TabIndex = 1
        Me.lblvt3.Text = "Power"
        Me.lblvt3.TextAlign = "MiddleRight"
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.gbIns)
        Me.TabPage6.Controls.Add(Me.gbNcap)
        Me.TabPage6.Controls.Add(Me.gbPerf)
        Me.TabPage6.Controls.Add(Me.gbDate)
        Me.TabPage6.Controls.Add(Me.gbScrap)
        Me.TabPage6.Controls.Add(Me.gbCode)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Size = New System.Drawing.Size(946, 524)
        Me.TabPage6.Text = "Miscellaneous"
        '
        'gbIns
        '
        Me.gbIns.Controls.Add(Me.lblIns50)
        Me.gbIns.Controls.Add(Me.lblig3)
        Me.gbIns.Controls.Add(Me.lblIns20)
        Me.gbIns.Controls.Add(Me.lblig2)
        Me.gbIns.Controls.Add(Me.lblInsNormal)
        Me.gbIns.Controls.Add(Me.lblig1)
        Me.gbIns.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbIns.Location = New System.Drawing.Point(8, 8)
        Me.gbIns.Name = "gbIns"
        Me.gbIns.Size = New System.Drawing.Size(304, 128)
        Me.gbIns.TabIndex = 132
        Me.gbIns.TabStop = False
        Me.gbIns.Text = "Insurance Groups"
        '
        'lblIns50
        '
        Me.lblIns50.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIns50.Appearance.Options.UseFont = True
        Me.lblIns50.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblIns50.ImageAlign = "Default"
        Me.lblIns50.Location = New System.Drawing.Point(136, 88)
        Me.lblIns50.Name = "lblIns50"
        Me.lblIns50.Size = New System.Drawing.Size(6, 13)
        Me.lblIns50.TabIndex = 8
        Me.lblIns50.Text = "0"
        Me.lblIns50.TextAlign = "MiddleRight"
        '
        'lblig3
        '
        Me.lblig3.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblig3.Appearance.Options.UseFont = True
        Me.lblig3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblig3.ImageAlign = "Default"
        Me.lblig3.Location = New System.Drawing.Point(16, 88)
        Me.lblig3.Name = "lblig3"
        Me.lblig3.Size = New System.Drawing.Size(38, 13)
        Me.lblig3.TabIndex = 7
        Me.lblig3.Text = "Over 50"
        Me.lblig3.TextAlign = "MiddleRight"
        '
        'lblIns20
        '
        Me.lblIns20.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIns20.Appearance.Options.UseFont = True
        Me.lblIns20.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblIns20.ImageAlign = "Default"
        Me.lblIns20.Location = New System.Drawing.Point(136, 56)
        Me.lblIns20.Name = "lblIns20"
        Me.lblIns20.Size = New System.Drawing.Size(6, 13)
        Me.lblIns20.TabIndex = 4
        Me.lblIns20.Text = "0"
        Me.lblIns20.TextAlign = "MiddleRight"
        '
        'lblig2
        '
        Me.lblig2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblig2.Appearance.Options.UseFont = True
        Me.lblig2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblig2.ImageAlign = "Default"
        Me.lblig2.Location = New System.Drawing.Point(32, 56)
        Me.lblig2.Name = "lblig2"
        Me.lblig2.Size = New System.Drawing.Size(44, 13)
        Me.lblig2.TabIndex = 3
        Me.lblig2.Text = "Under 20"
        Me.lblig2.TextAlign = "MiddleRight"
        '
        'lblInsNormal
        '
        Me.lblInsNormal.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInsNormal.Appearance.Options.UseFont = True
        Me.lblInsNormal.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblInsNormal.ImageAlign = "Default"
        Me.lblInsNormal.Location = New System.Drawing.Point(136, 24)
        Me.lblInsNormal.Name = "lblInsNormal"
        Me.lblInsNormal.Size = New System.Drawing.Size(6, 13)
        Me.lblInsNormal.TabIndex = 2
        Me.lblInsNormal.Text = "0"
        Me.lblInsNormal.TextAlign = "MiddleRight"
        '
        'lblig1
        '
        Me.lblig1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblig1.Appearance.Options.UseFont = True
        Me.lblig1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblig1.ImageAlign = "Default"
        Me.lblig1.Location = New System.Drawing.Point(16, 24)
        Me.lblig1.Name = "lblig1"
        Me.lblig1.Size = New System.Drawing.Size(37, 13)
        Me.lblig1.TabIndex = 1
        Me.lblig1.Text = "General"
        Me.lblig1.TextAlign = "MiddleRight"
        '
        'gbNcap
        '
        Me.gbNcap.BackColor = System.Drawing.Color.WhiteSmoke
        Me.gbNcap.Controls.Add(Me.pbNcapOverall)
        Me.gbNcap.Controls.Add(Me.pbNcapSafety)
        Me.gbNcap.Controls.Add(Me.pbNcapPed)
        Me.gbNcap.Controls.Add(Me.pbNcapChild)
        Me.gbNcap.Controls.Add(Me.Label79)
        Me.gbNcap.Controls.Add(Me.Label57)
        Me.gbNcap.Controls.Add(Me.Label56)
        Me.gbNcap.Controls.Add(Me.Label34)
        Me.gbNcap.Controls.Add(Me.pbNcapAdult)
        Me.gbNcap.Controls.Add(Me.lblsr5)
        Me.gbNcap.Controls.Add(Me.lblsr4)
        Me.gbNcap.Controls.Add(Me.lblsr3)
        Me.gbNcap.Controls.Add(Me.lblsr2)
        Me.gbNcap.Controls.Add(Me.lblNcapAdult)
        Me.gbNcap.Controls.Add(Me.lblsr1)
        Me.gbNcap.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbNcap.Location = New System.Drawing.Point(8, 144)
        Me.gbNcap.Name = "gbNcap"
        Me.gbNcap.Size = New System.Drawing.Size(304, 208)
        Me.gbNcap.TabIndex = 127
        Me.gbNcap.TabStop = False
        Me.gbNcap.Text = "Safety Ratings"
        '
        'pbNcapOverall
        '
        Me.pbNcapOverall.Location = New System.Drawing.Point(104, 168)
        Me.pbNcapOverall.Name = "pbNcapOverall"
        Me.pbNcapOverall.Size = New System.Drawing.Size(184, 24)
        Me.pbNcapOverall.TabIndex = 18
        Me.pbNcapOverall.TabStop = False
        Me.pbNcapOverall.Visible = False
        '
        'pbNcapSafety
        '
        Me.pbNcapSafety.Location = New System.Drawing.Point(104, 128)
        Me.pbNcapSafety.Name = "pbNcapSafety"
        Me.pbNcapSafety.Size = New System.Drawing.Size(184, 25)
        Me.pbNcapSafety.TabIndex = 17
        Me.pbNcapSafety.TabStop = False
        Me.pbNcapSafety.Visible = False
        '
        'pbNcapPed
        '
        Me.pbNcapPed.Location = New System.Drawing.Point(104, 96)
        Me.pbNcapPed.Name = "pbNcapPed"
        Me.pbNcapPed.Size = New System.Drawing.Size(184, 23)
        Me.pbNcapPed.TabIndex = 16
        Me.pbNcapPed.TabStop = False
        Me.pbNcapPed.Visible = False
        '
        'pbNcapChild
        '
        Me.pbNcapChild.Location = New System.Drawing.Point(104, 64)
        Me.pbNcapChild.Name = "pbNcapChild"
        Me.pbNcapChild.Size = New System.Drawing.Size(176, 24)
        Me.pbNcapChild.TabIndex = 15
        Me.pbNcapChild.TabStop = False
        Me.pbNcapChild.Visible = False
        '
        'Label79
        '
        Me.Label79.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label79.Appearance.Options.UseFont = True
        Me.Label79.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label79.ImageAlign = "Default"
        Me.Label79.Location = New System.Drawing.Point(240, 168)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(17, 13)
        Me.Label79.TabIndex = 22
        Me.Label79.Text = "n/a"
        Me.Label79.TextAlign = "MiddleRight"
        '
        'Label57
        '
        Me.Label57.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.Appearance.Options.UseFont = True
        Me.Label57.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label57.ImageAlign = "Default"
        Me.Label57.Location = New System.Drawing.Point(224, 128)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(17, 13)
        Me.Label57.TabIndex = 21
        Me.Label57.Text = "n/a"
        Me.Label57.TextAlign = "MiddleRight"
        '
        'Label56
        '
        Me.Label56.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.Appearance.Options.UseFont = True
        Me.Label56.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label56.ImageAlign = "Default"
        Me.Label56.Location = New System.Drawing.Point(224, 96)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(17, 13)
        Me.Label56.TabIndex = 20
        Me.Label56.Text = "n/a"
        Me.Label56.TextAlign = "MiddleRight"
        '
        'Label34
        '
        Me.Label34.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Appearance.Options.UseFont = True
        Me.Label34.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label34.ImageAlign = "Default"
        Me.Label34.Location = New System.Drawing.Point(240, 64)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(17, 13)
        Me.Label34.TabIndex = 19
        Me.Label34.Text = "n/a"
        Me.Label34.TextAlign = "MiddleRight"
        '
        'pbNcapAdult
        '
        Me.pbNcapAdult.Location = New System.Drawing.Point(104, 24)
        Me.pbNcapAdult.Name = "pbNcapAdult"
        Me.pbNcapAdult.Size = New System.Drawing.Size(184, 26)
        Me.pbNcapAdult.TabIndex = 14
        Me.pbNcapAdult.TabStop = False
        Me.pbNcapAdult.Visible = False
        '
        'lblsr5
        '
        Me.lblsr5.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblsr5.Appearance.Options.UseFont = True
        Me.lblsr5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblsr5.ImageAlign = "Default"
        Me.lblsr5.Location = New System.Drawing.Point(24, 168)
        Me.lblsr5.Name = "lblsr5"
        Me.lblsr5.Size = New System.Drawing.Size(33, 13)
        Me.lblsr5.TabIndex = 8
        Me.lblsr5.Text = "Overall"
        Me.lblsr5.TextAlign = "MiddleRight"
        '
        'lblsr4
        '
        Me.lblsr4.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblsr4.Appearance.Options.UseFont = True
        Me.lblsr4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblsr4.ImageAlign = "Default"
        Me.lblsr4.Location = New System.Drawing.Point(40, 128)
        Me.lblsr4.Name = "lblsr4"
        Me.lblsr4.Size = New System.Drawing.Size(30, 13)
        Me.lblsr4.TabIndex = 7
        Me.lblsr4.Text = "Safety"
        Me.lblsr4.TextAlign = "MiddleRight"
        '
        'lblsr3
        '
        Me.lblsr3.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblsr3.Appearance.Options.UseFont = True
        Me.lblsr3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblsr3.ImageAlign = "Default"
        Me.lblsr3.Location = New System.Drawing.Point(32, 96)
        Me.lblsr3.Name = "lblsr3"
        Me.lblsr3.Size = New System.Drawing.Size(50, 13)
        Me.lblsr3.TabIndex = 5
        Me.lblsr3.Text = "Pedestrian"
        Me.lblsr3.TextAlign = "MiddleRight"
        '
        'lblsr2
        '
        Me.lblsr2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblsr2.Appearance.Options.UseFont = True
        Me.lblsr2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblsr2.ImageAlign = "Default"
        Me.lblsr2.Location = New System.Drawing.Point(56, 64)
        Me.lblsr2.Name = "lblsr2"
        Me.lblsr2.Size = New System.Drawing.Size(23, 13)
        Me.lblsr2.TabIndex = 3
        Me.lblsr2.Text = "Child"
        Me.lblsr2.TextAlign = "MiddleRight"
        '
        'lblNcapAdult
        '
        Me.lblNcapAdult.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNcapAdult.Appearance.Options.UseFont = True
        Me.lblNcapAdult.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblNcapAdult.ImageAlign = "Default"
        Me.lblNcapAdult.Location = New System.Drawing.Point(240, 24)
        Me.lblNcapAdult.Name = "lblNcapAdult"
        Me.lblNcapAdult.Size = New System.Drawing.Size(17, 13)
        Me.lblNcapAdult.TabIndex = 2
        Me.lblNcapAdult.Text = "n/a"
        Me.lblNcapAdult.TextAlign = "MiddleRight"
        '
        'lblsr1
        '
        Me.lblsr1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblsr1.Appearance.Options.UseFont = True
        Me.lblsr1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblsr1.ImageAlign = "Default"
        Me.lblsr1.Location = New System.Drawing.Point(48, 24)
        Me.lblsr1.Name = "lblsr1"
        Me.lblsr1.Size = New System.Drawing.Size(24, 13)
        Me.lblsr1.TabIndex = 1
        Me.lblsr1.Text = "Adult"
        Me.lblsr1.TextAlign = "MiddleRight"
        '
        'gbPerf
        '
        Me.gbPerf.BackColor = System.Drawing.Color.WhiteSmoke
        Me.gbPerf.Controls.Add(Me.lblAcceleration)
        Me.gbPerf.Controls.Add(Me.lblp2)
        Me.gbPerf.Controls.Add(Me.lblMaxSpeed)
        Me.gbPerf.Controls.Add(Me.lblp1)
        Me.gbPerf.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbPerf.Location = New System.Drawing.Point(320, 8)
        Me.gbPerf.Name = "gbPerf"
        Me.gbPerf.Size = New System.Drawing.Size(304, 96)
        Me.gbPerf.TabIndex = 124
        Me.gbPerf.TabStop = False
        Me.gbPerf.Text = "Performance"
        '
        'lblAcceleration
        '
        Me.lblAcceleration.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAcceleration.Appearance.Options.UseFont = True
        Me.lblAcceleration.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblAcceleration.ImageAlign = "Default"
        Me.lblAcceleration.Location = New System.Drawing.Point(184, 56)
        Me.lblAcceleration.Name = "lblAcceleration"
        Me.lblAcceleration.Size = New System.Drawing.Size(15, 13)
        Me.lblAcceleration.TabIndex = 4
        Me.lblAcceleration.Text = "0.0"
        Me.lblAcceleration.TextAlign = "MiddleRight"
        '
        'lblp2
        '
        Me.lblp2.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.lblp2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblp2.Appearance.Options.UseBackColor = True
        Me.lblp2.Appearance.Options.UseFont = True
        Me.lblp2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblp2.ImageAlign = "Default"
        Me.lblp2.Location = New System.Drawing.Point(24, 56)
        Me.lblp2.Name = "lblp2"
        Me.lblp2.Size = New System.Drawing.Size(132, 13)
        Me.lblp2.TabIndex = 3
        Me.lblp2.Text = "Acceleration (0-62Mph Sec)"
        Me.lblp2.TextAlign = "MiddleRight"
        '
        'lblMaxSpeed
        '
        Me.lblMaxSpeed.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMaxSpeed.Appearance.Options.UseFont = True
        Me.lblMaxSpeed.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblMaxSpeed.ImageAlign = "Default"
        Me.lblMaxSpeed.Location = New System.Drawing.Point(184, 24)
        Me.lblMaxSpeed.Name = "lblMaxSpeed"
        Me.lblMaxSpeed.Size = New System.Drawing.Size(15, 13)
        Me.lblMaxSpeed.TabIndex = 2
        Me.lblMaxSpeed.Text = "0.0"
        Me.lblMaxSpeed.TextAlign = "MiddleRight"
        '
        'lblp1
        '
        Me.lblp1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblp1.Appearance.Options.UseFont = True
        Me.lblp1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblp1.ImageAlign = "Default"
        Me.lblp1.Location = New System.Drawing.Point(72, 24)
        Me.lblp1.Name = "lblp1"
        Me.lblp1.Size = New System.Drawing.Size(84, 13)
        Me.lblp1.TabIndex = 1
        Me.lblp1.Text = "Max Speed (Mph)"
        Me.lblp1.TextAlign = "MiddleRight"
        '
        'gbDate
        '
        Me.gbDate.Controls.Add(Me.lblCKDate)
        Me.gbDate.Controls.Add(Me.lbldi2)
        Me.gbDate.Controls.Add(Me.lblCherishedDate)
        Me.gbDate.Controls.Add(Me.lbldi1)
        Me.gbDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbDate.Location = New System.Drawing.Point(320, 112)
        Me.gbDate.Name = "gbDate"
        Me.gbDate.Size = New System.Drawing.Size(304, 96)
        Me.gbDate.TabIndex = 128
        Me.gbDate.TabStop = False
        Me.gbDate.Text = "Dates of Interest"
        '
        'lblCKDate
        '
        Me.lblCKDate.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCKDate.Appearance.Options.UseFont = True
        Me.lblCKDate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblCKDate.ImageAlign = "Default"
        Me.lblCKDate.Location = New System.Drawing.Point(128, 56)
        Me.lblCKDate.Name = "lblCKDate"
        Me.lblCKDate.Size = New System.Drawing.Size(17, 13)
        Me.lblCKDate.TabIndex = 4
        Me.lblCKDate.Text = "n/a"
        Me.lblCKDate.TextAlign = "MiddleCenter"
        '
        'lbldi2
        '
        Me.lbldi2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbldi2.Appearance.Options.UseFont = True
        Me.lbldi2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lbldi2.ImageAlign = "Default"
        Me.lbldi2.Location = New System.Drawing.Point(8, 56)
        Me.lbldi2.Name = "lbldi2"
        Me.lbldi2.Size = New System.Drawing.Size(96, 13)
        Me.lbldi2.TabIndex = 3
        Me.lbldi2.Text = "Current Keeper Start"
        Me.lbldi2.TextAlign = "MiddleRight"
        '
        'lblCherishedDate
        '
        Me.lblCherishedDate.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCherishedDate.Appearance.Options.UseFont = True
        Me.lblCherishedDate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblCherishedDate.ImageAlign = "Default"
        Me.lblCherishedDate.Location = New System.Drawing.Point(128, 24)
        Me.lblCherishedDate.Name = "lblCherishedDate"
        Me.lblCherishedDate.Size = New System.Drawing.Size(17, 13)
        Me.lblCherishedDate.TabIndex = 2
        Me.lblCherishedDate.Text = "n/a"
        Me.lblCherishedDate.TextAlign = "MiddleCenter"
        '
        'lbldi1
        '
        Me.lbldi1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbldi1.Appearance.Options.UseFont = True
        Me.lbldi1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lbldi1.ImageAlign = "Default"
        Me.lbldi1.Location = New System.Drawing.Point(8, 24)
        Me.lbldi1.Name = "lbldi1"
        Me.lbldi1.Size = New System.Drawing.Size(89, 13)
        Me.lbldi1.TabIndex = 1
        Me.lbldi1.Text = "Cherished Transfer"
        Me.lbldi1.TextAlign = "MiddleRight"
        '
        'gbScrap
        '
        Me.gbScrap.Controls.Add(Me.lblScrapRemovedMarker)
        Me.gbScrap.Controls.Add(Me.lblsd3)
        Me.gbScrap.Controls.Add(Me.lblScrapDate)
        Me.gbScrap.Controls.Add(Me.lblsd2)
        Me.gbScrap.Controls.Add(Me.lblScrapMarker)
        Me.gbScrap.Controls.Add(Me.lblsd1)
        Me.gbScrap.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbScrap.Location = New System.Drawing.Point(320, 216)
        Me.gbScrap.Name = "gbScrap"
        Me.gbScrap.Size = New System.Drawing.Size(304, 136)
        Me.gbScrap.TabIndex = 126
        Me.gbScrap.TabStop = False
        Me.gbScrap.Text = "Scrapping Details"
        '
        'lblScrapRemovedMarker
        '
        Me.lblScrapRemovedMarker.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblScrapRemovedMarker.Appearance.Options.UseFont = True
        Me.lblScrapRemovedMarker.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblScrapRemovedMarker.ImageAlign = "Default"
        Me.lblScrapRemovedMarker.Location = New System.Drawing.Point(128, 88)
        Me.lblScrapRemovedMarker.Name = "lblScrapRemovedMarker"
        Me.lblScrapRemovedMarker.Size = New System.Drawing.Size(14, 13)
        Me.lblScrapRemovedMarker.TabIndex = 6
        Me.lblScrapRemovedMarker.Text = "No"
        Me.lblScrapRemovedMarker.TextAlign = "MiddleCenter"
        '
        'lblsd3
        '
        Me.lblsd3.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblsd3.Appearance.Options.UseFont = True
        Me.lblsd3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblsd3.ImageAlign = "Default"
        Me.lblsd3.Location = New System.Drawing.Point(24, 88)
        Me.lblsd3.Name = "lblsd3"
        Me.lblsd3.Size = New System.Drawing.Size(82, 13)
        Me.lblsd3.TabIndex = 5
        Me.lblsd3.Text = "Removed Marker"
        Me.lblsd3.TextAlign = "MiddleRight"
        '
        'lblScrapDate
        '
        Me.lblScrapDate.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblScrapDate.Appearance.Options.UseFont = True
        Me.lblScrapDate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblScrapDate.ImageAlign = "Default"
        Me.lblScrapDate.Location = New System.Drawing.Point(128, 56)
        Me.lblScrapDate.Name = "lblScrapDate"
        Me.lblScrapDate.Size = New System.Drawing.Size(17, 13)
        Me.lblScrapDate.TabIndex = 4
        Me.lblScrapDate.Text = "n/a"
        Me.lblScrapDate.TextAlign = "MiddleCenter"
        '
        'lblsd2
        '
        Me.lblsd2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblsd2.Appearance.Options.UseFont = True
        Me.lblsd2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblsd2.ImageAlign = "Default"
        Me.lblsd2.Location = New System.Drawing.Point(64, 56)
        Me.lblsd2.Name = "lblsd2"
        Me.lblsd2.Size = New System.Drawing.Size(23, 13)
        Me.lblsd2.TabIndex = 3
        Me.lblsd2.Text = "Date"
        Me.lblsd2.TextAlign = "MiddleRight"
        '
        'lblScrapMarker
        '
        Me.lblScrapMarker.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblScrapMarker.Appearance.Options.UseFont = True
        Me.lblScrapMarker.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblScrapMarker.ImageAlign = "Default"
        Me.lblScrapMarker.Location = New System.Drawing.Point(128, 24)
        Me.lblScrapMarker.Name = "lblScrapMarker"
        Me.lblScrapMarker.Size = New System.Drawing.Size(14, 13)
        Me.lblScrapMarker.TabIndex = 2
        Me.lblScrapMarker.Text = "No"
        Me.lblScrapMarker.TextAlign = "MiddleCenter"
        '
        'lblsd1
        '
        Me.lblsd1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblsd1.Appearance.Options.UseFont = True
        Me.lblsd1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblsd1.ImageAlign = "Default"
        Me.lblsd1.Location = New System.Drawing.Point(64, 24)
        Me.lblsd1.Name = "lblsd1"
        Me.lblsd1.Size = New System.Drawing.Size(33, 13)
        Me.lblsd1.TabIndex = 1
        Me.lblsd1.Text = "Marker"
        Me.lblsd1.TextAlign = "MiddleRight"
        '
        'gbCode
        '
        Me.gbCode.Controls.Add(Me.lblGlass)
        Me.gbCode.Controls.Add(Me.lblvc2)
        Me.gbCode.Controls.Add(Me.lblCap)
        Me.gbCode.Controls.Add(Me.lblvc1)
        Me.gbCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbCode.Location = New System.Drawing.Point(8, 360)
        Me.gbCode.Name = "gbCode"
        Me.gbCode.Size = New System.Drawing.Size(616, 72)
        Me.gbCode.TabIndex = 122
        Me.gbCode.TabStop = False
        Me.gbCode.Text = "Vehicle Codes"
        '
        'lblGlass
        '
        Me.lblGlass.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGlass.Appearance.Options.UseFont = True
        Me.lblGlass.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblGlass.ImageAlign = "Default"
        Me.lblGlass.Location = New System.Drawing.Point(440, 32)
        Me.lblGlass.Name = "lblGlass"
        Me.lblGlass.Size = New System.Drawing.Size(6, 13)
        Me.lblGlass.TabIndex = 4
        Me.lblGlass.Text = "0"
        Me.lblGlass.TextAlign = "MiddleRight"
        '
        'lblvc2
        '
        Me.lblvc2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblvc2.Appearance.Options.UseFont = True
        Me.lblvc2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblvc2.ImageAlign = "Default"
        Me.lblvc2.Location = New System.Drawing.Point(344, 32)
        Me.lblvc2.Name = "lblvc2"
        Me.lblvc2.Size = New System.Drawing.Size(67, 13)
        Me.lblvc2.TabIndex = 3
        Me.lblvc2.Text = "National Code"
        Me.lblvc2.TextAlign = "MiddleRight"
        '
        'lblCap
        '
        Me.lblCap.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCap.Appearance.Options.UseFont = True
        Me.lblCap.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblCap.ImageAlign = "Default"
        Me.lblCap.Location = New System.Drawing.Point(104, 32)
        Me.lblCap.Name = "lblCap"
        Me.lblCap.Size = New System.Drawing.Size(6, 13)
        Me.lblCap.TabIndex = 2
        Me.lblCap.Text = "0"
        Me.lblCap.TextAlign = "MiddleRight"
        '
        'lblvc1
        '
        Me.lblvc1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblvc1.Appearance.Options.UseFont = True
        Me.lblvc1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblvc1.ImageAlign = "Default"
        Me.lblvc1.Location = New System.Drawing.Point(8, 32)
        Me.lblvc1.Name = "lblvc1"
        Me.lblvc1.Size = New System.Drawing.Size(76, 13)
        Me.lblvc1.TabIndex = 1
        Me.lblvc1.Text = "Cap Network ID"
        Me.lblvc1.TextAlign = "MiddleRight"
        '
        'TabPage7
        '
        Me.TabPage7.Controls.Add(Me.gbEm)
        Me.TabPage7.Controls.Add(Me.gbFuel)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Size = New System.Drawing.Size(946, 524)
        Me.TabPage7.Text = "Eco"
        '
        'gbEm
        '
        Me.gbEm.Controls.Add(Me.lblCO2)
        Me.gbEm.Controls.Add(Me.lble1)
        Me.gbEm.Controls.Add(Me.lblPaticulates)
        Me.gbEm.Controls.Add(Me.lble2)
        Me.gbEm.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbEm.Location = New System.Drawing.Point(8, 8)
        Me.gbEm.Name = "gbEm"
        Me.gbEm.Size = New System.Drawing.Size(304, 88)
        Me.gbEm.TabIndex = 123
        Me.gbEm.TabStop = False
        Me.gbEm.Text = "Emmissions"
        '
        'lblCO2
        '
        Me.lblCO2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCO2.Appearance.Options.UseFont = True
        Me.lblCO2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblCO2.ImageAlign = "Default"
        Me.lblCO2.Location = New System.Drawing.Point(144, 24)
        Me.lblCO2.Name = "lblCO2"
        Me.lblCO2.Size = New System.Drawing.Size(15, 13)
        Me.lblCO2.TabIndex = 4
        Me.lblCO2.Text = "0.0"
        Me.lblCO2.TextAlign = "MiddleRight"
        '
        'lble1
        '
        Me.lble1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lble1.Appearance.Options.UseFont = True
        Me.lble1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lble1.ImageAlign = "Default"
        Me.lble1.Location = New System.Drawing.Point(16, 24)
        Me.lble1.Name = "lble1"
        Me.lble1.Size = New System.Drawing.Size(21, 13)
        Me.lble1.TabIndex = 3
        Me.lble1.Text = "CO2"
        Me.lble1.TextAlign = "MiddleRight"
        '
        'lblPaticulates
        '
        Me.lblPaticulates.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPaticulates.Appearance.Options.UseFont = True
        Me.lblPaticulates.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblPaticulates.ImageAlign = "Default"
        Me.lblPaticulates.Location = New System.Drawing.Point(144, 56)
        Me.lblPaticulates.Name = "lblPaticulates"
        Me.lblPaticulates.Size = New System.Drawing.Size(15, 13)
        Me.lblPaticulates.TabIndex = 2
        Me.lblPaticulates.Text = "0.0"
        Me.lblPaticulates.TextAlign = "MiddleRight"
        '
        'lble2
        '
        Me.lble2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lble2.Appearance.Options.UseFont = True
        Me.lble2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lble2.ImageAlign = "Default"
        Me.lble2.Location = New System.Drawing.Point(8, 56)
        Me.lble2.Name = "lble2"
        Me.lble2.Size = New System.Drawing.Size(96, 13)
        Me.lble2.TabIndex = 1
        Me.lble2.Text = "Particulates (GtoKm)"
        Me.lble2.TextAlign = "MiddleRight"
        '
        'gbFuel
        '
        Me.gbFuel.Controls.Add(Me.lblEconCombined)
    End Sub

End Class
