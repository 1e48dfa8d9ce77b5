Imports EvlaTo

Partial Class frmClockCard
    Inherits TalvoTia.frmDmsBase

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        '
        'DmsTextBox43
        '
        Me.DmsTextBox43.Password = False
        Me.DmsTextBox43.ReadOnly = False
        Me.DmsTextBox43.RecordName = "ClockCardTots"
        Me.DmsTextBox43.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DmsTextBox43.SelectionStart = CType(0, Object)
        Me.DmsTextBox43.Size = New System.Drawing.Size(40, 20)
        Me.DmsTextBox43.Svmc = 0
        Me.DmsTextBox43.TabIndex = 68
        Me.DmsTextBox43.Type = DorleVo.DmsTextBox.DataType.NumericMoney
        Me.DmsTextBox43.Vmc = 6
        Me.DmsTextBox43.WordWrap = False
        '
        'DmsTextBox44
        '
        Me.DmsTextBox44.AIPrompt = ""
        Me.DmsTextBox44.Amc = 5
        Me.DmsTextBox44.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox44.Appearance.Options.UseFont = True
        Me.DmsTextBox44.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox44.DmsDataControl = Nothing
        Me.DmsTextBox44.Enabled = False
        Me.DmsTextBox44.HintText = ""
        Me.DmsTextBox44.IsModified = False
        Me.DmsTextBox44.IsSage = False
        Me.DmsTextBox44.Location = New System.Drawing.Point(705, 227)
        Me.DmsTextBox44.MultiLine = False
        Me.DmsTextBox44.MultiLineSeperator = "ü"
        Me.DmsTextBox44.Name = "DmsTextBox44"
        Me.DmsTextBox44.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox44.Password = False
        Me.DmsTextBox44.ReadOnly = False
        Me.DmsTextBox44.RecordName = "ClockCardTots"
        Me.DmsTextBox44.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DmsTextBox44.SelectionStart = CType(0, Object)
        Me.DmsTextBox44.Size = New System.Drawing.Size(40, 20)
        Me.DmsTextBox44.Svmc = 0
        Me.DmsTextBox44.TabIndex = 67
        Me.DmsTextBox44.Type = DorleVo.DmsTextBox.DataType.NumericMoney
        Me.DmsTextBox44.Vmc = 5
        Me.DmsTextBox44.WordWrap = False
        '
        'DmsTextBox45
        '
        Me.DmsTextBox45.AIPrompt = ""
        Me.DmsTextBox45.Amc = 5
        Me.DmsTextBox45.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox45.Appearance.Options.UseFont = True
        Me.DmsTextBox45.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox45.DmsDataControl = Nothing
        Me.DmsTextBox45.Enabled = False
        Me.DmsTextBox45.HintText = ""
        Me.DmsTextBox45.IsModified = False
        Me.DmsTextBox45.IsSage = False
        Me.DmsTextBox45.Location = New System.Drawing.Point(557, 227)
        Me.DmsTextBox45.MultiLine = False
        Me.DmsTextBox45.MultiLineSeperator = "ü"
        Me.DmsTextBox45.Name = "DmsTextBox45"
        Me.DmsTextBox45.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox45.Password = False
        Me.DmsTextBox45.ReadOnly = False
        Me.DmsTextBox45.RecordName = "ClockCardTots"
        Me.DmsTextBox45.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DmsTextBox45.SelectionStart = CType(0, Object)
        Me.DmsTextBox45.Size = New System.Drawing.Size(40, 20)
        Me.DmsTextBox45.Svmc = 0
        Me.DmsTextBox45.TabIndex = 66
        Me.DmsTextBox45.Type = DorleVo.DmsTextBox.DataType.NumericMoney
        Me.DmsTextBox45.Vmc = 4
        Me.DmsTextBox45.WordWrap = False
        '
        'DmsTextBox46
        '
        Me.DmsTextBox46.AIPrompt = ""
        Me.DmsTextBox46.Amc = 5
        Me.DmsTextBox46.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox46.Appearance.Options.UseFont = True
        Me.DmsTextBox46.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox46.DmsDataControl = Nothing
        Me.DmsTextBox46.Enabled = False
        Me.DmsTextBox46.HintText = ""
        Me.DmsTextBox46.IsModified = False
        Me.DmsTextBox46.IsSage = False
        Me.DmsTextBox46.Location = New System.Drawing.Point(409, 227)
        Me.DmsTextBox46.MultiLine = False
        Me.DmsTextBox46.MultiLineSeperator = "ü"
        Me.DmsTextBox46.Name = "DmsTextBox46"
        Me.DmsTextBox46.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox46.Password = False
        Me.DmsTextBox46.ReadOnly = False
        Me.DmsTextBox46.RecordName = "ClockCardTots"
        Me.DmsTextBox46.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DmsTextBox46.SelectionStart = CType(0, Object)
        Me.DmsTextBox46.Size = New System.Drawing.Size(40, 20)
        Me.DmsTextBox46.Svmc = 0
        Me.DmsTextBox46.TabIndex = 65
        Me.DmsTextBox46.Type = DorleVo.DmsTextBox.DataType.NumericMoney
        Me.DmsTextBox46.Vmc = 3
        Me.DmsTextBox46.WordWrap = False
        '
        'DmsTextBox47
        '
        Me.DmsTextBox47.AIPrompt = ""
        Me.DmsTextBox47.Amc = 5
        Me.DmsTextBox47.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox47.Appearance.Options.UseFont = True
        Me.DmsTextBox47.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox47.DmsDataControl = Nothing
        Me.DmsTextBox47.Enabled = False
        Me.DmsTextBox47.HintText = ""
        Me.DmsTextBox47.IsModified = False
        Me.DmsTextBox47.IsSage = False
        Me.DmsTextBox47.Location = New System.Drawing.Point(261, 227)
        Me.DmsTextBox47.MultiLine = False
        Me.DmsTextBox47.MultiLineSeperator = "ü"
        Me.DmsTextBox47.Name = "DmsTextBox47"
        Me.DmsTextBox47.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox47.Password = False
        Me.DmsTextBox47.ReadOnly = False
        Me.DmsTextBox47.RecordName = "ClockCardTots"
        Me.DmsTextBox47.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DmsTextBox47.SelectionStart = CType(0, Object)
        Me.DmsTextBox47.Size = New System.Drawing.Size(40, 20)
        Me.DmsTextBox47.Svmc = 0
        Me.DmsTextBox47.TabIndex = 64
        Me.DmsTextBox47.Type = DorleVo.DmsTextBox.DataType.NumericMoney
        Me.DmsTextBox47.Vmc = 2
        Me.DmsTextBox47.WordWrap = False
        '
        'DmsTextBox48
        '
        Me.DmsTextBox48.AIPrompt = ""
        Me.DmsTextBox48.Amc = 5
        Me.DmsTextBox48.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox48.Appearance.Options.UseFont = True
        Me.DmsTextBox48.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox48.DmsDataControl = Nothing
        Me.DmsTextBox48.Enabled = False
        Me.DmsTextBox48.HintText = ""
        Me.DmsTextBox48.IsModified = False
        Me.DmsTextBox48.IsSage = False
        Me.DmsTextBox48.Location = New System.Drawing.Point(112, 226)
        Me.DmsTextBox48.MultiLine = False
        Me.DmsTextBox48.MultiLineSeperator = "ü"
        Me.DmsTextBox48.Name = "DmsTextBox48"
        Me.DmsTextBox48.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox48.Password = False
        Me.DmsTextBox48.ReadOnly = False
        Me.DmsTextBox48.RecordName = "ClockCardTots"
        Me.DmsTextBox48.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DmsTextBox48.SelectionStart = CType(0, Object)
        Me.DmsTextBox48.Size = New System.Drawing.Size(40, 20)
        Me.DmsTextBox48.Svmc = 0
        Me.DmsTextBox48.TabIndex = 63
        Me.DmsTextBox48.Type = DorleVo.DmsTextBox.DataType.NumericMoney
        Me.DmsTextBox48.Vmc = 1
        Me.DmsTextBox48.WordWrap = False
        '
        'Label15
        '
        Me.Label15.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Appearance.Options.UseFont = True
        Me.Label15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label15.ImageAlign = Nothing
        Me.Label15.Location = New System.Drawing.Point(11, 229)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(66, 12)
        Me.Label15.TabIndex = 62
        Me.Label15.Text = "Wip Adjustment"
        Me.Label15.TextAlign = Nothing
        '
        'DmsTextBox49
        '
        Me.DmsTextBox49.AIPrompt = ""
        Me.DmsTextBox49.Amc = 6
        Me.DmsTextBox49.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox49.Appearance.Options.UseFont = True
        Me.DmsTextBox49.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox49.DmsDataControl = Nothing
        Me.DmsTextBox49.Enabled = False
        Me.DmsTextBox49.HintText = ""
        Me.DmsTextBox49.IsModified = False
        Me.DmsTextBox49.IsSage = False
        Me.DmsTextBox49.Location = New System.Drawing.Point(1131, 248)
        Me.DmsTextBox49.MultiLine = False
        Me.DmsTextBox49.MultiLineSeperator = "ü"
        Me.DmsTextBox49.Name = "DmsTextBox49"
        Me.DmsTextBox49.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox49.Password = False
        Me.DmsTextBox49.ReadOnly = False
        Me.DmsTextBox49.RecordName = "ClockCardTots"
        Me.DmsTextBox49.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DmsTextBox49.SelectionStart = CType(0, Object)
        Me.DmsTextBox49.Size = New System.Drawing.Size(40, 20)
        Me.DmsTextBox49.Svmc = 0
        Me.DmsTextBox49.TabIndex = 79
        Me.DmsTextBox49.Type = DorleVo.DmsTextBox.DataType.NumericMoney
        Me.DmsTextBox49.Vmc = 8
        Me.DmsTextBox49.WordWrap = False
        '
        'DmsTextBox50
        '
        Me.DmsTextBox50.AIPrompt = ""
        Me.DmsTextBox50.Amc = 6
        Me.DmsTextBox50.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox50.Appearance.Options.UseFont = True
        Me.DmsTextBox50.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox50.DmsDataControl = Nothing
        Me.DmsTextBox50.Enabled = False
        Me.DmsTextBox50.HintText = ""
        Me.DmsTextBox50.IsModified = False
        Me.DmsTextBox50.IsSage = False
        Me.DmsTextBox50.Location = New System.Drawing.Point(1001, 249)
        Me.DmsTextBox50.MultiLine = False
        Me.DmsTextBox50.MultiLineSeperator = "ü"
        Me.DmsTextBox50.Name = "DmsTextBox50"
        Me.DmsTextBox50.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox50.Password = False
        Me.DmsTextBox50.ReadOnly = False
        Me.DmsTextBox50.RecordName = "ClockCardTots"
        Me.DmsTextBox50.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DmsTextBox50.SelectionStart = CType(0, Object)
        Me.DmsTextBox50.Size = New System.Drawing.Size(40, 20)
        Me.DmsTextBox50.Svmc = 0
        Me.DmsTextBox50.TabIndex = 78
        Me.DmsTextBox50.Type = DorleVo.DmsTextBox.DataType.NumericMoney
        Me.DmsTextBox50.Vmc = 7
        Me.DmsTextBox50.WordWrap = False
        '
        'DmsTextBox51
        '
        Me.DmsTextBox51.AIPrompt = ""
        Me.DmsTextBox51.Amc = 6
        Me.DmsTextBox51.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox51.Appearance.Options.UseFont = True
        Me.DmsTextBox51.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox51.DmsDataControl = Nothing
        Me.DmsTextBox51.Enabled = False
        Me.DmsTextBox51.HintText = ""
        Me.DmsTextBox51.IsModified = False
        Me.DmsTextBox51.IsSage = False
        Me.DmsTextBox51.Location = New System.Drawing.Point(853, 249)
        Me.DmsTextBox51.MultiLine = False
        Me.DmsTextBox51.MultiLineSeperator = "ü"
        Me.DmsTextBox51.Name = "DmsTextBox51"
        Me.DmsTextBox51.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox51.Password = False
        Me.DmsTextBox51.ReadOnly = False
        Me.DmsTextBox51.RecordName = "ClockCardTots"
        Me.DmsTextBox51.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DmsTextBox51.SelectionStart = CType(0, Object)
        Me.DmsTextBox51.Size = New System.Drawing.Size(40, 20)
        Me.DmsTextBox51.Svmc = 0
        Me.DmsTextBox51.TabIndex = 77
        Me.DmsTextBox51.Type = DorleVo.DmsTextBox.DataType.NumericMoney
        Me.DmsTextBox51.Vmc = 6
        Me.DmsTextBox51.WordWrap = False
        '
        'DmsTextBox52
        '
        Me.DmsTextBox52.AIPrompt = ""
        Me.DmsTextBox52.Amc = 6
        Me.DmsTextBox52.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox52.Appearance.Options.UseFont = True
        Me.DmsTextBox52.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox52.DmsDataControl = Nothing
        Me.DmsTextBox52.Enabled = False
        Me.DmsTextBox52.HintText = ""
        Me.DmsTextBox52.IsModified = False
        Me.DmsTextBox52.IsSage = False
        Me.DmsTextBox52.Location = New System.Drawing.Point(705, 249)
        Me.DmsTextBox52.MultiLine = False
        Me.DmsTextBox52.MultiLineSeperator = "ü"
        Me.DmsTextBox52.Name = "DmsTextBox52"
        Me.DmsTextBox52.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox52.Password = False
        Me.DmsTextBox52.ReadOnly = False
        Me.DmsTextBox52.RecordName = "ClockCardTots"
        Me.DmsTextBox52.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DmsTextBox52.SelectionStart = CType(0, Object)
        Me.DmsTextBox52.Size = New System.Drawing.Size(40, 20)
        Me.DmsTextBox52.Svmc = 0
        Me.DmsTextBox52.TabIndex = 76
        Me.DmsTextBox52.Type = DorleVo.DmsTextBox.DataType.NumericMoney
        Me.DmsTextBox52.Vmc = 5
        Me.DmsTextBox52.WordWrap = False
        '
        'DmsTextBox53
        '
        Me.DmsTextBox53.AIPrompt = ""
        Me.DmsTextBox53.Amc = 6
        Me.DmsTextBox53.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox53.Appearance.Options.UseFont = True
        Me.DmsTextBox53.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox53.DmsDataControl = Nothing
        Me.DmsTextBox53.Enabled = False
        Me.DmsTextBox53.HintText = ""
        Me.DmsTextBox53.IsModified = False
        Me.DmsTextBox53.IsSage = False
        Me.DmsTextBox53.Location = New System.Drawing.Point(557, 249)
        Me.DmsTextBox53.MultiLine = False
        Me.DmsTextBox53.MultiLineSeperator = "ü"
        Me.DmsTextBox53.Name = "DmsTextBox53"
        Me.DmsTextBox53.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox53.Password = False
        Me.DmsTextBox53.ReadOnly = False
        Me.DmsTextBox53.RecordName = "ClockCardTots"
        Me.DmsTextBox53.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DmsTextBox53.SelectionStart = CType(0, Object)
        Me.DmsTextBox53.Size = New System.Drawing.Size(40, 20)
        Me.DmsTextBox53.Svmc = 0
        Me.DmsTextBox53.TabIndex = 75
        Me.DmsTextBox53.Type = DorleVo.DmsTextBox.DataType.NumericMoney
        Me.DmsTextBox53.Vmc = 4
        Me.DmsTextBox53.WordWrap = False
        '
        'DmsTextBox54
        '
        Me.DmsTextBox54.AIPrompt = ""
        Me.DmsTextBox54.Amc = 6
        Me.DmsTextBox54.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox54.Appearance.Options.UseFont = True
        Me.DmsTextBox54.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox54.DmsDataControl = Nothing
        Me.DmsTextBox54.Enabled = False
        Me.DmsTextBox54.HintText = ""
        Me.DmsTextBox54.IsModified = False
        Me.DmsTextBox54.IsSage = False
        Me.DmsTextBox54.Location = New System.Drawing.Point(409, 249)
        Me.DmsTextBox54.MultiLine = False
        Me.DmsTextBox54.MultiLineSeperator = "ü"
        Me.DmsTextBox54.Name = "DmsTextBox54"
        Me.DmsTextBox54.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox54.Password = False
        Me.DmsTextBox54.ReadOnly = False
        Me.DmsTextBox54.RecordName = "ClockCardTots"
        Me.DmsTextBox54.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DmsTextBox54.SelectionStart = CType(0, Object)
        Me.DmsTextBox54.Size = New System.Drawing.Size(40, 20)
        Me.DmsTextBox54.Svmc = 0
        Me.DmsTextBox54.TabIndex = 74
        Me.DmsTextBox54.Type = DorleVo.DmsTextBox.DataType.NumericMoney
        Me.DmsTextBox54.Vmc = 3
        Me.DmsTextBox54.WordWrap = False
        '
        'DmsTextBox55
        '
        Me.DmsTextBox55.AIPrompt = ""
        Me.DmsTextBox55.Amc = 6
        Me.DmsTextBox55.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox55.Appearance.Options.UseFont = True
        Me.DmsTextBox55.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox55.DmsDataControl = Nothing
        Me.DmsTextBox55.Enabled = False
        Me.DmsTextBox55.HintText = ""
        Me.DmsTextBox55.IsModified = False
        Me.DmsTextBox55.IsSage = False
        Me.DmsTextBox55.Location = New System.Drawing.Point(261, 249)
        Me.DmsTextBox55.MultiLine = False
        Me.DmsTextBox55.MultiLineSeperator = "ü"
        Me.DmsTextBox55.Name = "DmsTextBox55"
        Me.DmsTextBox55.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox55.Password = False
        Me.DmsTextBox55.ReadOnly = False
        Me.DmsTextBox55.RecordName = "ClockCardTots"
        Me.DmsTextBox55.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DmsTextBox55.SelectionStart = CType(0, Object)
        Me.DmsTextBox55.Size = New System.Drawing.Size(40, 20)
        Me.DmsTextBox55.Svmc = 0
        Me.DmsTextBox55.TabIndex = 73
        Me.DmsTextBox55.Type = DorleVo.DmsTextBox.DataType.NumericMoney
        Me.DmsTextBox55.Vmc = 2
        Me.DmsTextBox55.WordWrap = False
        '
        'DmsTextBox56
        '
        Me.DmsTextBox56.AIPrompt = ""
        Me.DmsTextBox56.Amc = 6
        Me.DmsTextBox56.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox56.Appearance.Options.UseFont = True
        Me.DmsTextBox56.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox56.DmsDataControl = Nothing
        Me.DmsTextBox56.Enabled = False
        Me.DmsTextBox56.HintText = ""
        Me.DmsTextBox56.IsModified = False
        Me.DmsTextBox56.IsSage = False
        Me.DmsTextBox56.Location = New System.Drawing.Point(112, 248)
        Me.DmsTextBox56.MultiLine = False
        Me.DmsTextBox56.MultiLineSeperator = "ü"
        Me.DmsTextBox56.Name = "DmsTextBox56"
        Me.DmsTextBox56.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox56.Password = False
        Me.DmsTextBox56.ReadOnly = False
        Me.DmsTextBox56.RecordName = "ClockCardTots"
        Me.DmsTextBox56.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DmsTextBox56.SelectionStart = CType(0, Object)
        Me.DmsTextBox56.Size = New System.Drawing.Size(40, 20)
        Me.DmsTextBox56.Svmc = 0
        Me.DmsTextBox56.TabIndex = 72
        Me.DmsTextBox56.Type = DorleVo.DmsTextBox.DataType.NumericMoney
        Me.DmsTextBox56.Vmc = 1
        Me.DmsTextBox56.WordWrap = False
        '
        'Label16
        '
        Me.Label16.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Appearance.Options.UseFont = True
        Me.Label16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label16.ImageAlign = Nothing
        Me.Label16.Location = New System.Drawing.Point(11, 251)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(63, 12)
        Me.Label16.TabIndex = 71
        Me.Label16.Text = "Hours Invoiced"
        Me.Label16.TextAlign = Nothing
        '
        'DmsTextBox57
        '
        Me.DmsTextBox57.AIPrompt = ""
        Me.DmsTextBox57.Amc = 7
        Me.DmsTextBox57.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox57.Appearance.Options.UseFont = True
        Me.DmsTextBox57.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox57.DmsDataControl = Nothing
        Me.DmsTextBox57.Enabled = False
        Me.DmsTextBox57.HintText = ""
        Me.DmsTextBox57.IsModified = False
        Me.DmsTextBox57.IsSage = False
        Me.DmsTextBox57.Location = New System.Drawing.Point(1131, 292)
        Me.DmsTextBox57.MultiLine = False
        Me.DmsTextBox57.MultiLineSeperator = "ü"
        Me.DmsTextBox57.Name = "DmsTextBox57"
        Me.DmsTextBox57.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox57.Password = False
        Me.DmsTextBox57.ReadOnly = False
        Me.DmsTextBox57.RecordName = "ClockCardTots"
        Me.DmsTextBox57.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DmsTextBox57.SelectionStart = CType(0, Object)
        Me.DmsTextBox57.Size = New System.Drawing.Size(40, 20)
        Me.DmsTextBox57.Svmc = 0
        Me.DmsTextBox57.TabIndex = 88
        Me.DmsTextBox57.Type = DorleVo.DmsTextBox.DataType.NumericMoney
        Me.DmsTextBox57.Vmc = 8
        Me.DmsTextBox57.WordWrap = False
        '
        'DmsTextBox58
        '
        Me.DmsTextBox58.AIPrompt = ""
        Me.DmsTextBox58.Amc = 7
        Me.DmsTextBox58.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox58.Appearance.Options.UseFont = True
        Me.DmsTextBox58.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox58.DmsDataControl = Nothing
        Me.DmsTextBox58.Enabled = False
        Me.DmsTextBox58.HintText = ""
        Me.DmsTextBox58.IsModified = False
        Me.DmsTextBox58.IsSage = False
        Me.DmsTextBox58.Location = New System.Drawing.Point(1001, 293)
        Me.DmsTextBox58.MultiLine = False
        Me.DmsTextBox58.MultiLineSeperator = "ü"
        Me.DmsTextBox58.Name = "DmsTextBox58"
        Me.DmsTextBox58.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox58.Password = False
        Me.DmsTextBox58.ReadOnly = False
        Me.DmsTextBox58.RecordName = "ClockCardTots"
        Me.DmsTextBox58.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DmsTextBox58.SelectionStart = CType(0, Object)
        Me.DmsTextBox58.Size = New System.Drawing.Size(40, 20)
        Me.DmsTextBox58.Svmc = 0
        Me.DmsTextBox58.TabIndex = 87
        Me.DmsTextBox58.Type = DorleVo.DmsTextBox.DataType.NumericMoney
        Me.DmsTextBox58.Vmc = 7
        Me.DmsTextBox58.WordWrap = False
        '
        'DmsTextBox59
        '
        Me.DmsTextBox59.AIPrompt = ""
        Me.DmsTextBox59.Amc = 7
        Me.DmsTextBox59.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox59.Appearance.Options.UseFont = True
        Me.DmsTextBox59.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox59.DmsDataControl = Nothing
        Me.DmsTextBox59.Enabled = False
        Me.DmsTextBox59.HintText = ""
        Me.DmsTextBox59.IsModified = False
        Me.DmsTextBox59.IsSage = False
        Me.DmsTextBox59.Location = New System.Drawing.Point(853, 293)
        Me.DmsTextBox59.MultiLine = False
        Me.DmsTextBox59.MultiLineSeperator = "ü"
        Me.DmsTextBox59.Name = "DmsTextBox59"
        Me.DmsTextBox59.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox59.Password = False
        Me.DmsTextBox59.ReadOnly = False
        Me.DmsTextBox59.RecordName = "ClockCardTots"
        Me.DmsTextBox59.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DmsTextBox59.SelectionStart = CType(0, Object)
        Me.DmsTextBox59.Size = New System.Drawing.Size(40, 20)
        Me.DmsTextBox59.Svmc = 0
        Me.DmsTextBox59.TabIndex = 86
        Me.DmsTextBox59.Type = DorleVo.DmsTextBox.DataType.NumericMoney
        Me.DmsTextBox59.Vmc = 6
        Me.DmsTextBox59.WordWrap = False
        '
        'DmsTextBox60
        '
        Me.DmsTextBox60.AIPrompt = ""
        Me.DmsTextBox60.Amc = 7
        Me.DmsTextBox60.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox60.Appearance.Options.UseFont = True
        Me.DmsTextBox60.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox60.DmsDataControl = Nothing
        Me.DmsTextBox60.Enabled = False
        Me.DmsTextBox60.HintText = ""
        Me.DmsTextBox60.IsModified = False
        Me.DmsTextBox60.IsSage = False
        Me.DmsTextBox60.Location = New System.Drawing.Point(705, 293)
        Me.DmsTextBox60.MultiLine = False
        Me.DmsTextBox60.MultiLineSeperator = "ü"
        Me.DmsTextBox60.Name = "DmsTextBox60"
        Me.DmsTextBox60.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox60.Password = False
        Me.DmsTextBox60.ReadOnly = False
        Me.DmsTextBox60.RecordName = "ClockCardTots"
        Me.DmsTextBox60.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DmsTextBox60.SelectionStart = CType(0, Object)
        Me.DmsTextBox60.Size = New System.Drawing.Size(40, 20)
        Me.DmsTextBox60.Svmc = 0
        Me.DmsTextBox60.TabIndex = 85
        Me.DmsTextBox60.Type = DorleVo.DmsTextBox.DataType.NumericMoney
        Me.DmsTextBox60.Vmc = 5
        Me.DmsTextBox60.WordWrap = False
        '
        'DmsTextBox61
        '
        Me.DmsTextBox61.AIPrompt = ""
        Me.DmsTextBox61.Amc = 7
        Me.DmsTextBox61.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox61.Appearance.Options.UseFont = True
        Me.DmsTextBox61.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox61.DmsDataControl = Nothing
        Me.DmsTextBox61.Enabled = False
        Me.DmsTextBox61.HintText = ""
        Me.DmsTextBox61.IsModified = False
        Me.DmsTextBox61.IsSage = False
        Me.DmsTextBox61.Location = New System.Drawing.Point(557, 293)
        Me.DmsTextBox61.MultiLine = False
        Me.DmsTextBox61.MultiLineSeperator = "ü"
        Me.DmsTextBox61.Name = "DmsTextBox61"
        Me.DmsTextBox61.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox61.Password = False
        Me.DmsTextBox61.ReadOnly = False
        Me.DmsTextBox61.RecordName = "ClockCardTots"
        Me.DmsTextBox61.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DmsTextBox61.SelectionStart = CType(0, Object)
        Me.DmsTextBox61.Size = New System.Drawing.Size(40, 20)
        Me.DmsTextBox61.Svmc = 0
        Me.DmsTextBox61.TabIndex = 84
        Me.DmsTextBox61.Type = DorleVo.DmsTextBox.DataType.NumericMoney
        Me.DmsTextBox61.Vmc = 4
        Me.DmsTextBox61.WordWrap = False
        '
        'DmsTextBox62
        '
        Me.DmsTextBox62.AIPrompt = ""
        Me.DmsTextBox62.Amc = 7
        Me.DmsTextBox62.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox62.Appearance.Options.UseFont = True
        Me.DmsTextBox62.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox62.DmsDataControl = Nothing
        Me.DmsTextBox62.Enabled = False
        Me.DmsTextBox62.HintText = ""
        Me.DmsTextBox62.IsModified = False
        Me.DmsTextBox62.IsSage = False
        Me.DmsTextBox62.Location = New System.Drawing.Point(409, 293)
        Me.DmsTextBox62.MultiLine = False
        Me.DmsTextBox62.MultiLineSeperator = "ü"
        Me.DmsTextBox62.Name = "DmsTextBox62"
        Me.DmsTextBox62.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox62.Password = False
        Me.DmsTextBox62.ReadOnly = False
        Me.DmsTextBox62.RecordName = "ClockCardTots"
        Me.DmsTextBox62.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DmsTextBox62.SelectionStart = CType(0, Object)
        Me.DmsTextBox62.Size = New System.Drawing.Size(40, 20)
        Me.DmsTextBox62.Svmc = 0
        Me.DmsTextBox62.TabIndex = 83
        Me.DmsTextBox62.Type = DorleVo.DmsTextBox.DataType.NumericMoney
        Me.DmsTextBox62.Vmc = 3
        Me.DmsTextBox62.WordWrap = False
        '
        'DmsTextBox63
        '
        Me.DmsTextBox63.AIPrompt = ""
        Me.DmsTextBox63.Amc = 7
        Me.DmsTextBox63.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox63.Appearance.Options.UseFont = True
        Me.DmsTextBox63.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox63.DmsDataControl = Nothing
        Me.DmsTextBox63.Enabled = False
        Me.DmsTextBox63.HintText = ""
        Me.DmsTextBox63.IsModified = False
        Me.DmsTextBox63.IsSage = False
        Me.DmsTextBox63.Location = New System.Drawing.Point(261, 293)
        Me.DmsTextBox63.MultiLine = False
        Me.DmsTextBox63.MultiLineSeperator = "ü"
        Me.DmsTextBox63.Name = "DmsTextBox63"
        Me.DmsTextBox63.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox63.Password = False
        Me.DmsTextBox63.ReadOnly = False
        Me.DmsTextBox63.RecordName = "ClockCardTots"
        Me.DmsTextBox63.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DmsTextBox63.SelectionStart = CType(0, Object)
        Me.DmsTextBox63.Size = New System.Drawing.Size(40, 20)
        Me.DmsTextBox63.Svmc = 0
        Me.DmsTextBox63.TabIndex = 82
        Me.DmsTextBox63.Type = DorleVo.DmsTextBox.DataType.NumericMoney
        Me.DmsTextBox63.Vmc = 2
        Me.DmsTextBox63.WordWrap = False
        '
        'DmsTextBox64
        '
        Me.DmsTextBox64.AIPrompt = ""
        Me.DmsTextBox64.Amc = 7
        Me.DmsTextBox64.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox64.Appearance.Options.UseFont = True
        Me.DmsTextBox64.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox64.DmsDataControl = Nothing
        Me.DmsTextBox64.Enabled = False
        Me.DmsTextBox64.HintText = ""
        Me.DmsTextBox64.IsModified = False
        Me.DmsTextBox64.IsSage = False
        Me.DmsTextBox64.Location = New System.Drawing.Point(112, 292)
        Me.DmsTextBox64.MultiLine = False
        Me.DmsTextBox64.MultiLineSeperator = "ü"
        Me.DmsTextBox64.Name = "DmsTextBox64"
        Me.DmsTextBox64.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox64.Password = False
        Me.DmsTextBox64.ReadOnly = False
        Me.DmsTextBox64.RecordName = "ClockCardTots"
        Me.DmsTextBox64.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DmsTextBox64.SelectionStart = CType(0, Object)
        Me.DmsTextBox64.Size = New System.Drawing.Size(40, 20)
        Me.DmsTextBox64.Svmc = 0
        Me.DmsTextBox64.TabIndex = 81
        Me.DmsTextBox64.Type = DorleVo.DmsTextBox.DataType.NumericMoney
        Me.DmsTextBox64.Vmc = 1
        Me.DmsTextBox64.WordWrap = False
        '
        'Label17
        '
        Me.Label17.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Appearance.Options.UseFont = True
        Me.Label17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label17.ImageAlign = Nothing
        Me.Label17.Location = New System.Drawing.Point(11, 295)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(51, 12)
        Me.Label17.TabIndex = 80
        Me.Label17.Text = "Efficiency %"
        Me.Label17.TextAlign = Nothing
        '
        'btnUpdate
        '
        Me.btnUpdate.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnUpdate.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnUpdate.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnUpdate.Appearance.Options.UseBackColor = True
        Me.btnUpdate.Appearance.Options.UseFont = True
        Me.btnUpdate.Appearance.Options.UseForeColor = True
        Me.btnUpdate.DefaultButton = False
        Me.btnUpdate.DmsDataControl = Nothing
        Me.btnUpdate.Enabled = False
        Me.btnUpdate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnUpdate.Location = New System.Drawing.Point(1013, 18)
        Me.btnUpdate.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnUpdate.Name = "btnUpdate"
        Me.btnUpdate.Size = New System.Drawing.Size(75, 27)
        Me.btnUpdate.TabIndex = 89
        Me.btnUpdate.Text = "Update"
        Me.btnUpdate.UseVisualStyleBackColor = False
        '
        'btnPrint
        '
        Me.btnPrint.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnPrint.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPrint.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnPrint.Appearance.Options.UseBackColor = True
        Me.btnPrint.Appearance.Options.UseFont = True
        Me.btnPrint.Appearance.Options.UseForeColor = True
        Me.btnPrint.DefaultButton = False
        Me.btnPrint.DmsDataControl = Nothing
        Me.btnPrint.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPrint.Location = New System.Drawing.Point(917, 18)
        Me.btnPrint.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(75, 27)
        Me.btnPrint.TabIndex = 90
        Me.btnPrint.Text = "Print"
        Me.btnPrint.UseVisualStyleBackColor = False
        '
        'btnAddClockLine
        '
        Me.btnAddClockLine.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAddClockLine.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnAddClockLine.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAddClockLine.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnAddClockLine.Appearance.Options.UseBackColor = True
        Me.btnAddClockLine.Appearance.Options.UseFont = True
        Me.btnAddClockLine.Appearance.Options.UseForeColor = True
        Me.btnAddClockLine.DefaultButton = False
        Me.btnAddClockLine.DmsDataControl = Nothing
        Me.btnAddClockLine.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAddClockLine.Location = New System.Drawing.Point(1560, 465)
        Me.btnAddClockLine.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnAddClockLine.Name = "btnAddClockLine"
        Me.btnAddClockLine.Size = New System.Drawing.Size(114, 26)
        Me.btnAddClockLine.TabIndex = 91
        Me.btnAddClockLine.Text = "Add Clock Line"
        Me.btnAddClockLine.UseVisualStyleBackColor = False
        '
        'DmsTextBox65
        '
        Me.DmsTextBox65.AIPrompt = ""
        Me.DmsTextBox65.Amc = 8
        Me.DmsTextBox65.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox65.Appearance.Options.UseFont = True
        Me.DmsTextBox65.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox65.DmsDataControl = Nothing
        Me.DmsTextBox65.Enabled = False
        Me.DmsTextBox65.HintText = ""
        Me.DmsTextBox65.IsModified = False
        Me.DmsTextBox65.IsSage = False
        Me.DmsTextBox65.Location = New System.Drawing.Point(1131, 315)
        Me.DmsTextBox65.MultiLine = False
        Me.DmsTextBox65.MultiLineSeperator = "ü"
        Me.DmsTextBox65.Name = "DmsTextBox65"
        Me.DmsTextBox65.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox65.Password = False
        Me.DmsTextBox65.ReadOnly = False
        Me.DmsTextBox65.RecordName = "ClockCardTots"
        Me.DmsTextBox65.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DmsTextBox65.SelectionStart = CType(0, Object)
        Me.DmsTextBox65.Size = New System.Drawing.Size(40, 20)
        Me.DmsTextBox65.Svmc = 0
        Me.DmsTextBox65.TabIndex = 100
        Me.DmsTextBox65.Type = DorleVo.DmsTextBox.DataType.NumericMoney
        Me.DmsTextBox65.Vmc = 8
        Me.DmsTextBox65.WordWrap = False
        '
        'DmsTextBox66
        '
        Me.DmsTextBox66.AIPrompt = ""
        Me.DmsTextBox66.Amc = 8
        Me.DmsTextBox66.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox66.Appearance.Options.UseFont = True
        Me.DmsTextBox66.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox66.DmsDataControl = Nothing
        Me.DmsTextBox66.Enabled = False
        Me.DmsTextBox66.HintText = ""
        Me.DmsTextBox66.IsModified = False
        Me.DmsTextBox66.IsSage = False
        Me.DmsTextBox66.Location = New System.Drawing.Point(1001, 316)
        Me.DmsTextBox66.MultiLine = False
        Me.DmsTextBox66.MultiLineSeperator = "ü"
        Me.DmsTextBox66.Name = "DmsTextBox66"
        Me.DmsTextBox66.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox66.Password = False
        Me.DmsTextBox66.ReadOnly = False
        Me.DmsTextBox66.RecordName = "ClockCardTots"
        Me.DmsTextBox66.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DmsTextBox66.SelectionStart = CType(0, Object)
        Me.DmsTextBox66.Size = New System.Drawing.Size(40, 20)
        Me.DmsTextBox66.Svmc = 0
        Me.DmsTextBox66.TabIndex = 99
        Me.DmsTextBox66.Type = DorleVo.DmsTextBox.DataType.NumericMoney
        Me.DmsTextBox66.Vmc = 7
        Me.DmsTextBox66.WordWrap = False
        '
        'DmsTextBox67
        '
        Me.DmsTextBox67.AIPrompt = ""
        Me.DmsTextBox67.Amc = 8
        Me.DmsTextBox67.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox67.Appearance.Options.UseFont = True
        Me.DmsTextBox67.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox67.DmsDataControl = Nothing
        Me.DmsTextBox67.Enabled = False
        Me.DmsTextBox67.HintText = ""
        Me.DmsTextBox67.IsModified = False
        Me.DmsTextBox67.IsSage = False
        Me.DmsTextBox67.Location = New System.Drawing.Point(853, 316)
        Me.DmsTextBox67.MultiLine = False
        Me.DmsTextBox67.MultiLineSeperator = "ü"
        Me.DmsTextBox67.Name = "DmsTextBox67"
        Me.DmsTextBox67.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox67.Password = False
        Me.DmsTextBox67.ReadOnly = False
        Me.DmsTextBox67.RecordName = "ClockCardTots"
        Me.DmsTextBox67.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DmsTextBox67.SelectionStart = CType(0, Object)
        Me.DmsTextBox67.Size = New System.Drawing.Size(40, 20)
        Me.DmsTextBox67.Svmc = 0
        Me.DmsTextBox67.TabIndex = 98
        Me.DmsTextBox67.Type = DorleVo.DmsTextBox.DataType.NumericMoney
        Me.DmsTextBox67.Vmc = 6
        Me.DmsTextBox67.WordWrap = False
        '
        'DmsTextBox68
        '
        Me.DmsTextBox68.AIPrompt = ""
        Me.DmsTextBox68.Amc = 8
        Me.DmsTextBox68.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox68.Appearance.Options.UseFont = True
        Me.DmsTextBox68.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox68.DmsDataControl = Nothing
        Me.DmsTextBox68.Enabled = False
        Me.DmsTextBox68.HintText = ""
        Me.DmsTextBox68.IsModified = False
        Me.DmsTextBox68.IsSage = False
        Me.DmsTextBox68.Location = New System.Drawing.Point(705, 316)
        Me.DmsTextBox68.MultiLine = False
        Me.DmsTextBox68.MultiLineSeperator = "ü"
        Me.DmsTextBox68.Name = "DmsTextBox68"
        Me.DmsTextBox68.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox68.Password = False
        Me.DmsTextBox68.ReadOnly = False
        Me.DmsTextBox68.RecordName = "ClockCardTots"
        Me.DmsTextBox68.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DmsTextBox68.SelectionStart = CType(0, Object)
        Me.DmsTextBox68.Size = New System.Drawing.Size(40, 20)
        Me.DmsTextBox68.Svmc = 0
        Me.DmsTextBox68.TabIndex = 97
        Me.DmsTextBox68.Type = DorleVo.DmsTextBox.DataType.NumericMoney
        Me.DmsTextBox68.Vmc = 5
        Me.DmsTextBox68.WordWrap = False
        '
        'DmsTextBox69
        '
        Me.DmsTextBox69.AIPrompt = ""
        Me.DmsTextBox69.Amc = 8
        Me.DmsTextBox69.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox69.Appearance.Options.UseFont = True
        Me.DmsTextBox69.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox69.DmsDataControl = Nothing
        Me.DmsTextBox69.Enabled = False
        Me.DmsTextBox69.HintText = ""
        Me.DmsTextBox69.IsModified = False
        Me.DmsTextBox69.IsSage = False
        Me.DmsTextBox69.Location = New System.Drawing.Point(557, 316)
        Me.DmsTextBox69.MultiLine = False
        Me.DmsTextBox69.MultiLineSeperator = "ü"
        Me.DmsTextBox69.Name = "DmsTextBox69"
        Me.DmsTextBox69.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox69.Password = False
        Me.DmsTextBox69.ReadOnly = False
        Me.DmsTextBox69.RecordName = "ClockCardTots"
        Me.DmsTextBox69.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DmsTextBox69.SelectionStart = CType(0, Object)
        Me.DmsTextBox69.Size = New System.Drawing.Size(40, 20)
        Me.DmsTextBox69.Svmc = 0
        Me.DmsTextBox69.TabIndex = 96
        Me.DmsTextBox69.Type = DorleVo.DmsTextBox.DataType.NumericMoney
        Me.DmsTextBox69.Vmc = 4
        Me.DmsTextBox69.WordWrap = False
        '
        'DmsTextBox70
        '
        Me.DmsTextBox70.AIPrompt = ""
        Me.DmsTextBox70.Amc = 8
        Me.DmsTextBox70.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox70.Appearance.Options.UseFont = True
        Me.DmsTextBox70.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox70.DmsDataControl = Nothing
        Me.DmsTextBox70.Enabled = False
        Me.DmsTextBox70.HintText = ""
        Me.DmsTextBox70.IsModified = False
        Me.DmsTextBox70.IsSage = False
        Me.DmsTextBox70.Location = New System.Drawing.Point(409, 316)
        Me.DmsTextBox70.MultiLine = False
        Me.DmsTextBox70.MultiLineSeperator = "ü"
        Me.DmsTextBox70.Name = "DmsTextBox70"
        Me.DmsTextBox70.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox70.Password = False
        Me.DmsTextBox70.ReadOnly = False
        Me.DmsTextBox70.RecordName = "ClockCardTots"
        Me.DmsTextBox70.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DmsTextBox70.SelectionStart = CType(0, Object)
        Me.DmsTextBox70.Size = New System.Drawing.Size(40, 20)
        Me.DmsTextBox70.Svmc = 0
        Me.DmsTextBox70.TabIndex = 95
        Me.DmsTextBox70.Type = DorleVo.DmsTextBox.DataType.NumericMoney
        Me.DmsTextBox70.Vmc = 3
        Me.DmsTextBox70.WordWrap = False
        '
        'DmsTextBox71
        '
        Me.DmsTextBox71.AIPrompt = ""
        Me.DmsTextBox71.Amc = 8
        Me.DmsTextBox71.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox71.Appearance.Options.UseFont = True
        Me.DmsTextBox71.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox71.DmsDataControl = Nothing
        Me.DmsTextBox71.Enabled = False
        Me.DmsTextBox71.HintText = ""
        Me.DmsTextBox71.IsModified = False
        Me.DmsTextBox71.IsSage = False
        Me.DmsTextBox71.Location = New System.Drawing.Point(261, 316)
        Me.DmsTextBox71.MultiLine = False
        Me.DmsTextBox71.MultiLineSeperator = "ü"
        Me.DmsTextBox71.Name = "DmsTextBox71"
        Me.DmsTextBox71.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox71.Password = False
        Me.DmsTextBox71.ReadOnly = False
        Me.DmsTextBox71.RecordName = "ClockCardTots"
        Me.DmsTextBox71.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DmsTextBox71.SelectionStart = CType(0, Object)
        Me.DmsTextBox71.Size = New System.Drawing.Size(40, 20)
        Me.DmsTextBox71.Svmc = 0
        Me.DmsTextBox71.TabIndex = 94
        Me.DmsTextBox71.Type = DorleVo.DmsTextBox.DataType.NumericMoney
        Me.DmsTextBox71.Vmc = 2
        Me.DmsTextBox71.WordWrap = False
        '
        'DmsTextBox72
        '
        Me.DmsTextBox72.AIPrompt = ""
        Me.DmsTextBox72.Amc = 8
        Me.DmsTextBox72.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox72.Appearance.Options.UseFont = True
        Me.DmsTextBox72.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox72.DmsDataControl = Nothing
        Me.DmsTextBox72.Enabled = False
        Me.DmsTextBox72.HintText = ""
        Me.DmsTextBox72.IsModified = False
        Me.DmsTextBox72.IsSage = False
        Me.DmsTextBox72.Location = New System.Drawing.Point(112, 315)
        Me.DmsTextBox72.MultiLine = False
        Me.DmsTextBox72.MultiLineSeperator = "ü"
        Me.DmsTextBox72.Name = "DmsTextBox72"
        Me.DmsTextBox72.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox72.Password = False
        Me.DmsTextBox72.ReadOnly = False
        Me.DmsTextBox72.RecordName = "ClockCardTots"
        Me.DmsTextBox72.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DmsTextBox72.SelectionStart = CType(0, Object)
        Me.DmsTextBox72.Size = New System.Drawing.Size(40, 20)
        Me.DmsTextBox72.Svmc = 0
        Me.DmsTextBox72.TabIndex = 93
        Me.DmsTextBox72.Type = DorleVo.DmsTextBox.DataType.NumericMoney
        Me.DmsTextBox72.Vmc = 1
        Me.DmsTextBox72.WordWrap = False

    End Sub
End Class
