Partial Class frmBranchSetup
    Inherits TalvoTia.frmDmsBase

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Me.txtIntVorPercent.DmsDataControl = Nothing
        Me.txtIntVorPercent.HintText = ""
        Me.txtIntVorPercent.IsModified = False
        Me.txtIntVorPercent.IsSage = False
        Me.txtIntVorPercent.Location = New System.Drawing.Point(425, 56)
        Me.txtIntVorPercent.MultiLine = False
        Me.txtIntVorPercent.MultiLineSeperator = "ü"
        Me.txtIntVorPercent.Name = "txtIntVorPercent"
        Me.txtIntVorPercent.Padding = New System.Windows.Forms.Padding(1)
        Me.txtIntVorPercent.Password = False
        Me.txtIntVorPercent.ReadOnly = False
        Me.txtIntVorPercent.RecordName = "Branch"
        Me.txtIntVorPercent.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtIntVorPercent.SelectionStart = 0
        Me.txtIntVorPercent.Size = New System.Drawing.Size(72, 24)
        Me.txtIntVorPercent.Svmc = 0
        Me.txtIntVorPercent.TabIndex = 15
        Me.txtIntVorPercent.Type = DorleVo.DmsTextBox.DataType.Numeric
        Me.txtIntVorPercent.Visible = False
        Me.txtIntVorPercent.Vmc = 2
        Me.txtIntVorPercent.WordWrap = False
        '
        'txtIntStockPercent
        '
        Me.txtIntStockPercent.AIPrompt = ""
        Me.txtIntStockPercent.Amc = 12
        Me.txtIntStockPercent.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtIntStockPercent.Appearance.Options.UseFont = True
        Me.txtIntStockPercent.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtIntStockPercent.DmsDataControl = Nothing
        Me.txtIntStockPercent.HintText = ""
        Me.txtIntStockPercent.IsModified = False
        Me.txtIntStockPercent.IsSage = False
        Me.txtIntStockPercent.Location = New System.Drawing.Point(425, 20)
        Me.txtIntStockPercent.MultiLine = False
        Me.txtIntStockPercent.MultiLineSeperator = "ü"
        Me.txtIntStockPercent.Name = "txtIntStockPercent"
        Me.txtIntStockPercent.Padding = New System.Windows.Forms.Padding(1)
        Me.txtIntStockPercent.Password = False
        Me.txtIntStockPercent.ReadOnly = False
        Me.txtIntStockPercent.RecordName = "Branch"
        Me.txtIntStockPercent.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtIntStockPercent.SelectionStart = 0
        Me.txtIntStockPercent.Size = New System.Drawing.Size(72, 24)
        Me.txtIntStockPercent.Svmc = 0
        Me.txtIntStockPercent.TabIndex = 13
        Me.txtIntStockPercent.Type = DorleVo.DmsTextBox.DataType.Numeric
        Me.txtIntStockPercent.Visible = False
        Me.txtIntStockPercent.Vmc = 2
        Me.txtIntStockPercent.WordWrap = False
        '
        'lblIntTransferVorPercent
        '
        Me.lblIntTransferVorPercent.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblIntTransferVorPercent.ImageAlign = Nothing
        Me.lblIntTransferVorPercent.Location = New System.Drawing.Point(377, 60)
        Me.lblIntTransferVorPercent.Name = "lblIntTransferVorPercent"
        Me.lblIntTransferVorPercent.Size = New System.Drawing.Size(22, 13)
        Me.lblIntTransferVorPercent.TabIndex = 5
        Me.lblIntTransferVorPercent.Text = "+ %"
        Me.lblIntTransferVorPercent.TextAlign = Nothing
        Me.lblIntTransferVorPercent.Visible = False
        '
        'lblIntStockPercent
        '
        Me.lblIntStockPercent.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblIntStockPercent.ImageAlign = Nothing
        Me.lblIntStockPercent.Location = New System.Drawing.Point(377, 23)
        Me.lblIntStockPercent.Name = "lblIntStockPercent"
        Me.lblIntStockPercent.Size = New System.Drawing.Size(22, 13)
        Me.lblIntStockPercent.TabIndex = 4
        Me.lblIntStockPercent.Text = "+ %"
        Me.lblIntStockPercent.TextAlign = Nothing
        Me.lblIntStockPercent.Visible = False
        '
        'DmsLookup5
        '
        Me.DmsLookup5.AllowCreate = False
        Me.DmsLookup5.Amc = 13
        Me.DmsLookup5.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup5.Appearance.Options.UseFont = True
        Me.DmsLookup5.CacheResults = False
        Me.DmsLookup5.DefaultValue = "0"
        Me.DmsLookup5.Description = New String() {"Retail", "Price Level 1", "Price Level 2", "Price Level 3", "Price Level 4", "Cost", "Actual Cost"}
        Me.DmsLookup5.DmsDataControl = Nothing
        Me.DmsLookup5.DmsRecordName = "Branch"
        Me.DmsLookup5.IsCompany = False
        Me.DmsLookup5.Location = New System.Drawing.Point(193, 53)
        Me.DmsLookup5.LookupAmc = "0"
        Me.DmsLookup5.LookupData = ""
        Me.DmsLookup5.LookupFileName = "PROFILE.TABLES"
        Me.DmsLookup5.LookupItemName = Nothing
        Me.DmsLookup5.Name = "DmsLookup5"
        Me.DmsLookup5.Size = New System.Drawing.Size(160, 24)
        Me.DmsLookup5.Svmc = 0
        Me.DmsLookup5.TabIndex = 14
        Me.DmsLookup5.Value = New String() {"0", "1", "2", "3", "4", "5", "6"}
        Me.DmsLookup5.Vmc = 1
        '
        'Label23
        '
        Me.Label23.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label23.ImageAlign = Nothing
        Me.Label23.Location = New System.Drawing.Point(25, 58)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(140, 13)
        Me.Label23.TabIndex = 2
        Me.Label23.Text = "Internal Transfer Rate (VOR)"
        Me.Label23.TextAlign = Nothing
        '
        'DmsLookup4
        '
        Me.DmsLookup4.AllowCreate = False
        Me.DmsLookup4.Amc = 12
        Me.DmsLookup4.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup4.Appearance.Options.UseFont = True
        Me.DmsLookup4.CacheResults = False
        Me.DmsLookup4.DefaultValue = "0"
        Me.DmsLookup4.Description = New String() {"Retail", "Price Level 1", "Price Level 2", "Price Level 3", "Price Level 4", "Cost", "Actual Cost"}
        Me.DmsLookup4.DmsDataControl = Nothing
        Me.DmsLookup4.DmsRecordName = "Branch"
        Me.DmsLookup4.IsCompany = False
        Me.DmsLookup4.Location = New System.Drawing.Point(193, 17)
        Me.DmsLookup4.LookupAmc = "0"
        Me.DmsLookup4.LookupData = ""
        Me.DmsLookup4.LookupFileName = "PROFILE.TABLES"
        Me.DmsLookup4.LookupItemName = Nothing
        Me.DmsLookup4.Name = "DmsLookup4"
        Me.DmsLookup4.Size = New System.Drawing.Size(160, 24)
        Me.DmsLookup4.Svmc = 0
        Me.DmsLookup4.TabIndex = 12
        Me.DmsLookup4.Value = New String() {"0", "1", "2", "3", "4", "5", "6"}
        Me.DmsLookup4.Vmc = 1
        '
        'Label22
        '
        Me.Label22.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label22.ImageAlign = Nothing
        Me.Label22.Location = New System.Drawing.Point(25, 21)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(145, 13)
        Me.Label22.TabIndex = 0
        Me.Label22.Text = "Internal Transfer Rate (Stock)"
        Me.Label22.TextAlign = Nothing
        '
        'tabSales
        '
        Me.tabSales.Appearance.PageClient.BackColor = System.Drawing.Color.White
        Me.tabSales.Appearance.PageClient.Options.UseBackColor = True
        Me.tabSales.AutoScroll = True
        Me.tabSales.Controls.Add(Me.tabSalesSettings)
        Me.tabSales.Name = "tabSales"
        Me.tabSales.Size = New System.Drawing.Size(1324, 508)
        Me.tabSales.Text = "Sales Setup"
        '
        'tabSalesSettings
        '
        Me.tabSalesSettings.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tabSalesSettings.AppearancePage.Header.Font = New System.Drawing.Font("Segoe UI", 15.0!)
        Me.tabSalesSettings.AppearancePage.Header.Options.UseFont = True
        Me.tabSalesSettings.AppearancePage.HeaderActive.Font = New System.Drawing.Font("Segoe UI", 15.0!)
        Me.tabSalesSettings.AppearancePage.HeaderActive.Options.UseFont = True
        Me.tabSalesSettings.Location = New System.Drawing.Point(12, 10)
        Me.tabSalesSettings.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.tabSalesSettings.LookAndFeel.UseDefaultLookAndFeel = False
        Me.tabSalesSettings.Name = "tabSalesSettings"
        Me.tabSalesSettings.SelectedTabPage = Me.XtraTabPage1
        Me.tabSalesSettings.Size = New System.Drawing.Size(1299, 485)
        Me.tabSalesSettings.TabIndex = 50
        Me.tabSalesSettings.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2, Me.tbPageCollector, Me.tabHouseCharges})
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Appearance.PageClient.BackColor = System.Drawing.Color.White
        Me.XtraTabPage1.Appearance.PageClient.Options.UseBackColor = True
        Me.XtraTabPage1.Controls.Add(Me.DmsCheckBox12)
        Me.XtraTabPage1.Controls.Add(Me.DmsCheckBox11)
        Me.XtraTabPage1.Controls.Add(Me.DmsLookup3)
        Me.XtraTabPage1.Controls.Add(Me.Label12)
        Me.XtraTabPage1.Controls.Add(Me.DmsTextBox25)
        Me.XtraTabPage1.Controls.Add(Me.DmsTextBox19)
        Me.XtraTabPage1.Controls.Add(Me.DmsLabel1)
        Me.XtraTabPage1.Controls.Add(Me.Label29)
        Me.XtraTabPage1.Controls.Add(Me.Label26)
        Me.XtraTabPage1.Controls.Add(Me.DmsLookup6)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(1295, 444)
        Me.XtraTabPage1.Text = "General Settings"
        '
        'DmsCheckBox12
        '
        Me.DmsCheckBox12.Amc = 28
        Me.DmsCheckBox12.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox12.DmsDataControl = Nothing
        Me.DmsCheckBox12.enabled = True
        Me.DmsCheckBox12.FlatStyle = Nothing
        Me.DmsCheckBox12.Location = New System.Drawing.Point(455, 126)
        Me.DmsCheckBox12.Name = "DmsCheckBox12"
        Me.DmsCheckBox12.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox12.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox12.Properties.Caption = "Finance Commissions not mandatory (Vehicle sales Invoice)"
        Me.DmsCheckBox12.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox12.RecordName = "Branch"
        Me.DmsCheckBox12.Size = New System.Drawing.Size(470, 19)
        Me.DmsCheckBox12.Svmc = 0
        Me.DmsCheckBox12.TabIndex = 49
        Me.DmsCheckBox12.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DmsCheckBox12.TextImageRelation = Nothing
        Me.DmsCheckBox12.UseVisualStyleBackColor = False
        Me.DmsCheckBox12.Vmc = 1
        '
        'DmsCheckBox11
        '
        Me.DmsCheckBox11.Amc = 27
        Me.DmsCheckBox11.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox11.DmsDataControl = Nothing
        Me.DmsCheckBox11.enabled = True
        Me.DmsCheckBox11.FlatStyle = Nothing
        Me.DmsCheckBox11.Location = New System.Drawing.Point(455, 97)
        Me.DmsCheckBox11.Name = "DmsCheckBox11"
        Me.DmsCheckBox11.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox11.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox11.Properties.Caption = "Auto allocate workshop / PO costs to deal ?"
        Me.DmsCheckBox11.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox11.RecordName = "Branch"
        Me.DmsCheckBox11.Size = New System.Drawing.Size(470, 19)
        Me.DmsCheckBox11.Svmc = 0
        Me.DmsCheckBox11.TabIndex = 48
        Me.DmsCheckBox11.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DmsCheckBox11.TextImageRelation = Nothing
        Me.DmsCheckBox11.UseVisualStyleBackColor = False
        Me.DmsCheckBox11.Vmc = 1
        '
        'DmsLookup3
        '
        Me.DmsLookup3.AllowCreate = False
        Me.DmsLookup3.Amc = 8
        Me.DmsLookup3.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup3.Appearance.Options.UseFont = True
        Me.DmsLookup3.CacheResults = False
        Me.DmsLookup3.DefaultValue = "1"
        Me.DmsLookup3.Description = Nothing
        Me.DmsLookup3.DmsDataControl = Nothing
        Me.DmsLookup3.DmsRecordName = "Branch"
        Me.DmsLookup3.IsCompany = False
        Me.DmsLookup3.Location = New System.Drawing.Point(209, 20)
        Me.DmsLookup3.LookupAmc = "1"
        Me.DmsLookup3.LookupData = ""
        Me.DmsLookup3.LookupFileName = "PROFILE.TABLES"
        Me.DmsLookup3.LookupItemName = "6"
        Me.DmsLookup3.Name = "DmsLookup3"
        Me.DmsLookup3.Size = New System.Drawing.Size(169, 24)
        Me.DmsLookup3.Svmc = 0
        Me.DmsLookup3.TabIndex = 43
        Me.DmsLookup3.Value = Nothing
        Me.DmsLookup3.Vmc = 1
        '
        'Label12
        '
        Me.Label12.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.Label12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label12.ImageAlign = Nothing
        Me.Label12.Location = New System.Drawing.Point(26, 20)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(150, 13)
        Me.Label12.TabIndex = 1
        Me.Label12.Text = "Sales Administrator for Branch"
        Me.Label12.TextAlign = Nothing
        '
        'DmsTextBox25
        '
        Me.DmsTextBox25.AIPrompt = ""
        Me.DmsTextBox25.Amc = 22
        Me.DmsTextBox25.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox25.Appearance.Options.UseFont = True
        Me.DmsTextBox25.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox25.DmsDataControl = Nothing
        Me.DmsTextBox25.HintText = ""
        Me.DmsTextBox25.IsModified = False
        Me.DmsTextBox25.IsSage = False
        Me.DmsTextBox25.Location = New System.Drawing.Point(909, 60)
        Me.DmsTextBox25.MultiLine = False
        Me.DmsTextBox25.MultiLineSeperator = "ü"
        Me.DmsTextBox25.Name = "DmsTextBox25"
        Me.DmsTextBox25.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox25.Password = False
        Me.DmsTextBox25.ReadOnly = False
        Me.DmsTextBox25.RecordName = "Branch"
        Me.DmsTextBox25.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DmsTextBox25.SelectionStart = 0
        Me.DmsTextBox25.Size = New System.Drawing.Size(73, 24)
        Me.DmsTextBox25.Svmc = 0
        Me.DmsTextBox25.TabIndex = 47
        Me.DmsTextBox25.Type = DorleVo.DmsTextBox.DataType.CharacterOnly
        Me.DmsTextBox25.Vmc = 1
        Me.DmsTextBox25.WordWrap = False
        '
        'DmsTextBox19
        '
        Me.DmsTextBox19.AIPrompt = ""
        Me.DmsTextBox19.Amc = 19
        Me.DmsTextBox19.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox19.Appearance.Options.UseFont = True
        Me.DmsTextBox19.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox19.DmsDataControl = Nothing
        Me.DmsTextBox19.HintText = ""
        Me.DmsTextBox19.IsModified = False
        Me.DmsTextBox19.IsSage = False
        Me.DmsTextBox19.Location = New System.Drawing.Point(909, 20)
        Me.DmsTextBox19.MultiLine = False
        Me.DmsTextBox19.MultiLineSeperator = "ü"
        Me.DmsTextBox19.Name = "DmsTextBox19"
        Me.DmsTextBox19.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox19.Password = False
        Me.DmsTextBox19.ReadOnly = False
        Me.DmsTextBox19.RecordName = "Branch"
        Me.DmsTextBox19.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DmsTextBox19.SelectionStart = 0
        Me.DmsTextBox19.Size = New System.Drawing.Size(74, 24)
        Me.DmsTextBox19.Svmc = 0
        Me.DmsTextBox19.TabIndex = 45
        Me.DmsTextBox19.Type = DorleVo.DmsTextBox.DataType.CharacterOnly
        Me.DmsTextBox19.Vmc = 1
        Me.DmsTextBox19.WordWrap = False
        '
        'DmsLabel1
        '
        Me.DmsLabel1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.DmsLabel1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel1.ImageAlign = Nothing
        Me.DmsLabel1.Location = New System.Drawing.Point(457, 60)
        Me.DmsLabel1.Name = "DmsLabel1"
        Me.DmsLabel1.Size = New System.Drawing.Size(424, 26)
        Me.DmsLabel1.TabIndex = 46
        Me.DmsLabel1.Text = "Automatically close fully paid, invoiced and delivered deals after this no of day" &
    "s (leave blank to not close)"
        Me.DmsLabel1.TextAlign = Nothing
        '
        'Label29
        '
        Me.Label29.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.Label29.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label29.ImageAlign = Nothing
        Me.Label29.Location = New System.Drawing.Point(457, 20)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(424, 26)
        Me.Label29.TabIndex = 7
        Me.Label29.Text = "Workshop to send Sales Requests to.  Can be either a workshop no, a 0 to give a ch" &
    "oice or leave blank to use the same branch as the showroom"
        Me.Label29.TextAlign = Nothing
        '
        'Label26
        '
        Me.Label26.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.Label26.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label26.ImageAlign = Nothing
        Me.Label26.Location = New System.Drawing.Point(26, 53)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(150, 26)
        Me.Label26.TabIndex = 4
        Me.Label26.Text = "Administrator responsible for New Vehicle Orders for Branch"
        Me.Label26.TextAlign = Nothing
        '
        'DmsLookup6
        '
        Me.DmsLookup6.AllowCreate = False
        Me.DmsLookup6.Amc = 8
        Me.DmsLookup6.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup6.Appearance.Options.UseFont = True
        Me.DmsLookup6.CacheResults = False
        Me.DmsLookup6.DefaultValue = "1"
        Me.DmsLookup6.Description = Nothing
        Me.DmsLookup6.DmsDataControl = Nothing
        Me.DmsLookup6.DmsRecordName = "Branch"
        Me.DmsLookup6.IsCompany = False
        Me.DmsLookup6.Location = New System.Drawing.Point(210, 56)
        Me.DmsLookup6.LookupAmc = "1"
        Me.DmsLookup6.LookupData = ""
        Me.DmsLookup6.LookupFileName = "PROFILE.TABLES"
        Me.DmsLookup6.LookupItemName = "6"
        Me.DmsLookup6.Name = "DmsLookup6"
        Me.DmsLookup6.Size = New System.Drawing.Size(168, 24)
        Me.DmsLookup6.Svmc = 0
        Me.DmsLookup6.TabIndex = 44
        Me.DmsLookup6.Value = Nothing
        Me.DmsLookup6.Vmc = 2
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Appearance.PageClient.BackColor = System.Drawing.Color.White
        Me.XtraTabPage2.Appearance.PageClient.Options.UseBackColor = True
        Me.XtraTabPage2.AutoScroll = True
        Me.XtraTabPage2.Controls.Add(Me.GrpSalesNotification)
        Me.XtraTabPage2.Controls.Add(Me.GroupControl3)
        Me.XtraTabPage2.Controls.Add(Me.GroupBox2)
        Me.XtraTabPage2.Controls.Add(Me.GroupBox3)
        Me.XtraTabPage2.Controls.Add(Me.GroupBox1)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(1295, 444)
        Me.XtraTabPage2.Text = "Sales Order Settings"
        '
        'GrpSalesNotification
        '
        Me.GrpSalesNotification.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.GrpSalesNotification.Appearance.Options.UseBackColor = True
        Me.GrpSalesNotification.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GrpSalesNotification.AppearanceCaption.ForeColor = System.Drawing.Color.White
        Me.GrpSalesNotification.AppearanceCaption.Options.UseFont = True
        Me.GrpSalesNotification.AppearanceCaption.Options.UseForeColor = True
        Me.GrpSalesNotification.Controls.Add(Me.DmsTextBox31)
        Me.GrpSalesNotification.Controls.Add(Me.DmsLabel16)
        Me.GrpSalesNotification.Controls.Add(Me.DmsLabel17)
        Me.GrpSalesNotification.Controls.Add(Me.ChkSalesNotification)
        Me.GrpSalesNotification.Location = New System.Drawing.Point(1035, 13)
        Me.GrpSalesNotification.Name = "GrpSalesNotification"
        Me.GrpSalesNotification.Padding = New System.Windows.Forms.Padding(2)
        Me.GrpSalesNotification.Size = New System.Drawing.Size(253, 133)
        Me.GrpSalesNotification.TabIndex = 1
        Me.GrpSalesNotification.Text = "Sales Notification Setup"
        '
        'DmsTextBox31
        '
        Me.DmsTextBox31.AIPrompt = ""
        Me.DmsTextBox31.Amc = 42
        Me.DmsTextBox31.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox31.DmsDataControl = Nothing
        Me.DmsTextBox31.HintText = ""
        Me.DmsTextBox31.IsModified = False
        Me.DmsTextBox31.IsSage = False
        Me.DmsTextBox31.Location = New System.Drawing.Point(7, 90)
        Me.DmsTextBox31.MultiLine = False
        Me.DmsTextBox31.MultiLineSeperator = "ü"
        Me.DmsTextBox31.Name = "DmsTextBox31"
        Me.DmsTextBox31.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox31.Password = False
        Me.DmsTextBox31.ReadOnly = False
        Me.DmsTextBox31.RecordName = "Branch"
        Me.DmsTextBox31.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DmsTextBox31.SelectionStart = 0
        Me.DmsTextBox31.Size = New System.Drawing.Size(239, 26)
        Me.DmsTextBox31.Svmc = 0
        Me.DmsTextBox31.TabIndex = 4
        Me.DmsTextBox31.Type = DorleVo.DmsTextBox.DataType.CharacterOnly
        Me.DmsTextBox31.Vmc = 2
        Me.DmsTextBox31.WordWrap = False
        '
        'DmsLabel16
        '
        Me.DmsLabel16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel16.ImageAlign = Nothing
        Me.DmsLabel16.Location = New System.Drawing.Point(7, 71)
        Me.DmsLabel16.Name = "DmsLabel16"
        Me.DmsLabel16.Size = New System.Drawing.Size(52, 13)
        Me.DmsLabel16.TabIndex = 3
        Me.DmsLabel16.Text = "Sales Email"
        Me.DmsLabel16.TextAlign = Nothing
        '
        'DmsLabel17
        '
        Me.DmsLabel17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel17.ImageAlign = Nothing
        Me.DmsLabel17.Location = New System.Drawing.Point(7, 71)
        Me.DmsLabel17.Name = "DmsLabel17"
        Me.DmsLabel17.Size = New System.Drawing.Size(0, 13)
        Me.DmsLabel17.TabIndex = 2
        Me.DmsLabel17.TextAlign = Nothing
        '
        'ChkSalesNotification
        '
        Me.ChkSalesNotification.Amc = 42
        Me.ChkSalesNotification.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.ChkSalesNotification.DmsDataControl = Nothing
        Me.ChkSalesNotification.enabled = True
        Me.ChkSalesNotification.FlatStyle = Nothing
        Me.ChkSalesNotification.Location = New System.Drawing.Point(7, 28)
        Me.ChkSalesNotification.MenuManager = Me.RibbonControl1
        Me.ChkSalesNotification.Name = "ChkSalesNotification"
        Me.ChkSalesNotification.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkSalesNotification.Properties.Appearance.Options.UseFont = True
        Me.ChkSalesNotification.Properties.Caption = "Enabled"
        Me.ChkSalesNotification.RecordName = "Branch"
        Me.ChkSalesNotification.Size = New System.Drawing.Size(239, 19)
        Me.ChkSalesNotification.Svmc = 0
        Me.ChkSalesNotification.TabIndex = 0
        Me.ChkSalesNotification.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.ChkSalesNotification.TextImageRelation = Nothing
        Me.ChkSalesNotification.UseVisualStyleBackColor = False
        Me.ChkSalesNotification.Vmc = 1
        '
        'GroupControl3
        '
        Me.GroupControl3.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.GroupControl3.Appearance.Options.UseBackColor = True
        Me.GroupControl3.Controls.Add(Me.DmsCheckBox10)
        Me.GroupControl3.Controls.Add(Me.DmsCheckBox9)
        Me.GroupControl3.Controls.Add(Me.DmsCheckBox8)
        Me.GroupControl3.Controls.Add(Me.DmsCheckBox7)
        Me.GroupControl3.Controls.Add(Me.DmsCheckBox6)
        Me.GroupControl3.Location = New System.Drawing.Point(562, 156)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupControl3.Size = New System.Drawing.Size(467, 108)
        Me.GroupControl3.TabIndex = 7
        Me.GroupControl3.Text = "Sales Order Mandatory Fields"
        '
        'DmsCheckBox10
        '
        Me.DmsCheckBox10.Amc = 26
        Me.DmsCheckBox10.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox10.DmsDataControl = Nothing
        Me.DmsCheckBox10.enabled = True
        Me.DmsCheckBox10.FlatStyle = Nothing
        Me.DmsCheckBox10.Location = New System.Drawing.Point(269, 51)
        Me.DmsCheckBox10.Name = "DmsCheckBox10"
        Me.DmsCheckBox10.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox10.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox10.Properties.Caption = "Date of Birth"
        Me.DmsCheckBox10.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox10.RecordName = "Branch"
        Me.DmsCheckBox10.Size = New System.Drawing.Size(146, 19)
        Me.DmsCheckBox10.Svmc = 0
        Me.DmsCheckBox10.TabIndex = 35
        Me.DmsCheckBox10.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DmsCheckBox10.TextImageRelation = Nothing
        Me.DmsCheckBox10.UseVisualStyleBackColor = False
        Me.DmsCheckBox10.Vmc = 5
        '
        'DmsCheckBox9
        '
        Me.DmsCheckBox9.Amc = 26
        Me.DmsCheckBox9.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox9.DmsDataControl = Nothing
        Me.DmsCheckBox9.enabled = True
        Me.DmsCheckBox9.FlatStyle = Nothing
        Me.DmsCheckBox9.Location = New System.Drawing.Point(269, 27)
        Me.DmsCheckBox9.Name = "DmsCheckBox9"
        Me.DmsCheckBox9.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox9.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox9.Properties.Caption = "Email Address"
        Me.DmsCheckBox9.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox9.RecordName = "Branch"
        Me.DmsCheckBox9.Size = New System.Drawing.Size(146, 19)
        Me.DmsCheckBox9.Svmc = 0
        Me.DmsCheckBox9.TabIndex = 34
        Me.DmsCheckBox9.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DmsCheckBox9.TextImageRelation = Nothing
        Me.DmsCheckBox9.UseVisualStyleBackColor = False
        Me.DmsCheckBox9.Vmc = 4
        '
        'DmsCheckBox8
        '
        Me.DmsCheckBox8.Amc = 26
        Me.DmsCheckBox8.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox8.DmsDataControl = Nothing
        Me.DmsCheckBox8.enabled = True
        Me.DmsCheckBox8.FlatStyle = Nothing
        Me.DmsCheckBox8.Location = New System.Drawing.Point(47, 76)
        Me.DmsCheckBox8.Name = "DmsCheckBox8"
        Me.DmsCheckBox8.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox8.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox8.Properties.Caption = "Telephone"
        Me.DmsCheckBox8.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox8.RecordName = "Branch"
        Me.DmsCheckBox8.Size = New System.Drawing.Size(146, 19)
        Me.DmsCheckBox8.Svmc = 0
        Me.DmsCheckBox8.TabIndex = 33
        Me.DmsCheckBox8.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DmsCheckBox8.TextImageRelation = Nothing
        Me.DmsCheckBox8.UseVisualStyleBackColor = False
        Me.DmsCheckBox8.Vmc = 3
        '
        'DmsCheckBox7
        '
        Me.DmsCheckBox7.Amc = 26
        Me.DmsCheckBox7.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox7.DmsDataControl = Nothing
        Me.DmsCheckBox7.enabled = True
        Me.DmsCheckBox7.FlatStyle = Nothing
        Me.DmsCheckBox7.Location = New System.Drawing.Point(47, 51)
        Me.DmsCheckBox7.Name = "DmsCheckBox7"
        Me.DmsCheckBox7.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox7.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox7.Properties.Caption = "Address"
        Me.DmsCheckBox7.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox7.RecordName = "Branch"
        Me.DmsCheckBox7.Size = New System.Drawing.Size(146, 19)
        Me.DmsCheckBox7.Svmc = 0
        Me.DmsCheckBox7.TabIndex = 32
        Me.DmsCheckBox7.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DmsCheckBox7.TextImageRelation = Nothing
        Me.DmsCheckBox7.UseVisualStyleBackColor = False
        Me.DmsCheckBox7.Vmc = 2
        '
        'DmsCheckBox6
        '
        Me.DmsCheckBox6.Amc = 26
        Me.DmsCheckBox6.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox6.DmsDataControl = Nothing
        Me.DmsCheckBox6.enabled = True
        Me.DmsCheckBox6.FlatStyle = Nothing
        Me.DmsCheckBox6.Location = New System.Drawing.Point(47, 27)
        Me.DmsCheckBox6.Name = "DmsCheckBox6"
        Me.DmsCheckBox6.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox6.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox6.Properties.Caption = "Name"
        Me.DmsCheckBox6.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox6.RecordName = "Branch"
        Me.DmsCheckBox6.Size = New System.Drawing.Size(146, 19)
        Me.DmsCheckBox6.Svmc = 0
        Me.DmsCheckBox6.TabIndex = 31
        Me.DmsCheckBox6.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DmsCheckBox6.TextImageRelation = Nothing
        Me.DmsCheckBox6.UseVisualStyleBackColor = False
        Me.DmsCheckBox6.Vmc = 1
        '
        'GroupBox2
        '
        Me.GroupBox2.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.GroupBox2.Appearance.Options.UseBackColor = True
        Me.GroupBox2.Controls.Add(Me.TextBox2)
        Me.GroupBox2.Controls.Add(Me.DmsTextBox23)
        Me.GroupBox2.Controls.Add(Me.Label33)
        Me.GroupBox2.Controls.Add(Me.TextBox1)
        Me.GroupBox2.Controls.Add(Me.DmsTextBox21)
        Me.GroupBox2.Controls.Add(Me.Label31)
        Me.GroupBox2.Controls.Add(Me.DmsBranchList1)
        Me.GroupBox2.Controls.Add(Me.DeliveryColour6)
        Me.GroupBox2.Controls.Add(Me.DeliveryColour5)
        Me.GroupBox2.Controls.Add(Me.DeliveryColour4)
        Me.GroupBox2.Controls.Add(Me.DeliveryColour3)
        Me.GroupBox2.Controls.Add(Me.DeliveryColour2)
        Me.GroupBox2.Controls.Add(Me.DeliveryColour1)
        Me.GroupBox2.Controls.Add(Me.Label20)
        Me.GroupBox2.Controls.Add(Me.Label19)
        Me.GroupBox2.Controls.Add(Me.DmsTextBox9)
        Me.GroupBox2.Controls.Add(Me.DmsTextBox10)
        Me.GroupBox2.Controls.Add(Me.DmsTextBox11)
        Me.GroupBox2.Controls.Add(Me.DmsTextBox12)
        Me.GroupBox2.Controls.Add(Me.DmsTextBox13)
        Me.GroupBox2.Controls.Add(Me.DmsTextBox14)
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Controls.Add(Me.Label14)
        Me.GroupBox2.Controls.Add(Me.Label15)
        Me.GroupBox2.Controls.Add(Me.Label16)
        Me.GroupBox2.Controls.Add(Me.Label17)
        Me.GroupBox2.Controls.Add(Me.Label18)
        Me.GroupBox2.Controls.Add(Me.Label28)
        Me.GroupBox2.Location = New System.Drawing.Point(14, 12)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox2.Size = New System.Drawing.Size(301, 300)
        Me.GroupBox2.TabIndex = 3
        Me.GroupBox2.Text = "Delivery Schedule Setup"
        '
        'TextBox2
        '
        Me.TextBox2.ForeColor = System.Drawing.Color.White
        Me.TextBox2.Location = New System.Drawing.Point(207, 231)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(64, 21)
        Me.TextBox2.TabIndex = 41
        Me.TextBox2.Text = "TEST"
        '
        'DmsTextBox23
        '
        Me.DmsTextBox23.AIPrompt = ""
        Me.DmsTextBox23.Amc = 9
        Me.DmsTextBox23.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox23.Appearance.Options.UseFont = True
        Me.DmsTextBox23.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox23.DmsDataControl = Nothing
        Me.DmsTextBox23.HintText = ""
        Me.DmsTextBox23.IsModified = False
        Me.DmsTextBox23.IsSage = False
        Me.DmsTextBox23.Location = New System.Drawing.Point(120, 231)
        Me.DmsTextBox23.MultiLine = False
        Me.DmsTextBox23.MultiLineSeperator = "ü"
        Me.DmsTextBox23.Name = "DmsTextBox23"
        Me.DmsTextBox23.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox23.Password = False
        Me.DmsTextBox23.ReadOnly = False
        Me.DmsTextBox23.RecordName = "Branch"
        Me.DmsTextBox23.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DmsTextBox23.SelectionStart = 0
        Me.DmsTextBox23.Size = New System.Drawing.Size(56, 24)
        Me.DmsTextBox23.Svmc = 0
        Me.DmsTextBox23.TabIndex = 40
        Me.DmsTextBox23.Type = DorleVo.DmsTextBox.DataType.Numeric
        Me.DmsTextBox23.Vmc = 8
        Me.DmsTextBox23.WordWrap = False
        '
        'Label33
        '
        Me.Label33.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label33.ImageAlign = Nothing
        Me.Label33.Location = New System.Drawing.Point(16, 234)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(52, 13)
        Me.Label33.TabIndex = 24
        Me.Label33.Text = "Motorcycle"
        Me.Label33.TextAlign = Nothing
        '
        'TextBox1
        '
        Me.TextBox1.ForeColor = System.Drawing.Color.White
        Me.TextBox1.Location = New System.Drawing.Point(207, 204)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(64, 21)
        Me.TextBox1.TabIndex = 39
        Me.TextBox1.Text = "TEST"
        '
        'DmsTextBox21
        '
        Me.DmsTextBox21.AIPrompt = ""
        Me.DmsTextBox21.Amc = 9
        Me.DmsTextBox21.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox21.Appearance.Options.UseFont = True
        Me.DmsTextBox21.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox21.DmsDataControl = Nothing
        Me.DmsTextBox21.HintText = ""
        Me.DmsTextBox21.IsModified = False
        Me.DmsTextBox21.IsSage = False
        Me.DmsTextBox21.Location = New System.Drawing.Point(120, 204)
        Me.DmsTextBox21.MultiLine = False
        Me.DmsTextBox21.MultiLineSeperator = "ü"
        Me.DmsTextBox21.Name = "DmsTextBox21"
        Me.DmsTextBox21.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox21.Password = False
        Me.DmsTextBox21.ReadOnly = False
        Me.DmsTextBox21.RecordName = "Branch"
        Me.DmsTextBox21.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DmsTextBox21.SelectionStart = 0
        Me.DmsTextBox21.Size = New System.Drawing.Size(56, 24)
        Me.DmsTextBox21.Svmc = 0
        Me.DmsTextBox21.TabIndex = 38
        Me.DmsTextBox21.Type = DorleVo.DmsTextBox.DataType.Numeric
        Me.DmsTextBox21.Vmc = 7
        Me.DmsTextBox21.WordWrap = False
        '
        'Label31
        '
        Me.Label31.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label31.ImageAlign = Nothing
        Me.Label31.Location = New System.Drawing.Point(16, 207)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(22, 13)
        Me.Label31.TabIndex = 21
        Me.Label31.Text = "Boat"
        Me.Label31.TextAlign = Nothing
        '
        'DmsBranchList1
        '
        Me.DmsBranchList1.Amc = 17
        Me.DmsBranchList1.DmsDataControl = Nothing
        Me.DmsBranchList1.Location = New System.Drawing.Point(127, 261)
        Me.DmsBranchList1.Name = "DmsBranchList1"
        Me.DmsBranchList1.RecordName = "Branch"
        Me.DmsBranchList1.Size = New System.Drawing.Size(151, 24)
        Me.DmsBranchList1.SungleBranch = False
        Me.DmsBranchList1.TabIndex = 42
        '
        'DeliveryColour6
        '
        Me.DeliveryColour6.ForeColor = System.Drawing.Color.White
        Me.DeliveryColour6.Location = New System.Drawing.Point(207, 177)
        Me.DeliveryColour6.Name = "DeliveryColour6"
        Me.DeliveryColour6.Size = New System.Drawing.Size(64, 21)
        Me.DeliveryColour6.TabIndex = 37
        Me.DeliveryColour6.Text = "TEST"
        '
        'DeliveryColour5
        '
        Me.DeliveryColour5.ForeColor = System.Drawing.Color.White
        Me.DeliveryColour5.Location = New System.Drawing.Point(207, 150)
        Me.DeliveryColour5.Name = "DeliveryColour5"
        Me.DeliveryColour5.Size = New System.Drawing.Size(64, 21)
        Me.DeliveryColour5.TabIndex = 35
        Me.DeliveryColour5.Text = "TEST"
        '
        'DeliveryColour4
        '
        Me.DeliveryColour4.ForeColor = System.Drawing.Color.White
        Me.DeliveryColour4.Location = New System.Drawing.Point(207, 123)
        Me.DeliveryColour4.Name = "DeliveryColour4"
        Me.DeliveryColour4.Size = New System.Drawing.Size(64, 21)
        Me.DeliveryColour4.TabIndex = 33
        Me.DeliveryColour4.Text = "TEST"
        '
        'DeliveryColour3
        '
        Me.DeliveryColour3.ForeColor = System.Drawing.Color.White
        Me.DeliveryColour3.Location = New System.Drawing.Point(207, 96)
        Me.DeliveryColour3.Name = "DeliveryColour3"
        Me.DeliveryColour3.Size = New System.Drawing.Size(64, 21)
        Me.DeliveryColour3.TabIndex = 31
        Me.DeliveryColour3.Text = "TEST"
        '
        'DeliveryColour2
        '
        Me.DeliveryColour2.ForeColor = System.Drawing.Color.White
        Me.DeliveryColour2.Location = New System.Drawing.Point(207, 69)
        Me.DeliveryColour2.Name = "DeliveryColour2"
        Me.DeliveryColour2.Size = New System.Drawing.Size(64, 21)
        Me.DeliveryColour2.TabIndex = 29
        Me.DeliveryColour2.Text = "TEST"
        '
        'DeliveryColour1
        '
        Me.DeliveryColour1.ForeColor = System.Drawing.Color.White
        Me.DeliveryColour1.Location = New System.Drawing.Point(207, 42)
        Me.DeliveryColour1.Name = "DeliveryColour1"
        Me.DeliveryColour1.Size = New System.Drawing.Size(64, 21)
        Me.DeliveryColour1.TabIndex = 27
        Me.DeliveryColour1.TabStop = False
        Me.DeliveryColour1.Text = "TEST"
        '
        'Label20
        '
        Me.Label20.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label20.ImageAlign = Nothing
        Me.Label20.Location = New System.Drawing.Point(200, 24)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(81, 13)
        Me.Label20.TabIndex = 13
        Me.Label20.Text = "Colour to Display"
        Me.Label20.TextAlign = "MiddleRight"
        '
        'Label19
        '
        Me.Label19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label19.ImageAlign = Nothing
        Me.Label19.Location = New System.Drawing.Point(120, 24)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(60, 13)
        Me.Label19.TabIndex = 12
        Me.Label19.Text = "Time (hours)"
        Me.Label19.TextAlign = "MiddleRight"
        '
        'DmsTextBox9
        '
        Me.DmsTextBox9.AIPrompt = ""
        Me.DmsTextBox9.Amc = 9
        Me.DmsTextBox9.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox9.Appearance.Options.UseFont = True
        Me.DmsTextBox9.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox9.DmsDataControl = Nothing
        Me.DmsTextBox9.HintText = ""
        Me.DmsTextBox9.IsModified = False
        Me.DmsTextBox9.IsSage = False
        Me.DmsTextBox9.Location = New System.Drawing.Point(120, 177)
        Me.DmsTextBox9.MultiLine = False
        Me.DmsTextBox9.MultiLineSeperator = "ü"
        Me.DmsTextBox9.Name = "DmsTextBox9"
        Me.DmsTextBox9.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox9.Password = False
        Me.DmsTextBox9.ReadOnly = False
        Me.DmsTextBox9.RecordName = "Branch"
        Me.DmsTextBox9.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DmsTextBox9.SelectionStart = 0
        Me.DmsTextBox9.Size = New System.Drawing.Size(56, 24)
        Me.DmsTextBox9.Svmc = 0
        Me.DmsTextBox9.TabIndex = 36
        Me.DmsTextBox9.Type = DorleVo.DmsTextBox.DataType.Numeric
        Me.DmsTextBox9.Vmc = 6
        Me.DmsTextBox9.WordWrap = False
        '
        'DmsTextBox10
        '
        Me.DmsTextBox10.AIPrompt = ""
        Me.DmsTextBox10.Amc = 9
        Me.DmsTextBox10.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox10.Appearance.Options.UseFont = True
        Me.DmsTextBox10.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox10.DmsDataControl = Nothing
        Me.DmsTextBox10.HintText = ""
        Me.DmsTextBox10.IsModified = False
        Me.DmsTextBox10.IsSage = False
        Me.DmsTextBox10.Location = New System.Drawing.Point(120, 150)
        Me.DmsTextBox10.MultiLine = False
        Me.DmsTextBox10.MultiLineSeperator = "ü"
        Me.DmsTextBox10.Name = "DmsTextBox10"
        Me.DmsTextBox10.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox10.Password = False
        Me.DmsTextBox10.ReadOnly = False
        Me.DmsTextBox10.RecordName = "Branch"
        Me.DmsTextBox10.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DmsTextBox10.SelectionStart = 0
        Me.DmsTextBox10.Size = New System.Drawing.Size(56, 24)
        Me.DmsTextBox10.Svmc = 0
        Me.DmsTextBox10.TabIndex = 34
        Me.DmsTextBox10.Type = DorleVo.DmsTextBox.DataType.Numeric
        Me.DmsTextBox10.Vmc = 5
        Me.DmsTextBox10.WordWrap = False
        '
        'DmsTextBox11
        '
        Me.DmsTextBox11.AIPrompt = ""
        Me.DmsTextBox11.Amc = 9
        Me.DmsTextBox11.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox11.Appearance.Options.UseFont = True
        Me.DmsTextBox11.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox11.DmsDataControl = Nothing
        Me.DmsTextBox11.HintText = ""
        Me.DmsTextBox11.IsModified = False
        Me.DmsTextBox11.IsSage = False
        Me.DmsTextBox11.Location = New System.Drawing.Point(120, 123)
        Me.DmsTextBox11.MultiLine = False
        Me.DmsTextBox11.MultiLineSeperator = "ü"
        Me.DmsTextBox11.Name = "DmsTextBox11"
        Me.DmsTextBox11.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox11.Password = False
        Me.DmsTextBox11.ReadOnly = False
        Me.DmsTextBox11.RecordName = "Branch"
        Me.DmsTextBox11.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DmsTextBox11.SelectionStart = 0

    End Sub

End Class
