Partial Public Class frmViewPart
    Inherits TalvoTia.frmDmsBase

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart3()
        Dim DmsReport32 As DorleVo.clsDmsData = New DorleVo.clsDmsData
        Dim DmsReport34 As DorleVo.clsDmsData = New DorleVo.clsDmsData
        Dim DmsReport42 As DorleVo.clsDmsData = New DorleVo.clsDmsData
        '
        'DmsLookup1
        '
        Me.DmsLookup1.LookupAmc = "0"
        Me.DmsLookup1.LookupData = ""
        Me.DmsLookup1.LookupFileName = "PROFILE.TABLES"
        Me.DmsLookup1.LookupItemName = Nothing
        Me.DmsLookup1.Name = "DmsLookup1"
        Me.DmsLookup1.Size = New System.Drawing.Size(288, 24)
        Me.DmsLookup1.Svmc = 0
        Me.DmsLookup1.TabIndex = 1
        Me.DmsLookup1.Value = New String(CType(4, Byte)) {"1", "2", "3", "4", "5"}
        Me.DmsLookup1.Vmc = 0
        '
        'Label25
        '
        Me.Label25.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label25.ImageAlign = Nothing
        Me.Label25.Location = New System.Drawing.Point(16, 24)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(52, 13)
        Me.Label25.TabIndex = 0
        Me.Label25.Text = "Calculation"
        Me.Label25.TextAlign = Nothing
        '
        'GroupBox3
        '
        Me.GroupBox3.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.GroupBox3.Appearance.Options.UseBackColor = True
        Me.GroupBox3.Controls.Add(Me.DmsAccountList3)
        Me.GroupBox3.Controls.Add(Me.DmsAccountList2)
        Me.GroupBox3.Controls.Add(Me.DmsAccountList1)
        Me.GroupBox3.Controls.Add(Me.Label22)
        Me.GroupBox3.Controls.Add(Me.Label21)
        Me.GroupBox3.Controls.Add(Me.Label20)
        Me.GroupBox3.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox3.Size = New System.Drawing.Size(498, 128)
        Me.GroupBox3.TabIndex = 0
        Me.GroupBox3.Text = "Suppliers"
        '
        'DmsAccountList3
        '
        Me.DmsAccountList3.AllCompanies = False
        Me.DmsAccountList3.Amc = 32
        Me.DmsAccountList3.DepartmentUsage = Nothing
        Me.DmsAccountList3.DmsDataControl = Nothing
        Me.DmsAccountList3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsAccountList3.Location = New System.Drawing.Point(104, 88)
        Me.DmsAccountList3.MinimumSize = New System.Drawing.Size(228, 0)
        Me.DmsAccountList3.Name = "DmsAccountList3"
        Me.DmsAccountList3.RecordName = "Part"
        Me.DmsAccountList3.Size = New System.Drawing.Size(360, 24)
        Me.DmsAccountList3.Svmc = 0
        Me.DmsAccountList3.TabIndex = 7
        Me.DmsAccountList3.Type = DorleVo.DmsAccountList.AccountType.Supplier
        Me.DmsAccountList3.Vmc = 2
        '
        'DmsAccountList2
        '
        Me.DmsAccountList2.AllCompanies = False
        Me.DmsAccountList2.Amc = 31
        Me.DmsAccountList2.DepartmentUsage = Nothing
        Me.DmsAccountList2.DmsDataControl = Nothing
        Me.DmsAccountList2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsAccountList2.Location = New System.Drawing.Point(104, 56)
        Me.DmsAccountList2.MinimumSize = New System.Drawing.Size(228, 0)
        Me.DmsAccountList2.Name = "DmsAccountList2"
        Me.DmsAccountList2.RecordName = "Part"
        Me.DmsAccountList2.Size = New System.Drawing.Size(360, 24)
        Me.DmsAccountList2.Svmc = 0
        Me.DmsAccountList2.TabIndex = 6
        Me.DmsAccountList2.Type = DorleVo.DmsAccountList.AccountType.Supplier
        Me.DmsAccountList2.Vmc = 2
        '
        'DmsAccountList1
        '
        Me.DmsAccountList1.AllCompanies = False
        Me.DmsAccountList1.Amc = 30
        Me.DmsAccountList1.DepartmentUsage = Nothing
        Me.DmsAccountList1.DmsDataControl = Nothing
        Me.DmsAccountList1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsAccountList1.Location = New System.Drawing.Point(104, 24)
        Me.DmsAccountList1.MinimumSize = New System.Drawing.Size(228, 0)
        Me.DmsAccountList1.Name = "DmsAccountList1"
        Me.DmsAccountList1.RecordName = "Part"
        Me.DmsAccountList1.Size = New System.Drawing.Size(360, 24)
        Me.DmsAccountList1.Svmc = 0
        Me.DmsAccountList1.TabIndex = 5
        Me.DmsAccountList1.Type = DorleVo.DmsAccountList.AccountType.Supplier
        Me.DmsAccountList1.Vmc = 2
        '
        'Label22
        '
        Me.Label22.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label22.ImageAlign = Nothing
        Me.Label22.Location = New System.Drawing.Point(16, 88)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(24, 13)
        Me.Label22.TabIndex = 4
        Me.Label22.Text = "Local"
        Me.Label22.TextAlign = Nothing
        '
        'Label21
        '
        Me.Label21.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label21.ImageAlign = Nothing
        Me.Label21.Location = New System.Drawing.Point(16, 56)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(21, 13)
        Me.Label21.TabIndex = 2
        Me.Label21.Text = "VOR"
        Me.Label21.TextAlign = Nothing
        '
        'Label20
        '
        Me.Label20.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label20.ImageAlign = Nothing
        Me.Label20.Location = New System.Drawing.Point(16, 24)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(26, 13)
        Me.Label20.TabIndex = 0
        Me.Label20.Text = "Stock"
        Me.Label20.TextAlign = Nothing
        '
        'tbStock
        '
        Me.tbStock.Appearance.PageClient.BackColor = System.Drawing.Color.White
        Me.tbStock.Appearance.PageClient.Options.UseBackColor = True
        Me.tbStock.Controls.Add(Me.Label44)
        Me.tbStock.Controls.Add(Me.tblOrders)
        Me.tbStock.Controls.Add(Me.btnPrintBarCodes)
        Me.tbStock.Controls.Add(Me.DmsTextBox28)
        Me.tbStock.Controls.Add(Me.Label30)
        Me.tbStock.Controls.Add(Me.DmsTextBox23)
        Me.tbStock.Controls.Add(Me.Label24)
        Me.tbStock.Controls.Add(Me.DmsTextBox22)
        Me.tbStock.Controls.Add(Me.Label23)
        Me.tbStock.Name = "tbStock"
        Me.tbStock.Size = New System.Drawing.Size(1326, 575)
        Me.tbStock.Text = "Stock"
        '
        'Label44
        '
        Me.Label44.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label44.ImageAlign = Nothing
        Me.Label44.Location = New System.Drawing.Point(13, 109)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(45, 13)
        Me.Label44.TabIndex = 13
        Me.Label44.Text = "On Order"
        Me.Label44.TextAlign = Nothing
        '
        'tblOrders
        '
        Me.tblOrders.AllowManualSort = False
        Me.tblOrders.AllowMultiSelect = False
        Me.tblOrders.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblOrders.Appearance.Options.UseFont = True
        Me.tblOrders.Backcolor = System.Drawing.Color.Empty
        Me.tblOrders.CacheResults = False
        Me.tblOrders.Checked = False
        Me.tblOrders.Cols = 0
        Me.tblOrders.ColumnAutoSize = True
        Me.tblOrders.DmsDataControl = Nothing
        Me.tblOrders.Location = New System.Drawing.Point(112, 136)
        Me.tblOrders.Name = "tblOrders"
        Me.tblOrders.NoRefresh = False
        Me.tblOrders.Size = New System.Drawing.Size(352, 128)
        Me.tblOrders.TabIndex = 12
        Me.tblOrders.TableStyle = DorleVo.DmsTable.Style.Standard
        '
        'btnPrintBarCodes
        '
        Me.btnPrintBarCodes.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnPrintBarCodes.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPrintBarCodes.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnPrintBarCodes.Appearance.Options.UseBackColor = True
        Me.btnPrintBarCodes.Appearance.Options.UseFont = True
        Me.btnPrintBarCodes.Appearance.Options.UseForeColor = True
        Me.btnPrintBarCodes.DefaultButton = False
        Me.btnPrintBarCodes.DmsDataControl = Nothing
        Me.btnPrintBarCodes.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPrintBarCodes.Location = New System.Drawing.Point(176, 80)
        Me.btnPrintBarCodes.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnPrintBarCodes.Name = "btnPrintBarCodes"
        Me.btnPrintBarCodes.Size = New System.Drawing.Size(80, 23)
        Me.btnPrintBarCodes.TabIndex = 11
        Me.btnPrintBarCodes.Text = "Print Bar Codes"
        Me.btnPrintBarCodes.UseVisualStyleBackColor = False
        '
        'DmsTextBox28
        '
        Me.DmsTextBox28.AIPrompt = ""
        Me.DmsTextBox28.Amc = 50
        Me.DmsTextBox28.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox28.Appearance.Options.UseFont = True
        Me.DmsTextBox28.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox28.DmsDataControl = Nothing
        Me.DmsTextBox28.Enabled = False
        Me.DmsTextBox28.HintText = ""
        Me.DmsTextBox28.IsModified = False
        Me.DmsTextBox28.IsSage = False
        Me.DmsTextBox28.Location = New System.Drawing.Point(112, 80)
        Me.DmsTextBox28.MultiLine = False
        Me.DmsTextBox28.MultiLineSeperator = "ü"
        Me.DmsTextBox28.Name = "DmsTextBox28"
        Me.DmsTextBox28.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox28.Password = False
        Me.DmsTextBox28.ReadOnly = False
        Me.DmsTextBox28.RecordName = "Part"
        Me.DmsTextBox28.SelectionStart = CType(0, Object)
        Me.DmsTextBox28.Size = New System.Drawing.Size(48, 24)
        Me.DmsTextBox28.Svmc = 0
        Me.DmsTextBox28.TabIndex = 10
        Me.DmsTextBox28.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox28.Vmc = 0
        Me.DmsTextBox28.WordWrap = False
        '
        'Label30
        '
        Me.Label30.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label30.ImageAlign = Nothing
        Me.Label30.Location = New System.Drawing.Point(13, 64)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(69, 13)
        Me.Label30.TabIndex = 9
        Me.Label30.Text = "Stock on Hand"
        Me.Label30.TextAlign = Nothing
        '
        'DmsTextBox23
        '
        Me.DmsTextBox23.AIPrompt = ""
        Me.DmsTextBox23.Amc = 34
        Me.DmsTextBox23.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox23.Appearance.Options.UseFont = True
        Me.DmsTextBox23.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox23.DmsDataControl = Nothing
        Me.DmsTextBox23.HintText = ""
        Me.DmsTextBox23.IsModified = False
        Me.DmsTextBox23.IsSage = False
        Me.DmsTextBox23.Location = New System.Drawing.Point(112, 48)
        Me.DmsTextBox23.MultiLine = False
        Me.DmsTextBox23.MultiLineSeperator = "ü"
        Me.DmsTextBox23.Name = "DmsTextBox23"
        Me.DmsTextBox23.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox23.Password = False
        Me.DmsTextBox23.ReadOnly = False
        Me.DmsTextBox23.RecordName = "Part"
        Me.DmsTextBox23.SelectionStart = CType(0, Object)
        Me.DmsTextBox23.Size = New System.Drawing.Size(168, 24)
        Me.DmsTextBox23.Svmc = 0
        Me.DmsTextBox23.TabIndex = 8
        Me.DmsTextBox23.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox23.Vmc = 2
        Me.DmsTextBox23.WordWrap = False
        '
        'Label24
        '
        Me.Label24.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label24.ImageAlign = Nothing
        Me.Label24.Location = New System.Drawing.Point(13, 38)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(66, 13)
        Me.Label24.TabIndex = 7
        Me.Label24.Text = "Bin Location 2"
        Me.Label24.TextAlign = Nothing
        '
        'DmsTextBox22
        '
        Me.DmsTextBox22.AIPrompt = ""
        Me.DmsTextBox22.Amc = 34
        Me.DmsTextBox22.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox22.Appearance.Options.UseFont = True
        Me.DmsTextBox22.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox22.DmsDataControl = Nothing
        Me.DmsTextBox22.HintText = ""
        Me.DmsTextBox22.IsModified = False
        Me.DmsTextBox22.IsSage = False
        Me.DmsTextBox22.Location = New System.Drawing.Point(112, 16)
        Me.DmsTextBox22.MultiLine = False
        Me.DmsTextBox22.MultiLineSeperator = "ü"
        Me.DmsTextBox22.Name = "DmsTextBox22"
        Me.DmsTextBox22.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox22.Password = False
        Me.DmsTextBox22.ReadOnly = False
        Me.DmsTextBox22.RecordName = "Part"
        Me.DmsTextBox22.SelectionStart = CType(0, Object)
        Me.DmsTextBox22.Size = New System.Drawing.Size(168, 24)
        Me.DmsTextBox22.Svmc = 0
        Me.DmsTextBox22.TabIndex = 6
        Me.DmsTextBox22.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox22.Vmc = 1
        Me.DmsTextBox22.WordWrap = False
        '
        'Label23
        '
        Me.Label23.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label23.ImageAlign = Nothing
        Me.Label23.Location = New System.Drawing.Point(13, 13)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(66, 13)
        Me.Label23.TabIndex = 5
        Me.Label23.Text = "Bin Location 1"
        Me.Label23.TextAlign = Nothing
        '
        'tbUserDefined
        '
        Me.tbUserDefined.Appearance.PageClient.BackColor = System.Drawing.Color.White
        Me.tbUserDefined.Appearance.PageClient.Options.UseBackColor = True
        Me.tbUserDefined.Name = "tbUserDefined"
        Me.tbUserDefined.Size = New System.Drawing.Size(1326, 575)
        Me.tbUserDefined.Text = "UserDefined"
        '
        'tabLinks
        '
        Me.tabLinks.Appearance.PageClient.BackColor = System.Drawing.Color.White
        Me.tabLinks.Appearance.PageClient.Options.UseBackColor = True
        Me.tabLinks.Controls.Add(Me.GroupBox6)
        Me.tabLinks.Controls.Add(Me.GroupBox5)
        Me.tabLinks.Controls.Add(Me.btnDeleteLink)
        Me.tabLinks.Controls.Add(Me.btnUploadFile)
        Me.tabLinks.Controls.Add(Me.btnAddExternalLink)
        Me.tabLinks.Controls.Add(Me.rptLinks)
        Me.tabLinks.Name = "tabLinks"
        Me.tabLinks.Size = New System.Drawing.Size(1326, 575)
        Me.tabLinks.Text = "Links"
        '
        'GroupBox6
        '
        Me.GroupBox6.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.GroupBox6.Appearance.Options.UseBackColor = True
        Me.GroupBox6.Controls.Add(Me.btnAddAlternate)
        Me.GroupBox6.Controls.Add(Me.tblAlternates)
        Me.GroupBox6.Location = New System.Drawing.Point(8, 361)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox6.Size = New System.Drawing.Size(576, 160)
        Me.GroupBox6.TabIndex = 5
        Me.GroupBox6.Text = "Alternative Parts"
        '
        'btnAddAlternate
        '
        Me.btnAddAlternate.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnAddAlternate.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAddAlternate.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnAddAlternate.Appearance.Options.UseBackColor = True
        Me.btnAddAlternate.Appearance.Options.UseFont = True
        Me.btnAddAlternate.Appearance.Options.UseForeColor = True
        Me.btnAddAlternate.DefaultButton = False
        Me.btnAddAlternate.DmsDataControl = Nothing
        Me.btnAddAlternate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAddAlternate.Location = New System.Drawing.Point(400, 120)
        Me.btnAddAlternate.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnAddAlternate.Name = "btnAddAlternate"
        Me.btnAddAlternate.Size = New System.Drawing.Size(75, 23)
        Me.btnAddAlternate.TabIndex = 1
        Me.btnAddAlternate.Text = "Add"
        Me.btnAddAlternate.UseVisualStyleBackColor = False
        '
        'tblAlternates
        '
        Me.tblAlternates.AllowManualSort = False
        Me.tblAlternates.AllowMultiSelect = False
        Me.tblAlternates.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblAlternates.Appearance.Options.UseFont = True
        Me.tblAlternates.Backcolor = System.Drawing.Color.Empty
        Me.tblAlternates.CacheResults = False
        Me.tblAlternates.Checked = False
        Me.tblAlternates.Cols = 0
        Me.tblAlternates.ColumnAutoSize = True
        Me.tblAlternates.DmsDataControl = Nothing
        Me.tblAlternates.Location = New System.Drawing.Point(16, 25)
        Me.tblAlternates.Name = "tblAlternates"
        Me.tblAlternates.NoRefresh = False
        Me.tblAlternates.Size = New System.Drawing.Size(352, 128)
        Me.tblAlternates.TabIndex = 0
        Me.tblAlternates.TableStyle = DorleVo.DmsTable.Style.Standard
        '
        'GroupBox5
        '
        Me.GroupBox5.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.GroupBox5.Appearance.Options.UseBackColor = True
        Me.GroupBox5.Controls.Add(Me.rptKits)
        Me.GroupBox5.Location = New System.Drawing.Point(8, 134)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox5.Size = New System.Drawing.Size(576, 216)
        Me.GroupBox5.TabIndex = 4
        Me.GroupBox5.Text = "Kits Part included on"
        '
        'rptKits
        '
        Me.rptKits.AllowColumnMove = False
        Me.rptKits.AllowSort = True
        Me.rptKits.AllowUpdate = False
        Me.rptKits.AllowUpdateOnBlur = False
        Me.rptKits.AlternatingRows = False
        Me.rptKits.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.rptKits.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rptKits.Appearance.Options.UseFont = True
        Me.rptKits.AutoFilter = True
        Me.rptKits.CacheResults = False
        Me.rptKits.CaptionHeight = 17
        Me.rptKits.CollapseColor = System.Drawing.Color.Black
        Me.rptKits.ComboBoxSource = Nothing
        Me.rptKits.Cursor = System.Windows.Forms.Cursors.Default
        Me.rptKits.DataMember = ""
        Me.rptKits.DataSource = Nothing
        Me.rptKits.DataView = Nothing
        Me.rptKits.DisableDefaultRightClick = False
        DmsReport32.NoEvents = False
        DmsReport32.OperatingSilent = False
        DmsReport32.SessionId = Nothing
        Me.rptKits.DmsDataControl = DmsReport32
        Me.rptKits.ExpandColor = System.Drawing.Color.Black
        Me.rptKits.ExportInProgress = False
        Me.rptKits.FetchRowStyles = True
        Me.rptKits.FilterBar = False
        Me.rptKits.GroupBar = False
        Me.rptKits.GroupByCaption = "Drag a column header here to group by that column"
        Me.rptKits.GroupSummary = DorleVo.DmsReport.GroupFooterMode.Hidden
        Me.rptKits.Heading = "Report"
        Me.rptKits.Location = New System.Drawing.Point(8, 24)
        Me.rptKits.LookupDataSource = Nothing
        Me.rptKits.MainViewStyle = DorleVo.DmsReport.ViewStyles.SingleRecord
        Me.rptKits.MarqueeStyle = Nothing
        Me.rptKits.MultiSelect = False
        Me.rptKits.Name = "rptKits"
        Me.rptKits.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.rptKits.ScrollTrack = False
        Me.rptKits.ShowSelectedCell = True
        Me.rptKits.Size = New System.Drawing.Size(560, 184)
        Me.rptKits.SourceDataView = Nothing
        Me.rptKits.TabIndex = 0
        Me.rptKits.TimeAwareColouring = False
        Me.rptKits.ToolTipController = Nothing
        Me.rptKits.WrapCellPointer = True
        '
        'btnDeleteLink
        '
        Me.btnDeleteLink.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnDeleteLink.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDeleteLink.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnDeleteLink.Appearance.Options.UseBackColor = True
        Me.btnDeleteLink.Appearance.Options.UseFont = True
        Me.btnDeleteLink.Appearance.Options.UseForeColor = True
        Me.btnDeleteLink.DefaultButton = False
        Me.btnDeleteLink.DmsDataControl = Nothing
        Me.btnDeleteLink.Enabled = False
        Me.btnDeleteLink.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDeleteLink.Location = New System.Drawing.Point(608, 97)
        Me.btnDeleteLink.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnDeleteLink.Name = "btnDeleteLink"
        Me.btnDeleteLink.Size = New System.Drawing.Size(75, 23)
        Me.btnDeleteLink.TabIndex = 3
        Me.btnDeleteLink.Text = "Delete Link"
        Me.btnDeleteLink.UseVisualStyleBackColor = False
        '
        'btnUploadFile
        '
        Me.btnUploadFile.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnUploadFile.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnUploadFile.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnUploadFile.Appearance.Options.UseBackColor = True
        Me.btnUploadFile.Appearance.Options.UseFont = True
        Me.btnUploadFile.Appearance.Options.UseForeColor = True
        Me.btnUploadFile.DefaultButton = False
        Me.btnUploadFile.DmsDataControl = Nothing
        Me.btnUploadFile.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnUploadFile.Location = New System.Drawing.Point(608, 57)
        Me.btnUploadFile.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnUploadFile.Name = "btnUploadFile"
        Me.btnUploadFile.Size = New System.Drawing.Size(75, 23)
        Me.btnUploadFile.TabIndex = 2
        Me.btnUploadFile.Text = "Upload File"
        Me.btnUploadFile.UseVisualStyleBackColor = False
        '
        'btnAddExternalLink
        '
        Me.btnAddExternalLink.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnAddExternalLink.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAddExternalLink.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnAddExternalLink.Appearance.Options.UseBackColor = True
        Me.btnAddExternalLink.Appearance.Options.UseFont = True
        Me.btnAddExternalLink.Appearance.Options.UseForeColor = True
        Me.btnAddExternalLink.DefaultButton = False
        Me.btnAddExternalLink.DmsDataControl = Nothing
        Me.btnAddExternalLink.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAddExternalLink.Location = New System.Drawing.Point(608, 17)
        Me.btnAddExternalLink.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnAddExternalLink.Name = "btnAddExternalLink"
        Me.btnAddExternalLink.Size = New System.Drawing.Size(75, 23)
        Me.btnAddExternalLink.TabIndex = 1
        Me.btnAddExternalLink.Text = "Add Link"
        Me.btnAddExternalLink.UseVisualStyleBackColor = False
        '
        'rptLinks
        '
        Me.rptLinks.AllowColumnMove = False
        Me.rptLinks.AllowSort = True
        Me.rptLinks.AllowUpdate = False
        Me.rptLinks.AllowUpdateOnBlur = False
        Me.rptLinks.AlternatingRows = False
        Me.rptLinks.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rptLinks.Appearance.Options.UseFont = True
        Me.rptLinks.AutoFilter = True
        Me.rptLinks.CacheResults = False
        Me.rptLinks.CaptionHeight = 17
        Me.rptLinks.CollapseColor = System.Drawing.Color.Black
        Me.rptLinks.ComboBoxSource = Nothing
        Me.rptLinks.Cursor = System.Windows.Forms.Cursors.Default
        Me.rptLinks.DataMember = ""
        Me.rptLinks.DataSource = Nothing
        Me.rptLinks.DataView = Nothing
        Me.rptLinks.DisableDefaultRightClick = False
        DmsReport34.NoEvents = False
        DmsReport34.OperatingSilent = False
        DmsReport34.SessionId = Nothing
        Me.rptLinks.DmsDataControl = DmsReport34
        Me.rptLinks.ExpandColor = System.Drawing.Color.Black
        Me.rptLinks.ExportInProgress = False
        Me.rptLinks.FetchRowStyles = True
        Me.rptLinks.FilterBar = False
        Me.rptLinks.GroupBar = False
        Me.rptLinks.GroupByCaption = "Drag a column header here to group by that column"
        Me.rptLinks.GroupSummary = DorleVo.DmsReport.GroupFooterMode.Hidden
        Me.rptLinks.Heading = "Report"
        Me.rptLinks.Location = New System.Drawing.Point(9, 9)
        Me.rptLinks.LookupDataSource = Nothing
        Me.rptLinks.MainViewStyle = DorleVo.DmsReport.ViewStyles.SingleRecord
        Me.rptLinks.MarqueeStyle = Nothing
        Me.rptLinks.MultiSelect = False
        Me.rptLinks.Name = "rptLinks"
        Me.rptLinks.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.rptLinks.ScrollTrack = False
        Me.rptLinks.ShowSelectedCell = True
        Me.rptLinks.Size = New System.Drawing.Size(575, 116)
        Me.rptLinks.SourceDataView = Nothing
        Me.rptLinks.TabIndex = 0
        Me.rptLinks.TimeAwareColouring = False
        Me.rptLinks.ToolTipController = Nothing
        Me.rptLinks.WrapCellPointer = True
        '
        'tbHistory
        '
        Me.tbHistory.Appearance.PageClient.BackColor = System.Drawing.Color.White
        Me.tbHistory.Appearance.PageClient.Options.UseBackColor = True
        Me.tbHistory.Controls.Add(Me.BarHistory)
        Me.tbHistory.Name = "tbHistory"
        Me.tbHistory.Size = New System.Drawing.Size(1326, 575)
        Me.tbHistory.Text = "Sales History"
        '
        'BarHistory
        '
        Me.BarHistory.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.BarHistory.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarHistory.Appearance.Options.UseFont = True
        Me.BarHistory.Data = Nothing
        Me.BarHistory.Location = New System.Drawing.Point(7, 7)
        Me.BarHistory.Name = "BarHistory"
        Me.BarHistory.Size = New System.Drawing.Size(1123, 462)
        Me.BarHistory.TabIndex = 0
        Me.BarHistory.XAxisName = "Month"
        Me.BarHistory.XLabelType = DorleVo.DmsBarChart.XLabelSequence.Monthly
        Me.BarHistory.YAxisName = "Sales"
        '
        'tbAudit
        '
        Me.tbAudit.Appearance.PageClient.BackColor = System.Drawing.Color.White
        Me.tbAudit.Appearance.PageClient.Options.UseBackColor = True
        Me.tbAudit.Controls.Add(Me.btnExportAudit)
        Me.tbAudit.Controls.Add(Me.btnPrintAudit)
        Me.tbAudit.Controls.Add(Me.rptAudit)
        Me.tbAudit.Name = "tbAudit"
        Me.tbAudit.Size = New System.Drawing.Size(1326, 575)
        Me.tbAudit.Text = "Audit"
        '
        'btnExportAudit
        '
        Me.btnExportAudit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnExportAudit.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnExportAudit.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExportAudit.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnExportAudit.Appearance.Options.UseBackColor = True
        Me.btnExportAudit.Appearance.Options.UseFont = True
        Me.btnExportAudit.Appearance.Options.UseForeColor = True
        Me.btnExportAudit.DefaultButton = False
        Me.btnExportAudit.DmsDataControl = Nothing
        Me.btnExportAudit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnExportAudit.Location = New System.Drawing.Point(1048, 408)
        Me.btnExportAudit.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnExportAudit.Name = "btnExportAudit"
        Me.btnExportAudit.Size = New System.Drawing.Size(60, 18)
        Me.btnExportAudit.TabIndex = 2
        Me.btnExportAudit.Text = "Export"
        Me.btnExportAudit.UseVisualStyleBackColor = False
        '
        'btnPrintAudit
        '
        Me.btnPrintAudit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrintAudit.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnPrintAudit.Appearance.BorderColor = System.Drawing.Color.SeaGreen
        Me.btnPrintAudit.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPrintAudit.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnPrintAudit.Appearance.Options.UseBackColor = True
        Me.btnPrintAudit.Appearance.Options.UseBorderColor = True
        Me.btnPrintAudit.Appearance.Options.UseFont = True
        Me.btnPrintAudit.Appearance.Options.UseForeColor = True
        Me.btnPrintAudit.AppearanceHovered.BackColor = System.Drawing.Color.SeaGreen
        Me.btnPrintAudit.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.btnPrintAudit.AppearanceHovered.Options.UseBackColor = True
        Me.btnPrintAudit.AppearanceHovered.Options.UseForeColor = True
        Me.btnPrintAudit.DefaultButton = True
        Me.btnPrintAudit.DmsDataControl = Nothing
        Me.btnPrintAudit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPrintAudit.Location = New System.Drawing.Point(1048, 440)
        Me.btnPrintAudit.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnPrintAudit.Name = "btnPrintAudit"
        Me.btnPrintAudit.Size = New System.Drawing.Size(60, 18)
        Me.btnPrintAudit.TabIndex = 1
        Me.btnPrintAudit.Text = "Print"
        Me.btnPrintAudit.UseVisualStyleBackColor = False
        '
        'rptAudit
        '
        Me.rptAudit.AllowColumnMove = False
        Me.rptAudit.AllowSort = True
        Me.rptAudit.AllowUpdate = False
        Me.rptAudit.AllowUpdateOnBlur = False
        Me.rptAudit.AlternatingRows = False
        Me.rptAudit.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.rptAudit.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rptAudit.Appearance.Options.UseFont = True
        Me.rptAudit.AutoFilter = True
        Me.rptAudit.CacheResults = False
        Me.rptAudit.CaptionHeight = 17
        Me.rptAudit.CollapseColor = System.Drawing.Color.Black
        Me.rptAudit.ComboBoxSource = Nothing
        Me.rptAudit.Cursor = System.Windows.Forms.Cursors.Default
        Me.rptAudit.DataMember = ""
        Me.rptAudit.DataSource = Nothing
        Me.rptAudit.DataView = Nothing
        Me.rptAudit.DisableDefaultRightClick = False
        DmsReport42.NoEvents = False
        DmsReport42.OperatingSilent = False
        DmsReport42.SessionId = Nothing
        Me.rptAudit.DmsDataControl = DmsReport42
        Me.rptAudit.ExpandColor = System.Drawing.Color.Black
        Me.rptAudit.ExportInProgress = False
        Me.rptAudit.FetchRowStyles = True
        Me.rptAudit.FilterBar = False
        Me.rptAudit.GroupBar = False
        Me.rptAudit.GroupByCaption = "Drag a column header here to group by that column"
        Me.rptAudit.GroupSummary = DorleVo.DmsReport.GroupFooterMode.Hidden
        Me.rptAudit.Heading = "Report"
        Me.rptAudit.Location = New System.Drawing.Point(7, 7)
        Me.rptAudit.LookupDataSource = Nothing
        Me.rptAudit.MainViewStyle = DorleVo.DmsReport.ViewStyles.SingleRecord
        Me.rptAudit.MarqueeStyle = Nothing
        Me.rptAudit.MultiSelect = False
        Me.rptAudit.Name = "rptAudit"
        Me.rptAudit.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.rptAudit.ScrollTrack = False
        Me.rptAudit.ShowSelectedCell = True
        Me.rptAudit.Size = New System.Drawing.Size(1016, 465)
        Me.rptAudit.SourceDataView = Nothing
        Me.rptAudit.TabIndex = 0
        Me.rptAudit.TabStop = False
        Me.rptAudit.TimeAwareColouring = False
        Me.rptAudit.ToolTipController = Nothing
        Me.rptAudit.WrapCellPointer = True
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Appearance.PageClient.BackColor = System.Drawing.Color.White
        Me.XtraTabPage1.Appearance.PageClient.Options.UseBackColor = True
        Me.XtraTabPage1.Controls.Add(Me.GroupControl2)
        Me.XtraTabPage1.Controls.Add(Me.DmsTextBox35)
        Me.XtraTabPage1.Controls.Add(Me.DmsLabel10)
        Me.XtraTabPage1.Controls.Add(Me.GroupControl1)
        Me.XtraTabPage1.Controls.Add(Me.DmsLabel6)
        Me.XtraTabPage1.Controls.Add(Me.DmsTextBox31)
        Me.XtraTabPage1.Controls.Add(Me.DmsLabel5)
        Me.XtraTabPage1.Controls.Add(Me.DmsTextBox30)
        Me.XtraTabPage1.Controls.Add(Me.DmsLabel4)
        Me.XtraTabPage1.Controls.Add(Me.DmsTextBox29)
        Me.XtraTabPage1.Controls.Add(Me.DmsLabel3)
        Me.XtraTabPage1.Controls.Add(Me.DmsTextBox27)
        Me.XtraTabPage1.Controls.Add(Me.DmsLabel2)
        Me.XtraTabPage1.Controls.Add(Me.DmsTextBox21)
        Me.XtraTabPage1.Controls.Add(Me.DmsLabel1)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(1326, 575)
        Me.XtraTabPage1.Text = "Additional Fields"
        '
        'GroupControl2
        '
        Me.GroupControl2.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.GroupControl2.Appearance.Options.UseBackColor = True
        Me.GroupControl2.Controls.Add(Me.DmsTextBox52)
        Me.GroupControl2.Controls.Add(Me.DmsLabel27)
        Me.GroupControl2.Controls.Add(Me.DmsTextBox51)
        Me.GroupControl2.Controls.Add(Me.DmsLabel26)
        Me.GroupControl2.Controls.Add(Me.DmsTextBox50)
        Me.GroupControl2.Controls.Add(Me.DmsLabel25)
        Me.GroupControl2.Controls.Add(Me.DmsTextBox49)
        Me.GroupControl2.Controls.Add(Me.DmsLabel24)
        Me.GroupControl2.Controls.Add(Me.DmsTextBox48)
        Me.GroupControl2.Controls.Add(Me.DmsLabel23)
        Me.GroupControl2.Controls.Add(Me.DmsTextBox47)
        Me.GroupControl2.Controls.Add(Me.DmsLabel22)
        Me.GroupControl2.Controls.Add(Me.DmsTextBox46)
        Me.GroupControl2.Controls.Add(Me.DmsLabel21)
        Me.GroupControl2.Controls.Add(Me.DmsTextBox45)
        Me.GroupControl2.Controls.Add(Me.DmsLabel20)
        Me.GroupControl2.Controls.Add(Me.DmsTextBox44)
        Me.GroupControl2.Controls.Add(Me.DmsLabel19)
        Me.GroupControl2.Controls.Add(Me.DmsCheckBox9)
        Me.GroupControl2.Controls.Add(Me.DmsTextBox36)
        Me.GroupControl2.Controls.Add(Me.DmsLabel11)
        Me.GroupControl2.Controls.Add(Me.DmsTextBox37)
        Me.GroupControl2.Controls.Add(Me.DmsLabel12)
        Me.GroupControl2.Controls.Add(Me.DmsTextBox38)
        Me.GroupControl2.Controls.Add(Me.DmsLabel13)
        Me.GroupControl2.Controls.Add(Me.DmsTextBox39)
        Me.GroupControl2.Controls.Add(Me.DmsLabel14)
        Me.GroupControl2.Location = New System.Drawing.Point(513, 81)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupControl2.Size = New System.Drawing.Size(382, 549)
        Me.GroupControl2.TabIndex = 30
        Me.GroupControl2.Text = "Stellantis Specific"
        '
        'DmsTextBox52
        '
        Me.DmsTextBox52.AIPrompt = ""
        Me.DmsTextBox52.Amc = 94
        Me.DmsTextBox52.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox52.Appearance.Options.UseFont = True
        Me.DmsTextBox52.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox52.DmsDataControl = Nothing
        Me.DmsTextBox52.HintText = ""
        Me.DmsTextBox52.IsModified = False
        Me.DmsTextBox52.IsSage = False
        Me.DmsTextBox52.Location = New System.Drawing.Point(97, 433)
        Me.DmsTextBox52.MultiLine = False
        Me.DmsTextBox52.MultiLineSeperator = "ü"
        Me.DmsTextBox52.Name = "DmsTextBox52"
        Me.DmsTextBox52.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox52.Password = False
        Me.DmsTextBox52.ReadOnly = False
        Me.DmsTextBox52.RecordName = "Part"
        Me.DmsTextBox52.SelectionStart = CType(0, Object)
        Me.DmsTextBox52.Size = New System.Drawing.Size(254, 24)
        Me.DmsTextBox52.Svmc = 0
        Me.DmsTextBox52.TabIndex = 45
        Me.DmsTextBox52.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox52.Vmc = 7
        Me.DmsTextBox52.WordWrap = False
        '
        'DmsLabel27
        '
        Me.DmsLabel27.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel27.ImageAlign = Nothing
        Me.DmsLabel27.Location = New System.Drawing.Point(5, 433)
        Me.DmsLabel27.Name = "DmsLabel27"
        Me.DmsLabel27.Size = New System.Drawing.Size(33, 13)
        Me.DmsLabel27.TabIndex = 44
        Me.DmsLabel27.Text = "Source"
        Me.DmsLabel27.TextAlign = Nothing
        '
        'DmsTextBox51
        '
        Me.DmsTextBox51.AIPrompt = ""
        Me.DmsTextBox51.Amc = 94
        Me.DmsTextBox51.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox51.Appearance.Options.UseFont = True
        Me.DmsTextBox51.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox51.DmsDataControl = Nothing
        Me.DmsTextBox51.HintText = ""
        Me.DmsTextBox51.IsModified = False
        Me.DmsTextBox51.IsSage = False
        Me.DmsTextBox51.Location = New System.Drawing.Point(97, 403)
        Me.DmsTextBox51.MultiLine = False
        Me.DmsTextBox51.MultiLineSeperator = "ü"
        Me.DmsTextBox51.Name = "DmsTextBox51"
        Me.DmsTextBox51.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox51.Password = False
        Me.DmsTextBox51.ReadOnly = False
        Me.DmsTextBox51.RecordName = "Part"
        Me.DmsTextBox51.SelectionStart = CType(0, Object)
        Me.DmsTextBox51.Size = New System.Drawing.Size(254, 24)
        Me.DmsTextBox51.Svmc = 0
        Me.DmsTextBox51.TabIndex = 43
        Me.DmsTextBox51.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox51.Vmc = 6
        Me.DmsTextBox51.WordWrap = False
        '
        'DmsLabel26
        '
        Me.DmsLabel26.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel26.ImageAlign = Nothing
        Me.DmsLabel26.Location = New System.Drawing.Point(5, 403)
        Me.DmsLabel26.Name = "DmsLabel26"
        Me.DmsLabel26.Size = New System.Drawing.Size(60, 13)
        Me.DmsLabel26.TabIndex = 42
        Me.DmsLabel26.Text = "Basket Code"
        Me.DmsLabel26.TextAlign = Nothing
        '
        'DmsTextBox50
        '
        Me.DmsTextBox50.AIPrompt = ""
        Me.DmsTextBox50.Amc = 109
        Me.DmsTextBox50.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox50.Appearance.Options.UseFont = True
        Me.DmsTextBox50.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox50.DmsDataControl = Nothing
        Me.DmsTextBox50.HintText = ""
        Me.DmsTextBox50.IsModified = False
        Me.DmsTextBox50.IsSage = False
        Me.DmsTextBox50.Location = New System.Drawing.Point(97, 373)
        Me.DmsTextBox50.MultiLine = False
        Me.DmsTextBox50.MultiLineSeperator = "ü"
        Me.DmsTextBox50.Name = "DmsTextBox50"
        Me.DmsTextBox50.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox50.Password = False
        Me.DmsTextBox50.ReadOnly = False
        Me.DmsTextBox50.RecordName = "Part"
        Me.DmsTextBox50.SelectionStart = CType(0, Object)
        Me.DmsTextBox50.Size = New System.Drawing.Size(254, 24)
        Me.DmsTextBox50.Svmc = 0
        Me.DmsTextBox50.TabIndex = 41
        Me.DmsTextBox50.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox50.Vmc = 1
        Me.DmsTextBox50.WordWrap = False
        '
        'DmsLabel25
        '
        Me.DmsLabel25.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel25.ImageAlign = Nothing
        Me.DmsLabel25.Location = New System.Drawing.Point(5, 373)
        Me.DmsLabel25.Name = "DmsLabel25"
        Me.DmsLabel25.Size = New System.Drawing.Size(102, 13)
        Me.DmsLabel25.TabIndex = 40
        Me.DmsLabel25.Text = "Dealer Network Code"
        Me.DmsLabel25.TextAlign = Nothing
        '
        'DmsTextBox49
        '
        Me.DmsTextBox49.AIPrompt = ""
        Me.DmsTextBox49.Amc = 107
        Me.DmsTextBox49.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox49.Appearance.Options.UseFont = True
        Me.DmsTextBox49.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox49.DmsDataControl = Nothing
        Me.DmsTextBox49.HintText = ""
        Me.DmsTextBox49.IsModified = False
        Me.DmsTextBox49.IsSage = False
        Me.DmsTextBox49.Location = New System.Drawing.Point(97, 313)
        Me.DmsTextBox49.MultiLine = False
        Me.DmsTextBox49.MultiLineSeperator = "ü"
        Me.DmsTextBox49.Name = "DmsTextBox49"
        Me.DmsTextBox49.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox49.Password = False
        Me.DmsTextBox49.ReadOnly = False
        Me.DmsTextBox49.RecordName = "Part"
        Me.DmsTextBox49.SelectionStart = CType(0, Object)
        Me.DmsTextBox49.Size = New System.Drawing.Size(254, 24)
        Me.DmsTextBox49.Svmc = 0
        Me.DmsTextBox49.TabIndex = 39
        Me.DmsTextBox49.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox49.Vmc = 1
        Me.DmsTextBox49.WordWrap = False
        '
        'DmsLabel24
        '
        Me.DmsLabel24.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel24.ImageAlign = Nothing
        Me.DmsLabel24.Location = New System.Drawing.Point(5, 313)
        Me.DmsLabel24.Name = "DmsLabel24"
        Me.DmsLabel24.Size = New System.Drawing.Size(58, 13)
        Me.DmsLabel24.TabIndex = 38
        Me.DmsLabel24.Text = "Family Code"
        Me.DmsLabel24.TextAlign = Nothing
        '
        'DmsTextBox48
        '
        Me.DmsTextBox48.AIPrompt = ""
    End Sub

#End Region

End Class
