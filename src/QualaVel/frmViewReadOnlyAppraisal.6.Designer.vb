Partial Public Class frmViewReadOnlyAppraisal
    Inherits TalvoTia.frmDmsBase

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Me.gbFuel.Controls.Add(Me.lblfc3)
        Me.gbFuel.Controls.Add(Me.lblEconExtraUrban)
        Me.gbFuel.Controls.Add(Me.lblfc2)
        Me.gbFuel.Controls.Add(Me.lblEconUrban)
        Me.gbFuel.Controls.Add(Me.lblfc1)
        Me.gbFuel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbFuel.Location = New System.Drawing.Point(8, 104)
        Me.gbFuel.Name = "gbFuel"
        Me.gbFuel.Size = New System.Drawing.Size(304, 120)
        Me.gbFuel.TabIndex = 125
        Me.gbFuel.TabStop = False
        Me.gbFuel.Text = "Fuel Consumption (Mpg)"
        '
        'lblEconCombined
        '
        Me.lblEconCombined.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEconCombined.Appearance.Options.UseFont = True
        Me.lblEconCombined.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblEconCombined.ImageAlign = "Default"
        Me.lblEconCombined.Location = New System.Drawing.Point(144, 88)
        Me.lblEconCombined.Name = "lblEconCombined"
        Me.lblEconCombined.Size = New System.Drawing.Size(15, 13)
        Me.lblEconCombined.TabIndex = 6
        Me.lblEconCombined.Text = "0.0"
        Me.lblEconCombined.TextAlign = "MiddleRight"
        '
        'lblfc3
        '
        Me.lblfc3.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblfc3.Appearance.Options.UseFont = True
        Me.lblfc3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblfc3.ImageAlign = "Default"
        Me.lblfc3.Location = New System.Drawing.Point(72, 88)
        Me.lblfc3.Name = "lblfc3"
        Me.lblfc3.Size = New System.Drawing.Size(47, 13)
        Me.lblfc3.TabIndex = 5
        Me.lblfc3.Text = "Combined"
        Me.lblfc3.TextAlign = "MiddleRight"
        '
        'lblEconExtraUrban
        '
        Me.lblEconExtraUrban.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEconExtraUrban.Appearance.Options.UseFont = True
        Me.lblEconExtraUrban.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblEconExtraUrban.ImageAlign = "Default"
        Me.lblEconExtraUrban.Location = New System.Drawing.Point(144, 56)
        Me.lblEconExtraUrban.Name = "lblEconExtraUrban"
        Me.lblEconExtraUrban.Size = New System.Drawing.Size(15, 13)
        Me.lblEconExtraUrban.TabIndex = 4
        Me.lblEconExtraUrban.Text = "0.0"
        Me.lblEconExtraUrban.TextAlign = "MiddleRight"
        '
        'lblfc2
        '
        Me.lblfc2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblfc2.Appearance.Options.UseFont = True
        Me.lblfc2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblfc2.ImageAlign = "Default"
        Me.lblfc2.Location = New System.Drawing.Point(72, 56)
        Me.lblfc2.Name = "lblfc2"
        Me.lblfc2.Size = New System.Drawing.Size(56, 13)
        Me.lblfc2.TabIndex = 3
        Me.lblfc2.Text = "Extra Urban"
        Me.lblfc2.TextAlign = "MiddleRight"
        '
        'lblEconUrban
        '
        Me.lblEconUrban.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEconUrban.Appearance.Options.UseFont = True
        Me.lblEconUrban.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblEconUrban.ImageAlign = "Default"
        Me.lblEconUrban.Location = New System.Drawing.Point(144, 24)
        Me.lblEconUrban.Name = "lblEconUrban"
        Me.lblEconUrban.Size = New System.Drawing.Size(15, 13)
        Me.lblEconUrban.TabIndex = 2
        Me.lblEconUrban.Text = "0.0"
        Me.lblEconUrban.TextAlign = "MiddleRight"
        '
        'lblfc1
        '
        Me.lblfc1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblfc1.Appearance.Options.UseFont = True
        Me.lblfc1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblfc1.ImageAlign = "Default"
        Me.lblfc1.Location = New System.Drawing.Point(80, 24)
        Me.lblfc1.Name = "lblfc1"
        Me.lblfc1.Size = New System.Drawing.Size(29, 13)
        Me.lblfc1.TabIndex = 1
        Me.lblfc1.Text = "Urban"
        Me.lblfc1.TextAlign = "MiddleRight"
        '
        'pbA1
        '
        Me.pbA1.Location = New System.Drawing.Point(1472, 176)
        Me.pbA1.Name = "pbA1"
        Me.pbA1.Size = New System.Drawing.Size(125, 37)
        Me.pbA1.TabIndex = 35
        Me.pbA1.TabStop = False
        Me.pbA1.Visible = False
        '
        'pbA2
        '
        Me.pbA2.Location = New System.Drawing.Point(1472, 136)
        Me.pbA2.Name = "pbA2"
        Me.pbA2.Size = New System.Drawing.Size(125, 36)
        Me.pbA2.TabIndex = 34
        Me.pbA2.TabStop = False
        Me.pbA2.Visible = False
        '
        'pbA3
        '
        Me.pbA3.Location = New System.Drawing.Point(1472, 104)
        Me.pbA3.Name = "pbA3"
        Me.pbA3.Size = New System.Drawing.Size(125, 38)
        Me.pbA3.TabIndex = 33
        Me.pbA3.TabStop = False
        Me.pbA3.Visible = False
        '
        'pbA4
        '
        Me.pbA4.Location = New System.Drawing.Point(1472, 64)
        Me.pbA4.Name = "pbA4"
        Me.pbA4.Size = New System.Drawing.Size(125, 37)
        Me.pbA4.TabIndex = 32
        Me.pbA4.TabStop = False
        Me.pbA4.Visible = False
        '
        'pbA5
        '
        Me.pbA5.Location = New System.Drawing.Point(1472, 24)
        Me.pbA5.Name = "pbA5"
        Me.pbA5.Size = New System.Drawing.Size(125, 37)
        Me.pbA5.TabIndex = 31
        Me.pbA5.TabStop = False
        Me.pbA5.Visible = False
        '
        'tpCond
        '
        Me.tpCond.Appearance.PageClient.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.tpCond.Appearance.PageClient.Options.UseBackColor = True
        Me.tpCond.Controls.Add(Me.DmsTextBox12)
        Me.tpCond.Controls.Add(Me.txtCommentOnAnnotation)
        Me.tpCond.Controls.Add(Me.Label58)
        Me.tpCond.Controls.Add(Me.lvwAnnotation)
        Me.tpCond.Controls.Add(Me.pnlCarCondition)
        Me.tpCond.Name = "tpCond"
        Me.tpCond.Size = New System.Drawing.Size(986, 564)
        Me.tpCond.Text = "Condition (Vis Inspection)"
        '
        'DmsTextBox12
        '
        Me.DmsTextBox12.Amc = 82
        Me.DmsTextBox12.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox12.Appearance.Options.UseFont = True
        Me.DmsTextBox12.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox12.DmsDataControl = Nothing
        Me.DmsTextBox12.Enabled = False
        Me.DmsTextBox12.IsModified = False
        Me.DmsTextBox12.IsSage = False
        Me.DmsTextBox12.Location = New System.Drawing.Point(16, 504)
        Me.DmsTextBox12.MultiLine = True
        Me.DmsTextBox12.MultiLineSeperator = "ü"
        Me.DmsTextBox12.Name = "DmsTextBox12"
        Me.DmsTextBox12.Password = False
        Me.DmsTextBox12.RecordName = "Appraisal"
        Me.DmsTextBox12.SelectionStart = 0
        Me.DmsTextBox12.Size = New System.Drawing.Size(524, 56)
        Me.DmsTextBox12.Svmc = 0
        Me.DmsTextBox12.TabIndex = 81
        Me.DmsTextBox12.Type = DorleVo.DmsTextBox.DataType.String
        Me.DmsTextBox12.Vmc = 0
        '
        'txtCommentOnAnnotation
        '
        Me.txtCommentOnAnnotation.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCommentOnAnnotation.Location = New System.Drawing.Point(552, 461)
        Me.txtCommentOnAnnotation.Multiline = True
        Me.txtCommentOnAnnotation.Name = "txtCommentOnAnnotation"
        Me.txtCommentOnAnnotation.Size = New System.Drawing.Size(420, 99)
        Me.txtCommentOnAnnotation.TabIndex = 117
        Me.txtCommentOnAnnotation.Visible = False
        '
        'Label58
        '
        Me.Label58.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label58.ImageAlign = "Default"
        Me.Label58.Location = New System.Drawing.Point(16, 488)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(143, 13)
        Me.Label58.TabIndex = 20
        Me.Label58.Text = "General Inspection Comments"
        Me.Label58.TextAlign = "Default"
        '
        'lvwAnnotation
        '
        Me.lvwAnnotation.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lvwAnnotation.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.item, Me.annotation, Me.txt})
        Me.lvwAnnotation.FullRowSelect = True
        Me.lvwAnnotation.HideSelection = False
        Me.lvwAnnotation.Location = New System.Drawing.Point(552, 8)
        Me.lvwAnnotation.Name = "lvwAnnotation"
        Me.lvwAnnotation.Size = New System.Drawing.Size(420, 460)
        Me.lvwAnnotation.TabIndex = 80
        Me.lvwAnnotation.UseCompatibleStateImageBehavior = False
        Me.lvwAnnotation.View = System.Windows.Forms.View.Details
        '
        'item
        '
        Me.item.Text = "Item No"
        Me.item.Width = 51
        '
        'annotation
        '
        Me.annotation.Text = "Annotation"
        Me.annotation.Width = 148
        '
        'txt
        '
        Me.txt.Text = "Comments"
        Me.txt.Width = 213
        '
        'pnlCarCondition
        '
        Me.pnlCarCondition.Appearance.BackColor = System.Drawing.Color.DarkBlue
        Me.pnlCarCondition.Appearance.Options.UseBackColor = True
        Me.pnlCarCondition.Controls.Add(Me.pbCar)
        Me.pnlCarCondition.Location = New System.Drawing.Point(16, 8)
        Me.pnlCarCondition.Name = "pnlCarCondition"
        Me.pnlCarCondition.Size = New System.Drawing.Size(524, 474)
        Me.pnlCarCondition.TabIndex = 115
        '
        'pbCar
        '
        Me.pbCar.BackColor = System.Drawing.Color.White
        Me.pbCar.Cursor = System.Windows.Forms.Cursors.Cross
        Me.pbCar.Location = New System.Drawing.Point(2, 2)
        Me.pbCar.Name = "pbCar"
        Me.pbCar.Size = New System.Drawing.Size(520, 470)
        Me.pbCar.TabIndex = 0
        Me.pbCar.TabStop = False
        '
        'tpVehDetsCont
        '
        Me.tpVehDetsCont.Appearance.PageClient.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.tpVehDetsCont.Appearance.PageClient.Options.UseBackColor = True
        Me.tpVehDetsCont.Controls.Add(Me.gbAttachments)
        Me.tpVehDetsCont.Controls.Add(Me.gbOverallAssessment)
        Me.tpVehDetsCont.Controls.Add(Me.gbChecklist)
        Me.tpVehDetsCont.Controls.Add(Me.gbReadings)
        Me.tpVehDetsCont.Name = "tpVehDetsCont"
        Me.tpVehDetsCont.Size = New System.Drawing.Size(986, 564)
        Me.tpVehDetsCont.Text = "Condition (Dets)"
        '
        'gbAttachments
        '
        Me.gbAttachments.Controls.Add(Me.DmsNewFileLibrary1)
        Me.gbAttachments.Location = New System.Drawing.Point(8, 168)
        Me.gbAttachments.Name = "gbAttachments"
        Me.gbAttachments.Size = New System.Drawing.Size(376, 189)
        Me.gbAttachments.TabIndex = 108
        Me.gbAttachments.TabStop = False
        Me.gbAttachments.Text = "Attached Documents/Images"
        '
        'gbOverallAssessment
        '
        Me.gbOverallAssessment.Controls.Add(Me.Label66)
        Me.gbOverallAssessment.Controls.Add(Me.Label46)
        Me.gbOverallAssessment.Controls.Add(Me.Label45)
        Me.gbOverallAssessment.Controls.Add(Me.Label42)
        Me.gbOverallAssessment.Controls.Add(Me.pnlCondInt)
        Me.gbOverallAssessment.Controls.Add(Me.pnlCondElec)
        Me.gbOverallAssessment.Controls.Add(Me.pnlCondSusp)
        Me.gbOverallAssessment.Controls.Add(Me.pnlCondTyres)
        Me.gbOverallAssessment.Controls.Add(Me.pnlCondBrk)
        Me.gbOverallAssessment.Controls.Add(Me.pnlCondExh)
        Me.gbOverallAssessment.Controls.Add(Me.pnlCondTrans)
        Me.gbOverallAssessment.Controls.Add(Me.Label29)
        Me.gbOverallAssessment.Controls.Add(Me.pnlCondEng)
        Me.gbOverallAssessment.Location = New System.Drawing.Point(392, 8)
        Me.gbOverallAssessment.Name = "gbOverallAssessment"
        Me.gbOverallAssessment.Size = New System.Drawing.Size(560, 448)
        Me.gbOverallAssessment.TabIndex = 58
        Me.gbOverallAssessment.TabStop = False
        Me.gbOverallAssessment.Text = "Overall Assessment"
        '
        'Label66
        '
        Me.Label66.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.Appearance.Options.UseFont = True
        Me.Label66.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label66.ImageAlign = "Default"
        Me.Label66.Location = New System.Drawing.Point(440, 24)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(22, 13)
        Me.Label66.TabIndex = 105
        Me.Label66.Text = "Bad"
        Me.Label66.TextAlign = "MiddleCenter"
        '
        'Label46
        '
        Me.Label46.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.Appearance.Options.UseFont = True
        Me.Label46.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label46.ImageAlign = "Default"
        Me.Label46.Location = New System.Drawing.Point(368, 24)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(27, 13)
        Me.Label46.TabIndex = 104
        Me.Label46.Text = "Poor"
        Me.Label46.TextAlign = "MiddleCenter"
        '
        'Label45
        '
        Me.Label45.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.Appearance.Options.UseFont = True
        Me.Label45.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label45.ImageAlign = "Default"
        Me.Label45.Location = New System.Drawing.Point(208, 24)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(30, 13)
        Me.Label45.TabIndex = 103
        Me.Label45.Text = "Good"
        Me.Label45.TextAlign = "MiddleCenter"
        '
        'Label42
        '
        Me.Label42.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.Appearance.Options.UseFont = True
        Me.Label42.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label42.ImageAlign = "Default"
        Me.Label42.Location = New System.Drawing.Point(128, 24)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(52, 13)
        Me.Label42.TabIndex = 102
        Me.Label42.Text = "Excellent"
        Me.Label42.TextAlign = "MiddleCenter"
        '
        'pnlCondInt
        '
        Me.pnlCondInt.BackColor = System.Drawing.Color.LightYellow
        Me.pnlCondInt.Controls.Add(Me.rbIntBad)
        Me.pnlCondInt.Controls.Add(Me.rbIntPoor)
        Me.pnlCondInt.Controls.Add(Me.rbIntAve)
        Me.pnlCondInt.Controls.Add(Me.rbIntGood)
        Me.pnlCondInt.Controls.Add(Me.rbIntEx)
        Me.pnlCondInt.Controls.Add(Me.Label55)
        Me.pnlCondInt.Location = New System.Drawing.Point(16, 328)
        Me.pnlCondInt.Name = "pnlCondInt"
        Me.pnlCondInt.Size = New System.Drawing.Size(504, 37)
        Me.pnlCondInt.TabIndex = 101
        '
        'rbIntBad
        '
        Me.rbIntBad.Enabled = False
        Me.rbIntBad.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbIntBad.Location = New System.Drawing.Point(456, 0)
        Me.rbIntBad.Name = "rbIntBad"
        Me.rbIntBad.Size = New System.Drawing.Size(29, 37)
        Me.rbIntBad.TabIndex = 79
        Me.rbIntBad.Tag = "5"
        '
        'rbIntPoor
        '
        Me.rbIntPoor.Enabled = False
        Me.rbIntPoor.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbIntPoor.Location = New System.Drawing.Point(384, 0)
        Me.rbIntPoor.Name = "rbIntPoor"
        Me.rbIntPoor.Size = New System.Drawing.Size(26, 37)
        Me.rbIntPoor.TabIndex = 78
        Me.rbIntPoor.Tag = "4"
        '
        'rbIntAve
        '
        Me.rbIntAve.Checked = True
        Me.rbIntAve.Enabled = False
        Me.rbIntAve.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbIntAve.Location = New System.Drawing.Point(304, 0)
        Me.rbIntAve.Name = "rbIntAve"
        Me.rbIntAve.Size = New System.Drawing.Size(29, 37)
        Me.rbIntAve.TabIndex = 77
        Me.rbIntAve.TabStop = True
        Me.rbIntAve.Tag = "3"
        '
        'rbIntGood
        '
        Me.rbIntGood.Enabled = False
        Me.rbIntGood.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbIntGood.Location = New System.Drawing.Point(224, 0)
        Me.rbIntGood.Name = "rbIntGood"
        Me.rbIntGood.Size = New System.Drawing.Size(28, 37)
        Me.rbIntGood.TabIndex = 76
        Me.rbIntGood.Tag = "2"
        '
        'rbIntEx
        '
        Me.rbIntEx.Enabled = False
        Me.rbIntEx.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbIntEx.Location = New System.Drawing.Point(136, 0)
        Me.rbIntEx.Name = "rbIntEx"
        Me.rbIntEx.Size = New System.Drawing.Size(27, 37)
        Me.rbIntEx.TabIndex = 75
        Me.rbIntEx.Tag = "1"
        '
        'Label55
        '
        Me.Label55.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label55.ImageAlign = "Default"
        Me.Label55.Location = New System.Drawing.Point(8, 8)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(40, 13)
        Me.Label55.TabIndex = 0
        Me.Label55.Text = "Interior:"
        Me.Label55.TextAlign = "Default"
        '
        'pnlCondElec
        '
        Me.pnlCondElec.BackColor = System.Drawing.Color.GhostWhite
        Me.pnlCondElec.Controls.Add(Me.rbEleBad)
        Me.pnlCondElec.Controls.Add(Me.rbElePoor)
        Me.pnlCondElec.Controls.Add(Me.rbEleAve)
        Me.pnlCondElec.Controls.Add(Me.rbEleGood)
        Me.pnlCondElec.Controls.Add(Me.rbEleEx)
        Me.pnlCondElec.Controls.Add(Me.Label54)
        Me.pnlCondElec.Location = New System.Drawing.Point(16, 288)
        Me.pnlCondElec.Name = "pnlCondElec"
        Me.pnlCondElec.Size = New System.Drawing.Size(504, 37)
        Me.pnlCondElec.TabIndex = 95
        '
        'rbEleBad
        '
        Me.rbEleBad.Enabled = False
        Me.rbEleBad.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbEleBad.Location = New System.Drawing.Point(456, 0)
        Me.rbEleBad.Name = "rbEleBad"
        Me.rbEleBad.Size = New System.Drawing.Size(29, 37)
        Me.rbEleBad.TabIndex = 74
        Me.rbEleBad.Tag = "5"
        '
        'rbElePoor
        '
        Me.rbElePoor.Enabled = False
        Me.rbElePoor.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbElePoor.Location = New System.Drawing.Point(384, 0)
        Me.rbElePoor.Name = "rbElePoor"
        Me.rbElePoor.Size = New System.Drawing.Size(26, 37)
        Me.rbElePoor.TabIndex = 73
        Me.rbElePoor.Tag = "4"
        '
        'rbEleAve
        '
        Me.rbEleAve.Checked = True
        Me.rbEleAve.Enabled = False
        Me.rbEleAve.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbEleAve.Location = New System.Drawing.Point(304, 0)
        Me.rbEleAve.Name = "rbEleAve"
        Me.rbEleAve.Size = New System.Drawing.Size(29, 37)
        Me.rbEleAve.TabIndex = 72
        Me.rbEleAve.TabStop = True
        Me.rbEleAve.Tag = "3"
        '
        'rbEleGood
        '
        Me.rbEleGood.Enabled = False
        Me.rbEleGood.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbEleGood.Location = New System.Drawing.Point(224, 0)
        Me.rbEleGood.Name = "rbEleGood"
        Me.rbEleGood.Size = New System.Drawing.Size(28, 37)
        Me.rbEleGood.TabIndex = 71
        Me.rbEleGood.Tag = "2"
        '
        'rbEleEx
        '
        Me.rbEleEx.Enabled = False
        Me.rbEleEx.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbEleEx.Location = New System.Drawing.Point(136, 0)
        Me.rbEleEx.Name = "rbEleEx"
        Me.rbEleEx.Size = New System.Drawing.Size(27, 37)
        Me.rbEleEx.TabIndex = 70
        Me.rbEleEx.Tag = "1"
        '
        'Label54
        '
        Me.Label54.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label54.ImageAlign = "Default"
        Me.Label54.Location = New System.Drawing.Point(8, 8)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(39, 13)
        Me.Label54.TabIndex = 0
        Me.Label54.Text = "Electrics"
        Me.Label54.TextAlign = "Default"
        '
        'pnlCondSusp
        '
        Me.pnlCondSusp.BackColor = System.Drawing.Color.LightYellow
        Me.pnlCondSusp.Controls.Add(Me.rbSuspBad)
        Me.pnlCondSusp.Controls.Add(Me.rbSuspPoor)
        Me.pnlCondSusp.Controls.Add(Me.rbSuspAve)
        Me.pnlCondSusp.Controls.Add(Me.rbSuspGood)
        Me.pnlCondSusp.Controls.Add(Me.rbSuspEx)
        Me.pnlCondSusp.Controls.Add(Me.Label53)
        Me.pnlCondSusp.Location = New System.Drawing.Point(16, 248)
        Me.pnlCondSusp.Name = "pnlCondSusp"
        Me.pnlCondSusp.Size = New System.Drawing.Size(504, 37)
        Me.pnlCondSusp.TabIndex = 89
        '
        'rbSuspBad
        '
        Me.rbSuspBad.Enabled = False
        Me.rbSuspBad.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbSuspBad.Location = New System.Drawing.Point(456, 0)
        Me.rbSuspBad.Name = "rbSuspBad"
        Me.rbSuspBad.Size = New System.Drawing.Size(29, 37)
        Me.rbSuspBad.TabIndex = 69
        Me.rbSuspBad.Tag = "5"
        '
        'rbSuspPoor
        '
        Me.rbSuspPoor.Enabled = False
        Me.rbSuspPoor.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbSuspPoor.Location = New System.Drawing.Point(384, 0)
        Me.rbSuspPoor.Name = "rbSuspPoor"
        Me.rbSuspPoor.Size = New System.Drawing.Size(26, 37)
        Me.rbSuspPoor.TabIndex = 68
        Me.rbSuspPoor.Tag = "4"
        '
        'rbSuspAve
        '
        Me.rbSuspAve.Checked = True
        Me.rbSuspAve.Enabled = False
        Me.rbSuspAve.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbSuspAve.Location = New System.Drawing.Point(304, 0)
        Me.rbSuspAve.Name = "rbSuspAve"
        Me.rbSuspAve.Size = New System.Drawing.Size(29, 37)
        Me.rbSuspAve.TabIndex = 67
        Me.rbSuspAve.TabStop = True
        Me.rbSuspAve.Tag = "3"
        '
        'rbSuspGood
        '
        Me.rbSuspGood.Enabled = False
        Me.rbSuspGood.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbSuspGood.Location = New System.Drawing.Point(224, 0)
        Me.rbSuspGood.Name = "rbSuspGood"
        Me.rbSuspGood.Size = New System.Drawing.Size(28, 37)
        Me.rbSuspGood.TabIndex = 66
        Me.rbSuspGood.Tag = "2"
        '
        'rbSuspEx
        '
        Me.rbSuspEx.Enabled = False
        Me.rbSuspEx.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbSuspEx.Location = New System.Drawing.Point(136, 0)
        Me.rbSuspEx.Name = "rbSuspEx"
        Me.rbSuspEx.Size = New System.Drawing.Size(27, 37)
        Me.rbSuspEx.TabIndex = 65
        Me.rbSuspEx.Tag = "1"
        '
        'Label53
        '
        Me.Label53.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label53.ImageAlign = "Default"
        Me.Label53.Location = New System.Drawing.Point(8, 8)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(54, 13)
        Me.Label53.TabIndex = 0
        Me.Label53.Text = "Suspension"
        Me.Label53.TextAlign = "Default"
        '
        'pnlCondTyres
        '
        Me.pnlCondTyres.BackColor = System.Drawing.Color.GhostWhite
        Me.pnlCondTyres.Controls.Add(Me.rbTyreBad)
        Me.pnlCondTyres.Controls.Add(Me.rbTyrePoor)
        Me.pnlCondTyres.Controls.Add(Me.rbTyreAve)
        Me.pnlCondTyres.Controls.Add(Me.rbTyreGood)
        Me.pnlCondTyres.Controls.Add(Me.rbTyreEx)
        Me.pnlCondTyres.Controls.Add(Me.Label52)
        Me.pnlCondTyres.Location = New System.Drawing.Point(16, 208)
        Me.pnlCondTyres.Name = "pnlCondTyres"
        Me.pnlCondTyres.Size = New System.Drawing.Size(504, 37)
        Me.pnlCondTyres.TabIndex = 83
        '
        'rbTyreBad
        '
        Me.rbTyreBad.Enabled = False
        Me.rbTyreBad.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbTyreBad.Location = New System.Drawing.Point(456, 0)
        Me.rbTyreBad.Name = "rbTyreBad"
        Me.rbTyreBad.Size = New System.Drawing.Size(29, 37)
        Me.rbTyreBad.TabIndex = 64
        Me.rbTyreBad.Tag = "5"
        '
        'rbTyrePoor
        '
        Me.rbTyrePoor.Enabled = False
        Me.rbTyrePoor.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbTyrePoor.Location = New System.Drawing.Point(384, 0)
        Me.rbTyrePoor.Name = "rbTyrePoor"
        Me.rbTyrePoor.Size = New System.Drawing.Size(26, 37)
        Me.rbTyrePoor.TabIndex = 63
        Me.rbTyrePoor.Tag = "4"
        '
        'rbTyreAve
        '
        Me.rbTyreAve.Checked = True
        Me.rbTyreAve.Cursor = System.Windows.Forms.Cursors.Default
        Me.rbTyreAve.Enabled = False
        Me.rbTyreAve.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbTyreAve.Location = New System.Drawing.Point(304, 0)
        Me.rbTyreAve.Name = "rbTyreAve"
        Me.rbTyreAve.Size = New System.Drawing.Size(29, 37)
        Me.rbTyreAve.TabIndex = 62
        Me.rbTyreAve.TabStop = True
        Me.rbTyreAve.Tag = "3"
        '
        'rbTyreGood
        '
        Me.rbTyreGood.Enabled = False
        Me.rbTyreGood.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbTyreGood.Location = New System.Drawing.Point(224, 0)
        Me.rbTyreGood.Name = "rbTyreGood"
        Me.rbTyreGood.Size = New System.Drawing.Size(28, 37)
        Me.rbTyreGood.TabIndex = 61
        Me.rbTyreGood.Tag = "2"
        '
        'rbTyreEx
        '
        Me.rbTyreEx.Enabled = False
        Me.rbTyreEx.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbTyreEx.Location = New System.Drawing.Point(136, 0)
        Me.rbTyreEx.Name = "rbTyreEx"
        Me.rbTyreEx.Size = New System.Drawing.Size(27, 37)
        Me.rbTyreEx.TabIndex = 60
        Me.rbTyreEx.Tag = "1"
        '
        'Label52
        '
        Me.Label52.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label52.ImageAlign = "Default"
        Me.Label52.Location = New System.Drawing.Point(8, 8)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(27, 13)
        Me.Label52.TabIndex = 0
        Me.Label52.Text = "Tyres"
        Me.Label52.TextAlign = "Default"
        '
        'pnlCondBrk
        '
        Me.pnlCondBrk.BackColor = System.Drawing.Color.LightYellow
        Me.pnlCondBrk.Controls.Add(Me.rbBrkBad)
        Me.pnlCondBrk.Controls.Add(Me.rbBrkPoor)
        Me.pnlCondBrk.Controls.Add(Me.rbBrkAve)
        Me.pnlCondBrk.Controls.Add(Me.rbBrkGood)
        Me.pnlCondBrk.Controls.Add(Me.rbBrkEx)
        Me.pnlCondBrk.Controls.Add(Me.Label51)
        Me.pnlCondBrk.Location = New System.Drawing.Point(16, 168)
        Me.pnlCondBrk.Name = "pnlCondBrk"
        Me.pnlCondBrk.Size = New System.Drawing.Size(504, 38)
        Me.pnlCondBrk.TabIndex = 77
        '
        'rbBrkBad
        '
        Me.rbBrkBad.Enabled = False
        Me.rbBrkBad.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbBrkBad.Location = New System.Drawing.Point(456, 0)
        Me.rbBrkBad.Name = "rbBrkBad"
        Me.rbBrkBad.Size = New System.Drawing.Size(29, 37)
        Me.rbBrkBad.TabIndex = 59
        Me.rbBrkBad.Tag = "5"
        '
        'rbBrkPoor
        '
        Me.rbBrkPoor.Enabled = False
        Me.rbBrkPoor.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbBrkPoor.Location = New System.Drawing.Point(384, 0)
        Me.rbBrkPoor.Name = "rbBrkPoor"
        Me.rbBrkPoor.Size = New System.Drawing.Size(26, 37)
        Me.rbBrkPoor.TabIndex = 58
        Me.rbBrkPoor.Tag = "4"
        '
        'rbBrkAve
        '
        Me.rbBrkAve.Checked = True
        Me.rbBrkAve.Enabled = False
        Me.rbBrkAve.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbBrkAve.Location = New System.Drawing.Point(304, 0)
        Me.rbBrkAve.Name = "rbBrkAve"
        Me.rbBrkAve.Size = New System.Drawing.Size(29, 37)
        Me.rbBrkAve.TabIndex = 57
        Me.rbBrkAve.TabStop = True
        Me.rbBrkAve.Tag = "3"
        '
        'rbBrkGood
        '
        Me.rbBrkGood.Enabled = False
        Me.rbBrkGood.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbBrkGood.Location = New System.Drawing.Point(224, 0)
        Me.rbBrkGood.Name = "rbBrkGood"
        Me.rbBrkGood.Size = New System.Drawing.Size(28, 37)
        Me.rbBrkGood.TabIndex = 56
        Me.rbBrkGood.Tag = "2"
        '
        'rbBrkEx
        '
        Me.rbBrkEx.Enabled = False
        Me.rbBrkEx.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbBrkEx.Location = New System.Drawing.Point(136, 0)
        Me.rbBrkEx.Name = "rbBrkEx"
        Me.rbBrkEx.Size = New System.Drawing.Size(27, 37)
        Me.rbBrkEx.TabIndex = 55
        Me.rbBrkEx.Tag = "1"
        '
        'Label51
        '
        Me.Label51.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label51.ImageAlign = "Default"
        Me.Label51.Location = New System.Drawing.Point(8, 8)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(32, 13)
        Me.Label51.TabIndex = 0
        Me.Label51.Text = "Brakes"
        Me.Label51.TextAlign = "Default"
        '
        'pnlCondExh
        '
        Me.pnlCondExh.BackColor = System.Drawing.Color.GhostWhite
        Me.pnlCondExh.Controls.Add(Me.rbExhBad)
        Me.pnlCondExh.Controls.Add(Me.rbExhPoor)
        Me.pnlCondExh.Controls.Add(Me.rbExhAve)
        Me.pnlCondExh.Controls.Add(Me.rbExhGood)
        Me.pnlCondExh.Controls.Add(Me.rbExhExcl)
        Me.pnlCondExh.Controls.Add(Me.Label50)
        Me.pnlCondExh.Location = New System.Drawing.Point(16, 128)
        Me.pnlCondExh.Name = "pnlCondExh"
        Me.pnlCondExh.Size = New System.Drawing.Size(504, 37)
        Me.pnlCondExh.TabIndex = 71
        '
        'rbExhBad
        '
        Me.rbExhBad.Enabled = False
        Me.rbExhBad.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbExhBad.Location = New System.Drawing.Point(456, 0)
        Me.rbExhBad.Name = "rbExhBad"
        Me.rbExhBad.Size = New System.Drawing.Size(29, 37)
        Me.rbExhBad.TabIndex = 54
        Me.rbExhBad.Tag = "5"
        '
        'rbExhPoor
        '
        Me.rbExhPoor.Enabled = False
        Me.rbExhPoor.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbExhPoor.Location = New System.Drawing.Point(384, 0)
        Me.rbExhPoor.Name = "rbExhPoor"
        Me.rbExhPoor.Size = New System.Drawing.Size(26, 37)
        Me.rbExhPoor.TabIndex = 53
        Me.rbExhPoor.Tag = "4"
        '
        'rbExhAve
        '
        Me.rbExhAve.Checked = True
        Me.rbExhAve.Enabled = False
        Me.rbExhAve.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbExhAve.Location = New System.Drawing.Point(304, 0)
        Me.rbExhAve.Name = "rbExhAve"
        Me.rbExhAve.Size = New System.Drawing.Size(29, 37)
        Me.rbExhAve.TabIndex = 52
        Me.rbExhAve.TabStop = True
        Me.rbExhAve.Tag = "3"
        '
        'rbExhGood
        '
        Me.rbExhGood.Enabled = False
        Me.rbExhGood.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbExhGood.Location = New System.Drawing.Point(224, 0)
        Me.rbExhGood.Name = "rbExhGood"
        Me.rbExhGood.Size = New System.Drawing.Size(28, 37)
        Me.rbExhGood.TabIndex = 51
        Me.rbExhGood.Tag = "2"
        '
        'rbExhExcl
        '
        Me.rbExhExcl.Enabled = False
        Me.rbExhExcl.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbExhExcl.Location = New System.Drawing.Point(136, 0)
        Me.rbExhExcl.Name = "rbExhExcl"
        Me.rbExhExcl.Size = New System.Drawing.Size(27, 37)
        Me.rbExhExcl.TabIndex = 50
        Me.rbExhExcl.Tag = "1"
        '
        'Label50
        '
        Me.Label50.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label50.ImageAlign = "Default"
        Me.Label50.Location = New System.Drawing.Point(8, 8)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(39, 13)
        Me.Label50.TabIndex = 0
        Me.Label50.Text = "Exhaust"
        Me.Label50.TextAlign = "Default"
        '
        'pnlCondTrans
        '
        Me.pnlCondTrans.BackColor = System.Drawing.Color.LightYellow
        Me.pnlCondTrans.Controls.Add(Me.rbTransBad)
        Me.pnlCondTrans.Controls.Add(Me.rbTransPoor)
        Me.pnlCondTrans.Controls.Add(Me.rbTransAve)
        Me.pnlCondTrans.Controls.Add(Me.rbTransGood)
        Me.pnlCondTrans.Controls.Add(Me.rbTransEx)
        Me.pnlCondTrans.Controls.Add(Me.Label49)
        Me.pnlCondTrans.Location = New System.Drawing.Point(16, 88)
        Me.pnlCondTrans.Name = "pnlCondTrans"
        Me.pnlCondTrans.Size = New System.Drawing.Size(504, 35)
        Me.pnlCondTrans.TabIndex = 65
        '
        'rbTransBad
        '
        Me.rbTransBad.Enabled = False
        Me.rbTransBad.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbTransBad.Location = New System.Drawing.Point(456, 0)
        Me.rbTransBad.Name = "rbTransBad"
        Me.rbTransBad.Size = New System.Drawing.Size(29, 37)
        Me.rbTransBad.TabIndex = 49
        Me.rbTransBad.Tag = "5"
        '
        'rbTransPoor
        '
        Me.rbTransPoor.Enabled = False
        Me.rbTransPoor.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbTransPoor.Location = New System.Drawing.Point(384, 0)
        Me.rbTransPoor.Name = "rbTransPoor"
        Me.rbTransPoor.Size = New System.Drawing.Size(26, 37)
        Me.rbTransPoor.TabIndex = 48
        Me.rbTransPoor.Tag = "4"
        '
        'rbTransAve
        '
        Me.rbTransAve.Checked = True
        Me.rbTransAve.Enabled = False
        Me.rbTransAve.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbTransAve.Location = New System.Drawing.Point(304, 0)
        Me.rbTransAve.Name = "rbTransAve"
        Me.rbTransAve.Size = New System.Drawing.Size(29, 37)
        Me.rbTransAve.TabIndex = 47
        Me.rbTransAve.TabStop = True
        Me.rbTransAve.Tag = "3"
        '
        'rbTransGood
        '
        Me.rbTransGood.Enabled = False
        Me.rbTransGood.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbTransGood.Location = New System.Drawing.Point(224, 0)
        Me.rbTransGood.Name = "rbTransGood"
        Me.rbTransGood.Size = New System.Drawing.Size(28, 37)
        Me.rbTransGood.TabIndex = 46
        Me.rbTransGood.Tag = "2"
        '
        'rbTransEx
        '
        Me.rbTransEx.Enabled = False
        Me.rbTransEx.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbTransEx.Location = New System.Drawing.Point(136, 0)
        Me.rbTransEx.Name = "rbTransEx"
        Me.rbTransEx.Size = New System.Drawing.Size(27, 37)
        Me.rbTransEx.TabIndex = 45
        Me.rbTransEx.Tag = "1"
        '
        'Label49
        '
        Me.Label49.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label49.ImageAlign = "Default"
        Me.Label49.Location = New System.Drawing.Point(8, 8)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(61, 13)
        Me.Label49.TabIndex = 0
        Me.Label49.Text = "Transmission"
        Me.Label49.TextAlign = "Default"
        '
        'Label29
        '
        Me.Label29.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Appearance.Options.UseFont = True
        Me.Label29.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label29.ImageAlign = "Default"
        Me.Label29.Location = New System.Drawing.Point(288, 24)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(47, 13)
        Me.Label29.TabIndex = 16
        Me.Label29.Text = "Average"
        Me.Label29.TextAlign = "MiddleCenter"
        '
        'pnlCondEng
        '
        Me.pnlCondEng.BackColor = System.Drawing.Color.GhostWhite
        Me.pnlCondEng.Controls.Add(Me.rbEngCondBad)
        Me.pnlCondEng.Controls.Add(Me.rbEngCondPoor)
        Me.pnlCondEng.Controls.Add(Me.rbEngCondAvg)
        Me.pnlCondEng.Controls.Add(Me.rbEngConGood)
        Me.pnlCondEng.Controls.Add(Me.rbEngConExc)
        Me.pnlCondEng.Controls.Add(Me.Label27)
        Me.pnlCondEng.Location = New System.Drawing.Point(16, 48)
        Me.pnlCondEng.Name = "pnlCondEng"
        Me.pnlCondEng.Size = New System.Drawing.Size(504, 35)
        Me.pnlCondEng.TabIndex = 59
        '
        'rbEngCondBad
        '
        Me.rbEngCondBad.Enabled = False
        Me.rbEngCondBad.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbEngCondBad.Location = New System.Drawing.Point(456, 0)
        Me.rbEngCondBad.Name = "rbEngCondBad"
        Me.rbEngCondBad.Size = New System.Drawing.Size(29, 37)
        Me.rbEngCondBad.TabIndex = 44
        Me.rbEngCondBad.Tag = "5"
        '
        'rbEngCondPoor
        '
        Me.rbEngCondPoor.Enabled = False
        Me.rbEngCondPoor.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbEngCondPoor.Location = New System.Drawing.Point(384, 0)
        Me.rbEngCondPoor.Name = "rbEngCondPoor"
        Me.rbEngCondPoor.Size = New System.Drawing.Size(26, 37)
        Me.rbEngCondPoor.TabIndex = 43
        Me.rbEngCondPoor.Tag = "4"
        '
        'rbEngCondAvg
        '
        Me.rbEngCondAvg.Checked = True
        Me.rbEngCondAvg.Enabled = False
        Me.rbEngCondAvg.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbEngCondAvg.Location = New System.Drawing.Point(304, 0)
        Me.rbEngCondAvg.Name = "rbEngCondAvg"
        Me.rbEngCondAvg.Size = New System.Drawing.Size(29, 37)
        Me.rbEngCondAvg.TabIndex = 42
        Me.rbEngCondAvg.TabStop = True
        Me.rbEngCondAvg.Tag = "3"
        '
        'rbEngConGood
        '
        Me.rbEngConGood.Enabled = False
        Me.rbEngConGood.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbEngConGood.Location = New System.Drawing.Point(224, 0)
        Me.rbEngConGood.Name = "rbEngConGood"
        Me.rbEngConGood.Size = New System.Drawing.Size(28, 37)
        Me.rbEngConGood.TabIndex = 41
        Me.rbEngConGood.Tag = "2"
        '
        'rbEngConExc
        '
        Me.rbEngConExc.Enabled = False
        Me.rbEngConExc.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbEngConExc.Location = New System.Drawing.Point(136, 0)
        Me.rbEngConExc.Name = "rbEngConExc"
        Me.rbEngConExc.Size = New System.Drawing.Size(27, 37)
        Me.rbEngConExc.TabIndex = 40
        Me.rbEngConExc.Tag = "1"
        '
        'Label27
        '
        Me.Label27.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label27.ImageAlign = "Default"
        Me.Label27.Location = New System.Drawing.Point(8, 8)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(36, 13)
        Me.Label27.TabIndex = 0
        Me.Label27.Text = "Engine:"
        Me.Label27.TextAlign = "Default"
        '
        'gbChecklist
        '
        Me.gbChecklist.BackColor = System.Drawing.Color.White
        Me.gbChecklist.Controls.Add(Me.DmsCheckBox3)
        Me.gbChecklist.Controls.Add(Me.DmsCheckBox19)
        Me.gbChecklist.Controls.Add(Me.DmsCheckBox18)
        Me.gbChecklist.Controls.Add(Me.DmsCheckBox16)
        Me.gbChecklist.Controls.Add(Me.DmsCheckBox15)
        Me.gbChecklist.Controls.Add(Me.DmsCheckBox14)
        Me.gbChecklist.Controls.Add(Me.DmsCheckBox13)
        Me.gbChecklist.Location = New System.Drawing.Point(8, 405)
        Me.gbChecklist.Name = "gbChecklist"
        Me.gbChecklist.Size = New System.Drawing.Size(376, 120)
        Me.gbChecklist.TabIndex = 107
        Me.gbChecklist.TabStop = False
        Me.gbChecklist.Text = "Checklist"
        '
        'DmsCheckBox3
        '
        Me.DmsCheckBox3.Amc = 65
        Me.DmsCheckBox3.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.DmsCheckBox3.DmsDataControl = Nothing
        Me.DmsCheckBox3.enabled = False
        Me.DmsCheckBox3.FlatStyle = "Flat"
        Me.DmsCheckBox3.Location = New System.Drawing.Point(16, 24)
        Me.DmsCheckBox3.Name = "DmsCheckBox3"
        Me.DmsCheckBox3.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox3.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox3.Properties.Caption = "Master Key"
        Me.DmsCheckBox3.RecordName = "Appraisal"
        Me.DmsCheckBox3.Size = New System.Drawing.Size(80, 19)
        Me.DmsCheckBox3.Svmc = 0
        Me.DmsCheckBox3.TabIndex = 33
        Me.DmsCheckBox3.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox3.TextImageRelation = Nothing
        Me.DmsCheckBox3.UseVisualStyleBackColor = False
        Me.DmsCheckBox3.Vmc = 0
        '
        'DmsCheckBox19
        '
        Me.DmsCheckBox19.Amc = 77
        Me.DmsCheckBox19.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.DmsCheckBox19.DmsDataControl = Nothing
        Me.DmsCheckBox19.enabled = False
        Me.DmsCheckBox19.FlatStyle = "Flat"
        Me.DmsCheckBox19.Location = New System.Drawing.Point(16, 88)
        Me.DmsCheckBox19.Name = "DmsCheckBox19"
        Me.DmsCheckBox19.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox19.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox19.Properties.Caption = "Vehicle NOT Involved in any Accidents"
        Me.DmsCheckBox19.RecordName = "Appraisal"
        Me.DmsCheckBox19.Size = New System.Drawing.Size(216, 19)
        Me.DmsCheckBox19.Svmc = 0
        Me.DmsCheckBox19.TabIndex = 36
        Me.DmsCheckBox19.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox19.TextImageRelation = Nothing
        Me.DmsCheckBox19.UseVisualStyleBackColor = False
        Me.DmsCheckBox19.Vmc = 7
        '
        'DmsCheckBox18
        '
        Me.DmsCheckBox18.Amc = 77
        Me.DmsCheckBox18.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.DmsCheckBox18.DmsDataControl = Nothing
        Me.DmsCheckBox18.enabled = False
        Me.DmsCheckBox18.FlatStyle = "Flat"
        Me.DmsCheckBox18.Location = New System.Drawing.Point(240, 24)
        Me.DmsCheckBox18.Name = "DmsCheckBox18"
        Me.DmsCheckBox18.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox18.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox18.Properties.Caption = "Road Tested"
        Me.DmsCheckBox18.RecordName = "Appraisal"
        Me.DmsCheckBox18.Size = New System.Drawing.Size(88, 19)
        Me.DmsCheckBox18.Svmc = 0
        Me.DmsCheckBox18.TabIndex = 39
        Me.DmsCheckBox18.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox18.TextImageRelation = Nothing
        Me.DmsCheckBox18.UseVisualStyleBackColor = False
        Me.DmsCheckBox18.Vmc = 6
        '
        'DmsCheckBox16
        '
        Me.DmsCheckBox16.Amc = 77
        Me.DmsCheckBox16.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.DmsCheckBox16.DmsDataControl = Nothing
        Me.DmsCheckBox16.enabled = False
        Me.DmsCheckBox16.FlatStyle = "Flat"
        Me.DmsCheckBox16.Location = New System.Drawing.Point(240, 56)
        Me.DmsCheckBox16.Name = "DmsCheckBox16"
        Me.DmsCheckBox16.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox16.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox16.Properties.Caption = "Locking Wheel Nuts"
        Me.DmsCheckBox16.RecordName = "Appraisal"
        Me.DmsCheckBox16.Size = New System.Drawing.Size(128, 19)
        Me.DmsCheckBox16.Svmc = 0
        Me.DmsCheckBox16.TabIndex = 38
        Me.DmsCheckBox16.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox16.TextImageRelation = Nothing
        Me.DmsCheckBox16.UseVisualStyleBackColor = False
        Me.DmsCheckBox16.Vmc = 4
        '
        'DmsCheckBox15
        '
        Me.DmsCheckBox15.Amc = 77
        Me.DmsCheckBox15.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.DmsCheckBox15.DmsDataControl = Nothing
        Me.DmsCheckBox15.enabled = False
        Me.DmsCheckBox15.FlatStyle = "Flat"
        Me.DmsCheckBox15.Location = New System.Drawing.Point(112, 56)
        Me.DmsCheckBox15.Name = "DmsCheckBox15"
        Me.DmsCheckBox15.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox15.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox15.Properties.Caption = "Tool Kit"
        Me.DmsCheckBox15.RecordName = "Appraisal"
        Me.DmsCheckBox15.Size = New System.Drawing.Size(84, 19)
        Me.DmsCheckBox15.Svmc = 0
        Me.DmsCheckBox15.TabIndex = 35
        Me.DmsCheckBox15.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox15.TextImageRelation = Nothing
        Me.DmsCheckBox15.UseVisualStyleBackColor = False
        Me.DmsCheckBox15.Vmc = 3
        '
        'DmsCheckBox14
        '
        Me.DmsCheckBox14.Amc = 77
        Me.DmsCheckBox14.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.DmsCheckBox14.DmsDataControl = Nothing
        Me.DmsCheckBox14.enabled = False
        Me.DmsCheckBox14.FlatStyle = "Flat"
        Me.DmsCheckBox14.Location = New System.Drawing.Point(16, 56)
        Me.DmsCheckBox14.Name = "DmsCheckBox14"
        Me.DmsCheckBox14.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox14.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox14.Properties.Caption = "Spare Wheel"
        Me.DmsCheckBox14.RecordName = "Appraisal"
        Me.DmsCheckBox14.Size = New System.Drawing.Size(88, 19)
        Me.DmsCheckBox14.Svmc = 0
        Me.DmsCheckBox14.TabIndex = 34
        Me.DmsCheckBox14.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox14.TextImageRelation = Nothing
        Me.DmsCheckBox14.UseVisualStyleBackColor = False
        Me.DmsCheckBox14.Vmc = 2
        '
        'DmsCheckBox13
        '
        Me.DmsCheckBox13.Amc = 77
        Me.DmsCheckBox13.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.DmsCheckBox13.DmsDataControl = Nothing
        Me.DmsCheckBox13.enabled = False
        Me.DmsCheckBox13.FlatStyle = "Flat"
        Me.DmsCheckBox13.Location = New System.Drawing.Point(112, 24)
        Me.DmsCheckBox13.Name = "DmsCheckBox13"
        Me.DmsCheckBox13.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox13.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox13.Properties.Caption = "Spare Key Working"
        Me.DmsCheckBox13.RecordName = "Appraisal"
        Me.DmsCheckBox13.Size = New System.Drawing.Size(123, 19)
        Me.DmsCheckBox13.Svmc = 0
        Me.DmsCheckBox13.TabIndex = 37
        Me.DmsCheckBox13.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox13.TextImageRelation = Nothing
        Me.DmsCheckBox13.UseVisualStyleBackColor = False
        Me.DmsCheckBox13.Vmc = 1
        '
        'gbReadings
        '
        Me.gbReadings.BackColor = System.Drawing.Color.White
        Me.gbReadings.Controls.Add(Me.DmsTextBox4)
        Me.gbReadings.Controls.Add(Me.Label68)
        Me.gbReadings.Controls.Add(Me.DmsTextBox8)
        Me.gbReadings.Controls.Add(Me.Label60)
        Me.gbReadings.Controls.Add(Me.dmsTxtOsr)
        Me.gbReadings.Controls.Add(Me.dmsTxtOsf)
        Me.gbReadings.Controls.Add(Me.dmsTxtNsr)
        Me.gbReadings.Controls.Add(Me.dmsTxtNsf)
        Me.gbReadings.Controls.Add(Me.Label64)
        Me.gbReadings.Controls.Add(Me.Label63)
        Me.gbReadings.Controls.Add(Me.Label62)
        Me.gbReadings.Controls.Add(Me.Label61)
        Me.gbReadings.Controls.Add(Me.Label65)
        Me.gbReadings.Location = New System.Drawing.Point(8, 8)
        Me.gbReadings.Name = "gbReadings"
        Me.gbReadings.Size = New System.Drawing.Size(376, 152)
        Me.gbReadings.TabIndex = 52
        Me.gbReadings.TabStop = False
        Me.gbReadings.Text = "Readings/Measurements"
        '
        'DmsTextBox4
        '
        Me.DmsTextBox4.Amc = 74
        Me.DmsTextBox4.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox4.Appearance.Options.UseFont = True
    End Sub

End Class
