Imports Navigator.Core.Common

Partial Class frmMaintEnqManager
    Inherits TalvoTia.frmDmsBase

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMaintEnqManager))
        Dim DmsDataProxy1 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Dim DmsDataProxy2 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Me.DmsCheckBox79.Name = "DmsCheckBox79"
        Me.DmsCheckBox79.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox79.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox79.Properties.Caption = "Address"
        Me.DmsCheckBox79.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox79.RecordName = "CISSettings"
        Me.DmsCheckBox79.Size = New System.Drawing.Size(162, 20)
        Me.DmsCheckBox79.Svmc = 0
        Me.DmsCheckBox79.TabIndex = 71
        Me.DmsCheckBox79.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DmsCheckBox79.TextImageRelation = Nothing
        Me.DmsCheckBox79.UseVisualStyleBackColor = False
        Me.DmsCheckBox79.Vmc = 1
        '
        'DmsCheckBox82
        '
        Me.DmsCheckBox82.Amc = 8
        Me.DmsCheckBox82.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox82.DmsDataControl = Nothing
        Me.DmsCheckBox82.enabled = True
        Me.DmsCheckBox82.FlatStyle = Nothing
        Me.DmsCheckBox82.Location = New System.Drawing.Point(19, 103)
        Me.DmsCheckBox82.Name = "DmsCheckBox82"
        Me.DmsCheckBox82.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox82.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox82.Properties.Caption = "Telephone Number"
        Me.DmsCheckBox82.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox82.RecordName = "CISSettings"
        Me.DmsCheckBox82.Size = New System.Drawing.Size(162, 20)
        Me.DmsCheckBox82.Svmc = 0
        Me.DmsCheckBox82.TabIndex = 70
        Me.DmsCheckBox82.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DmsCheckBox82.TextImageRelation = Nothing
        Me.DmsCheckBox82.UseVisualStyleBackColor = False
        Me.DmsCheckBox82.Vmc = 5
        '
        'DmsCheckBox84
        '
        Me.DmsCheckBox84.Amc = 8
        Me.DmsCheckBox84.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox84.DmsDataControl = Nothing
        Me.DmsCheckBox84.enabled = True
        Me.DmsCheckBox84.FlatStyle = Nothing
        Me.DmsCheckBox84.Location = New System.Drawing.Point(19, 47)
        Me.DmsCheckBox84.Name = "DmsCheckBox84"
        Me.DmsCheckBox84.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox84.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox84.Properties.Caption = "Email Address"
        Me.DmsCheckBox84.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox84.RecordName = "CISSettings"
        Me.DmsCheckBox84.Size = New System.Drawing.Size(162, 20)
        Me.DmsCheckBox84.Svmc = 0
        Me.DmsCheckBox84.TabIndex = 69
        Me.DmsCheckBox84.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DmsCheckBox84.TextImageRelation = Nothing
        Me.DmsCheckBox84.UseVisualStyleBackColor = False
        Me.DmsCheckBox84.Vmc = 3
        '
        'tabRecommended
        '
        Me.tabRecommended.Controls.Add(Me.btnSaveClose)
        Me.tabRecommended.Controls.Add(Me.GroupControl4)
        Me.tabRecommended.Controls.Add(Me.GroupControl3)
        Me.tabRecommended.Controls.Add(Me.GroupControl2)
        Me.tabRecommended.Controls.Add(Me.GroupControl1)
        Me.tabRecommended.Name = "tabRecommended"
        Me.tabRecommended.Size = New System.Drawing.Size(993, 565)
        Me.tabRecommended.Text = "Recommendation Form"
        '
        'btnSaveClose
        '
        Me.btnSaveClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSaveClose.Location = New System.Drawing.Point(892, 515)
        Me.btnSaveClose.Name = "btnSaveClose"
        Me.btnSaveClose.Size = New System.Drawing.Size(75, 23)
        Me.btnSaveClose.TabIndex = 41
        Me.btnSaveClose.Text = "Save"
        '
        'GroupControl4
        '
        Me.GroupControl4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl4.Controls.Add(Me.DmsLabel3)
        Me.GroupControl4.Controls.Add(Me.DmsTextBox3)
        Me.GroupControl4.Controls.Add(Me.DmsLabel4)
        Me.GroupControl4.Controls.Add(Me.DmsTextBox5)
        Me.GroupControl4.Controls.Add(Me.DmsTextBox4)
        Me.GroupControl4.Controls.Add(Me.DmsLabel5)
        Me.GroupControl4.Controls.Add(Me.Label19)
        Me.GroupControl4.Controls.Add(Me.txtFinCo)
        Me.GroupControl4.Location = New System.Drawing.Point(9, 371)
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(976, 111)
        Me.GroupControl4.TabIndex = 40
        Me.GroupControl4.Text = "Other Settings"
        '
        'DmsLabel3
        '
        Me.DmsLabel3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel3.ImageAlign = Nothing
        Me.DmsLabel3.Location = New System.Drawing.Point(23, 38)
        Me.DmsLabel3.Name = "DmsLabel3"
        Me.DmsLabel3.Size = New System.Drawing.Size(50, 13)
        Me.DmsLabel3.TabIndex = 28
        Me.DmsLabel3.Text = "Admin Fee"
        Me.DmsLabel3.TextAlign = "MiddleLeft"
        '
        'DmsTextBox3
        '
        Me.DmsTextBox3.Amc = 7
        Me.DmsTextBox3.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox3.DmsDataControl = Nothing
        Me.DmsTextBox3.IsModified = False
        Me.DmsTextBox3.IsSage = False
        Me.DmsTextBox3.Location = New System.Drawing.Point(144, 34)
        Me.DmsTextBox3.MultiLine = False
        Me.DmsTextBox3.MultiLineSeperator = "ü"
        Me.DmsTextBox3.Name = "DmsTextBox3"
        Me.DmsTextBox3.Password = False
        Me.DmsTextBox3.RecordName = "settings"
        Me.DmsTextBox3.SelectionStart = 0
        Me.DmsTextBox3.Size = New System.Drawing.Size(76, 26)
        Me.DmsTextBox3.Svmc = 0
        Me.DmsTextBox3.TabIndex = 29
        Me.DmsTextBox3.Type = DorleVo.DmsTextBox.DataType.Decimal
        Me.DmsTextBox3.Vmc = 1
        '
        'DmsLabel4
        '
        Me.DmsLabel4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel4.ImageAlign = Nothing
        Me.DmsLabel4.Location = New System.Drawing.Point(23, 71)
        Me.DmsLabel4.Name = "DmsLabel4"
        Me.DmsLabel4.Size = New System.Drawing.Size(92, 13)
        Me.DmsLabel4.TabIndex = 30
        Me.DmsLabel4.Text = "Finance Fixed Rate"
        Me.DmsLabel4.TextAlign = "MiddleLeft"
        '
        'DmsTextBox5
        '
        Me.DmsTextBox5.Amc = 10
        Me.DmsTextBox5.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox5.DmsDataControl = Nothing
        Me.DmsTextBox5.IsModified = False
        Me.DmsTextBox5.IsSage = False
        Me.DmsTextBox5.Location = New System.Drawing.Point(435, 34)
        Me.DmsTextBox5.MultiLine = False
        Me.DmsTextBox5.MultiLineSeperator = "ü"
        Me.DmsTextBox5.Name = "DmsTextBox5"
        Me.DmsTextBox5.Password = False
        Me.DmsTextBox5.RecordName = "settings"
        Me.DmsTextBox5.SelectionStart = 0
        Me.DmsTextBox5.Size = New System.Drawing.Size(76, 26)
        Me.DmsTextBox5.Svmc = 0
        Me.DmsTextBox5.TabIndex = 33
        Me.DmsTextBox5.Type = DorleVo.DmsTextBox.DataType.alphanumeric
        Me.DmsTextBox5.Vmc = 1
        '
        'DmsTextBox4
        '
        Me.DmsTextBox4.Amc = 9
        Me.DmsTextBox4.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox4.DmsDataControl = Nothing
        Me.DmsTextBox4.IsModified = False
        Me.DmsTextBox4.IsSage = False
        Me.DmsTextBox4.Location = New System.Drawing.Point(144, 68)
        Me.DmsTextBox4.MultiLine = False
        Me.DmsTextBox4.MultiLineSeperator = "ü"
        Me.DmsTextBox4.Name = "DmsTextBox4"
        Me.DmsTextBox4.Password = False
        Me.DmsTextBox4.RecordName = "settings"
        Me.DmsTextBox4.SelectionStart = 0
        Me.DmsTextBox4.Size = New System.Drawing.Size(76, 26)
        Me.DmsTextBox4.Svmc = 0
        Me.DmsTextBox4.TabIndex = 31
        Me.DmsTextBox4.Type = DorleVo.DmsTextBox.DataType.Decimal
        Me.DmsTextBox4.Vmc = 1
        '
        'DmsLabel5
        '
        Me.DmsLabel5.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.DmsLabel5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel5.ImageAlign = Nothing
        Me.DmsLabel5.Location = New System.Drawing.Point(314, 31)
        Me.DmsLabel5.Name = "DmsLabel5"
        Me.DmsLabel5.Size = New System.Drawing.Size(108, 26)
        Me.DmsLabel5.TabIndex = 32
        Me.DmsLabel5.Text = "Max Extended Warranty Monts"
        Me.DmsLabel5.TextAlign = "MiddleLeft"
        '
        'Label19
        '
        Me.Label19.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.Label19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label19.ImageAlign = Nothing
        Me.Label19.Location = New System.Drawing.Point(314, 68)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(92, 26)
        Me.Label19.TabIndex = 19
        Me.Label19.Text = "Default Finance Company"
        Me.Label19.TextAlign = "MiddleLeft"
        '
        'txtFinCo
        '
        Me.txtFinCo.AllowCreate = False
        Me.txtFinCo.Amc = 11
        Me.txtFinCo.DefaultValue = Nothing
        Me.txtFinCo.Description = Nothing
        Me.txtFinCo.DmsDataControl = Nothing
        Me.txtFinCo.DmsRecordName = "settings"
        Me.txtFinCo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFinCo.IsCompany = False
        Me.txtFinCo.Location = New System.Drawing.Point(435, 69)
        Me.txtFinCo.LookupAmc = "1"
        Me.txtFinCo.LookupFileName = "PARAMETERS"
        Me.txtFinCo.LookupItemName = "SALES.FINANCE.COMPANIES.1"
        Me.txtFinCo.Name = "txtFinCo"
        Me.txtFinCo.Size = New System.Drawing.Size(202, 24)
        Me.txtFinCo.Svmc = 0
        Me.txtFinCo.TabIndex = 20
        Me.txtFinCo.Value = Nothing
        Me.txtFinCo.Vmc = 1
        '
        'GroupControl3
        '
        Me.GroupControl3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl3.Controls.Add(Me.btnDeleteBreakdown)
        Me.GroupControl3.Controls.Add(Me.btnAddBreakdown)
        Me.GroupControl3.Controls.Add(Me.rptBreakdownTypes)
        Me.GroupControl3.Location = New System.Drawing.Point(9, 230)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(976, 130)
        Me.GroupControl3.TabIndex = 39
        Me.GroupControl3.Text = "Breakdown Types"
        '
        'btnDeleteBreakdown
        '
        Me.btnDeleteBreakdown.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDeleteBreakdown.Location = New System.Drawing.Point(883, 80)
        Me.btnDeleteBreakdown.Name = "btnDeleteBreakdown"
        Me.btnDeleteBreakdown.Size = New System.Drawing.Size(75, 23)
        Me.btnDeleteBreakdown.TabIndex = 39
        Me.btnDeleteBreakdown.Text = "Delete"
        '
        'btnAddBreakdown
        '
        Me.btnAddBreakdown.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAddBreakdown.Location = New System.Drawing.Point(883, 47)
        Me.btnAddBreakdown.Name = "btnAddBreakdown"
        Me.btnAddBreakdown.Size = New System.Drawing.Size(75, 23)
        Me.btnAddBreakdown.TabIndex = 38
        Me.btnAddBreakdown.Text = "Add"
        '
        'rptBreakdownTypes
        '
        Me.rptBreakdownTypes.AllowColumnMove = True
        Me.rptBreakdownTypes.AllowSort = True
        Me.rptBreakdownTypes.AllowUpdate = False
        Me.rptBreakdownTypes.AllowUpdateOnBlur = False
        Me.rptBreakdownTypes.AlternatingRows = False
        Me.rptBreakdownTypes.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rptBreakdownTypes.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.rptBreakdownTypes.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rptBreakdownTypes.Appearance.Options.UseBorderColor = True
        Me.rptBreakdownTypes.Appearance.Options.UseFont = True
        Me.rptBreakdownTypes.AutoFilter = True
        Me.rptBreakdownTypes.CaptionHeight = 0
        Me.rptBreakdownTypes.CollapseColor = System.Drawing.Color.Empty
        Me.rptBreakdownTypes.ComboBoxSource = Nothing
        Me.rptBreakdownTypes.Cursor = System.Windows.Forms.Cursors.Default
        Me.rptBreakdownTypes.DataMember = ""
        Me.rptBreakdownTypes.DataSource = Nothing
        Me.rptBreakdownTypes.DataView = Nothing
        DmsDataProxy1.NoEvents = False
        DmsDataProxy1.OperatingSilent = False
        DmsDataProxy1.SessionId = ""
        Me.rptBreakdownTypes.DmsDataControl = DmsDataProxy1
        Me.rptBreakdownTypes.ExpandColor = System.Drawing.Color.Empty
        Me.rptBreakdownTypes.ExportInProgress = False
        Me.rptBreakdownTypes.FetchRowStyles = False
        Me.rptBreakdownTypes.FilterBar = False
        Me.rptBreakdownTypes.GroupBar = False
        Me.rptBreakdownTypes.GroupByCaption = Nothing
        Me.rptBreakdownTypes.GroupSummary = DorleVo.DmsReport.GroupFooterMode.Selected
        Me.rptBreakdownTypes.Heading = Nothing
        Me.rptBreakdownTypes.Location = New System.Drawing.Point(9, 27)
        Me.rptBreakdownTypes.LookupDataSource = Nothing
        Me.rptBreakdownTypes.MainViewStyle = DorleVo.DmsReport.ViewStyles.Standard
        Me.rptBreakdownTypes.MarqueeStyle = Nothing
        Me.rptBreakdownTypes.MultiSelect = False
        Me.rptBreakdownTypes.Name = "rptBreakdownTypes"
        Me.rptBreakdownTypes.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.rptBreakdownTypes.ScrollTrack = False
        Me.rptBreakdownTypes.ShowSelectedCell = True
        Me.rptBreakdownTypes.Size = New System.Drawing.Size(851, 94)
        Me.rptBreakdownTypes.SourceDataView = Nothing
        Me.rptBreakdownTypes.TabIndex = 1
        Me.rptBreakdownTypes.ToolTipController = Nothing
        Me.rptBreakdownTypes.WrapCellPointer = False
        '
        'GroupControl2
        '
        Me.GroupControl2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl2.Controls.Add(Me.btnDeleteWarranty)
        Me.GroupControl2.Controls.Add(Me.btnAddWarranty)
        Me.GroupControl2.Controls.Add(Me.rptWarrantyTypes)
        Me.GroupControl2.Location = New System.Drawing.Point(9, 90)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(976, 130)
        Me.GroupControl2.TabIndex = 38
        Me.GroupControl2.Text = "Warranty Types"
        '
        'btnDeleteWarranty
        '
        Me.btnDeleteWarranty.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDeleteWarranty.Location = New System.Drawing.Point(883, 81)
        Me.btnDeleteWarranty.Name = "btnDeleteWarranty"
        Me.btnDeleteWarranty.Size = New System.Drawing.Size(75, 23)
        Me.btnDeleteWarranty.TabIndex = 37
        Me.btnDeleteWarranty.Text = "Delete"
        '
        'btnAddWarranty
        '
        Me.btnAddWarranty.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAddWarranty.Location = New System.Drawing.Point(883, 48)
        Me.btnAddWarranty.Name = "btnAddWarranty"
        Me.btnAddWarranty.Size = New System.Drawing.Size(75, 23)
        Me.btnAddWarranty.TabIndex = 36
        Me.btnAddWarranty.Text = "Add"
        '
        'rptWarrantyTypes
        '
        Me.rptWarrantyTypes.AllowColumnMove = True
        Me.rptWarrantyTypes.AllowSort = True
        Me.rptWarrantyTypes.AllowUpdate = False
        Me.rptWarrantyTypes.AllowUpdateOnBlur = False
        Me.rptWarrantyTypes.AlternatingRows = False
        Me.rptWarrantyTypes.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rptWarrantyTypes.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.rptWarrantyTypes.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rptWarrantyTypes.Appearance.Options.UseBorderColor = True
        Me.rptWarrantyTypes.Appearance.Options.UseFont = True
        Me.rptWarrantyTypes.AutoFilter = True
        Me.rptWarrantyTypes.CaptionHeight = 0
        Me.rptWarrantyTypes.CollapseColor = System.Drawing.Color.Empty
        Me.rptWarrantyTypes.ComboBoxSource = Nothing
        Me.rptWarrantyTypes.Cursor = System.Windows.Forms.Cursors.Default
        Me.rptWarrantyTypes.DataMember = ""
        Me.rptWarrantyTypes.DataSource = Nothing
        Me.rptWarrantyTypes.DataView = Nothing
        DmsDataProxy2.NoEvents = False
        DmsDataProxy2.OperatingSilent = False
        DmsDataProxy2.SessionId = ""
        Me.rptWarrantyTypes.DmsDataControl = DmsDataProxy2
        Me.rptWarrantyTypes.ExpandColor = System.Drawing.Color.Empty
        Me.rptWarrantyTypes.ExportInProgress = False
        Me.rptWarrantyTypes.FetchRowStyles = False
        Me.rptWarrantyTypes.FilterBar = False
        Me.rptWarrantyTypes.GroupBar = False
        Me.rptWarrantyTypes.GroupByCaption = Nothing
        Me.rptWarrantyTypes.GroupSummary = DorleVo.DmsReport.GroupFooterMode.Selected
        Me.rptWarrantyTypes.Heading = Nothing
        Me.rptWarrantyTypes.Location = New System.Drawing.Point(9, 27)
        Me.rptWarrantyTypes.LookupDataSource = Nothing
        Me.rptWarrantyTypes.MainViewStyle = DorleVo.DmsReport.ViewStyles.Standard
        Me.rptWarrantyTypes.MarqueeStyle = Nothing
        Me.rptWarrantyTypes.MultiSelect = False
        Me.rptWarrantyTypes.Name = "rptWarrantyTypes"
        Me.rptWarrantyTypes.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.rptWarrantyTypes.ScrollTrack = False
        Me.rptWarrantyTypes.ShowSelectedCell = True
        Me.rptWarrantyTypes.Size = New System.Drawing.Size(851, 94)
        Me.rptWarrantyTypes.SourceDataView = Nothing
        Me.rptWarrantyTypes.TabIndex = 0
        Me.rptWarrantyTypes.ToolTipController = Nothing
        Me.rptWarrantyTypes.WrapCellPointer = False
        '
        'GroupControl1
        '
        Me.GroupControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl1.Controls.Add(Me.DmsTextBox1)
        Me.GroupControl1.Controls.Add(Me.DmsTextBox2)
        Me.GroupControl1.Controls.Add(Me.DmsLabel2)
        Me.GroupControl1.Controls.Add(Me.DmsLabel6)
        Me.GroupControl1.Location = New System.Drawing.Point(9, 9)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(976, 71)
        Me.GroupControl1.TabIndex = 37
        Me.GroupControl1.Text = "Our Free Warranty"
        '
        'DmsTextBox1
        '
        Me.DmsTextBox1.Amc = 1
        Me.DmsTextBox1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox1.DmsDataControl = Nothing
        Me.DmsTextBox1.IsModified = False
        Me.DmsTextBox1.IsSage = False
        Me.DmsTextBox1.Location = New System.Drawing.Point(144, 32)
        Me.DmsTextBox1.MultiLine = False
        Me.DmsTextBox1.MultiLineSeperator = "ü"
        Me.DmsTextBox1.Name = "DmsTextBox1"
        Me.DmsTextBox1.Password = False
        Me.DmsTextBox1.RecordName = "settings"
        Me.DmsTextBox1.SelectionStart = 0
        Me.DmsTextBox1.Size = New System.Drawing.Size(76, 26)
        Me.DmsTextBox1.Svmc = 0
        Me.DmsTextBox1.TabIndex = 22
        Me.DmsTextBox1.Type = DorleVo.DmsTextBox.DataType.alphanumeric
        Me.DmsTextBox1.Vmc = 1
        '
        'DmsTextBox2
        '
        Me.DmsTextBox2.Amc = 1
        Me.DmsTextBox2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox2.DmsDataControl = Nothing
        Me.DmsTextBox2.IsModified = False
        Me.DmsTextBox2.IsSage = False
        Me.DmsTextBox2.Location = New System.Drawing.Point(435, 32)
        Me.DmsTextBox2.MultiLine = False
        Me.DmsTextBox2.MultiLineSeperator = "ü"
        Me.DmsTextBox2.Name = "DmsTextBox2"
        Me.DmsTextBox2.Password = False
        Me.DmsTextBox2.RecordName = "settings"
        Me.DmsTextBox2.SelectionStart = 0
        Me.DmsTextBox2.Size = New System.Drawing.Size(76, 26)
        Me.DmsTextBox2.Svmc = 0
        Me.DmsTextBox2.TabIndex = 24
        Me.DmsTextBox2.Type = DorleVo.DmsTextBox.DataType.alphanumeric
        Me.DmsTextBox2.Vmc = 2
        '
        'DmsLabel2
        '
        Me.DmsLabel2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel2.ImageAlign = Nothing
        Me.DmsLabel2.Location = New System.Drawing.Point(326, 37)
        Me.DmsLabel2.Name = "DmsLabel2"
        Me.DmsLabel2.Size = New System.Drawing.Size(70, 13)
        Me.DmsLabel2.TabIndex = 23
        Me.DmsLabel2.Text = "Maximum Miles"
        Me.DmsLabel2.TextAlign = "MiddleLeft"
        '
        'DmsLabel6
        '
        Me.DmsLabel6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel6.ImageAlign = Nothing
        Me.DmsLabel6.Location = New System.Drawing.Point(23, 37)
        Me.DmsLabel6.Name = "DmsLabel6"
        Me.DmsLabel6.Size = New System.Drawing.Size(90, 13)
        Me.DmsLabel6.TabIndex = 21
        Me.DmsLabel6.Text = "Duration in months"
        Me.DmsLabel6.TextAlign = "MiddleLeft"
        '
        'frmMaintEnqManager
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(1012, 610)
        Me.Controls.Add(Me.TabControl1)
        Me.IconOptions.Icon = CType(resources.GetObject("frmMaintEnqManager.IconOptions.Icon"), System.Drawing.Icon)
        Me.Name = "frmMaintEnqManager"
        Me.Text = "Enquiry Manager Parameters"
        Me.Controls.SetChildIndex(Me.TabControl1, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        CType(Me.TabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.tabEnqSource.ResumeLayout(False)
        Me.tabEnqSource.PerformLayout()
        Me.tabUserDefined.ResumeLayout(False)
        Me.tabUserDefined.PerformLayout()
        Me.TabPage1.ResumeLayout(False)
        Me.tabQuotationNotes.ResumeLayout(False)
        Me.tabAppraisal.ResumeLayout(False)
        Me.tabAppraisal.PerformLayout()
        CType(Me.GroupBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.GroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.tbDefaultFollowUp.ResumeLayout(False)
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl6.ResumeLayout(False)
        CType(Me.DmsCheckBox12.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl5.ResumeLayout(False)
        Me.GroupControl5.PerformLayout()
        Me.tabCIS.ResumeLayout(False)
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage3.ResumeLayout(False)
        CType(Me.DmsCheckBox26.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox25.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox24.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox23.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox7.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox22.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox21.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox8.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox20.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox19.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox9.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox18.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox17.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox10.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox11.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage4.ResumeLayout(False)
        CType(Me.DmsCheckBox27.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox29.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox31.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox33.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox37.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox41.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox42.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox43.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox44.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox45.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox48.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox49.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox50.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox51.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox52.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage5.ResumeLayout(False)
        CType(Me.DmsCheckBox14.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox16.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox28.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox30.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox34.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox35.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox36.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox38.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox40.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox53.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox54.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox55.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox56.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox57.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox58.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox59.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox61.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox62.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox63.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox64.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage6.ResumeLayout(False)
        CType(Me.DmsCheckBox15.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox65.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox67.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox69.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox71.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox79.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox82.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox84.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabRecommended.ResumeLayout(False)
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl4.ResumeLayout(False)
        Me.GroupControl4.PerformLayout()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
