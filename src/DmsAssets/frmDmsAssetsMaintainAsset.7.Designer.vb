Partial Public Class frmDmsAssetsMaintainAsset
    Inherits TalvoTia.frmDmsBase

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim DmsDataControl1 As DorleVo.clsDmsData = New DorleVo.clsDmsData
        Dim DmsDataControl2 As DorleVo.clsDmsData = New DorleVo.clsDmsData
        Dim DmsDataControl3 As DorleVo.clsDmsData = New DorleVo.clsDmsData
        '
        'DmsTextBox46
        '
        Me.DmsTextBox46.Location = New System.Drawing.Point(521, 94)
        Me.DmsTextBox46.MultiLine = False
        Me.DmsTextBox46.MultiLineSeperator = "ü"
        Me.DmsTextBox46.Name = "DmsTextBox46"
        Me.DmsTextBox46.Password = False
        Me.DmsTextBox46.RecordName = "asset"
        Me.DmsTextBox46.SelectionStart = CType(0, Object)
        Me.DmsTextBox46.Size = New System.Drawing.Size(64, 24)
        Me.DmsTextBox46.Svmc = 0
        Me.DmsTextBox46.TabIndex = 75
        Me.DmsTextBox46.Type = DorleVo.DmsTextBox.DataType.N0
        Me.DmsTextBox46.Vmc = 2
        Me.DmsTextBox46.WordWrap = False
        '
        'Label80
        '
        Me.Label80.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label80.ImageAlign = Nothing
        Me.Label80.Location = New System.Drawing.Point(417, 72)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(72, 13)
        Me.Label80.TabIndex = 74
        Me.Label80.Text = "Posted to Date"
        Me.Label80.TextAlign = "MiddleLeft"
        '
        'DmsTextBox45
        '
        Me.DmsTextBox45.AIPrompt = ""
        Me.DmsTextBox45.Amc = 150
        Me.DmsTextBox45.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox45.Appearance.Options.UseFont = True
        Me.DmsTextBox45.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox45.DmsDataControl = Nothing
        Me.DmsTextBox45.IsModified = False
        Me.DmsTextBox45.IsSage = False
        Me.DmsTextBox45.Location = New System.Drawing.Point(521, 70)
        Me.DmsTextBox45.MultiLine = False
        Me.DmsTextBox45.MultiLineSeperator = "ü"
        Me.DmsTextBox45.Name = "DmsTextBox45"
        Me.DmsTextBox45.Password = False
        Me.DmsTextBox45.RecordName = "asset"
        Me.DmsTextBox45.SelectionStart = CType(0, Object)
        Me.DmsTextBox45.Size = New System.Drawing.Size(64, 24)
        Me.DmsTextBox45.Svmc = 0
        Me.DmsTextBox45.TabIndex = 73
        Me.DmsTextBox45.Type = DorleVo.DmsTextBox.DataType.N0
        Me.DmsTextBox45.Vmc = 1
        Me.DmsTextBox45.WordWrap = False
        '
        'Label79
        '
        Me.Label79.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label79.ImageAlign = Nothing
        Me.Label79.Location = New System.Drawing.Point(417, 48)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(90, 13)
        Me.Label79.TabIndex = 72
        Me.Label79.Text = "Total RFL Payment"
        Me.Label79.TextAlign = "MiddleLeft"
        '
        'DmsTextBox44
        '
        Me.DmsTextBox44.AIPrompt = ""
        Me.DmsTextBox44.Amc = 148
        Me.DmsTextBox44.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox44.Appearance.Options.UseFont = True
        Me.DmsTextBox44.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox44.DmsDataControl = Nothing
        Me.DmsTextBox44.IsModified = False
        Me.DmsTextBox44.IsSage = False
        Me.DmsTextBox44.Location = New System.Drawing.Point(521, 46)
        Me.DmsTextBox44.MultiLine = False
        Me.DmsTextBox44.MultiLineSeperator = "ü"
        Me.DmsTextBox44.Name = "DmsTextBox44"
        Me.DmsTextBox44.Password = False
        Me.DmsTextBox44.RecordName = "asset"
        Me.DmsTextBox44.SelectionStart = CType(0, Object)
        Me.DmsTextBox44.Size = New System.Drawing.Size(64, 24)
        Me.DmsTextBox44.Svmc = 0
        Me.DmsTextBox44.TabIndex = 71
        Me.DmsTextBox44.Type = DorleVo.DmsTextBox.DataType.N0
        Me.DmsTextBox44.Vmc = 1
        Me.DmsTextBox44.WordWrap = False
        '
        'Label67
        '
        Me.Label67.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label67.ImageAlign = Nothing
        Me.Label67.Location = New System.Drawing.Point(417, 120)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(49, 13)
        Me.Label67.TabIndex = 70
        Me.Label67.Text = "Remaining"
        Me.Label67.TextAlign = "MiddleLeft"
        '
        'DmsTextBox34
        '
        Me.DmsTextBox34.AIPrompt = ""
        Me.DmsTextBox34.Amc = 150
        Me.DmsTextBox34.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox34.Appearance.Options.UseFont = True
        Me.DmsTextBox34.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox34.DmsDataControl = Nothing
        Me.DmsTextBox34.IsModified = False
        Me.DmsTextBox34.IsSage = False
        Me.DmsTextBox34.Location = New System.Drawing.Point(521, 118)
        Me.DmsTextBox34.MultiLine = False
        Me.DmsTextBox34.MultiLineSeperator = "ü"
        Me.DmsTextBox34.Name = "DmsTextBox34"
        Me.DmsTextBox34.Password = False
        Me.DmsTextBox34.RecordName = "asset"
        Me.DmsTextBox34.SelectionStart = CType(0, Object)
        Me.DmsTextBox34.Size = New System.Drawing.Size(64, 24)
        Me.DmsTextBox34.Svmc = 0
        Me.DmsTextBox34.TabIndex = 69
        Me.DmsTextBox34.Type = DorleVo.DmsTextBox.DataType.N0
        Me.DmsTextBox34.Vmc = 3
        Me.DmsTextBox34.WordWrap = False
        '
        'tblRflHistory
        '
        Me.tblRflHistory.AllowManualSort = False
        Me.tblRflHistory.AllowMultiSelect = False
        Me.tblRflHistory.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblRflHistory.Appearance.Options.UseFont = True
        Me.tblRflHistory.Backcolor = System.Drawing.Color.Empty
        Me.tblRflHistory.Checked = False
        Me.tblRflHistory.Cols = 0
        Me.tblRflHistory.ColumnAutoSize = True
        Me.tblRflHistory.DmsDataControl = Nothing
        Me.tblRflHistory.Location = New System.Drawing.Point(16, 198)
        Me.tblRflHistory.Name = "tblRflHistory"
        Me.tblRflHistory.NoRefresh = False
        Me.tblRflHistory.Size = New System.Drawing.Size(344, 56)
        Me.tblRflHistory.TabIndex = 68
        Me.tblRflHistory.TableStyle = DorleVo.DmsTable.Style.Standard
        '
        'Label60
        '
        Me.Label60.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label60.ImageAlign = Nothing
        Me.Label60.Location = New System.Drawing.Point(16, 177)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(34, 13)
        Me.Label60.TabIndex = 67
        Me.Label60.Text = "History"
        Me.Label60.TextAlign = "MiddleLeft"
        '
        'DmsTextBox14
        '
        Me.DmsTextBox14.AIPrompt = ""
        Me.DmsTextBox14.Amc = 124
        Me.DmsTextBox14.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox14.Appearance.Options.UseFont = True
        Me.DmsTextBox14.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox14.DmsDataControl = Nothing
        Me.DmsTextBox14.IsModified = False
        Me.DmsTextBox14.IsSage = False
        Me.DmsTextBox14.Location = New System.Drawing.Point(521, 143)
        Me.DmsTextBox14.MultiLine = False
        Me.DmsTextBox14.MultiLineSeperator = "ü"
        Me.DmsTextBox14.Name = "DmsTextBox14"
        Me.DmsTextBox14.Password = False
        Me.DmsTextBox14.RecordName = "asset"
        Me.DmsTextBox14.SelectionStart = CType(0, Object)
        Me.DmsTextBox14.Size = New System.Drawing.Size(83, 24)
        Me.DmsTextBox14.Svmc = 0
        Me.DmsTextBox14.TabIndex = 43
        Me.DmsTextBox14.Type = DorleVo.DmsTextBox.DataType.D2
        Me.DmsTextBox14.Visible = False
        Me.DmsTextBox14.Vmc = 0
        Me.DmsTextBox14.WordWrap = False
        '
        'Label9
        '
        Me.Label9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label9.ImageAlign = Nothing
        Me.Label9.Location = New System.Drawing.Point(201, 24)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(30, 13)
        Me.Label9.TabIndex = 65
        Me.Label9.Text = "Profile"
        Me.Label9.TextAlign = "MiddleRight"
        '
        'Label63
        '
        Me.Label63.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label63.ImageAlign = Nothing
        Me.Label63.Location = New System.Drawing.Point(16, 49)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(50, 13)
        Me.Label63.TabIndex = 54
        Me.Label63.Text = "Start Date"
        Me.Label63.TextAlign = "MiddleLeft"
        '
        'DmsTextBox17
        '
        Me.DmsTextBox17.AIPrompt = ""
        Me.DmsTextBox17.Amc = 122
        Me.DmsTextBox17.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox17.Appearance.Options.UseFont = True
        Me.DmsTextBox17.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox17.DmsDataControl = Nothing
        Me.DmsTextBox17.IsModified = False
        Me.DmsTextBox17.IsSage = False
        Me.DmsTextBox17.Location = New System.Drawing.Point(96, 46)
        Me.DmsTextBox17.MultiLine = False
        Me.DmsTextBox17.MultiLineSeperator = "ü"
        Me.DmsTextBox17.Name = "DmsTextBox17"
        Me.DmsTextBox17.Password = False
        Me.DmsTextBox17.RecordName = "asset"
        Me.DmsTextBox17.SelectionStart = CType(0, Object)
        Me.DmsTextBox17.Size = New System.Drawing.Size(90, 24)
        Me.DmsTextBox17.Svmc = 0
        Me.DmsTextBox17.TabIndex = 42
        Me.DmsTextBox17.Type = DorleVo.DmsTextBox.DataType.D2
        Me.DmsTextBox17.Vmc = 0
        Me.DmsTextBox17.WordWrap = False
        '
        'Label16
        '
        Me.Label16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label16.ImageAlign = Nothing
        Me.Label16.Location = New System.Drawing.Point(16, 121)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(25, 13)
        Me.Label16.TabIndex = 53
        Me.Label16.Text = "Class"
        Me.Label16.TextAlign = "MiddleLeft"
        '
        'dmsTxtTaxClass
        '
        Me.dmsTxtTaxClass.AIPrompt = ""
        Me.dmsTxtTaxClass.Amc = 16
        Me.dmsTxtTaxClass.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dmsTxtTaxClass.Appearance.Options.UseFont = True
        Me.dmsTxtTaxClass.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.dmsTxtTaxClass.DmsDataControl = Nothing
        Me.dmsTxtTaxClass.IsModified = False
        Me.dmsTxtTaxClass.IsSage = False
        Me.dmsTxtTaxClass.Location = New System.Drawing.Point(96, 118)
        Me.dmsTxtTaxClass.MultiLine = False
        Me.dmsTxtTaxClass.MultiLineSeperator = "ü"
        Me.dmsTxtTaxClass.Name = "dmsTxtTaxClass"
        Me.dmsTxtTaxClass.Password = False
        Me.dmsTxtTaxClass.RecordName = "asset"
        Me.dmsTxtTaxClass.SelectionStart = CType(0, Object)
        Me.dmsTxtTaxClass.Size = New System.Drawing.Size(64, 24)
        Me.dmsTxtTaxClass.Svmc = 0
        Me.dmsTxtTaxClass.TabIndex = 46
        Me.dmsTxtTaxClass.Type = DorleVo.DmsTextBox.DataType.UC
        Me.dmsTxtTaxClass.Vmc = 0
        Me.dmsTxtTaxClass.WordWrap = False
        '
        'Label65
        '
        Me.Label65.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label65.ImageAlign = Nothing
        Me.Label65.Location = New System.Drawing.Point(16, 97)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(59, 13)
        Me.Label65.TabIndex = 64
        Me.Label65.Text = "Annual Rate"
        Me.Label65.TextAlign = "MiddleLeft"
        '
        'DmsTextBox27
        '
        Me.DmsTextBox27.AIPrompt = ""
        Me.DmsTextBox27.Amc = 126
        Me.DmsTextBox27.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox27.Appearance.Options.UseFont = True
        Me.DmsTextBox27.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox27.DmsDataControl = Nothing
        Me.DmsTextBox27.IsModified = False
        Me.DmsTextBox27.IsSage = False
        Me.DmsTextBox27.Location = New System.Drawing.Point(96, 94)
        Me.DmsTextBox27.MultiLine = False
        Me.DmsTextBox27.MultiLineSeperator = "ü"
        Me.DmsTextBox27.Name = "DmsTextBox27"
        Me.DmsTextBox27.Password = False
        Me.DmsTextBox27.RecordName = "asset"
        Me.DmsTextBox27.SelectionStart = CType(0, Object)
        Me.DmsTextBox27.Size = New System.Drawing.Size(90, 24)
        Me.DmsTextBox27.Svmc = 0
        Me.DmsTextBox27.TabIndex = 45
        Me.DmsTextBox27.Type = DorleVo.DmsTextBox.DataType.N0
        Me.DmsTextBox27.Vmc = 0
        Me.DmsTextBox27.WordWrap = False
        '
        'Label61
        '
        Me.Label61.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.Label61.Appearance.Options.UseBackColor = True
        Me.Label61.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label61.ImageAlign = Nothing
        Me.Label61.Location = New System.Drawing.Point(417, 146)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(74, 13)
        Me.Label61.TabIndex = 58
        Me.Label61.Text = "Last Accounted"
        Me.Label61.TextAlign = "MiddleLeft"
        Me.Label61.Visible = False
        '
        'Label66
        '
        Me.Label66.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label66.ImageAlign = Nothing
        Me.Label66.Location = New System.Drawing.Point(16, 73)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(30, 13)
        Me.Label66.TabIndex = 63
        Me.Label66.Text = "Expiry"
        Me.Label66.TextAlign = "MiddleLeft"
        '
        'DmsTextBox32
        '
        Me.DmsTextBox32.AIPrompt = ""
        Me.DmsTextBox32.Amc = 125
        Me.DmsTextBox32.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox32.Appearance.Options.UseFont = True
        Me.DmsTextBox32.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox32.DmsDataControl = Nothing
        Me.DmsTextBox32.IsModified = False
        Me.DmsTextBox32.IsSage = False
        Me.DmsTextBox32.Location = New System.Drawing.Point(96, 70)
        Me.DmsTextBox32.MultiLine = False
        Me.DmsTextBox32.MultiLineSeperator = "ü"
        Me.DmsTextBox32.Name = "DmsTextBox32"
        Me.DmsTextBox32.Password = False
        Me.DmsTextBox32.RecordName = "asset"
        Me.DmsTextBox32.SelectionStart = CType(0, Object)
        Me.DmsTextBox32.Size = New System.Drawing.Size(90, 24)
        Me.DmsTextBox32.Svmc = 0
        Me.DmsTextBox32.TabIndex = 44
        Me.DmsTextBox32.Type = DorleVo.DmsTextBox.DataType.D2
        Me.DmsTextBox32.Vmc = 0
        Me.DmsTextBox32.WordWrap = False
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.rptMaintenanceBudget)
        Me.GroupBox6.Controls.Add(Me.Label77)
        Me.GroupBox6.Controls.Add(Me.DmsTextBox42)
        Me.GroupBox6.Controls.Add(Me.DmsTextBox25)
        Me.GroupBox6.Controls.Add(Me.DmsTextBox21)
        Me.GroupBox6.Controls.Add(Me.Label62)
        Me.GroupBox6.Controls.Add(Me.Label52)
        Me.GroupBox6.Controls.Add(Me.Label34)
        Me.GroupBox6.Controls.Add(Me.Label33)
        Me.GroupBox6.Controls.Add(Me.DmsTextBox29)
        Me.GroupBox6.Controls.Add(Me.DmsTextBox28)
        Me.GroupBox6.Controls.Add(Me.Label32)
        Me.GroupBox6.Controls.Add(Me.DmsTextBox15)
        Me.GroupBox6.Controls.Add(Me.Label50)
        Me.GroupBox6.Location = New System.Drawing.Point(9, 9)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(360, 269)
        Me.GroupBox6.TabIndex = 65
        Me.GroupBox6.Text = "Maintenance"
        '
        'rptMaintenanceBudget
        '
        Me.rptMaintenanceBudget.AllowColumnMove = False
        Me.rptMaintenanceBudget.AllowSort = True
        Me.rptMaintenanceBudget.AllowUpdate = False
        Me.rptMaintenanceBudget.AllowUpdateOnBlur = False
        Me.rptMaintenanceBudget.AlternatingRows = False
        Me.rptMaintenanceBudget.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rptMaintenanceBudget.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rptMaintenanceBudget.Appearance.Options.UseFont = True
        Me.rptMaintenanceBudget.AutoFilter = True
        Me.rptMaintenanceBudget.CaptionHeight = 0
        Me.rptMaintenanceBudget.CollapseColor = System.Drawing.Color.Empty
        Me.rptMaintenanceBudget.ComboBoxSource = Nothing
        Me.rptMaintenanceBudget.Cursor = System.Windows.Forms.Cursors.Default
        Me.rptMaintenanceBudget.DataMember = ""
        Me.rptMaintenanceBudget.DataSource = Nothing
        Me.rptMaintenanceBudget.DataView = Nothing
        DmsDataControl1.NoEvents = False
        DmsDataControl1.OperatingSilent = False
        DmsDataControl1.SessionId = ""
        Me.rptMaintenanceBudget.DmsDataControl = DmsDataControl1
        Me.rptMaintenanceBudget.ExpandColor = System.Drawing.Color.Empty
        Me.rptMaintenanceBudget.ExportInProgress = False
        Me.rptMaintenanceBudget.FetchRowStyles = False
        Me.rptMaintenanceBudget.FilterBar = False
        Me.rptMaintenanceBudget.GroupBar = False
        Me.rptMaintenanceBudget.GroupByCaption = Nothing
        Me.rptMaintenanceBudget.GroupSummary = DorleVo.DmsReport.GroupFooterMode.Selection
        Me.rptMaintenanceBudget.Heading = Nothing
        Me.rptMaintenanceBudget.Location = New System.Drawing.Point(198, 47)
        Me.rptMaintenanceBudget.LookupDataSource = Nothing
        Me.rptMaintenanceBudget.MainViewStyle = DorleVo.DmsReport.ViewStyles.Grid
        Me.rptMaintenanceBudget.MarqueeStyle = Nothing
        Me.rptMaintenanceBudget.MultiSelect = False
        Me.rptMaintenanceBudget.Name = "rptMaintenanceBudget"
        Me.rptMaintenanceBudget.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.rptMaintenanceBudget.ScrollTrack = False
        Me.rptMaintenanceBudget.ShowSelectedCell = True
        Me.rptMaintenanceBudget.Size = New System.Drawing.Size(151, 209)
        Me.rptMaintenanceBudget.SourceDataView = Nothing
        Me.rptMaintenanceBudget.TabIndex = 67
        Me.rptMaintenanceBudget.ToolTipController = Nothing
        Me.rptMaintenanceBudget.WrapCellPointer = False
        '
        'Label77
        '
        Me.Label77.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label77.ImageAlign = Nothing
        Me.Label77.Location = New System.Drawing.Point(10, 105)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(69, 13)
        Me.Label77.TabIndex = 56
        Me.Label77.Text = "Month to Date"
        Me.Label77.TextAlign = "MiddleLeft"
        '
        'DmsTextBox42
        '
        Me.DmsTextBox42.AIPrompt = ""
        Me.DmsTextBox42.Amc = 142
        Me.DmsTextBox42.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox42.Appearance.Options.UseFont = True
        Me.DmsTextBox42.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox42.DmsDataControl = Nothing
        Me.DmsTextBox42.Enabled = False
        Me.DmsTextBox42.IsModified = False
        Me.DmsTextBox42.IsSage = False
        Me.DmsTextBox42.Location = New System.Drawing.Point(95, 99)
        Me.DmsTextBox42.MultiLine = False
        Me.DmsTextBox42.MultiLineSeperator = "ü"
        Me.DmsTextBox42.Name = "DmsTextBox42"
        Me.DmsTextBox42.Password = False
        Me.DmsTextBox42.RecordName = "asset"
        Me.DmsTextBox42.SelectionStart = CType(0, Object)
        Me.DmsTextBox42.Size = New System.Drawing.Size(90, 24)
        Me.DmsTextBox42.Svmc = 0
        Me.DmsTextBox42.TabIndex = 57
        Me.DmsTextBox42.Type = DorleVo.DmsTextBox.DataType.N0
        Me.DmsTextBox42.Vmc = 5
        Me.DmsTextBox42.WordWrap = False
        '
        'DmsTextBox25
        '
        Me.DmsTextBox25.AIPrompt = ""
        Me.DmsTextBox25.Amc = 147
        Me.DmsTextBox25.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox25.Appearance.Options.UseFont = True
        Me.DmsTextBox25.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox25.DmsDataControl = Nothing
        Me.DmsTextBox25.Enabled = False
        Me.DmsTextBox25.IsModified = False
        Me.DmsTextBox25.IsSage = False
        Me.DmsTextBox25.Location = New System.Drawing.Point(95, 179)
        Me.DmsTextBox25.MultiLine = False
        Me.DmsTextBox25.MultiLineSeperator = "ü"
        Me.DmsTextBox25.Name = "DmsTextBox25"
        Me.DmsTextBox25.Password = False
        Me.DmsTextBox25.RecordName = "asset"
        Me.DmsTextBox25.SelectionStart = CType(0, Object)
        Me.DmsTextBox25.Size = New System.Drawing.Size(90, 24)
        Me.DmsTextBox25.Svmc = 0
        Me.DmsTextBox25.TabIndex = 37
        Me.DmsTextBox25.TabStop = False
        Me.DmsTextBox25.Type = DorleVo.DmsTextBox.DataType.D2
        Me.DmsTextBox25.Visible = False
        Me.DmsTextBox25.Vmc = 0
        Me.DmsTextBox25.WordWrap = False
        '
        'DmsTextBox21
        '
        Me.DmsTextBox21.AIPrompt = ""
        Me.DmsTextBox21.Amc = 142
        Me.DmsTextBox21.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox21.Appearance.Options.UseFont = True
        Me.DmsTextBox21.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox21.DmsDataControl = Nothing
        Me.DmsTextBox21.Enabled = False
        Me.DmsTextBox21.IsModified = False
        Me.DmsTextBox21.IsSage = False
        Me.DmsTextBox21.Location = New System.Drawing.Point(95, 126)
        Me.DmsTextBox21.MultiLine = False
        Me.DmsTextBox21.MultiLineSeperator = "ü"
        Me.DmsTextBox21.Name = "DmsTextBox21"
        Me.DmsTextBox21.Password = False
        Me.DmsTextBox21.RecordName = "asset"
        Me.DmsTextBox21.SelectionStart = CType(0, Object)
        Me.DmsTextBox21.Size = New System.Drawing.Size(90, 24)
        Me.DmsTextBox21.Svmc = 0
        Me.DmsTextBox21.TabIndex = 40
        Me.DmsTextBox21.TabStop = False
        Me.DmsTextBox21.Type = DorleVo.DmsTextBox.DataType.N0
        Me.DmsTextBox21.Vmc = 4
        Me.DmsTextBox21.WordWrap = False
        '
        'Label62
        '
        Me.Label62.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label62.ImageAlign = Nothing
        Me.Label62.Location = New System.Drawing.Point(192, 24)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(30, 13)
        Me.Label62.TabIndex = 55
        Me.Label62.Text = "Profile"
        Me.Label62.TextAlign = "MiddleRight"
        '
        'Label52
        '
        Me.Label52.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label52.ImageAlign = Nothing
        Me.Label52.Location = New System.Drawing.Point(10, 157)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(50, 13)
        Me.Label52.TabIndex = 29
        Me.Label52.Text = "Start Date"
        Me.Label52.TextAlign = "MiddleLeft"
        Me.Label52.Visible = False
        '
        'Label34
        '
        Me.Label34.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label34.ImageAlign = Nothing
        Me.Label34.Location = New System.Drawing.Point(10, 53)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(61, 13)
        Me.Label34.TabIndex = 30
        Me.Label34.Text = "Total Budget"
        Me.Label34.TextAlign = "MiddleLeft"
        '
        'Label33
        '
        Me.Label33.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label33.ImageAlign = Nothing
        Me.Label33.Location = New System.Drawing.Point(10, 131)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(49, 13)
        Me.Label33.TabIndex = 27
        Me.Label33.Text = "Remaining"
        Me.Label33.TextAlign = "MiddleLeft"
        '
        'DmsTextBox29
        '
        Me.DmsTextBox29.AIPrompt = ""
        Me.DmsTextBox29.Amc = 142
        Me.DmsTextBox29.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox29.Appearance.Options.UseFont = True
        Me.DmsTextBox29.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox29.DmsDataControl = Nothing
        Me.DmsTextBox29.IsModified = False
        Me.DmsTextBox29.IsSage = False
        Me.DmsTextBox29.Location = New System.Drawing.Point(95, 48)
        Me.DmsTextBox29.MultiLine = False
        Me.DmsTextBox29.MultiLineSeperator = "ü"
        Me.DmsTextBox29.Name = "DmsTextBox29"
        Me.DmsTextBox29.Password = False
        Me.DmsTextBox29.RecordName = "asset"
        Me.DmsTextBox29.SelectionStart = CType(0, Object)
        Me.DmsTextBox29.Size = New System.Drawing.Size(90, 24)
        Me.DmsTextBox29.Svmc = 0
        Me.DmsTextBox29.TabIndex = 38
        Me.DmsTextBox29.Type = DorleVo.DmsTextBox.DataType.N0
        Me.DmsTextBox29.Vmc = 1
        Me.DmsTextBox29.WordWrap = False
        '
        'DmsTextBox28
        '
        Me.DmsTextBox28.AIPrompt = ""
        Me.DmsTextBox28.Amc = 92
        Me.DmsTextBox28.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox28.Appearance.Options.UseFont = True
        Me.DmsTextBox28.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox28.DmsDataControl = Nothing
        Me.DmsTextBox28.Enabled = False
        Me.DmsTextBox28.IsModified = False
        Me.DmsTextBox28.IsSage = False
        Me.DmsTextBox28.Location = New System.Drawing.Point(95, 152)
        Me.DmsTextBox28.MultiLine = False
        Me.DmsTextBox28.MultiLineSeperator = "ü"
        Me.DmsTextBox28.Name = "DmsTextBox28"
        Me.DmsTextBox28.Password = False
        Me.DmsTextBox28.RecordName = "asset"
        Me.DmsTextBox28.SelectionStart = CType(0, Object)
        Me.DmsTextBox28.Size = New System.Drawing.Size(90, 24)
        Me.DmsTextBox28.Svmc = 0
        Me.DmsTextBox28.TabIndex = 36
        Me.DmsTextBox28.TabStop = False
        Me.DmsTextBox28.Type = DorleVo.DmsTextBox.DataType.D2
        Me.DmsTextBox28.Visible = False
        Me.DmsTextBox28.Vmc = 0
        Me.DmsTextBox28.WordWrap = False
        '
        'Label32
        '
        Me.Label32.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label32.ImageAlign = Nothing
        Me.Label32.Location = New System.Drawing.Point(10, 79)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(74, 13)
        Me.Label32.TabIndex = 25
        Me.Label32.Text = "Posted To Date"
        Me.Label32.TextAlign = "MiddleLeft"
        '
        'DmsTextBox15
        '
        Me.DmsTextBox15.AIPrompt = ""
        Me.DmsTextBox15.Amc = 142
        Me.DmsTextBox15.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox15.Appearance.Options.UseFont = True
        Me.DmsTextBox15.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox15.DmsDataControl = Nothing
        Me.DmsTextBox15.Enabled = False
        Me.DmsTextBox15.IsModified = False
        Me.DmsTextBox15.IsSage = False
        Me.DmsTextBox15.Location = New System.Drawing.Point(95, 73)
        Me.DmsTextBox15.MultiLine = False
        Me.DmsTextBox15.MultiLineSeperator = "ü"
        Me.DmsTextBox15.Name = "DmsTextBox15"
        Me.DmsTextBox15.Password = False
        Me.DmsTextBox15.RecordName = "asset"
        Me.DmsTextBox15.SelectionStart = CType(0, Object)
        Me.DmsTextBox15.Size = New System.Drawing.Size(90, 24)
        Me.DmsTextBox15.Svmc = 0
        Me.DmsTextBox15.TabIndex = 39
        Me.DmsTextBox15.Type = DorleVo.DmsTextBox.DataType.N0
        Me.DmsTextBox15.Vmc = 2
        Me.DmsTextBox15.WordWrap = False
        '
        'Label50
        '
        Me.Label50.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label50.ImageAlign = Nothing
        Me.Label50.Location = New System.Drawing.Point(10, 183)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(74, 13)
        Me.Label50.TabIndex = 23
        Me.Label50.Text = "Last Accounted"
        Me.Label50.TextAlign = "MiddleLeft"
        Me.Label50.Visible = False
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.GroupBox10)
        Me.TabPage3.Controls.Add(Me.GroupBox9)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(1332, 324)
        Me.TabPage3.Text = "Depreciation/Interest"
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.rptInterest)
        Me.GroupBox10.Controls.Add(Me.DmsTextBox47)
        Me.GroupBox10.Controls.Add(Me.Label82)
        Me.GroupBox10.Controls.Add(Me.DmsTextBox36)
        Me.GroupBox10.Controls.Add(Me.Label76)
        Me.GroupBox10.Controls.Add(Me.DmsTextBox37)
        Me.GroupBox10.Controls.Add(Me.Label70)
        Me.GroupBox10.Controls.Add(Me.DmsTextBox38)
        Me.GroupBox10.Controls.Add(Me.Label72)
        Me.GroupBox10.Controls.Add(Me.Label49)
        Me.GroupBox10.Controls.Add(Me.Label47)
        Me.GroupBox10.Controls.Add(Me.DmsTextBox26)
        Me.GroupBox10.Controls.Add(Me.DmsTextBox23)
        Me.GroupBox10.Controls.Add(Me.Label48)
        Me.GroupBox10.Location = New System.Drawing.Point(546, 9)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(472, 215)
        Me.GroupBox10.TabIndex = 63
        Me.GroupBox10.Text = "Interest"
        '
        'rptInterest
        '
        Me.rptInterest.AllowColumnMove = False
        Me.rptInterest.AllowSort = True
        Me.rptInterest.AllowUpdate = False
        Me.rptInterest.AllowUpdateOnBlur = False
        Me.rptInterest.AlternatingRows = False
        Me.rptInterest.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rptInterest.Appearance.Options.UseFont = True
        Me.rptInterest.AutoFilter = True
        Me.rptInterest.CaptionHeight = 0
        Me.rptInterest.CollapseColor = System.Drawing.Color.Empty
        Me.rptInterest.ComboBoxSource = Nothing
        Me.rptInterest.Cursor = System.Windows.Forms.Cursors.Default
        Me.rptInterest.DataMember = ""
        Me.rptInterest.DataSource = Nothing
        Me.rptInterest.DataView = Nothing
        DmsDataControl2.NoEvents = False
        DmsDataControl2.OperatingSilent = False
        DmsDataControl2.SessionId = ""
        Me.rptInterest.DmsDataControl = DmsDataControl2
        Me.rptInterest.ExpandColor = System.Drawing.Color.Empty
        Me.rptInterest.ExportInProgress = False
        Me.rptInterest.FetchRowStyles = False
        Me.rptInterest.FilterBar = False
        Me.rptInterest.GroupBar = False
        Me.rptInterest.GroupByCaption = Nothing
        Me.rptInterest.GroupSummary = DorleVo.DmsReport.GroupFooterMode.Selection
        Me.rptInterest.Heading = Nothing
        Me.rptInterest.Location = New System.Drawing.Point(9, 56)
        Me.rptInterest.LookupDataSource = Nothing
        Me.rptInterest.MainViewStyle = DorleVo.DmsReport.ViewStyles.Grid
        Me.rptInterest.MarqueeStyle = Nothing
        Me.rptInterest.MultiSelect = False
        Me.rptInterest.Name = "rptInterest"
        Me.rptInterest.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.rptInterest.ScrollTrack = False
        Me.rptInterest.ShowSelectedCell = True
        Me.rptInterest.Size = New System.Drawing.Size(250, 151)
        Me.rptInterest.SourceDataView = Nothing
        Me.rptInterest.TabIndex = 65
        Me.rptInterest.ToolTipController = Nothing
        Me.rptInterest.WrapCellPointer = False
        '
        'DmsTextBox47
        '
        Me.DmsTextBox47.AIPrompt = ""
        Me.DmsTextBox47.Amc = 155
        Me.DmsTextBox47.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox47.Appearance.Options.UseFont = True
        Me.DmsTextBox47.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox47.DmsDataControl = Nothing
        Me.DmsTextBox47.Enabled = False
        Me.DmsTextBox47.IsModified = False
        Me.DmsTextBox47.IsSage = False
        Me.DmsTextBox47.Location = New System.Drawing.Point(363, 188)
        Me.DmsTextBox47.MultiLine = False
        Me.DmsTextBox47.MultiLineSeperator = "ü"
        Me.DmsTextBox47.Name = "DmsTextBox47"
        Me.DmsTextBox47.Password = False
        Me.DmsTextBox47.RecordName = "asset"
        Me.DmsTextBox47.SelectionStart = CType(0, Object)
        Me.DmsTextBox47.Size = New System.Drawing.Size(90, 24)
        Me.DmsTextBox47.Svmc = 0
        Me.DmsTextBox47.TabIndex = 68
        Me.DmsTextBox47.Type = DorleVo.DmsTextBox.DataType.N0
        Me.DmsTextBox47.Vmc = 3
        Me.DmsTextBox47.WordWrap = False
        '
        'Label82
        '
        Me.Label82.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label82.ImageAlign = Nothing
        Me.Label82.Location = New System.Drawing.Point(275, 188)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(59, 13)
        Me.Label82.TabIndex = 67
        Me.Label82.Text = "Outstanding"
        Me.Label82.TextAlign = Nothing
        '
        'DmsTextBox36
        '
        Me.DmsTextBox36.AIPrompt = ""
        Me.DmsTextBox36.Amc = 155
        Me.DmsTextBox36.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox36.Appearance.Options.UseFont = True
        Me.DmsTextBox36.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox36.DmsDataControl = Nothing
        Me.DmsTextBox36.Enabled = False
        Me.DmsTextBox36.IsModified = False
        Me.DmsTextBox36.IsSage = False
        Me.DmsTextBox36.Location = New System.Drawing.Point(363, 162)
        Me.DmsTextBox36.MultiLine = False
        Me.DmsTextBox36.MultiLineSeperator = "ü"
        Me.DmsTextBox36.Name = "DmsTextBox36"
        Me.DmsTextBox36.Password = False
        Me.DmsTextBox36.RecordName = "asset"
        Me.DmsTextBox36.SelectionStart = CType(0, Object)
        Me.DmsTextBox36.Size = New System.Drawing.Size(90, 24)
        Me.DmsTextBox36.Svmc = 0
        Me.DmsTextBox36.TabIndex = 66
        Me.DmsTextBox36.Type = DorleVo.DmsTextBox.DataType.N0
        Me.DmsTextBox36.Vmc = 2
        Me.DmsTextBox36.WordWrap = False
        '
        'Label76
        '
        Me.Label76.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label76.ImageAlign = Nothing
        Me.Label76.Location = New System.Drawing.Point(275, 162)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(71, 13)
        Me.Label76.TabIndex = 65
        Me.Label76.Text = "Month To Date"
        Me.Label76.TextAlign = Nothing
        '
        'DmsTextBox37
        '
        Me.DmsTextBox37.AIPrompt = ""
        Me.DmsTextBox37.Amc = 155
        Me.DmsTextBox37.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox37.Appearance.Options.UseFont = True
        Me.DmsTextBox37.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox37.DmsDataControl = Nothing
        Me.DmsTextBox37.Enabled = False
        Me.DmsTextBox37.IsModified = False
        Me.DmsTextBox37.IsSage = False
        Me.DmsTextBox37.Location = New System.Drawing.Point(363, 135)
        Me.DmsTextBox37.MultiLine = False
        Me.DmsTextBox37.MultiLineSeperator = "ü"
        Me.DmsTextBox37.Name = "DmsTextBox37"
        Me.DmsTextBox37.Password = False
        Me.DmsTextBox37.RecordName = "asset"
        Me.DmsTextBox37.SelectionStart = CType(0, Object)
        Me.DmsTextBox37.Size = New System.Drawing.Size(90, 24)
        Me.DmsTextBox37.Svmc = 0
        Me.DmsTextBox37.TabIndex = 64
        Me.DmsTextBox37.Type = DorleVo.DmsTextBox.DataType.N0
        Me.DmsTextBox37.Vmc = 1
        Me.DmsTextBox37.WordWrap = False
        '
        'Label70
        '
        Me.Label70.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label70.ImageAlign = Nothing
        Me.Label70.Location = New System.Drawing.Point(275, 135)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(80, 13)
        Me.Label70.TabIndex = 63
        Me.Label70.Text = "Accrued To Date"
        Me.Label70.TextAlign = Nothing
        '
        'DmsTextBox38
        '
        Me.DmsTextBox38.AIPrompt = ""
        Me.DmsTextBox38.Amc = 154
        Me.DmsTextBox38.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox38.Appearance.Options.UseFont = True
        Me.DmsTextBox38.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox38.DmsDataControl = Nothing
        Me.DmsTextBox38.Enabled = False
        Me.DmsTextBox38.IsModified = False
        Me.DmsTextBox38.IsSage = False
        Me.DmsTextBox38.Location = New System.Drawing.Point(363, 109)
        Me.DmsTextBox38.MultiLine = False
        Me.DmsTextBox38.MultiLineSeperator = "ü"
        Me.DmsTextBox38.Name = "DmsTextBox38"
        Me.DmsTextBox38.Password = False
        Me.DmsTextBox38.RecordName = "asset"
        Me.DmsTextBox38.SelectionStart = CType(0, Object)
        Me.DmsTextBox38.Size = New System.Drawing.Size(90, 24)
        Me.DmsTextBox38.Svmc = 0
        Me.DmsTextBox38.TabIndex = 62
        Me.DmsTextBox38.Type = DorleVo.DmsTextBox.DataType.N0
        Me.DmsTextBox38.Vmc = 0
        Me.DmsTextBox38.WordWrap = False
        '
        'Label72
        '
        Me.Label72.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label72.ImageAlign = Nothing
        Me.Label72.Location = New System.Drawing.Point(275, 109)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(46, 13)
        Me.Label72.TabIndex = 61
        Me.Label72.Text = "Total Due"
        Me.Label72.TextAlign = Nothing
        '
        'Label49
        '
        Me.Label49.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label49.ImageAlign = Nothing
        Me.Label49.Location = New System.Drawing.Point(275, 61)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(50, 13)
        Me.Label49.TabIndex = 56
        Me.Label49.Text = "Start Date"
        Me.Label49.TextAlign = "MiddleLeft"
        Me.Label49.Visible = False
        '
        'Label47
        '
        Me.Label47.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label47.ImageAlign = Nothing
        Me.Label47.Location = New System.Drawing.Point(275, 84)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(74, 13)
        Me.Label47.TabIndex = 58
        Me.Label47.Text = "Last Accounted"
        Me.Label47.TextAlign = "MiddleLeft"
        Me.Label47.Visible = False
        '
        'DmsTextBox26
        '
        Me.DmsTextBox26.AIPrompt = ""
        Me.DmsTextBox26.Amc = 82
        Me.DmsTextBox26.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox26.Appearance.Options.UseFont = True
        Me.DmsTextBox26.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox26.DmsDataControl = Nothing
        Me.DmsTextBox26.IsModified = False
        Me.DmsTextBox26.IsSage = False
        Me.DmsTextBox26.Location = New System.Drawing.Point(363, 53)
        Me.DmsTextBox26.MultiLine = False
        Me.DmsTextBox26.MultiLineSeperator = "ü"
        Me.DmsTextBox26.Name = "DmsTextBox26"
        Me.DmsTextBox26.Password = False
        Me.DmsTextBox26.RecordName = "asset"
        Me.DmsTextBox26.SelectionStart = CType(0, Object)
        Me.DmsTextBox26.Size = New System.Drawing.Size(90, 24)
        Me.DmsTextBox26.Svmc = 0
        Me.DmsTextBox26.TabIndex = 51
        Me.DmsTextBox26.Type = DorleVo.DmsTextBox.DataType.D2
        Me.DmsTextBox26.Visible = False
        Me.DmsTextBox26.Vmc = 0
        Me.DmsTextBox26.WordWrap = False
        '
        'DmsTextBox23
        '
        Me.DmsTextBox23.AIPrompt = ""
        Me.DmsTextBox23.Amc = 84
        Me.DmsTextBox23.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox23.Appearance.Options.UseFont = True
        Me.DmsTextBox23.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox23.DmsDataControl = Nothing
        Me.DmsTextBox23.Enabled = False
        Me.DmsTextBox23.IsModified = False
        Me.DmsTextBox23.IsSage = False
        Me.DmsTextBox23.Location = New System.Drawing.Point(363, 81)
        Me.DmsTextBox23.MultiLine = False
        Me.DmsTextBox23.MultiLineSeperator = "ü"
        Me.DmsTextBox23.Name = "DmsTextBox23"
        Me.DmsTextBox23.Password = False
        Me.DmsTextBox23.RecordName = "asset"
        Me.DmsTextBox23.SelectionStart = CType(0, Object)
        Me.DmsTextBox23.Size = New System.Drawing.Size(90, 24)
        Me.DmsTextBox23.Svmc = 0
        Me.DmsTextBox23.TabIndex = 52
        Me.DmsTextBox23.Type = DorleVo.DmsTextBox.DataType.D2
        Me.DmsTextBox23.Visible = False
        Me.DmsTextBox23.Vmc = 0
        Me.DmsTextBox23.WordWrap = False
        '
        'Label48
        '
        Me.Label48.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label48.ImageAlign = Nothing
        Me.Label48.Location = New System.Drawing.Point(9, 32)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(30, 13)
        Me.Label48.TabIndex = 57
        Me.Label48.Text = "Profile"
        Me.Label48.TextAlign = "MiddleLeft"
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.rptDepreciation)
        Me.GroupBox9.Controls.Add(Me.DmsTextBox35)
        Me.GroupBox9.Controls.Add(Me.Label69)
        Me.GroupBox9.Controls.Add(Me.DmsTextBox41)
        Me.GroupBox9.Controls.Add(Me.Label75)
        Me.GroupBox9.Controls.Add(Me.DmsTextBox24)
        Me.GroupBox9.Controls.Add(Me.Label46)
        Me.GroupBox9.Controls.Add(Me.DmsTextBox22)
        Me.GroupBox9.Controls.Add(Me.Label44)
        Me.GroupBox9.Controls.Add(Me.Label30)
        Me.GroupBox9.Location = New System.Drawing.Point(9, 9)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(510, 215)
        Me.GroupBox9.TabIndex = 62
        Me.GroupBox9.Text = "Depreciation"
        '
        'rptDepreciation
        '
        Me.rptDepreciation.AllowColumnMove = False
        Me.rptDepreciation.AllowSort = True
        Me.rptDepreciation.AllowUpdate = False
        Me.rptDepreciation.AllowUpdateOnBlur = False
        Me.rptDepreciation.AlternatingRows = False
        Me.rptDepreciation.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rptDepreciation.Appearance.Options.UseFont = True
        Me.rptDepreciation.AutoFilter = True
        Me.rptDepreciation.CaptionHeight = 0
        Me.rptDepreciation.CollapseColor = System.Drawing.Color.Empty
        Me.rptDepreciation.ComboBoxSource = Nothing
        Me.rptDepreciation.Cursor = System.Windows.Forms.Cursors.Default
        Me.rptDepreciation.DataMember = ""
        Me.rptDepreciation.DataSource = Nothing
        Me.rptDepreciation.DataView = Nothing
        DmsDataControl3.NoEvents = False
        DmsDataControl3.OperatingSilent = False
        DmsDataControl3.SessionId = ""
        Me.rptDepreciation.DmsDataControl = DmsDataControl3
        Me.rptDepreciation.ExpandColor = System.Drawing.Color.Empty
        Me.rptDepreciation.ExportInProgress = False
        Me.rptDepreciation.FetchRowStyles = False
        Me.rptDepreciation.FilterBar = False
        Me.rptDepreciation.GroupBar = False
        Me.rptDepreciation.GroupByCaption = Nothing
        Me.rptDepreciation.GroupSummary = DorleVo.DmsReport.GroupFooterMode.Selection
        Me.rptDepreciation.Heading = Nothing
        Me.rptDepreciation.Location = New System.Drawing.Point(7, 56)
        Me.rptDepreciation.LookupDataSource = Nothing
        Me.rptDepreciation.MainViewStyle = DorleVo.DmsReport.ViewStyles.Grid
        Me.rptDepreciation.MarqueeStyle = Nothing
        Me.rptDepreciation.MultiSelect = False
    End Sub
End Class
