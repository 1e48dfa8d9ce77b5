Partial Class frmClockCard
    Inherits TalvoTia.frmDmsBase

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        '
        'DmsTextBox72
        '
        Me.DmsTextBox72.Vmc = 1
        Me.DmsTextBox72.WordWrap = False
        '
        'Label18
        '
        Me.Label18.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Appearance.Options.UseFont = True
        Me.Label18.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label18.ImageAlign = Nothing
        Me.Label18.Location = New System.Drawing.Point(11, 318)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(16, 12)
        Me.Label18.TabIndex = 92
        Me.Label18.Text = "Pay"
        Me.Label18.TextAlign = Nothing
        '
        'btnAddNonProductive
        '
        Me.btnAddNonProductive.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.btnAddNonProductive.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnAddNonProductive.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAddNonProductive.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnAddNonProductive.Appearance.Options.UseBackColor = True
        Me.btnAddNonProductive.Appearance.Options.UseFont = True
        Me.btnAddNonProductive.Appearance.Options.UseForeColor = True
        Me.btnAddNonProductive.DefaultButton = False
        Me.btnAddNonProductive.DmsDataControl = Nothing
        Me.btnAddNonProductive.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAddNonProductive.Location = New System.Drawing.Point(1560, 433)
        Me.btnAddNonProductive.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnAddNonProductive.Name = "btnAddNonProductive"
        Me.btnAddNonProductive.Size = New System.Drawing.Size(112, 26)
        Me.btnAddNonProductive.TabIndex = 101
        Me.btnAddNonProductive.Text = "Add Non Productive"
        Me.btnAddNonProductive.UseVisualStyleBackColor = False
        '
        'btnDeleteLine
        '
        Me.btnDeleteLine.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.btnDeleteLine.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnDeleteLine.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDeleteLine.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnDeleteLine.Appearance.Options.UseBackColor = True
        Me.btnDeleteLine.Appearance.Options.UseFont = True
        Me.btnDeleteLine.Appearance.Options.UseForeColor = True
        Me.btnDeleteLine.DefaultButton = False
        Me.btnDeleteLine.DmsDataControl = Nothing
        Me.btnDeleteLine.Enabled = False
        Me.btnDeleteLine.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDeleteLine.Location = New System.Drawing.Point(1560, 401)
        Me.btnDeleteLine.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnDeleteLine.Name = "btnDeleteLine"
        Me.btnDeleteLine.Size = New System.Drawing.Size(112, 26)
        Me.btnDeleteLine.TabIndex = 102
        Me.btnDeleteLine.Text = "Delete Line"
        Me.btnDeleteLine.UseVisualStyleBackColor = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.GroupBox1.Appearance.Options.UseBackColor = True
        Me.GroupBox1.Controls.Add(Me.DmsTextBox80)
        Me.GroupBox1.Controls.Add(Me.DmsTextBox73)
        Me.GroupBox1.Controls.Add(Me.DmsTextBox74)
        Me.GroupBox1.Controls.Add(Me.DmsTextBox75)
        Me.GroupBox1.Controls.Add(Me.DmsTextBox76)
        Me.GroupBox1.Controls.Add(Me.DmsTextBox77)
        Me.GroupBox1.Controls.Add(Me.DmsTextBox78)
        Me.GroupBox1.Controls.Add(Me.Label19)
        Me.GroupBox1.Controls.Add(Me.Label20)
        Me.GroupBox1.Controls.Add(Me.DmsTextBox79)
        Me.GroupBox1.Controls.Add(Me.Label21)
        Me.GroupBox1.Controls.Add(Me.Label22)
        Me.GroupBox1.Controls.Add(Me.Label23)
        Me.GroupBox1.Controls.Add(Me.Label24)
        Me.GroupBox1.Controls.Add(Me.Label25)
        Me.GroupBox1.Controls.Add(Me.btnViewBonus)
        Me.GroupBox1.Location = New System.Drawing.Point(1205, 84)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox1.Size = New System.Drawing.Size(238, 251)
        Me.GroupBox1.TabIndex = 103
        Me.GroupBox1.Text = "Pay Month to Date"
        '
        'DmsTextBox80
        '
        Me.DmsTextBox80.AIPrompt = ""
        Me.DmsTextBox80.Amc = 3
        Me.DmsTextBox80.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox80.Appearance.Options.UseFont = True
        Me.DmsTextBox80.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox80.DmsDataControl = Nothing
        Me.DmsTextBox80.Enabled = False
        Me.DmsTextBox80.HintText = ""
        Me.DmsTextBox80.IsModified = False
        Me.DmsTextBox80.IsSage = False
        Me.DmsTextBox80.Location = New System.Drawing.Point(8, 27)
        Me.DmsTextBox80.MultiLine = False
        Me.DmsTextBox80.MultiLineSeperator = "ü"
        Me.DmsTextBox80.Name = "DmsTextBox80"
        Me.DmsTextBox80.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox80.Password = False
        Me.DmsTextBox80.ReadOnly = False
        Me.DmsTextBox80.RecordName = "Bonus"
        Me.DmsTextBox80.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DmsTextBox80.SelectionStart = 0
        Me.DmsTextBox80.Size = New System.Drawing.Size(217, 24)
        Me.DmsTextBox80.Svmc = 0
        Me.DmsTextBox80.TabIndex = 106
        Me.DmsTextBox80.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox80.Vmc = 0
        Me.DmsTextBox80.WordWrap = False
        '
        'DmsTextBox73
        '
        Me.DmsTextBox73.AIPrompt = ""
        Me.DmsTextBox73.Amc = 10
        Me.DmsTextBox73.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox73.Appearance.Options.UseFont = True
        Me.DmsTextBox73.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox73.DmsDataControl = Nothing
        Me.DmsTextBox73.Enabled = False
        Me.DmsTextBox73.HintText = ""
        Me.DmsTextBox73.IsModified = False
        Me.DmsTextBox73.IsSage = False
        Me.DmsTextBox73.Location = New System.Drawing.Point(110, 215)
        Me.DmsTextBox73.MultiLine = False
        Me.DmsTextBox73.MultiLineSeperator = "ü"
        Me.DmsTextBox73.Name = "DmsTextBox73"
        Me.DmsTextBox73.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox73.Password = False
        Me.DmsTextBox73.ReadOnly = False
        Me.DmsTextBox73.RecordName = "Bonus"
        Me.DmsTextBox73.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DmsTextBox73.SelectionStart = 0
        Me.DmsTextBox73.Size = New System.Drawing.Size(48, 24)
        Me.DmsTextBox73.Svmc = 0
        Me.DmsTextBox73.TabIndex = 33
        Me.DmsTextBox73.Type = DorleVo.DmsTextBox.DataType.Numeric
        Me.DmsTextBox73.Vmc = 0
        Me.DmsTextBox73.WordWrap = False
        '
        'DmsTextBox74
        '
        Me.DmsTextBox74.AIPrompt = ""
        Me.DmsTextBox74.Amc = 9
        Me.DmsTextBox74.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox74.Appearance.Options.UseFont = True
        Me.DmsTextBox74.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox74.DmsDataControl = Nothing
        Me.DmsTextBox74.Enabled = False
        Me.DmsTextBox74.HintText = ""
        Me.DmsTextBox74.IsModified = False
        Me.DmsTextBox74.IsSage = False
        Me.DmsTextBox74.Location = New System.Drawing.Point(110, 181)
        Me.DmsTextBox74.MultiLine = False
        Me.DmsTextBox74.MultiLineSeperator = "ü"
        Me.DmsTextBox74.Name = "DmsTextBox74"
        Me.DmsTextBox74.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox74.Password = False
        Me.DmsTextBox74.ReadOnly = False
        Me.DmsTextBox74.RecordName = "Bonus"
        Me.DmsTextBox74.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DmsTextBox74.SelectionStart = 0
        Me.DmsTextBox74.Size = New System.Drawing.Size(48, 24)
        Me.DmsTextBox74.Svmc = 0
        Me.DmsTextBox74.TabIndex = 32
        Me.DmsTextBox74.Type = DorleVo.DmsTextBox.DataType.Numeric
        Me.DmsTextBox74.Vmc = 0
        Me.DmsTextBox74.WordWrap = False
        '
        'DmsTextBox75
        '
        Me.DmsTextBox75.AIPrompt = ""
        Me.DmsTextBox75.Amc = 8
        Me.DmsTextBox75.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox75.Appearance.Options.UseFont = True
        Me.DmsTextBox75.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox75.DmsDataControl = Nothing
        Me.DmsTextBox75.Enabled = False
        Me.DmsTextBox75.HintText = ""
        Me.DmsTextBox75.IsModified = False
        Me.DmsTextBox75.IsSage = False
        Me.DmsTextBox75.Location = New System.Drawing.Point(110, 146)
        Me.DmsTextBox75.MultiLine = False
        Me.DmsTextBox75.MultiLineSeperator = "ü"
        Me.DmsTextBox75.Name = "DmsTextBox75"
        Me.DmsTextBox75.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox75.Password = False
        Me.DmsTextBox75.ReadOnly = False
        Me.DmsTextBox75.RecordName = "Bonus"
        Me.DmsTextBox75.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DmsTextBox75.SelectionStart = 0
        Me.DmsTextBox75.Size = New System.Drawing.Size(48, 24)
        Me.DmsTextBox75.Svmc = 0
        Me.DmsTextBox75.TabIndex = 31
        Me.DmsTextBox75.Type = DorleVo.DmsTextBox.DataType.Numeric
        Me.DmsTextBox75.Vmc = 0
        Me.DmsTextBox75.WordWrap = False
        '
        'DmsTextBox76
        '
        Me.DmsTextBox76.AIPrompt = ""
        Me.DmsTextBox76.Amc = 7
        Me.DmsTextBox76.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox76.Appearance.Options.UseFont = True
        Me.DmsTextBox76.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox76.DmsDataControl = Nothing
        Me.DmsTextBox76.Enabled = False
        Me.DmsTextBox76.HintText = ""
        Me.DmsTextBox76.IsModified = False
        Me.DmsTextBox76.IsSage = False
        Me.DmsTextBox76.Location = New System.Drawing.Point(169, 112)
        Me.DmsTextBox76.MultiLine = False
        Me.DmsTextBox76.MultiLineSeperator = "ü"
        Me.DmsTextBox76.Name = "DmsTextBox76"
        Me.DmsTextBox76.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox76.Password = False
        Me.DmsTextBox76.ReadOnly = False
        Me.DmsTextBox76.RecordName = "Bonus"
        Me.DmsTextBox76.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DmsTextBox76.SelectionStart = 0
        Me.DmsTextBox76.Size = New System.Drawing.Size(56, 24)
        Me.DmsTextBox76.Svmc = 0
        Me.DmsTextBox76.TabIndex = 30
        Me.DmsTextBox76.Type = DorleVo.DmsTextBox.DataType.Numeric
        Me.DmsTextBox76.Vmc = 0
        Me.DmsTextBox76.WordWrap = False
        '
        'DmsTextBox77
        '
        Me.DmsTextBox77.AIPrompt = ""
        Me.DmsTextBox77.Amc = 6
        Me.DmsTextBox77.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox77.Appearance.Options.UseFont = True
        Me.DmsTextBox77.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox77.DmsDataControl = Nothing
        Me.DmsTextBox77.Enabled = False
        Me.DmsTextBox77.HintText = ""
        Me.DmsTextBox77.IsModified = False
        Me.DmsTextBox77.IsSage = False
        Me.DmsTextBox77.Location = New System.Drawing.Point(110, 112)
        Me.DmsTextBox77.MultiLine = False
        Me.DmsTextBox77.MultiLineSeperator = "ü"
        Me.DmsTextBox77.Name = "DmsTextBox77"
        Me.DmsTextBox77.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox77.Password = False
        Me.DmsTextBox77.ReadOnly = False
        Me.DmsTextBox77.RecordName = "Bonus"
        Me.DmsTextBox77.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DmsTextBox77.SelectionStart = 0
        Me.DmsTextBox77.Size = New System.Drawing.Size(48, 24)
        Me.DmsTextBox77.Svmc = 0
        Me.DmsTextBox77.TabIndex = 29
        Me.DmsTextBox77.Type = DorleVo.DmsTextBox.DataType.Numeric
        Me.DmsTextBox77.Vmc = 0
        Me.DmsTextBox77.WordWrap = False
        '
        'DmsTextBox78
        '
        Me.DmsTextBox78.AIPrompt = ""
        Me.DmsTextBox78.Amc = 5
        Me.DmsTextBox78.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox78.Appearance.Options.UseFont = True
        Me.DmsTextBox78.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox78.DmsDataControl = Nothing
        Me.DmsTextBox78.Enabled = False
        Me.DmsTextBox78.HintText = ""
        Me.DmsTextBox78.IsModified = False
        Me.DmsTextBox78.IsSage = False
        Me.DmsTextBox78.Location = New System.Drawing.Point(169, 80)
        Me.DmsTextBox78.MultiLine = False
        Me.DmsTextBox78.MultiLineSeperator = "ü"
        Me.DmsTextBox78.Name = "DmsTextBox78"
        Me.DmsTextBox78.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox78.Password = False
        Me.DmsTextBox78.ReadOnly = False
        Me.DmsTextBox78.RecordName = "Bonus"
        Me.DmsTextBox78.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DmsTextBox78.SelectionStart = 0
        Me.DmsTextBox78.Size = New System.Drawing.Size(56, 24)
        Me.DmsTextBox78.Svmc = 0
        Me.DmsTextBox78.TabIndex = 28
        Me.DmsTextBox78.Type = DorleVo.DmsTextBox.DataType.Numeric
        Me.DmsTextBox78.Vmc = 0
        Me.DmsTextBox78.WordWrap = False
        '
        'Label19
        '
        Me.Label19.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Appearance.Options.UseFont = True
        Me.Label19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label19.ImageAlign = Nothing
        Me.Label19.Location = New System.Drawing.Point(181, 59)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(20, 12)
        Me.Label19.TabIndex = 27
        Me.Label19.Text = "Time"
        Me.Label19.TextAlign = "MiddleRight"
        '
        'Label20
        '
        Me.Label20.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Appearance.Options.UseFont = True
        Me.Label20.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label20.ImageAlign = Nothing
        Me.Label20.Location = New System.Drawing.Point(121, 59)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(24, 12)
        Me.Label20.TabIndex = 26
        Me.Label20.Text = "Value"
        Me.Label20.TextAlign = "MiddleRight"
        '
        'DmsTextBox79
        '
        Me.DmsTextBox79.AIPrompt = ""
        Me.DmsTextBox79.Amc = 4
        Me.DmsTextBox79.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox79.Appearance.Options.UseFont = True
        Me.DmsTextBox79.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox79.DmsDataControl = Nothing
        Me.DmsTextBox79.Enabled = False
        Me.DmsTextBox79.HintText = ""
        Me.DmsTextBox79.IsModified = False
        Me.DmsTextBox79.IsSage = False
        Me.DmsTextBox79.Location = New System.Drawing.Point(110, 80)
        Me.DmsTextBox79.MultiLine = False
        Me.DmsTextBox79.MultiLineSeperator = "ü"
        Me.DmsTextBox79.Name = "DmsTextBox79"
        Me.DmsTextBox79.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox79.Password = False
        Me.DmsTextBox79.ReadOnly = False
        Me.DmsTextBox79.RecordName = "Bonus"
        Me.DmsTextBox79.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DmsTextBox79.SelectionStart = 0
        Me.DmsTextBox79.Size = New System.Drawing.Size(48, 24)
        Me.DmsTextBox79.Svmc = 0
        Me.DmsTextBox79.TabIndex = 25
        Me.DmsTextBox79.Type = DorleVo.DmsTextBox.DataType.Numeric
        Me.DmsTextBox79.Vmc = 0
        Me.DmsTextBox79.WordWrap = False
        '
        'Label21
        '
        Me.Label21.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Appearance.Options.UseFont = True
        Me.Label21.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label21.ImageAlign = Nothing
        Me.Label21.Location = New System.Drawing.Point(8, 220)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(51, 12)
        Me.Label21.TabIndex = 24
        Me.Label21.Text = "Gross Value"
        Me.Label21.TextAlign = Nothing
        '
        'Label22
        '
        Me.Label22.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Appearance.Options.UseFont = True
        Me.Label22.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.Label22.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label22.ImageAlign = Nothing
        Me.Label22.Location = New System.Drawing.Point(8, 186)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(99, 12)
        Me.Label22.TabIndex = 23
        Me.Label22.Text = "Miscellaneous Value"
        Me.Label22.TextAlign = Nothing
        '
        'Label23
        '
        Me.Label23.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Appearance.Options.UseFont = True
        Me.Label23.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label23.ImageAlign = Nothing
        Me.Label23.Location = New System.Drawing.Point(8, 152)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(52, 12)
        Me.Label23.TabIndex = 22
        Me.Label23.Text = "Bonus Value"
        Me.Label23.TextAlign = Nothing
        '
        'Label24
        '
        Me.Label24.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Appearance.Options.UseFont = True
        Me.Label24.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.Label24.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label24.ImageAlign = Nothing
        Me.Label24.Location = New System.Drawing.Point(8, 118)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(99, 12)
        Me.Label24.TabIndex = 21
        Me.Label24.Text = "Total Non Productive"
        Me.Label24.TextAlign = Nothing
        '
        'Label25
        '
        Me.Label25.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Appearance.Options.UseFont = True
        Me.Label25.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.Label25.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label25.ImageAlign = Nothing
        Me.Label25.Location = New System.Drawing.Point(8, 84)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(78, 12)
        Me.Label25.TabIndex = 20
        Me.Label25.Text = "Total Productive "
        Me.Label25.TextAlign = Nothing
        '
        'btnViewBonus
        '
        Me.btnViewBonus.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnViewBonus.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnViewBonus.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnViewBonus.Appearance.Options.UseBackColor = True
        Me.btnViewBonus.Appearance.Options.UseFont = True
        Me.btnViewBonus.Appearance.Options.UseForeColor = True
        Me.btnViewBonus.DefaultButton = False
        Me.btnViewBonus.DmsDataControl = Nothing
        Me.btnViewBonus.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnViewBonus.Location = New System.Drawing.Point(169, 146)
        Me.btnViewBonus.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnViewBonus.Name = "btnViewBonus"
        Me.btnViewBonus.Size = New System.Drawing.Size(56, 24)
        Me.btnViewBonus.TabIndex = 105
        Me.btnViewBonus.Text = "View"
        Me.btnViewBonus.UseVisualStyleBackColor = False
        '
        'grpClockings
        '
        Me.grpClockings.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.grpClockings.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.grpClockings.Appearance.Options.UseBackColor = True
        Me.grpClockings.Controls.Add(Me.TabControl1)
        Me.grpClockings.Location = New System.Drawing.Point(9, 401)
        Me.grpClockings.Name = "grpClockings"
        Me.grpClockings.Padding = New System.Windows.Forms.Padding(2)
        Me.grpClockings.Size = New System.Drawing.Size(1527, 276)
        Me.grpClockings.TabIndex = 104
        Me.grpClockings.Text = "Analysis"
        '
        'lblSignedOff
        '
        Me.lblSignedOff.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSignedOff.Appearance.ForeColor = System.Drawing.Color.Red
        Me.lblSignedOff.Appearance.Options.UseFont = True
        Me.lblSignedOff.Appearance.Options.UseForeColor = True
        Me.lblSignedOff.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSignedOff.ImageAlign = Nothing
        Me.lblSignedOff.Location = New System.Drawing.Point(1462, 304)
        Me.lblSignedOff.Name = "lblSignedOff"
        Me.lblSignedOff.Size = New System.Drawing.Size(0, 20)
        Me.lblSignedOff.TabIndex = 105
        Me.lblSignedOff.TextAlign = Nothing
        '
        'GroupControl1
        '
        Me.GroupControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.GroupControl1.Appearance.Options.UseBackColor = True
        Me.GroupControl1.Controls.Add(Me.BtnAddClocking7)
        Me.GroupControl1.Controls.Add(Me.BtnAddClocking6)
        Me.GroupControl1.Controls.Add(Me.BtnAddClocking5)
        Me.GroupControl1.Controls.Add(Me.BtnAddClocking4)
        Me.GroupControl1.Controls.Add(Me.BtnAddClocking3)
        Me.GroupControl1.Controls.Add(Me.BtnAddClocking2)
        Me.GroupControl1.Controls.Add(Me.BtnAddClocking1)
        Me.GroupControl1.Controls.Add(Me.Label10)
        Me.GroupControl1.Controls.Add(Me.tblDay1)
        Me.GroupControl1.Controls.Add(Me.lblSignedOff)
        Me.GroupControl1.Controls.Add(Me.tblDay7)
        Me.GroupControl1.Controls.Add(Me.tblDay6)
        Me.GroupControl1.Controls.Add(Me.tblDay5)
        Me.GroupControl1.Controls.Add(Me.tblDay4)
        Me.GroupControl1.Controls.Add(Me.GroupBox1)
        Me.GroupControl1.Controls.Add(Me.tblDay3)
        Me.GroupControl1.Controls.Add(Me.tblDay2)
        Me.GroupControl1.Controls.Add(Me.Label3)
        Me.GroupControl1.Controls.Add(Me.Label4)
        Me.GroupControl1.Controls.Add(Me.Label5)
        Me.GroupControl1.Controls.Add(Me.Label6)
        Me.GroupControl1.Controls.Add(Me.DmsTextBox65)
        Me.GroupControl1.Controls.Add(Me.Label7)
        Me.GroupControl1.Controls.Add(Me.Label8)
        Me.GroupControl1.Controls.Add(Me.DmsTextBox66)
        Me.GroupControl1.Controls.Add(Me.Label9)
        Me.GroupControl1.Controls.Add(Me.DmsTextBox2)
        Me.GroupControl1.Controls.Add(Me.DmsTextBox67)
        Me.GroupControl1.Controls.Add(Me.DmsTextBox3)
        Me.GroupControl1.Controls.Add(Me.DmsTextBox68)
        Me.GroupControl1.Controls.Add(Me.DmsTextBox4)
        Me.GroupControl1.Controls.Add(Me.DmsTextBox69)
        Me.GroupControl1.Controls.Add(Me.DmsTextBox5)
        Me.GroupControl1.Controls.Add(Me.DmsTextBox70)
        Me.GroupControl1.Controls.Add(Me.DmsTextBox6)
        Me.GroupControl1.Controls.Add(Me.DmsTextBox71)
        Me.GroupControl1.Controls.Add(Me.DmsTextBox7)
        Me.GroupControl1.Controls.Add(Me.DmsTextBox72)
        Me.GroupControl1.Controls.Add(Me.DmsTextBox8)
        Me.GroupControl1.Controls.Add(Me.Label18)
        Me.GroupControl1.Controls.Add(Me.Label11)
        Me.GroupControl1.Controls.Add(Me.Label12)
        Me.GroupControl1.Controls.Add(Me.DmsTextBox9)
        Me.GroupControl1.Controls.Add(Me.DmsTextBox10)
        Me.GroupControl1.Controls.Add(Me.DmsTextBox57)
        Me.GroupControl1.Controls.Add(Me.DmsTextBox11)
        Me.GroupControl1.Controls.Add(Me.DmsTextBox58)
        Me.GroupControl1.Controls.Add(Me.DmsTextBox12)
        Me.GroupControl1.Controls.Add(Me.DmsTextBox59)
        Me.GroupControl1.Controls.Add(Me.DmsTextBox13)
        Me.GroupControl1.Controls.Add(Me.DmsTextBox60)
        Me.GroupControl1.Controls.Add(Me.DmsTextBox14)
        Me.GroupControl1.Controls.Add(Me.DmsTextBox61)
        Me.GroupControl1.Controls.Add(Me.DmsTextBox15)
        Me.GroupControl1.Controls.Add(Me.DmsTextBox62)
        Me.GroupControl1.Controls.Add(Me.DmsTextBox22)
        Me.GroupControl1.Controls.Add(Me.DmsTextBox63)
        Me.GroupControl1.Controls.Add(Me.DmsTextBox21)
        Me.GroupControl1.Controls.Add(Me.DmsTextBox64)
        Me.GroupControl1.Controls.Add(Me.DmsTextBox20)
        Me.GroupControl1.Controls.Add(Me.Label17)
        Me.GroupControl1.Controls.Add(Me.DmsTextBox19)
        Me.GroupControl1.Controls.Add(Me.DmsTextBox49)
        Me.GroupControl1.Controls.Add(Me.DmsTextBox18)
        Me.GroupControl1.Controls.Add(Me.DmsTextBox50)
        Me.GroupControl1.Controls.Add(Me.DmsTextBox17)
        Me.GroupControl1.Controls.Add(Me.DmsTextBox51)
        Me.GroupControl1.Controls.Add(Me.DmsTextBox16)
        Me.GroupControl1.Controls.Add(Me.DmsTextBox52)
        Me.GroupControl1.Controls.Add(Me.DmsTextBox29)
        Me.GroupControl1.Controls.Add(Me.DmsTextBox53)
        Me.GroupControl1.Controls.Add(Me.DmsTextBox28)
        Me.GroupControl1.Controls.Add(Me.DmsTextBox54)
        Me.GroupControl1.Controls.Add(Me.DmsTextBox27)
        Me.GroupControl1.Controls.Add(Me.DmsTextBox55)
        Me.GroupControl1.Controls.Add(Me.DmsTextBox26)
        Me.GroupControl1.Controls.Add(Me.DmsTextBox56)
        Me.GroupControl1.Controls.Add(Me.DmsTextBox25)
        Me.GroupControl1.Controls.Add(Me.Label16)
        Me.GroupControl1.Controls.Add(Me.DmsTextBox24)
        Me.GroupControl1.Controls.Add(Me.DmsTextBox41)
        Me.GroupControl1.Controls.Add(Me.DmsTextBox23)
        Me.GroupControl1.Controls.Add(Me.DmsTextBox42)
        Me.GroupControl1.Controls.Add(Me.Label13)
        Me.GroupControl1.Controls.Add(Me.DmsTextBox43)
        Me.GroupControl1.Controls.Add(Me.DmsTextBox32)
        Me.GroupControl1.Controls.Add(Me.DmsTextBox44)
        Me.GroupControl1.Controls.Add(Me.DmsTextBox31)
        Me.GroupControl1.Controls.Add(Me.DmsTextBox45)
        Me.GroupControl1.Controls.Add(Me.DmsTextBox30)
        Me.GroupControl1.Controls.Add(Me.DmsTextBox46)
        Me.GroupControl1.Controls.Add(Me.Label14)
        Me.GroupControl1.Controls.Add(Me.DmsTextBox47)
        Me.GroupControl1.Controls.Add(Me.DmsTextBox33)
        Me.GroupControl1.Controls.Add(Me.DmsTextBox48)
        Me.GroupControl1.Controls.Add(Me.DmsTextBox34)
        Me.GroupControl1.Controls.Add(Me.Label15)
        Me.GroupControl1.Controls.Add(Me.DmsTextBox35)
        Me.GroupControl1.Controls.Add(Me.DmsTextBox40)
        Me.GroupControl1.Controls.Add(Me.DmsTextBox36)
        Me.GroupControl1.Controls.Add(Me.DmsTextBox39)
        Me.GroupControl1.Controls.Add(Me.DmsTextBox37)
        Me.GroupControl1.Controls.Add(Me.DmsTextBox38)
        Me.GroupControl1.Location = New System.Drawing.Point(9, 55)
        Me.GroupControl1.Name = "GroupControl1"
    End Sub

End Class
