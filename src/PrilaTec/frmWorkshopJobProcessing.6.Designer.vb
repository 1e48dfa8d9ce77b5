Partial Class frmWorkshopJobProcessing
    Inherits TalvoTia.frmDmsBase

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Private Sub InitializeComponentPart4()
        Dim ClsDmsData1 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Dim ClsDmsData2 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Dim ClsDmsData3 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Dim ClsDmsData4 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Dim ClsDmsData5 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Me.btnSendVhcSms.Appearance.Options.UseFont = True
        Me.btnSendVhcSms.Appearance.Options.UseForeColor = True
        Me.btnSendVhcSms.DefaultButton = False
        Me.btnSendVhcSms.DmsDataControl = Nothing
        Me.btnSendVhcSms.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSendVhcSms.Location = New System.Drawing.Point(1260, 378)
        Me.btnSendVhcSms.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnSendVhcSms.Name = "btnSendVhcSms"
        Me.btnSendVhcSms.Size = New System.Drawing.Size(140, 31)
        Me.btnSendVhcSms.TabIndex = 14
        Me.btnSendVhcSms.Text = "SMS Authorisation"
        Me.btnSendVhcSms.UseVisualStyleBackColor = False
        '
        'BtnVhcAddLabour
        '
        Me.BtnVhcAddLabour.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.BtnVhcAddLabour.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.BtnVhcAddLabour.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnVhcAddLabour.Appearance.ForeColor = System.Drawing.Color.Black
        Me.BtnVhcAddLabour.Appearance.Options.UseBackColor = True
        Me.BtnVhcAddLabour.Appearance.Options.UseFont = True
        Me.BtnVhcAddLabour.Appearance.Options.UseForeColor = True
        Me.BtnVhcAddLabour.DefaultButton = False
        Me.BtnVhcAddLabour.DmsDataControl = Nothing
        Me.BtnVhcAddLabour.Enabled = False
        Me.BtnVhcAddLabour.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnVhcAddLabour.Location = New System.Drawing.Point(1260, 29)
        Me.BtnVhcAddLabour.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.BtnVhcAddLabour.Name = "BtnVhcAddLabour"
        Me.BtnVhcAddLabour.Size = New System.Drawing.Size(140, 31)
        Me.BtnVhcAddLabour.TabIndex = 12
        Me.BtnVhcAddLabour.Text = "Manage Labour"
        Me.BtnVhcAddLabour.UseVisualStyleBackColor = False
        '
        'RptVhc
        '
        Me.RptVhc.AllowColumnMove = True
        Me.RptVhc.AllowSort = True
        Me.RptVhc.AllowUpdate = False
        Me.RptVhc.AllowUpdateOnBlur = False
        Me.RptVhc.AlternatingRows = False
        Me.RptVhc.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.RptVhc.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.RptVhc.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RptVhc.Appearance.Options.UseBorderColor = True
        Me.RptVhc.Appearance.Options.UseFont = True
        Me.RptVhc.AutoFilter = True
        Me.RptVhc.CacheResults = False
        Me.RptVhc.CaptionHeight = 0
        Me.RptVhc.CollapseColor = System.Drawing.Color.Empty
        Me.RptVhc.ComboBoxSource = Nothing
        Me.RptVhc.Cursor = System.Windows.Forms.Cursors.Default
        Me.RptVhc.DataMember = ""
        Me.RptVhc.DataSource = Nothing
        Me.RptVhc.DataView = Nothing
        Me.RptVhc.DisableDefaultRightClick = False
        ClsDmsData1.NoEvents = False
        ClsDmsData1.OperatingSilent = False
        ClsDmsData1.SessionId = Nothing
        Me.RptVhc.DmsDataControl = ClsDmsData1
        Me.RptVhc.ExpandColor = System.Drawing.Color.Empty
        Me.RptVhc.ExportInProgress = False
        Me.RptVhc.FetchRowStyles = False
        Me.RptVhc.FilterBar = False
        Me.RptVhc.GroupBar = False
        Me.RptVhc.GroupByCaption = Nothing
        Me.RptVhc.GroupSummary = DorleVo.DmsReport.GroupFooterMode.Multiline
        Me.RptVhc.Heading = Nothing
        Me.RptVhc.Location = New System.Drawing.Point(3, 3)
        Me.RptVhc.LookupDataSource = Nothing
        Me.RptVhc.MainViewStyle = DorleVo.DmsReport.ViewStyles.Default
        Me.RptVhc.MarqueeStyle = Nothing
        Me.RptVhc.MultiSelect = False
        Me.RptVhc.Name = "RptVhc"
        Me.RptVhc.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.RptVhc.ScrollTrack = False
        Me.RptVhc.ShowSelectedCell = True
        Me.RptVhc.Size = New System.Drawing.Size(1199, 407)
        Me.RptVhc.SourceDataView = Nothing
        Me.RptVhc.TabIndex = 7
        Me.RptVhc.TimeAwareColouring = False
        Me.RptVhc.ToolTipController = Nothing
        Me.RptVhc.WrapCellPointer = False
        '
        'tabNotes
        '
        Me.tabNotes.Appearance.PageClient.BackColor = System.Drawing.Color.White
        Me.tabNotes.Appearance.PageClient.Options.UseBackColor = True
        Me.tabNotes.Controls.Add(Me.DmsGroupControl7)
        Me.tabNotes.Controls.Add(Me.DmsGroupControl6)
        Me.tabNotes.Name = "tabNotes"
        Me.tabNotes.Size = New System.Drawing.Size(1445, 425)
        Me.tabNotes.Text = "Notes"
        '
        'DmsGroupControl7
        '
        Me.DmsGroupControl7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DmsGroupControl7.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.DmsGroupControl7.Appearance.Options.UseBackColor = True
        Me.DmsGroupControl7.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.DmsGroupControl7.AppearanceCaption.ForeColor = System.Drawing.Color.White
        Me.DmsGroupControl7.AppearanceCaption.Options.UseFont = True
        Me.DmsGroupControl7.AppearanceCaption.Options.UseForeColor = True
        Me.DmsGroupControl7.Controls.Add(Me.DmsTextBox31)
        Me.DmsGroupControl7.Location = New System.Drawing.Point(8, 309)
        Me.DmsGroupControl7.Name = "DmsGroupControl7"
        Me.DmsGroupControl7.Padding = New System.Windows.Forms.Padding(2)
        Me.DmsGroupControl7.Size = New System.Drawing.Size(1425, 100)
        Me.DmsGroupControl7.TabIndex = 8
        Me.DmsGroupControl7.Text = "General Note"
        '
        'DmsTextBox31
        '
        Me.DmsTextBox31.AIPrompt = ""
        Me.DmsTextBox31.Amc = CType(219, Short)
        Me.DmsTextBox31.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox31.Appearance.Options.UseFont = True
        Me.DmsTextBox31.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox31.DmsDataControl = Nothing
        Me.DmsTextBox31.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DmsTextBox31.HintText = ""
        Me.DmsTextBox31.IsModified = False
        Me.DmsTextBox31.IsSage = False
        Me.DmsTextBox31.Location = New System.Drawing.Point(4, 23)
        Me.DmsTextBox31.MultiLine = True
        Me.DmsTextBox31.MultiLineSeperator = "ü"
        Me.DmsTextBox31.Name = "DmsTextBox31"
        Me.DmsTextBox31.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox31.Password = False
        Me.DmsTextBox31.ReadOnly = False
        Me.DmsTextBox31.RecordName = "JobCard"
        Me.DmsTextBox31.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DmsTextBox31.SelectionStart = 0
        Me.DmsTextBox31.Size = New System.Drawing.Size(1417, 73)
        Me.DmsTextBox31.Svmc = 0
        Me.DmsTextBox31.TabIndex = 5
        Me.DmsTextBox31.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox31.Vmc = 0
        Me.DmsTextBox31.WordWrap = False
        '
        'DmsGroupControl6
        '
        Me.DmsGroupControl6.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DmsGroupControl6.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.DmsGroupControl6.Appearance.Options.UseBackColor = True
        Me.DmsGroupControl6.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.DmsGroupControl6.AppearanceCaption.ForeColor = System.Drawing.Color.White
        Me.DmsGroupControl6.AppearanceCaption.Options.UseFont = True
        Me.DmsGroupControl6.AppearanceCaption.Options.UseForeColor = True
        Me.DmsGroupControl6.Controls.Add(Me.DmsCheckBox11)
        Me.DmsGroupControl6.Controls.Add(Me.rptNotes)
        Me.DmsGroupControl6.Controls.Add(Me.btnAddNote)
        Me.DmsGroupControl6.Location = New System.Drawing.Point(3, 6)
        Me.DmsGroupControl6.Name = "DmsGroupControl6"
        Me.DmsGroupControl6.Padding = New System.Windows.Forms.Padding(2)
        Me.DmsGroupControl6.Size = New System.Drawing.Size(1428, 299)
        Me.DmsGroupControl6.TabIndex = 7
        Me.DmsGroupControl6.Text = "Notes"
        '
        'DmsCheckBox11
        '
        Me.DmsCheckBox11.Amc = 0
        Me.DmsCheckBox11.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.DmsCheckBox11.DmsDataControl = Nothing
        Me.DmsCheckBox11.enabled = True
        Me.DmsCheckBox11.FlatStyle = Nothing
        Me.DmsCheckBox11.Location = New System.Drawing.Point(1283, 67)
        Me.DmsCheckBox11.MenuManager = Me.RibbonControl1
        Me.DmsCheckBox11.Name = "DmsCheckBox11"
        Me.DmsCheckBox11.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox11.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox11.Properties.Caption = "Filter ""SYSTEM"" Notes"
        Me.DmsCheckBox11.RecordName = Nothing
        Me.DmsCheckBox11.Size = New System.Drawing.Size(136, 19)
        Me.DmsCheckBox11.Svmc = 0
        Me.DmsCheckBox11.TabIndex = 7
        Me.DmsCheckBox11.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox11.TextImageRelation = Nothing
        Me.DmsCheckBox11.UseVisualStyleBackColor = False
        Me.DmsCheckBox11.Vmc = 0
        '
        'rptNotes
        '
        Me.rptNotes.AllowColumnMove = True
        Me.rptNotes.AllowSort = True
        Me.rptNotes.AllowUpdate = False
        Me.rptNotes.AllowUpdateOnBlur = False
        Me.rptNotes.AlternatingRows = False
        Me.rptNotes.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.rptNotes.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.rptNotes.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rptNotes.Appearance.Options.UseBorderColor = True
        Me.rptNotes.Appearance.Options.UseFont = True
        Me.rptNotes.AutoFilter = True
        Me.rptNotes.CacheResults = False
        Me.rptNotes.CaptionHeight = 0
        Me.rptNotes.CollapseColor = System.Drawing.Color.Empty
        Me.rptNotes.ComboBoxSource = Nothing
        Me.rptNotes.Cursor = System.Windows.Forms.Cursors.Default
        Me.rptNotes.DataMember = ""
        Me.rptNotes.DataSource = Nothing
        Me.rptNotes.DataView = Nothing
        Me.rptNotes.DisableDefaultRightClick = False
        ClsDmsData2.NoEvents = False
        ClsDmsData2.OperatingSilent = False
        ClsDmsData2.SessionId = Nothing
        Me.rptNotes.DmsDataControl = ClsDmsData2
        Me.rptNotes.ExpandColor = System.Drawing.Color.Empty
        Me.rptNotes.ExportInProgress = False
        Me.rptNotes.FetchRowStyles = False
        Me.rptNotes.FilterBar = False
        Me.rptNotes.GroupBar = False
        Me.rptNotes.GroupByCaption = Nothing
        Me.rptNotes.GroupSummary = DorleVo.DmsReport.GroupFooterMode.Multiline
        Me.rptNotes.Heading = Nothing
        Me.rptNotes.Location = New System.Drawing.Point(5, 26)
        Me.rptNotes.LookupDataSource = Nothing
        Me.rptNotes.MainViewStyle = DorleVo.DmsReport.ViewStyles.Default
        Me.rptNotes.MarqueeStyle = Nothing
        Me.rptNotes.MultiSelect = False
        Me.rptNotes.Name = "rptNotes"
        Me.rptNotes.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.rptNotes.ScrollTrack = False
        Me.rptNotes.ShowSelectedCell = True
        Me.rptNotes.Size = New System.Drawing.Size(1274, 268)
        Me.rptNotes.SourceDataView = Nothing
        Me.rptNotes.TabIndex = 6
        Me.rptNotes.TimeAwareColouring = False
        Me.rptNotes.ToolTipController = Nothing
        Me.rptNotes.WrapCellPointer = False
        '
        'btnAddNote
        '
        Me.btnAddNote.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAddNote.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnAddNote.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAddNote.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnAddNote.Appearance.Options.UseBackColor = True
        Me.btnAddNote.Appearance.Options.UseFont = True
        Me.btnAddNote.Appearance.Options.UseForeColor = True
        Me.btnAddNote.DefaultButton = False
        Me.btnAddNote.DmsDataControl = Nothing
        Me.btnAddNote.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAddNote.Location = New System.Drawing.Point(1285, 26)
        Me.btnAddNote.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnAddNote.Name = "btnAddNote"
        Me.btnAddNote.Size = New System.Drawing.Size(53, 18)
        Me.btnAddNote.TabIndex = 1
        Me.btnAddNote.Text = "Add"
        Me.btnAddNote.UseVisualStyleBackColor = False
        '
        'tabHistory
        '
        Me.tabHistory.Appearance.PageClient.BackColor = System.Drawing.Color.White
        Me.tabHistory.Appearance.PageClient.Options.UseBackColor = True
        Me.tabHistory.Controls.Add(Me.SplitContainerControl3)
        Me.tabHistory.Name = "tabHistory"
        Me.tabHistory.Size = New System.Drawing.Size(1445, 425)
        Me.tabHistory.Text = "History"
        '
        'SplitContainerControl3
        '
        Me.SplitContainerControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl3.Horizontal = False
        Me.SplitContainerControl3.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainerControl3.Name = "SplitContainerControl3"
        Me.SplitContainerControl3.Panel1.Controls.Add(Me.DmsGroupControl4)
        Me.SplitContainerControl3.Panel1.Text = "Panel1"
        Me.SplitContainerControl3.Panel2.Controls.Add(Me.DmsGroupControl5)
        Me.SplitContainerControl3.Panel2.Text = "Panel2"
        Me.SplitContainerControl3.Size = New System.Drawing.Size(1445, 425)
        Me.SplitContainerControl3.SplitterPosition = 184
        Me.SplitContainerControl3.TabIndex = 4
        Me.SplitContainerControl3.Text = "SplitContainerControl3"
        '
        'DmsGroupControl4
        '
        Me.DmsGroupControl4.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DmsGroupControl4.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.DmsGroupControl4.Appearance.Options.UseBackColor = True
        Me.DmsGroupControl4.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.DmsGroupControl4.AppearanceCaption.ForeColor = System.Drawing.Color.White
        Me.DmsGroupControl4.AppearanceCaption.Options.UseFont = True
        Me.DmsGroupControl4.AppearanceCaption.Options.UseForeColor = True
        Me.DmsGroupControl4.Controls.Add(Me.tblJobHistory)
        Me.DmsGroupControl4.Location = New System.Drawing.Point(3, 12)
        Me.DmsGroupControl4.Name = "DmsGroupControl4"
        Me.DmsGroupControl4.Padding = New System.Windows.Forms.Padding(2)
        Me.DmsGroupControl4.Size = New System.Drawing.Size(1439, 170)
        Me.DmsGroupControl4.TabIndex = 3
        Me.DmsGroupControl4.Text = "Status"
        '
        'tblJobHistory
        '
        Me.tblJobHistory.AllowManualSort = False
        Me.tblJobHistory.AllowMultiSelect = False
        Me.tblJobHistory.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblJobHistory.Appearance.Options.UseFont = True
        Me.tblJobHistory.Backcolor = System.Drawing.Color.Empty
        Me.tblJobHistory.CacheResults = False
        Me.tblJobHistory.Checked = False
        Me.tblJobHistory.Cols = 0
        Me.tblJobHistory.ColumnAutoSize = True
        Me.tblJobHistory.DmsDataControl = Nothing
        Me.tblJobHistory.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tblJobHistory.Location = New System.Drawing.Point(4, 23)
        Me.tblJobHistory.Name = "tblJobHistory"
        Me.tblJobHistory.NoRefresh = False
        Me.tblJobHistory.Size = New System.Drawing.Size(1431, 143)
        Me.tblJobHistory.TabIndex = 0
        Me.tblJobHistory.TableStyle = DorleVo.DmsTable.Style.Multiline
        '
        'DmsGroupControl5
        '
        Me.DmsGroupControl5.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DmsGroupControl5.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.DmsGroupControl5.Appearance.Options.UseBackColor = True
        Me.DmsGroupControl5.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.DmsGroupControl5.AppearanceCaption.ForeColor = System.Drawing.Color.White
        Me.DmsGroupControl5.AppearanceCaption.Options.UseFont = True
        Me.DmsGroupControl5.AppearanceCaption.Options.UseForeColor = True
        Me.DmsGroupControl5.Controls.Add(Me.tblClockings)
        Me.DmsGroupControl5.Location = New System.Drawing.Point(5, 2)
        Me.DmsGroupControl5.Name = "DmsGroupControl5"
        Me.DmsGroupControl5.Padding = New System.Windows.Forms.Padding(2)
        Me.DmsGroupControl5.Size = New System.Drawing.Size(1435, 306)
        Me.DmsGroupControl5.TabIndex = 2
        Me.DmsGroupControl5.Text = "Technician"
        '
        'tblClockings
        '
        Me.tblClockings.AllowManualSort = False
        Me.tblClockings.AllowMultiSelect = False
        Me.tblClockings.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblClockings.Appearance.Options.UseFont = True
        Me.tblClockings.Backcolor = System.Drawing.Color.Empty
        Me.tblClockings.CacheResults = False
        Me.tblClockings.Checked = False
        Me.tblClockings.Cols = 0
        Me.tblClockings.ColumnAutoSize = True
        Me.tblClockings.DmsDataControl = Nothing
        Me.tblClockings.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tblClockings.Location = New System.Drawing.Point(4, 23)
        Me.tblClockings.Name = "tblClockings"
        Me.tblClockings.NoRefresh = False
        Me.tblClockings.Size = New System.Drawing.Size(1427, 279)
        Me.tblClockings.TabIndex = 1
        Me.tblClockings.TableStyle = DorleVo.DmsTable.Style.Multiline
        '
        'tabParts
        '
        Me.tabParts.Appearance.PageClient.BackColor = System.Drawing.Color.White
        Me.tabParts.Appearance.PageClient.Options.UseBackColor = True
        Me.tabParts.Controls.Add(Me.SplitContainerControl2)
        Me.tabParts.Name = "tabParts"
        Me.tabParts.Size = New System.Drawing.Size(1445, 425)
        Me.tabParts.Text = "Parts"
        '
        'SplitContainerControl2
        '
        Me.SplitContainerControl2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SplitContainerControl2.Location = New System.Drawing.Point(13, 12)
        Me.SplitContainerControl2.Name = "SplitContainerControl2"
        Me.SplitContainerControl2.Panel1.Controls.Add(Me.GroupBox8)
        Me.SplitContainerControl2.Panel1.Text = "Panel1"
        Me.SplitContainerControl2.Panel2.Controls.Add(Me.GroupBox9)
        Me.SplitContainerControl2.Panel2.Text = "Panel2"
        Me.SplitContainerControl2.Size = New System.Drawing.Size(1732, 453)
        Me.SplitContainerControl2.SplitterPosition = 614
        Me.SplitContainerControl2.TabIndex = 13
        Me.SplitContainerControl2.Text = "SplitContainerControl2"
        '
        'GroupBox8
        '
        Me.GroupBox8.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GroupBox8.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.GroupBox8.Appearance.Options.UseBackColor = True
        Me.GroupBox8.Controls.Add(Me.TablePartsOnJob)
        Me.GroupBox8.Controls.Add(Me.BtnCreateSpOrder)
        Me.GroupBox8.Controls.Add(Me.txtTotRetail)
        Me.GroupBox8.Controls.Add(Me.Label36)
        Me.GroupBox8.Controls.Add(Me.btnCopyParts)
        Me.GroupBox8.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox8.Margin = New System.Windows.Forms.Padding(0)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox8.Size = New System.Drawing.Size(614, 413)
        Me.GroupBox8.TabIndex = 0
        Me.GroupBox8.Text = "Parts on Job"
        '
        'TablePartsOnJob
        '
        Me.TablePartsOnJob.AllowColumnMove = True
        Me.TablePartsOnJob.AllowSort = True
        Me.TablePartsOnJob.AllowUpdate = False
        Me.TablePartsOnJob.AllowUpdateOnBlur = False
        Me.TablePartsOnJob.AlternatingRows = False
        Me.TablePartsOnJob.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.TablePartsOnJob.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TablePartsOnJob.Appearance.Options.UseFont = True
        Me.TablePartsOnJob.AutoFilter = True
        Me.TablePartsOnJob.CacheResults = False
        Me.TablePartsOnJob.CaptionHeight = 0
        Me.TablePartsOnJob.CollapseColor = System.Drawing.Color.Empty
        Me.TablePartsOnJob.ComboBoxSource = Nothing
        Me.TablePartsOnJob.Cursor = System.Windows.Forms.Cursors.Default
        Me.TablePartsOnJob.DataMember = ""
        Me.TablePartsOnJob.DataSource = Nothing
        Me.TablePartsOnJob.DataView = Nothing
        Me.TablePartsOnJob.DisableDefaultRightClick = False
        ClsDmsData3.NoEvents = False
        ClsDmsData3.OperatingSilent = False
        ClsDmsData3.SessionId = Nothing
        Me.TablePartsOnJob.DmsDataControl = ClsDmsData3
        Me.TablePartsOnJob.ExpandColor = System.Drawing.Color.Empty
        Me.TablePartsOnJob.ExportInProgress = False
        Me.TablePartsOnJob.FetchRowStyles = False
        Me.TablePartsOnJob.FilterBar = False
        Me.TablePartsOnJob.GroupBar = False
        Me.TablePartsOnJob.GroupByCaption = Nothing
        Me.TablePartsOnJob.GroupSummary = DorleVo.DmsReport.GroupFooterMode.Multiline
        Me.TablePartsOnJob.Heading = Nothing
        Me.TablePartsOnJob.Location = New System.Drawing.Point(6, 19)
        Me.TablePartsOnJob.LookupDataSource = Nothing
        Me.TablePartsOnJob.MainViewStyle = DorleVo.DmsReport.ViewStyles.Default
        Me.TablePartsOnJob.Margin = New System.Windows.Forms.Padding(0)
        Me.TablePartsOnJob.MarqueeStyle = Nothing
        Me.TablePartsOnJob.MultiSelect = False
        Me.TablePartsOnJob.Name = "TablePartsOnJob"
        Me.TablePartsOnJob.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.TablePartsOnJob.ScrollTrack = False
        Me.TablePartsOnJob.ShowSelectedCell = True
        Me.TablePartsOnJob.Size = New System.Drawing.Size(595, 288)
        Me.TablePartsOnJob.SourceDataView = Nothing
        Me.TablePartsOnJob.TabIndex = 0
        Me.TablePartsOnJob.TimeAwareColouring = False
        Me.TablePartsOnJob.ToolTipController = Nothing
        Me.TablePartsOnJob.WrapCellPointer = False
        '
        'BtnCreateSpOrder
        '
        Me.BtnCreateSpOrder.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.BtnCreateSpOrder.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.BtnCreateSpOrder.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnCreateSpOrder.Appearance.ForeColor = System.Drawing.Color.Black
        Me.BtnCreateSpOrder.Appearance.Options.UseBackColor = True
        Me.BtnCreateSpOrder.Appearance.Options.UseFont = True
        Me.BtnCreateSpOrder.Appearance.Options.UseForeColor = True
        Me.BtnCreateSpOrder.DefaultButton = False
        Me.BtnCreateSpOrder.DmsDataControl = Nothing
        Me.BtnCreateSpOrder.Enabled = False
        Me.BtnCreateSpOrder.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnCreateSpOrder.Location = New System.Drawing.Point(10, 345)
        Me.BtnCreateSpOrder.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.BtnCreateSpOrder.Name = "BtnCreateSpOrder"
        Me.BtnCreateSpOrder.Size = New System.Drawing.Size(111, 19)
        Me.BtnCreateSpOrder.TabIndex = 12
        Me.BtnCreateSpOrder.Text = "Create Special Order"
        Me.BtnCreateSpOrder.UseVisualStyleBackColor = False
        Me.BtnCreateSpOrder.Visible = False
        '
        'txtTotRetail
        '
        Me.txtTotRetail.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTotRetail.Enabled = False
        Me.txtTotRetail.Location = New System.Drawing.Point(540, 312)
        Me.txtTotRetail.Margin = New System.Windows.Forms.Padding(0)
        Me.txtTotRetail.Name = "txtTotRetail"
        Me.txtTotRetail.Size = New System.Drawing.Size(60, 21)
        Me.txtTotRetail.TabIndex = 16
        Me.txtTotRetail.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label36
        '
        Me.Label36.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label36.Location = New System.Drawing.Point(466, 316)
        Me.Label36.Margin = New System.Windows.Forms.Padding(0)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(46, 14)
        Me.Label36.TabIndex = 15
        Me.Label36.Text = "Total Retail"
        '
        'btnCopyParts
        '
        Me.btnCopyParts.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCopyParts.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnCopyParts.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCopyParts.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnCopyParts.Appearance.Options.UseBackColor = True
        Me.btnCopyParts.Appearance.Options.UseFont = True
        Me.btnCopyParts.Appearance.Options.UseForeColor = True
        Me.btnCopyParts.DefaultButton = False
        Me.btnCopyParts.DmsDataControl = Nothing
        Me.btnCopyParts.Enabled = False
        Me.btnCopyParts.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCopyParts.Location = New System.Drawing.Point(548, 342)
        Me.btnCopyParts.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnCopyParts.Name = "btnCopyParts"
        Me.btnCopyParts.Size = New System.Drawing.Size(51, 19)
        Me.btnCopyParts.TabIndex = 11
        Me.btnCopyParts.Text = "Transfer"
        Me.btnCopyParts.UseVisualStyleBackColor = False
        '
        'GroupBox9
        '
        Me.GroupBox9.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GroupBox9.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.GroupBox9.Appearance.Options.UseBackColor = True
        Me.GroupBox9.Controls.Add(Me.BtnGoodsIn)
        Me.GroupBox9.Controls.Add(Me.tablePartsOnOrder)
        Me.GroupBox9.Location = New System.Drawing.Point(-3, 0)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox9.Size = New System.Drawing.Size(1113, 410)
        Me.GroupBox9.TabIndex = 1
        Me.GroupBox9.Text = "Parts on Order"
        '
        'BtnGoodsIn
        '
        Me.BtnGoodsIn.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnGoodsIn.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.BtnGoodsIn.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.BtnGoodsIn.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnGoodsIn.Appearance.ForeColor = System.Drawing.Color.Black
        Me.BtnGoodsIn.Appearance.Options.UseBackColor = True
        Me.BtnGoodsIn.Appearance.Options.UseBorderColor = True
        Me.BtnGoodsIn.Appearance.Options.UseFont = True
        Me.BtnGoodsIn.Appearance.Options.UseForeColor = True
        Me.BtnGoodsIn.Appearance.Options.UseTextOptions = True
        Me.BtnGoodsIn.AppearanceHovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.BtnGoodsIn.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.BtnGoodsIn.AppearanceHovered.Options.UseBackColor = True
        Me.BtnGoodsIn.AppearanceHovered.Options.UseForeColor = True
        Me.BtnGoodsIn.DefaultButton = False
        Me.BtnGoodsIn.DmsDataControl = Nothing
        Me.BtnGoodsIn.Enabled = False
        Me.BtnGoodsIn.Location = New System.Drawing.Point(729, 338)
        Me.BtnGoodsIn.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.BtnGoodsIn.Name = "BtnGoodsIn"
        Me.BtnGoodsIn.Size = New System.Drawing.Size(75, 23)
        Me.BtnGoodsIn.TabIndex = 1
        Me.BtnGoodsIn.Text = "Goods In"
        Me.BtnGoodsIn.UseVisualStyleBackColor = False
        '
        'tablePartsOnOrder
        '
        Me.tablePartsOnOrder.AllowColumnMove = False
        Me.tablePartsOnOrder.AllowSort = False
        Me.tablePartsOnOrder.AllowUpdate = False
        Me.tablePartsOnOrder.AllowUpdateOnBlur = False
        Me.tablePartsOnOrder.AlternatingRows = False
        Me.tablePartsOnOrder.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tablePartsOnOrder.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tablePartsOnOrder.Appearance.Options.UseFont = True
        Me.tablePartsOnOrder.AutoFilter = True
        Me.tablePartsOnOrder.CacheResults = False
        Me.tablePartsOnOrder.CaptionHeight = 17
        Me.tablePartsOnOrder.CollapseColor = System.Drawing.Color.Black
        Me.tablePartsOnOrder.ComboBoxSource = Nothing
        Me.tablePartsOnOrder.Cursor = System.Windows.Forms.Cursors.Default
        Me.tablePartsOnOrder.DataMember = ""
        Me.tablePartsOnOrder.DataSource = Nothing
        Me.tablePartsOnOrder.DataView = Nothing
        Me.tablePartsOnOrder.DisableDefaultRightClick = False
        ClsDmsData4.NoEvents = False
        ClsDmsData4.OperatingSilent = False
        ClsDmsData4.SessionId = Nothing
        Me.tablePartsOnOrder.DmsDataControl = ClsDmsData4
        Me.tablePartsOnOrder.ExpandColor = System.Drawing.Color.Black
        Me.tablePartsOnOrder.ExportInProgress = False
        Me.tablePartsOnOrder.FetchRowStyles = True
        Me.tablePartsOnOrder.FilterBar = False
        Me.tablePartsOnOrder.GroupBar = False
        Me.tablePartsOnOrder.GroupByCaption = "Drag a column header here to group by that column"
        Me.tablePartsOnOrder.GroupSummary = DorleVo.DmsReport.GroupFooterMode.Multiline
        Me.tablePartsOnOrder.Heading = "Report"
        Me.tablePartsOnOrder.Location = New System.Drawing.Point(6, 20)
        Me.tablePartsOnOrder.LookupDataSource = Nothing
        Me.tablePartsOnOrder.MainViewStyle = DorleVo.DmsReport.ViewStyles.Default
        Me.tablePartsOnOrder.MarqueeStyle = Nothing
        Me.tablePartsOnOrder.MultiSelect = False
        Me.tablePartsOnOrder.Name = "tablePartsOnOrder"
        Me.tablePartsOnOrder.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.tablePartsOnOrder.ScrollTrack = False
        Me.tablePartsOnOrder.ShowSelectedCell = True
        Me.tablePartsOnOrder.Size = New System.Drawing.Size(798, 287)
        Me.tablePartsOnOrder.SourceDataView = Nothing
        Me.tablePartsOnOrder.TabIndex = 0
        Me.tablePartsOnOrder.TimeAwareColouring = False
        Me.tablePartsOnOrder.ToolTipController = Nothing
        Me.tablePartsOnOrder.WrapCellPointer = True
        '
        'tabServHist
        '
        Me.tabServHist.Appearance.PageClient.BackColor = System.Drawing.Color.White
        Me.tabServHist.Appearance.PageClient.Options.UseBackColor = True
        Me.tabServHist.Controls.Add(Me.VehicleHistoryReport)
        Me.tabServHist.Name = "tabServHist"
        Me.tabServHist.Size = New System.Drawing.Size(1445, 425)
        Me.tabServHist.Text = "Service History"
        '
        'VehicleHistoryReport
        '
        Me.VehicleHistoryReport.AllowColumnMove = True
        Me.VehicleHistoryReport.AllowSort = True
        Me.VehicleHistoryReport.AllowUpdate = False
        Me.VehicleHistoryReport.AllowUpdateOnBlur = False
        Me.VehicleHistoryReport.AlternatingRows = False
        Me.VehicleHistoryReport.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.VehicleHistoryReport.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VehicleHistoryReport.Appearance.ForeColor = System.Drawing.Color.MidnightBlue
        Me.VehicleHistoryReport.Appearance.Options.UseFont = True
        Me.VehicleHistoryReport.Appearance.Options.UseForeColor = True
        Me.VehicleHistoryReport.AutoFilter = True
        Me.VehicleHistoryReport.CacheResults = False
        Me.VehicleHistoryReport.CaptionHeight = 0
        Me.VehicleHistoryReport.CollapseColor = System.Drawing.Color.Empty
        Me.VehicleHistoryReport.ComboBoxSource = Nothing
        Me.VehicleHistoryReport.Cursor = System.Windows.Forms.Cursors.Default
        Me.VehicleHistoryReport.DataMember = ""
        Me.VehicleHistoryReport.DataSource = Nothing
        Me.VehicleHistoryReport.DataView = Nothing
        Me.VehicleHistoryReport.DisableDefaultRightClick = False
        ClsDmsData5.NoEvents = False
        ClsDmsData5.OperatingSilent = False
        ClsDmsData5.SessionId = Nothing
        Me.VehicleHistoryReport.DmsDataControl = ClsDmsData5
        Me.VehicleHistoryReport.ExpandColor = System.Drawing.Color.Empty
        Me.VehicleHistoryReport.ExportInProgress = False
        Me.VehicleHistoryReport.FetchRowStyles = False
        Me.VehicleHistoryReport.FilterBar = False
        Me.VehicleHistoryReport.GroupBar = False
        Me.VehicleHistoryReport.GroupByCaption = Nothing
        Me.VehicleHistoryReport.GroupSummary = DorleVo.DmsReport.GroupFooterMode.Multiline
        Me.VehicleHistoryReport.Heading = Nothing
        Me.VehicleHistoryReport.Location = New System.Drawing.Point(8, 10)
        Me.VehicleHistoryReport.LookupDataSource = Nothing
        Me.VehicleHistoryReport.MainViewStyle = DorleVo.DmsReport.ViewStyles.Default
        Me.VehicleHistoryReport.Margin = New System.Windows.Forms.Padding(0)
        Me.VehicleHistoryReport.MarqueeStyle = Nothing
        Me.VehicleHistoryReport.MultiSelect = False
        Me.VehicleHistoryReport.Name = "VehicleHistoryReport"
        Me.VehicleHistoryReport.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.VehicleHistoryReport.ScrollTrack = False
        Me.VehicleHistoryReport.ShowSelectedCell = True
        Me.VehicleHistoryReport.Size = New System.Drawing.Size(1428, 404)
        Me.VehicleHistoryReport.SourceDataView = Nothing
        Me.VehicleHistoryReport.TabIndex = 2
        Me.VehicleHistoryReport.TimeAwareColouring = False
        Me.VehicleHistoryReport.ToolTipController = Nothing
        Me.VehicleHistoryReport.WrapCellPointer = False
        '
        'tabScheduling
        '
        Me.tabScheduling.Appearance.PageClient.BackColor = System.Drawing.Color.White
        Me.tabScheduling.Appearance.PageClient.Options.UseBackColor = True
        Me.tabScheduling.AutoScroll = True
        Me.tabScheduling.Controls.Add(Me.DmsColRetAddress7)
        Me.tabScheduling.Controls.Add(Me.DmsColRetAddress8)
        Me.tabScheduling.Controls.Add(Me.GroupBox10)
        Me.tabScheduling.Controls.Add(Me.GroupBox7)
        Me.tabScheduling.Controls.Add(Me.GroupBox5)
        Me.tabScheduling.Controls.Add(Me.GroupBox4)
        Me.tabScheduling.Name = "tabScheduling"
        Me.tabScheduling.Size = New System.Drawing.Size(1445, 427)
        Me.tabScheduling.Text = "Scheduling"
        '
        'DmsColRetAddress7
        '
        Me.DmsColRetAddress7.AddressType = DorleVo.DmsColRetAddress.Type.[Return]
        Me.DmsColRetAddress7.DmsDataControl = Nothing
        Me.DmsColRetAddress7.Location = New System.Drawing.Point(481, 147)
        Me.DmsColRetAddress7.Name = "DmsColRetAddress7"
        Me.DmsColRetAddress7.RecordName = "JobCard"
        Me.DmsColRetAddress7.Size = New System.Drawing.Size(352, 136)
        Me.DmsColRetAddress7.TabIndex = 66
        '
        'DmsColRetAddress8
        '
        Me.DmsColRetAddress8.AddressType = DorleVo.DmsColRetAddress.Type.Collection
        Me.DmsColRetAddress8.DmsDataControl = Nothing
        Me.DmsColRetAddress8.Location = New System.Drawing.Point(481, 9)
        Me.DmsColRetAddress8.Name = "DmsColRetAddress8"
        Me.DmsColRetAddress8.RecordName = "JobCard"
        Me.DmsColRetAddress8.Size = New System.Drawing.Size(352, 132)
        Me.DmsColRetAddress8.TabIndex = 0
        '
        'GroupBox10
        '
        Me.GroupBox10.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.GroupBox10.Appearance.Options.UseBackColor = True
        Me.GroupBox10.Controls.Add(Me.btnChangeServiceDesk)
        Me.GroupBox10.Controls.Add(Me.DmsTextBox5)
        Me.GroupBox10.Controls.Add(Me.Label28)
        Me.GroupBox10.Location = New System.Drawing.Point(481, 289)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox10.Size = New System.Drawing.Size(352, 54)
        Me.GroupBox10.TabIndex = 65
        Me.GroupBox10.Text = "Reception Desk Allocation"
        '
        'btnChangeServiceDesk
        '
        Me.btnChangeServiceDesk.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnChangeServiceDesk.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnChangeServiceDesk.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnChangeServiceDesk.Appearance.Options.UseBackColor = True
        Me.btnChangeServiceDesk.Appearance.Options.UseFont = True
        Me.btnChangeServiceDesk.Appearance.Options.UseForeColor = True
        Me.btnChangeServiceDesk.DefaultButton = False
        Me.btnChangeServiceDesk.DmsDataControl = Nothing
        Me.btnChangeServiceDesk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnChangeServiceDesk.Location = New System.Drawing.Point(255, 25)
        Me.btnChangeServiceDesk.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnChangeServiceDesk.Name = "btnChangeServiceDesk"
        Me.btnChangeServiceDesk.Size = New System.Drawing.Size(46, 20)
        Me.btnChangeServiceDesk.TabIndex = 44
        Me.btnChangeServiceDesk.Text = "Change"
        Me.btnChangeServiceDesk.UseVisualStyleBackColor = False
        '
        'DmsTextBox5
        '
        Me.DmsTextBox5.AIPrompt = ""
        Me.DmsTextBox5.Amc = CType(151, Short)
        Me.DmsTextBox5.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox5.Appearance.Options.UseFont = True
        Me.DmsTextBox5.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox5.DmsDataControl = Nothing
        Me.DmsTextBox5.Enabled = False
        Me.DmsTextBox5.HintText = ""
        Me.DmsTextBox5.IsModified = False
        Me.DmsTextBox5.IsSage = False
        Me.DmsTextBox5.Location = New System.Drawing.Point(79, 24)
        Me.DmsTextBox5.MultiLine = False
        Me.DmsTextBox5.MultiLineSeperator = "ü"
        Me.DmsTextBox5.Name = "DmsTextBox5"
        Me.DmsTextBox5.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox5.Password = False
        Me.DmsTextBox5.ReadOnly = False
        Me.DmsTextBox5.RecordName = "Jobcard"
        Me.DmsTextBox5.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DmsTextBox5.SelectionStart = 0
        Me.DmsTextBox5.Size = New System.Drawing.Size(160, 20)
        Me.DmsTextBox5.Svmc = 0
        Me.DmsTextBox5.TabIndex = 43
        Me.DmsTextBox5.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox5.Vmc = 1
        Me.DmsTextBox5.WordWrap = False
        '
        'Label28
        '
        Me.Label28.Location = New System.Drawing.Point(7, 25)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(36, 19)
        Me.Label28.TabIndex = 42
        Me.Label28.Text = "Desk"
        '
        'GroupBox7
        '
        Me.GroupBox7.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.GroupBox7.Appearance.Options.UseBackColor = True
        Me.GroupBox7.Controls.Add(Me.BtnRemoveTech)
        Me.GroupBox7.Controls.Add(Me.btnAllocateTech)
        Me.GroupBox7.Controls.Add(Me.DmsTextBox24)
        Me.GroupBox7.Controls.Add(Me.Label29)
        Me.GroupBox7.Controls.Add(Me.btnSaveJob)
        Me.GroupBox7.Controls.Add(Me.Label25)
        Me.GroupBox7.Controls.Add(Me.tabLoading)
        Me.GroupBox7.Location = New System.Drawing.Point(891, 7)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox7.Size = New System.Drawing.Size(544, 418)
        Me.GroupBox7.TabIndex = 61
        Me.GroupBox7.Text = "Loading"
        '
        'BtnRemoveTech
        '
        Me.BtnRemoveTech.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.BtnRemoveTech.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnRemoveTech.Appearance.ForeColor = System.Drawing.Color.Black
        Me.BtnRemoveTech.Appearance.Options.UseBackColor = True
        Me.BtnRemoveTech.Appearance.Options.UseFont = True
        Me.BtnRemoveTech.Appearance.Options.UseForeColor = True
        Me.BtnRemoveTech.DefaultButton = False
        Me.BtnRemoveTech.DmsDataControl = Nothing
        Me.BtnRemoveTech.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnRemoveTech.Location = New System.Drawing.Point(367, 389)
        Me.BtnRemoveTech.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.BtnRemoveTech.Name = "BtnRemoveTech"
        Me.BtnRemoveTech.Size = New System.Drawing.Size(85, 19)
        Me.BtnRemoveTech.TabIndex = 18
        Me.BtnRemoveTech.Text = "Remove"
        Me.BtnRemoveTech.UseVisualStyleBackColor = False
        '
        'btnAllocateTech
        '
        Me.btnAllocateTech.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnAllocateTech.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAllocateTech.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnAllocateTech.Appearance.Options.UseBackColor = True
    End Sub
End Class
