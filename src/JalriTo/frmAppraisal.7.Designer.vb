Partial Class frmAppraisal
    Inherits TalvoTia.frmDmsBase

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        '
        'DmsTextBox12
        '
        Me.DmsTextBox12.Appearance.Options.UseFont = True
        Me.DmsTextBox12.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox12.DmsDataControl = Nothing
        Me.DmsTextBox12.HintText = ""
        Me.DmsTextBox12.IsModified = False
        Me.DmsTextBox12.IsSage = False
        Me.DmsTextBox12.Location = New System.Drawing.Point(12, 505)
        Me.DmsTextBox12.MultiLine = True
        Me.DmsTextBox12.MultiLineSeperator = "ü"
        Me.DmsTextBox12.Name = "DmsTextBox12"
        Me.DmsTextBox12.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox12.Password = False
        Me.DmsTextBox12.ReadOnly = False
        Me.DmsTextBox12.RecordName = "Appraisal"
        Me.DmsTextBox12.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DmsTextBox12.SelectionStart = 0
        Me.DmsTextBox12.Size = New System.Drawing.Size(524, 37)
        Me.DmsTextBox12.Svmc = 0
        Me.DmsTextBox12.TabIndex = 123
        Me.DmsTextBox12.Type = DorleVo.DmsTextBox.DataType.MultiLinestring
        Me.DmsTextBox12.Vmc = 0
        Me.DmsTextBox12.WordWrap = False
        '
        'txtCommentOnAnnotation
        '
        Me.txtCommentOnAnnotation.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtCommentOnAnnotation.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCommentOnAnnotation.Location = New System.Drawing.Point(542, 368)
        Me.txtCommentOnAnnotation.Multiline = True
        Me.txtCommentOnAnnotation.Name = "txtCommentOnAnnotation"
        Me.txtCommentOnAnnotation.Size = New System.Drawing.Size(776, 52)
        Me.txtCommentOnAnnotation.TabIndex = 128
        Me.txtCommentOnAnnotation.Visible = False
        '
        'Label58
        '
        Me.Label58.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label58.ImageAlign = Nothing
        Me.Label58.Location = New System.Drawing.Point(12, 483)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(143, 13)
        Me.Label58.TabIndex = 121
        Me.Label58.Text = "General Inspection Comments"
        Me.Label58.TextAlign = Nothing
        '
        'dmsBtnDelSelected
        '
        Me.dmsBtnDelSelected.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.dmsBtnDelSelected.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dmsBtnDelSelected.Appearance.ForeColor = System.Drawing.Color.Black
        Me.dmsBtnDelSelected.Appearance.Options.UseBackColor = True
        Me.dmsBtnDelSelected.Appearance.Options.UseFont = True
        Me.dmsBtnDelSelected.Appearance.Options.UseForeColor = True
        Me.dmsBtnDelSelected.DefaultButton = False
        Me.dmsBtnDelSelected.DmsDataControl = Nothing
        Me.dmsBtnDelSelected.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.dmsBtnDelSelected.Location = New System.Drawing.Point(917, 460)
        Me.dmsBtnDelSelected.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.dmsBtnDelSelected.Name = "dmsBtnDelSelected"
        Me.dmsBtnDelSelected.Size = New System.Drawing.Size(96, 24)
        Me.dmsBtnDelSelected.TabIndex = 126
        Me.dmsBtnDelSelected.Text = "Delete Selected"
        Me.dmsBtnDelSelected.UseVisualStyleBackColor = False
        '
        'lvwAnnotation
        '
        Me.lvwAnnotation.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvwAnnotation.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lvwAnnotation.CheckBoxes = True
        Me.lvwAnnotation.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.item, Me.annotation, Me.txt})
        Me.lvwAnnotation.FullRowSelect = True
        Me.lvwAnnotation.HideSelection = False
        Me.lvwAnnotation.Location = New System.Drawing.Point(542, 9)
        Me.lvwAnnotation.Name = "lvwAnnotation"
        Me.lvwAnnotation.Size = New System.Drawing.Size(772, 413)
        Me.lvwAnnotation.TabIndex = 122
        Me.lvwAnnotation.UseCompatibleStateImageBehavior = False
        Me.lvwAnnotation.View = System.Windows.Forms.View.Details
        '
        'Item
        '
        Me.item.Text = "Item No"
        Me.item.Width = 51
        '
        'Annotation
        '
        Me.annotation.Text = "Annotation"
        Me.annotation.Width = 148
        '
        'txt
        '
        Me.txt.Text = "Comments"
        Me.txt.Width = 213
        '
        'dmsBtnStartOver
        '
        Me.dmsBtnStartOver.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.dmsBtnStartOver.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dmsBtnStartOver.Appearance.ForeColor = System.Drawing.Color.Black
        Me.dmsBtnStartOver.Appearance.Options.UseBackColor = True
        Me.dmsBtnStartOver.Appearance.Options.UseFont = True
        Me.dmsBtnStartOver.Appearance.Options.UseForeColor = True
        Me.dmsBtnStartOver.DefaultButton = False
        Me.dmsBtnStartOver.DmsDataControl = Nothing
        Me.dmsBtnStartOver.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.dmsBtnStartOver.Location = New System.Drawing.Point(813, 460)
        Me.dmsBtnStartOver.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.dmsBtnStartOver.Name = "dmsBtnStartOver"
        Me.dmsBtnStartOver.Size = New System.Drawing.Size(96, 24)
        Me.dmsBtnStartOver.TabIndex = 124
        Me.dmsBtnStartOver.Text = "Start Over"
        Me.dmsBtnStartOver.UseVisualStyleBackColor = False
        '
        'dmsBtnQuickUndo
        '
        Me.dmsBtnQuickUndo.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.dmsBtnQuickUndo.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dmsBtnQuickUndo.Appearance.ForeColor = System.Drawing.Color.Black
        Me.dmsBtnQuickUndo.Appearance.Options.UseBackColor = True
        Me.dmsBtnQuickUndo.Appearance.Options.UseFont = True
        Me.dmsBtnQuickUndo.Appearance.Options.UseForeColor = True
        Me.dmsBtnQuickUndo.DefaultButton = False
        Me.dmsBtnQuickUndo.DmsDataControl = Nothing
        Me.dmsBtnQuickUndo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.dmsBtnQuickUndo.Location = New System.Drawing.Point(709, 460)
        Me.dmsBtnQuickUndo.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.dmsBtnQuickUndo.Name = "dmsBtnQuickUndo"
        Me.dmsBtnQuickUndo.Size = New System.Drawing.Size(96, 24)
        Me.dmsBtnQuickUndo.TabIndex = 125
        Me.dmsBtnQuickUndo.Text = "Undo Last"
        Me.dmsBtnQuickUndo.UseVisualStyleBackColor = False
        '
        'pnlCarCondition
        '
        Me.pnlCarCondition.Controls.Add(Me.pbCar)
        Me.pnlCarCondition.Location = New System.Drawing.Point(9, 9)
        Me.pnlCarCondition.Name = "pnlCarCondition"
        Me.pnlCarCondition.Size = New System.Drawing.Size(524, 474)
        Me.pnlCarCondition.TabIndex = 127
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
        Me.tpVehDetsCont.Appearance.PageClient.BackColor = System.Drawing.Color.White
        Me.tpVehDetsCont.Appearance.PageClient.Options.UseBackColor = True
        Me.tpVehDetsCont.AutoScroll = True
        Me.tpVehDetsCont.Controls.Add(Me.gbAttachments)
        Me.tpVehDetsCont.Controls.Add(Me.gbOverallAssessment)
        Me.tpVehDetsCont.Controls.Add(Me.gbChecklist)
        Me.tpVehDetsCont.Controls.Add(Me.gbReadings)
        Me.tpVehDetsCont.Name = "tpVehDetsCont"
        Me.tpVehDetsCont.Size = New System.Drawing.Size(1328, 538)
        Me.tpVehDetsCont.Text = "Condition (Dets)"
        '
        'gbAttachments
        '
        Me.gbAttachments.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.gbAttachments.Appearance.Options.UseBackColor = True
        Me.gbAttachments.Controls.Add(Me.DmsNewFileLibrary1)
        Me.gbAttachments.Location = New System.Drawing.Point(9, 168)
        Me.gbAttachments.Name = "gbAttachments"
        Me.gbAttachments.Padding = New System.Windows.Forms.Padding(2)
        Me.gbAttachments.Size = New System.Drawing.Size(376, 190)
        Me.gbAttachments.TabIndex = 112
        Me.gbAttachments.Text = "Attached Documents/Images"
        '
        'DmsNewFileLibrary1
        '
        Me.DmsNewFileLibrary1.DefaultDescription = Nothing
        Me.DmsNewFileLibrary1.DescriptionWidth = 172
        Me.DmsNewFileLibrary1.DisplayFirstDocument = False
        Me.DmsNewFileLibrary1.FileContext = DorleVo.DmsNewFileLibrary.NavigatorFile.None
        Me.DmsNewFileLibrary1.Location = New System.Drawing.Point(10, 23)
        Me.DmsNewFileLibrary1.Name = "DmsNewFileLibrary1"
        Me.DmsNewFileLibrary1.Size = New System.Drawing.Size(361, 164)
        Me.DmsNewFileLibrary1.TabIndex = 0
        Me.DmsNewFileLibrary1.TypeWidth = 60
        '
        'gbOverallAssessment
        '
        Me.gbOverallAssessment.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.gbOverallAssessment.Appearance.Options.UseBackColor = True
        Me.gbOverallAssessment.Controls.Add(Me.rdgEngine)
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
        Me.gbOverallAssessment.Controls.Add(Me.rdgTransmission)
        Me.gbOverallAssessment.Controls.Add(Me.rdgExhaust)
        Me.gbOverallAssessment.Controls.Add(Me.rdgBrakes)
        Me.gbOverallAssessment.Controls.Add(Me.rdgTyres)
        Me.gbOverallAssessment.Controls.Add(Me.rdgSuspension)
        Me.gbOverallAssessment.Controls.Add(Me.rdgElectrics)
        Me.gbOverallAssessment.Controls.Add(Me.rdgInterior)
        Me.gbOverallAssessment.Location = New System.Drawing.Point(393, 9)
        Me.gbOverallAssessment.Name = "gbOverallAssessment"
        Me.gbOverallAssessment.Padding = New System.Windows.Forms.Padding(2)
        Me.gbOverallAssessment.Size = New System.Drawing.Size(560, 508)
        Me.gbOverallAssessment.TabIndex = 110
        Me.gbOverallAssessment.Text = "Overall Assessment"
        '
        'rdgEngine
        '
        Me.rdgEngine.Location = New System.Drawing.Point(112, 49)
        Me.rdgEngine.Name = "rdgEngine"
        Me.rdgEngine.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.rdgEngine.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(), New DevExpress.XtraEditors.Controls.RadioGroupItem(), New DevExpress.XtraEditors.Controls.RadioGroupItem(), New DevExpress.XtraEditors.Controls.RadioGroupItem(), New DevExpress.XtraEditors.Controls.RadioGroupItem()})
        Me.rdgEngine.Size = New System.Drawing.Size(417, 37)
        Me.rdgEngine.TabIndex = 106
        '
        'Label66
        '
        Me.Label66.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.Appearance.Options.UseFont = True
        Me.Label66.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label66.ImageAlign = Nothing
        Me.Label66.Location = New System.Drawing.Point(471, 27)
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
        Me.Label46.ImageAlign = Nothing
        Me.Label46.Location = New System.Drawing.Point(385, 27)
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
        Me.Label45.ImageAlign = Nothing
        Me.Label45.Location = New System.Drawing.Point(221, 27)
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
        Me.Label42.ImageAlign = Nothing
        Me.Label42.Location = New System.Drawing.Point(131, 27)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(52, 13)
        Me.Label42.TabIndex = 102
        Me.Label42.Text = "Excellent"
        Me.Label42.TextAlign = "MiddleCenter"
        '
        'pnlCondInt
        '
        Me.pnlCondInt.Appearance.BackColor = System.Drawing.Color.LightYellow
        Me.pnlCondInt.Appearance.Options.UseBackColor = True
        Me.pnlCondInt.Controls.Add(Me.Label55)
        Me.pnlCondInt.Location = New System.Drawing.Point(16, 328)
        Me.pnlCondInt.Name = "pnlCondInt"
        Me.pnlCondInt.Size = New System.Drawing.Size(78, 37)
        Me.pnlCondInt.TabIndex = 101
        '
        'Label55
        '
        Me.Label55.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label55.ImageAlign = Nothing
        Me.Label55.Location = New System.Drawing.Point(8, 8)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(40, 13)
        Me.Label55.TabIndex = 0
        Me.Label55.Text = "Interior:"
        Me.Label55.TextAlign = Nothing
        '
        'pnlCondElec
        '
        Me.pnlCondElec.Appearance.BackColor = System.Drawing.Color.GhostWhite
        Me.pnlCondElec.Appearance.Options.UseBackColor = True
        Me.pnlCondElec.Controls.Add(Me.Label54)
        Me.pnlCondElec.Location = New System.Drawing.Point(16, 288)
        Me.pnlCondElec.Name = "pnlCondElec"
        Me.pnlCondElec.Size = New System.Drawing.Size(78, 37)
        Me.pnlCondElec.TabIndex = 95
        '
        'Label54
        '
        Me.Label54.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label54.ImageAlign = Nothing
        Me.Label54.Location = New System.Drawing.Point(8, 8)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(39, 13)
        Me.Label54.TabIndex = 0
        Me.Label54.Text = "Electrics"
        Me.Label54.TextAlign = Nothing
        '
        'pnlCondSusp
        '
        Me.pnlCondSusp.Appearance.BackColor = System.Drawing.Color.LightYellow
        Me.pnlCondSusp.Appearance.Options.UseBackColor = True
        Me.pnlCondSusp.Controls.Add(Me.Label53)
        Me.pnlCondSusp.Location = New System.Drawing.Point(16, 248)
        Me.pnlCondSusp.Name = "pnlCondSusp"
        Me.pnlCondSusp.Size = New System.Drawing.Size(78, 37)
        Me.pnlCondSusp.TabIndex = 89
        '
        'Label53
        '
        Me.Label53.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label53.ImageAlign = Nothing
        Me.Label53.Location = New System.Drawing.Point(8, 8)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(54, 13)
        Me.Label53.TabIndex = 0
        Me.Label53.Text = "Suspension"
        Me.Label53.TextAlign = Nothing
        '
        'pnlCondTyres
        '
        Me.pnlCondTyres.Appearance.BackColor = System.Drawing.Color.GhostWhite
        Me.pnlCondTyres.Appearance.Options.UseBackColor = True
        Me.pnlCondTyres.Controls.Add(Me.Label52)
        Me.pnlCondTyres.Location = New System.Drawing.Point(16, 208)
        Me.pnlCondTyres.Name = "pnlCondTyres"
        Me.pnlCondTyres.Size = New System.Drawing.Size(78, 37)
        Me.pnlCondTyres.TabIndex = 83
        '
        'Label52
        '
        Me.Label52.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label52.ImageAlign = Nothing
        Me.Label52.Location = New System.Drawing.Point(8, 8)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(27, 13)
        Me.Label52.TabIndex = 0
        Me.Label52.Text = "Tyres"
        Me.Label52.TextAlign = Nothing
        '
        'pnlCondBrk
        '
        Me.pnlCondBrk.Appearance.BackColor = System.Drawing.Color.LightYellow
        Me.pnlCondBrk.Appearance.Options.UseBackColor = True
        Me.pnlCondBrk.Controls.Add(Me.Label51)
        Me.pnlCondBrk.Location = New System.Drawing.Point(16, 168)
        Me.pnlCondBrk.Name = "pnlCondBrk"
        Me.pnlCondBrk.Size = New System.Drawing.Size(78, 37)
        Me.pnlCondBrk.TabIndex = 77
        '
        'Label51
        '
        Me.Label51.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label51.ImageAlign = Nothing
        Me.Label51.Location = New System.Drawing.Point(8, 8)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(32, 13)
        Me.Label51.TabIndex = 0
        Me.Label51.Text = "Brakes"
        Me.Label51.TextAlign = Nothing
        '
        'pnlCondExh
        '
        Me.pnlCondExh.Appearance.BackColor = System.Drawing.Color.GhostWhite
        Me.pnlCondExh.Appearance.Options.UseBackColor = True
        Me.pnlCondExh.Controls.Add(Me.Label50)
        Me.pnlCondExh.Location = New System.Drawing.Point(16, 128)
        Me.pnlCondExh.Name = "pnlCondExh"
        Me.pnlCondExh.Size = New System.Drawing.Size(78, 37)
        Me.pnlCondExh.TabIndex = 71
        '
        'Label50
        '
        Me.Label50.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label50.ImageAlign = Nothing
        Me.Label50.Location = New System.Drawing.Point(8, 8)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(39, 13)
        Me.Label50.TabIndex = 0
        Me.Label50.Text = "Exhaust"
        Me.Label50.TextAlign = Nothing
        '
        'pnlCondTrans
        '
        Me.pnlCondTrans.Appearance.BackColor = System.Drawing.Color.LightYellow
        Me.pnlCondTrans.Appearance.Options.UseBackColor = True
        Me.pnlCondTrans.Controls.Add(Me.Label49)
        Me.pnlCondTrans.Location = New System.Drawing.Point(16, 88)
        Me.pnlCondTrans.Name = "pnlCondTrans"
        Me.pnlCondTrans.Size = New System.Drawing.Size(78, 37)
        Me.pnlCondTrans.TabIndex = 65
        '
        'Label49
        '
        Me.Label49.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label49.ImageAlign = Nothing
        Me.Label49.Location = New System.Drawing.Point(8, 8)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(61, 13)
        Me.Label49.TabIndex = 0
        Me.Label49.Text = "Transmission"
        Me.Label49.TextAlign = Nothing
        '
        'Label29
        '
        Me.Label29.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Appearance.Options.UseFont = True
        Me.Label29.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label29.ImageAlign = Nothing
        Me.Label29.Location = New System.Drawing.Point(295, 27)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(47, 13)
        Me.Label29.TabIndex = 16
        Me.Label29.Text = "Average"
        Me.Label29.TextAlign = "MiddleCenter"
        '
        'pnlCondEng
        '
        Me.pnlCondEng.Appearance.BackColor = System.Drawing.Color.GhostWhite
        Me.pnlCondEng.Appearance.Options.UseBackColor = True
        Me.pnlCondEng.Controls.Add(Me.Label27)
        Me.pnlCondEng.Location = New System.Drawing.Point(16, 48)
        Me.pnlCondEng.Name = "pnlCondEng"
        Me.pnlCondEng.Size = New System.Drawing.Size(78, 37)
        Me.pnlCondEng.TabIndex = 59
        '
        'Label27
        '
        Me.Label27.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label27.ImageAlign = Nothing
        Me.Label27.Location = New System.Drawing.Point(8, 8)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(32, 13)
        Me.Label27.TabIndex = 0
        Me.Label27.Text = "Engine"
        Me.Label27.TextAlign = Nothing
        '
        'rdgTransmission
        '
        Me.rdgTransmission.Location = New System.Drawing.Point(112, 89)
        Me.rdgTransmission.Name = "rdgTransmission"
        Me.rdgTransmission.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.rdgTransmission.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(), New DevExpress.XtraEditors.Controls.RadioGroupItem(), New DevExpress.XtraEditors.Controls.RadioGroupItem(), New DevExpress.XtraEditors.Controls.RadioGroupItem(), New DevExpress.XtraEditors.Controls.RadioGroupItem()})
        Me.rdgTransmission.Size = New System.Drawing.Size(417, 37)
        Me.rdgTransmission.TabIndex = 113
        '
        'rdgExhaust
        '
        Me.rdgExhaust.Location = New System.Drawing.Point(112, 129)
        Me.rdgExhaust.Name = "rdgExhaust"
        Me.rdgExhaust.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.rdgExhaust.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(), New DevExpress.XtraEditors.Controls.RadioGroupItem(), New DevExpress.XtraEditors.Controls.RadioGroupItem(), New DevExpress.XtraEditors.Controls.RadioGroupItem(), New DevExpress.XtraEditors.Controls.RadioGroupItem()})
        Me.rdgExhaust.Size = New System.Drawing.Size(417, 37)
        Me.rdgExhaust.TabIndex = 114
        '
        'rdgBrakes
        '
        Me.rdgBrakes.Location = New System.Drawing.Point(112, 169)
        Me.rdgBrakes.Name = "rdgBrakes"
        Me.rdgBrakes.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.rdgBrakes.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(), New DevExpress.XtraEditors.Controls.RadioGroupItem(), New DevExpress.XtraEditors.Controls.RadioGroupItem(), New DevExpress.XtraEditors.Controls.RadioGroupItem(), New DevExpress.XtraEditors.Controls.RadioGroupItem()})
        Me.rdgBrakes.Size = New System.Drawing.Size(417, 37)
        Me.rdgBrakes.TabIndex = 115
        '
        'rdgTyres
        '
        Me.rdgTyres.Location = New System.Drawing.Point(112, 209)
        Me.rdgTyres.Name = "rdgTyres"
        Me.rdgTyres.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.rdgTyres.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(), New DevExpress.XtraEditors.Controls.RadioGroupItem(), New DevExpress.XtraEditors.Controls.RadioGroupItem(), New DevExpress.XtraEditors.Controls.RadioGroupItem(), New DevExpress.XtraEditors.Controls.RadioGroupItem()})
        Me.rdgTyres.Size = New System.Drawing.Size(417, 37)
        Me.rdgTyres.TabIndex = 116
        '
        'rdgSuspension
        '
        Me.rdgSuspension.Location = New System.Drawing.Point(112, 249)
        Me.rdgSuspension.Name = "rdgSuspension"
        Me.rdgSuspension.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.rdgSuspension.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(), New DevExpress.XtraEditors.Controls.RadioGroupItem(), New DevExpress.XtraEditors.Controls.RadioGroupItem(), New DevExpress.XtraEditors.Controls.RadioGroupItem(), New DevExpress.XtraEditors.Controls.RadioGroupItem()})
        Me.rdgSuspension.Size = New System.Drawing.Size(417, 37)
        Me.rdgSuspension.TabIndex = 117
        '
        'rdgElectrics
        '
        Me.rdgElectrics.Location = New System.Drawing.Point(112, 289)
        Me.rdgElectrics.Name = "rdgElectrics"
        Me.rdgElectrics.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.rdgElectrics.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(), New DevExpress.XtraEditors.Controls.RadioGroupItem(), New DevExpress.XtraEditors.Controls.RadioGroupItem(), New DevExpress.XtraEditors.Controls.RadioGroupItem(), New DevExpress.XtraEditors.Controls.RadioGroupItem()})
        Me.rdgElectrics.Size = New System.Drawing.Size(417, 37)
        Me.rdgElectrics.TabIndex = 118
        '
        'rdgInterior
        '
        Me.rdgInterior.Location = New System.Drawing.Point(112, 329)
        Me.rdgInterior.Name = "rdgInterior"
        Me.rdgInterior.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.rdgInterior.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(), New DevExpress.XtraEditors.Controls.RadioGroupItem(), New DevExpress.XtraEditors.Controls.RadioGroupItem(), New DevExpress.XtraEditors.Controls.RadioGroupItem(), New DevExpress.XtraEditors.Controls.RadioGroupItem()})
        Me.rdgInterior.Size = New System.Drawing.Size(417, 37)
        Me.rdgInterior.TabIndex = 119
        '
        'gbChecklist
        '
        Me.gbChecklist.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.gbChecklist.Appearance.Options.UseBackColor = True
        Me.gbChecklist.Controls.Add(Me.DmsCheckBox3)
        Me.gbChecklist.Controls.Add(Me.DmsCheckBox19)
        Me.gbChecklist.Controls.Add(Me.DmsCheckBox18)
        Me.gbChecklist.Controls.Add(Me.DmsCheckBox16)
        Me.gbChecklist.Controls.Add(Me.DmsCheckBox15)
        Me.gbChecklist.Controls.Add(Me.DmsCheckBox14)
        Me.gbChecklist.Controls.Add(Me.DmsCheckBox13)
        Me.gbChecklist.Location = New System.Drawing.Point(12, 364)
        Me.gbChecklist.Name = "gbChecklist"
        Me.gbChecklist.Padding = New System.Windows.Forms.Padding(2)
        Me.gbChecklist.Size = New System.Drawing.Size(376, 153)
        Me.gbChecklist.TabIndex = 111
        Me.gbChecklist.Text = "Checklist"
        '
        'DmsCheckBox3
        '
        Me.DmsCheckBox3.Amc = 65
        Me.DmsCheckBox3.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.DmsCheckBox3.DmsDataControl = Nothing
        Me.DmsCheckBox3.enabled = True
        Me.DmsCheckBox3.FlatStyle = "Flat"
        Me.DmsCheckBox3.Location = New System.Drawing.Point(16, 32)
        Me.DmsCheckBox3.Name = "DmsCheckBox3"
        Me.DmsCheckBox3.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox3.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox3.Properties.Appearance.Options.UseForeColor = True
        Me.DmsCheckBox3.Properties.Caption = "Master Key"
        Me.DmsCheckBox3.RecordName = "Appraisal"
        Me.DmsCheckBox3.Size = New System.Drawing.Size(80, 19)
        Me.DmsCheckBox3.Svmc = 0
        Me.DmsCheckBox3.TabIndex = 115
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
        Me.DmsCheckBox19.enabled = True
        Me.DmsCheckBox19.FlatStyle = "Flat"
        Me.DmsCheckBox19.Location = New System.Drawing.Point(16, 96)
        Me.DmsCheckBox19.Name = "DmsCheckBox19"
        Me.DmsCheckBox19.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox19.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox19.Properties.Appearance.Options.UseForeColor = True
        Me.DmsCheckBox19.Properties.Caption = "Vehicle NOT Involved in any Accidents"
        Me.DmsCheckBox19.RecordName = "Appraisal"
        Me.DmsCheckBox19.Size = New System.Drawing.Size(216, 19)
        Me.DmsCheckBox19.Svmc = 0
        Me.DmsCheckBox19.TabIndex = 121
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
        Me.DmsCheckBox18.enabled = True
        Me.DmsCheckBox18.FlatStyle = "Flat"
        Me.DmsCheckBox18.Location = New System.Drawing.Point(240, 32)
        Me.DmsCheckBox18.Name = "DmsCheckBox18"
        Me.DmsCheckBox18.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox18.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox18.Properties.Appearance.Options.UseForeColor = True
        Me.DmsCheckBox18.Properties.Caption = "Road Tested"
        Me.DmsCheckBox18.RecordName = "Appraisal"
        Me.DmsCheckBox18.Size = New System.Drawing.Size(88, 19)
        Me.DmsCheckBox18.Svmc = 0
        Me.DmsCheckBox18.TabIndex = 117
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
        Me.DmsCheckBox16.enabled = True
        Me.DmsCheckBox16.FlatStyle = "Flat"
        Me.DmsCheckBox16.Location = New System.Drawing.Point(240, 64)
        Me.DmsCheckBox16.Name = "DmsCheckBox16"
        Me.DmsCheckBox16.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox16.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox16.Properties.Appearance.Options.UseForeColor = True
        Me.DmsCheckBox16.Properties.Caption = "Locking Wheel Nuts"
        Me.DmsCheckBox16.RecordName = "Appraisal"
        Me.DmsCheckBox16.Size = New System.Drawing.Size(128, 19)
        Me.DmsCheckBox16.Svmc = 0
        Me.DmsCheckBox16.TabIndex = 120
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
        Me.DmsCheckBox15.enabled = True
        Me.DmsCheckBox15.FlatStyle = "Flat"
        Me.DmsCheckBox15.Location = New System.Drawing.Point(112, 64)
        Me.DmsCheckBox15.Name = "DmsCheckBox15"
        Me.DmsCheckBox15.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox15.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox15.Properties.Appearance.Options.UseForeColor = True
        Me.DmsCheckBox15.Properties.Caption = "Tool Kit"
        Me.DmsCheckBox15.RecordName = "Appraisal"
        Me.DmsCheckBox15.Size = New System.Drawing.Size(84, 19)
        Me.DmsCheckBox15.Svmc = 0
        Me.DmsCheckBox15.TabIndex = 119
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
        Me.DmsCheckBox14.enabled = True
        Me.DmsCheckBox14.FlatStyle = "Flat"
        Me.DmsCheckBox14.Location = New System.Drawing.Point(16, 64)
        Me.DmsCheckBox14.Name = "DmsCheckBox14"
        Me.DmsCheckBox14.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox14.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox14.Properties.Appearance.Options.UseForeColor = True
        Me.DmsCheckBox14.Properties.Caption = "Spare Wheel"
        Me.DmsCheckBox14.RecordName = "Appraisal"
        Me.DmsCheckBox14.Size = New System.Drawing.Size(88, 19)
        Me.DmsCheckBox14.Svmc = 0
        Me.DmsCheckBox14.TabIndex = 118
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
        Me.DmsCheckBox13.enabled = True
        Me.DmsCheckBox13.FlatStyle = "Flat"
        Me.DmsCheckBox13.Location = New System.Drawing.Point(112, 32)
        Me.DmsCheckBox13.Name = "DmsCheckBox13"
        Me.DmsCheckBox13.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox13.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox13.Properties.Appearance.Options.UseForeColor = True
        Me.DmsCheckBox13.Properties.Caption = "Spare Key Working"
        Me.DmsCheckBox13.RecordName = "Appraisal"
        Me.DmsCheckBox13.Size = New System.Drawing.Size(123, 19)
        Me.DmsCheckBox13.Svmc = 0
        Me.DmsCheckBox13.TabIndex = 116
        Me.DmsCheckBox13.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox13.TextImageRelation = Nothing
        Me.DmsCheckBox13.UseVisualStyleBackColor = False
        Me.DmsCheckBox13.Vmc = 1
        '
        'gbReadings
        '
        Me.gbReadings.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.gbReadings.Appearance.Options.UseBackColor = True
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
        Me.gbReadings.Location = New System.Drawing.Point(9, 9)
        Me.gbReadings.Name = "gbReadings"
        Me.gbReadings.Padding = New System.Windows.Forms.Padding(2)
        Me.gbReadings.Size = New System.Drawing.Size(376, 152)
        Me.gbReadings.TabIndex = 109
        Me.gbReadings.Text = "Readings/Measurements"
        '
        'DmsTextBox4
        '
        Me.DmsTextBox4.AIPrompt = ""
        Me.DmsTextBox4.Amc = 74
        Me.DmsTextBox4.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox4.Appearance.Options.UseFont = True
        Me.DmsTextBox4.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox4.DmsDataControl = Nothing
        Me.DmsTextBox4.HintText = ""
        Me.DmsTextBox4.IsModified = False
        Me.DmsTextBox4.IsSage = False
        Me.DmsTextBox4.Location = New System.Drawing.Point(56, 112)
        Me.DmsTextBox4.MultiLine = False
        Me.DmsTextBox4.MultiLineSeperator = "ü"
        Me.DmsTextBox4.Name = "DmsTextBox4"
        Me.DmsTextBox4.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox4.Password = False
        Me.DmsTextBox4.ReadOnly = False
        Me.DmsTextBox4.RecordName = "Appraisal"
        Me.DmsTextBox4.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DmsTextBox4.SelectionStart = 0
        Me.DmsTextBox4.Size = New System.Drawing.Size(48, 24)
        Me.DmsTextBox4.Svmc = 0
        Me.DmsTextBox4.TabIndex = 113
        Me.DmsTextBox4.Type = DorleVo.DmsTextBox.DataType.[Integer]
        Me.DmsTextBox4.Vmc = 5
        Me.DmsTextBox4.WordWrap = False
        '
        'Label68
        '
        Me.Label68.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label68.ImageAlign = Nothing
        Me.Label68.Location = New System.Drawing.Point(18, 118)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(28, 13)
        Me.Label68.TabIndex = 33
        Me.Label68.Text = "Spare"
        Me.Label68.TextAlign = Nothing
        '
        'DmsTextBox8
        '
        Me.DmsTextBox8.AIPrompt = ""
        Me.DmsTextBox8.Amc = 78
        Me.DmsTextBox8.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DmsTextBox8.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox8.Appearance.Options.UseFont = True
        Me.DmsTextBox8.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox8.DmsDataControl = Nothing
        Me.DmsTextBox8.HintText = ""
        Me.DmsTextBox8.IsModified = False
        Me.DmsTextBox8.IsSage = False
        Me.DmsTextBox8.Location = New System.Drawing.Point(211, 48)
        Me.DmsTextBox8.MultiLine = True
        Me.DmsTextBox8.MultiLineSeperator = "ü"
        Me.DmsTextBox8.Name = "DmsTextBox8"
        Me.DmsTextBox8.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox8.Password = False
        Me.DmsTextBox8.ReadOnly = False
        Me.DmsTextBox8.RecordName = "Appraisal"
        Me.DmsTextBox8.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DmsTextBox8.SelectionStart = 0
        Me.DmsTextBox8.Size = New System.Drawing.Size(157, 99)
        Me.DmsTextBox8.Svmc = 0
        Me.DmsTextBox8.TabIndex = 114
        Me.DmsTextBox8.Type = DorleVo.DmsTextBox.DataType.MultiLinestring
        Me.DmsTextBox8.Vmc = 0
        Me.DmsTextBox8.WordWrap = False
        '
        'Label60
        '
        Me.Label60.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.Appearance.Options.UseFont = True
        Me.Label60.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label60.ImageAlign = Nothing
        Me.Label60.Location = New System.Drawing.Point(14, 24)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(140, 13)
        Me.Label60.TabIndex = 23
        Me.Label60.Text = "Tyres Tread Depth (mm):"
        Me.Label60.TextAlign = Nothing
        '
        'dmsTxtOsr
        '
        Me.dmsTxtOsr.AIPrompt = ""
        Me.dmsTxtOsr.Amc = 74
        Me.dmsTxtOsr.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dmsTxtOsr.Appearance.Options.UseFont = True
        Me.dmsTxtOsr.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.dmsTxtOsr.DmsDataControl = Nothing
        Me.dmsTxtOsr.HintText = ""
        Me.dmsTxtOsr.IsModified = False
        Me.dmsTxtOsr.IsSage = False
        Me.dmsTxtOsr.Location = New System.Drawing.Point(147, 80)
        Me.dmsTxtOsr.MultiLine = False
        Me.dmsTxtOsr.MultiLineSeperator = "ü"
        Me.dmsTxtOsr.Name = "dmsTxtOsr"
        Me.dmsTxtOsr.Padding = New System.Windows.Forms.Padding(1)
        Me.dmsTxtOsr.Password = False
        Me.dmsTxtOsr.ReadOnly = False
        Me.dmsTxtOsr.RecordName = "Appraisal"
        Me.dmsTxtOsr.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.dmsTxtOsr.SelectionStart = 0
        Me.dmsTxtOsr.Size = New System.Drawing.Size(48, 24)
        Me.dmsTxtOsr.Svmc = 0
        Me.dmsTxtOsr.TabIndex = 112
        Me.dmsTxtOsr.Type = DorleVo.DmsTextBox.DataType.[Integer]
        Me.dmsTxtOsr.Vmc = 4
        Me.dmsTxtOsr.WordWrap = False
        '
        'dmsTxtOsf
        '
        Me.dmsTxtOsf.AIPrompt = ""
        Me.dmsTxtOsf.Amc = 74
        Me.dmsTxtOsf.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dmsTxtOsf.Appearance.Options.UseFont = True
        Me.dmsTxtOsf.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.dmsTxtOsf.DmsDataControl = Nothing
        Me.dmsTxtOsf.HintText = ""
        Me.dmsTxtOsf.IsModified = False
        Me.dmsTxtOsf.IsSage = False
        Me.dmsTxtOsf.Location = New System.Drawing.Point(147, 48)
        Me.dmsTxtOsf.MultiLine = False
        Me.dmsTxtOsf.MultiLineSeperator = "ü"
        Me.dmsTxtOsf.Name = "dmsTxtOsf"
        Me.dmsTxtOsf.Padding = New System.Windows.Forms.Padding(1)
        Me.dmsTxtOsf.Password = False
        Me.dmsTxtOsf.ReadOnly = False
        Me.dmsTxtOsf.RecordName = "Appraisal"
        Me.dmsTxtOsf.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.dmsTxtOsf.SelectionStart = 0
    End Sub

End Class
