Partial Class frmStaffRecord
    Inherits TalvoTia.frmDmsBase

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmStaffRecord))
        Me.DmsLabel2.Location = New System.Drawing.Point(15, 44)
        Me.DmsLabel2.Name = "DmsLabel2"
        Me.DmsLabel2.Size = New System.Drawing.Size(49, 13)
        Me.DmsLabel2.TabIndex = 2
        Me.DmsLabel2.Text = "Start Time"
        Me.DmsLabel2.TextAlign = Nothing
        Me.DmsTextBox5.AIPrompt = ""
        Me.DmsTextBox5.Amc = 50
        Me.DmsTextBox5.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox5.Appearance.Options.UseFont = True
        Me.DmsTextBox5.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox5.DmsDataControl = Nothing
        Me.DmsTextBox5.HintText = ""
        Me.DmsTextBox5.IsModified = False
        Me.DmsTextBox5.IsSage = False
        Me.DmsTextBox5.Location = New System.Drawing.Point(345, 13)
        Me.DmsTextBox5.MultiLine = False
        Me.DmsTextBox5.MultiLineSeperator = "ü"
        Me.DmsTextBox5.Name = "DmsTextBox5"
        Me.DmsTextBox5.Password = False
        Me.DmsTextBox5.ReadOnly = False
        Me.DmsTextBox5.RecordName = "Staff"
        Me.DmsTextBox5.SelectionStart = 0
        Me.DmsTextBox5.Size = New System.Drawing.Size(64, 24)
        Me.DmsTextBox5.Svmc = 0
        Me.DmsTextBox5.TabIndex = 1
        Me.DmsTextBox5.Type = DorleVo.DmsTextBox.DataType.Integer
        Me.DmsTextBox5.Vmc = 0
        Me.DmsTextBox5.WordWrap = False
        Me.Label9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label9.ImageAlign = Nothing
        Me.Label9.Location = New System.Drawing.Point(15, 16)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(318, 13)
        Me.Label9.TabIndex = 0
        Me.Label9.Text = "Minimum % Profit to produce order without Manager Authorisation"
        Me.Label9.TextAlign = Nothing
        '
        'tabLeaving
        '
        Me.tabLeaving.Controls.Add(Me.GroupBox2)
        Me.tabLeaving.Controls.Add(Me.DmsTextBox6)
        Me.tabLeaving.Controls.Add(Me.Label10)
        Me.tabLeaving.Name = "tabLeaving"
        Me.tabLeaving.Size = New System.Drawing.Size(1327, 532)
        Me.tabLeaving.Text = "Leaving Details"
        '
        'GroupBox2
        '
        Me.GroupBox2.Appearance.BackColor = System.Drawing.Color.AliceBlue
        Me.GroupBox2.Appearance.Options.UseBackColor = True
        Me.GroupBox2.Controls.Add(Me.btnTransfer)
        Me.GroupBox2.Controls.Add(Me.DmsLookup3)
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Controls.Add(Me.Label12)
        Me.GroupBox2.Location = New System.Drawing.Point(25, 48)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox2.Size = New System.Drawing.Size(733, 122)
        Me.GroupBox2.TabIndex = 2
        Me.GroupBox2.Text = "Replace with Staff Member"
        '
        'btnTransfer
        '
        Me.btnTransfer.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnTransfer.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTransfer.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnTransfer.Appearance.Options.UseBackColor = True
        Me.btnTransfer.Appearance.Options.UseFont = True
        Me.btnTransfer.Appearance.Options.UseForeColor = True
        Me.btnTransfer.DefaultButton = False
        Me.btnTransfer.DmsDataControl = Nothing
        Me.btnTransfer.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnTransfer.Location = New System.Drawing.Point(521, 69)
        Me.btnTransfer.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnTransfer.Name = "btnTransfer"
        Me.btnTransfer.Size = New System.Drawing.Size(75, 23)
        Me.btnTransfer.TabIndex = 3
        Me.btnTransfer.Text = "Transfer"
        Me.btnTransfer.UseVisualStyleBackColor = False
        '
        'DmsLookup3
        '
        Me.DmsLookup3.AllowCreate = False
        Me.DmsLookup3.Amc = 1
        Me.DmsLookup3.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup3.Appearance.Options.UseFont = True
        Me.DmsLookup3.CacheResults = False
        Me.DmsLookup3.DefaultValue = Nothing
        Me.DmsLookup3.Description = Nothing
        Me.DmsLookup3.DmsDataControl = Nothing
        Me.DmsLookup3.DmsRecordName = "Replace"
        Me.DmsLookup3.IsCompany = False
        Me.DmsLookup3.Location = New System.Drawing.Point(265, 69)
        Me.DmsLookup3.LookupAmc = "1"
        Me.DmsLookup3.LookupData = ""
        Me.DmsLookup3.LookupFileName = "PROFILE.TABLES"
        Me.DmsLookup3.LookupItemName = "6"
        Me.DmsLookup3.Name = "DmsLookup3"
        Me.DmsLookup3.Size = New System.Drawing.Size(232, 24)
        Me.DmsLookup3.Svmc = 0
        Me.DmsLookup3.TabIndex = 2
        Me.DmsLookup3.Value = Nothing
        Me.DmsLookup3.Vmc = 0
        '
        'Label13
        '
        Me.Label13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label13.ImageAlign = Nothing
        Me.Label13.Location = New System.Drawing.Point(181, 74)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(63, 13)
        Me.Label13.TabIndex = 1
        Me.Label13.Text = "Replaced By:"
        Me.Label13.TextAlign = Nothing
        '
        'Label12
        '
        Me.Label12.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.Label12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label12.ImageAlign = Nothing
        Me.Label12.Location = New System.Drawing.Point(16, 33)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(712, 13)
        Me.Label12.TabIndex = 0
        Me.Label12.Text = "To replace this staff member with another, choose a staff member below - this will" & _
    " transfer all future follow ups from one staff member to another."
        Me.Label12.TextAlign = Nothing
        '
        'DmsTextBox6
        '
        Me.DmsTextBox6.AIPrompt = ""
        Me.DmsTextBox6.Amc = 14
        Me.DmsTextBox6.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox6.Appearance.Options.UseFont = True
        Me.DmsTextBox6.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox6.DmsDataControl = Nothing
        Me.DmsTextBox6.HintText = ""
        Me.DmsTextBox6.IsModified = False
        Me.DmsTextBox6.IsSage = False
        Me.DmsTextBox6.Location = New System.Drawing.Point(93, 14)
        Me.DmsTextBox6.MultiLine = False
        Me.DmsTextBox6.MultiLineSeperator = "ü"
        Me.DmsTextBox6.Name = "DmsTextBox6"
        Me.DmsTextBox6.Password = False
        Me.DmsTextBox6.ReadOnly = False
        Me.DmsTextBox6.RecordName = "Staff"
        Me.DmsTextBox6.SelectionStart = 0
        Me.DmsTextBox6.Size = New System.Drawing.Size(96, 26)
        Me.DmsTextBox6.Svmc = 0
        Me.DmsTextBox6.TabIndex = 1
        Me.DmsTextBox6.Type = DorleVo.DmsTextBox.DataType.DateDT
        Me.DmsTextBox6.Vmc = 2
        Me.DmsTextBox6.WordWrap = False
        '
        'Label10
        '
        Me.Label10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label10.ImageAlign = Nothing
        Me.Label10.Location = New System.Drawing.Point(27, 16)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(45, 13)
        Me.Label10.TabIndex = 0
        Me.Label10.Text = "Date Left"
        Me.Label10.TextAlign = Nothing
        '
        'tabPrivileges
        '
        Me.tabPrivileges.Controls.Add(Me.DmsButton2)
        Me.tabPrivileges.Controls.Add(Me.DmsCheckBox57)
        Me.tabPrivileges.Controls.Add(Me.TabControl2)
        Me.tabPrivileges.Controls.Add(Me.btnPassword)
        Me.tabPrivileges.Controls.Add(Me.Label8)
        Me.tabPrivileges.Controls.Add(Me.GroupBox1)
        Me.tabPrivileges.Controls.Add(Me.DmsCheckBox1)
        Me.tabPrivileges.Controls.Add(Me.Label6)
        Me.tabPrivileges.Name = "tabPrivileges"
        Me.tabPrivileges.Size = New System.Drawing.Size(1327, 532)
        Me.tabPrivileges.Text = "Privileges"
        '
        'DmsCheckBox57
        '
        Me.DmsCheckBox57.Amc = 61
        Me.DmsCheckBox57.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox57.DmsDataControl = Nothing
        Me.DmsCheckBox57.enabled = True
        Me.DmsCheckBox57.FlatStyle = "Flat"
        Me.DmsCheckBox57.Location = New System.Drawing.Point(21, 74)
        Me.DmsCheckBox57.Name = "DmsCheckBox57"
        Me.DmsCheckBox57.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox57.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox57.Properties.Caption = "Staff Record Locked"
        Me.DmsCheckBox57.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox57.RecordName = "Staff"
        Me.DmsCheckBox57.Size = New System.Drawing.Size(136, 19)
        Me.DmsCheckBox57.Svmc = 0
        Me.DmsCheckBox57.TabIndex = 8
        Me.DmsCheckBox57.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox57.TextImageRelation = Nothing
        Me.DmsCheckBox57.UseVisualStyleBackColor = False
        Me.DmsCheckBox57.Vmc = 3
        '
        'TabControl2
        '
        Me.TabControl2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl2.Location = New System.Drawing.Point(7, 246)
        Me.TabControl2.Name = "TabControl2"
        Me.TabControl2.SelectedTabPage = Me.General
        Me.TabControl2.Size = New System.Drawing.Size(1316, 283)
        Me.TabControl2.TabIndex = 9
        Me.TabControl2.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.General, Me.tabSales, Me.tabWorkshop, Me.tabRetail, Me.tabMarketing, Me.tabParts, Me.tabAccounts, Me.tabGeneralManager, Me.tabPO, Me.tabGarsatro, Me.tabHire, Me.tabUtilities})
        '
        'General
        '
        Me.General.Appearance.PageClient.BackColor = System.Drawing.SystemColors.Control
        Me.General.Appearance.PageClient.Options.UseBackColor = True
        Me.General.Controls.Add(Me.DiscountCheckBox)
        Me.General.Controls.Add(Me.DmsCheckExport)
        Me.General.Name = "General"
        Me.General.Size = New System.Drawing.Size(1310, 255)
        Me.General.Text = "General"
        '
        'DiscountCheckBox
        '
        Me.DiscountCheckBox.Amc = 61
        Me.DiscountCheckBox.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.DiscountCheckBox.DmsDataControl = Nothing
        Me.DiscountCheckBox.enabled = True
        Me.DiscountCheckBox.FlatStyle = "Flat"
        Me.DiscountCheckBox.Location = New System.Drawing.Point(13, 79)
        Me.DiscountCheckBox.Name = "DiscountCheckBox"
        Me.DiscountCheckBox.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DiscountCheckBox.Properties.Appearance.Options.UseFont = True
        Me.DiscountCheckBox.Properties.Caption = "Not Allow Discounting"
        Me.DiscountCheckBox.RecordName = "Privilege"
        Me.DiscountCheckBox.Size = New System.Drawing.Size(255, 19)
        Me.DiscountCheckBox.Svmc = 0
        Me.DiscountCheckBox.TabIndex = 2
        Me.DiscountCheckBox.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DiscountCheckBox.TextImageRelation = Nothing
        Me.DiscountCheckBox.UseVisualStyleBackColor = False
        Me.DiscountCheckBox.Vmc = 0
        '
        'DmsCheckExport
        '
        Me.DmsCheckExport.Amc = 56
        Me.DmsCheckExport.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.DmsCheckExport.DmsDataControl = Nothing
        Me.DmsCheckExport.enabled = True
        Me.DmsCheckExport.FlatStyle = "Flat"
        Me.DmsCheckExport.Location = New System.Drawing.Point(15, 34)
        Me.DmsCheckExport.Name = "DmsCheckExport"
        Me.DmsCheckExport.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckExport.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckExport.Properties.Caption = "Do not Allow Export of Reports to spreadsheet"
        Me.DmsCheckExport.RecordName = "Privilege"
        Me.DmsCheckExport.Size = New System.Drawing.Size(255, 19)
        Me.DmsCheckExport.Svmc = 0
        Me.DmsCheckExport.TabIndex = 1
        Me.DmsCheckExport.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckExport.TextImageRelation = Nothing
        Me.DmsCheckExport.UseVisualStyleBackColor = False
        Me.DmsCheckExport.Vmc = 0
        '
        'tabSales
        '
        Me.tabSales.Controls.Add(Me.lblDiscountAuthority)
        Me.tabSales.Controls.Add(Me.RegisterAccessoryCheckbox)
        Me.tabSales.Controls.Add(Me.NoVehicleValuationCheckbox)
        Me.tabSales.Controls.Add(Me.DmsLookup9)
        Me.tabSales.Controls.Add(Me.DmsLabel1)
        Me.tabSales.Controls.Add(Me.DmsCheckBox55)
        Me.tabSales.Controls.Add(Me.DmsCheckBox42)
        Me.tabSales.Controls.Add(Me.DmsCheckBox41)
        Me.tabSales.Controls.Add(Me.DmsCheckBox39)
        Me.tabSales.Controls.Add(Me.DmsCheckBox38)
        Me.tabSales.Controls.Add(Me.DmsCheckBox35)
        Me.tabSales.Controls.Add(Me.DmsCheckBox33)
        Me.tabSales.Controls.Add(Me.DmsCheckBox9)
        Me.tabSales.Controls.Add(Me.DmsCheckBox8)
        Me.tabSales.Controls.Add(Me.DmsCheckBox7)
        Me.tabSales.Controls.Add(Me.DmsCheckBox6)
        Me.tabSales.Name = "tabSales"
        Me.tabSales.Size = New System.Drawing.Size(1310, 255)
        Me.tabSales.Text = "Sales System"
        '
        'lblDiscountAuthority
        '
        Me.lblDiscountAuthority.Amc = 67
        Me.lblDiscountAuthority.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.lblDiscountAuthority.DmsDataControl = Nothing
        Me.lblDiscountAuthority.enabled = True
        Me.lblDiscountAuthority.FlatStyle = Nothing
        Me.lblDiscountAuthority.Location = New System.Drawing.Point(587, 43)
        Me.lblDiscountAuthority.MenuManager = Me.RibbonControl1
        Me.lblDiscountAuthority.Name = "lblDiscountAuthority"
        Me.lblDiscountAuthority.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDiscountAuthority.Properties.Appearance.Options.UseFont = True
        Me.lblDiscountAuthority.Properties.Caption = "Authority Needed To Discount?"
        Me.lblDiscountAuthority.RecordName = "Privilege"
        Me.lblDiscountAuthority.Size = New System.Drawing.Size(176, 19)
        Me.lblDiscountAuthority.Svmc = 0
        Me.lblDiscountAuthority.TabIndex = 16
        Me.lblDiscountAuthority.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.lblDiscountAuthority.TextImageRelation = Nothing
        Me.lblDiscountAuthority.UseVisualStyleBackColor = False
        Me.lblDiscountAuthority.Vmc = 0
        '
        'RibbonControl1
        '
        Me.RibbonControl1.AllowMinimizeRibbon = False
        Me.RibbonControl1.ExpandCollapseItem.Id = 0
        Me.RibbonControl1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl1.ExpandCollapseItem, Me.btnNewStaffRecord, Me.btnListStaff, Me.btnClose, Me.btnSalesAdminProfiles})
        Me.RibbonControl1.LargeImages = Me.imgIcons
        Me.RibbonControl1.Location = New System.Drawing.Point(5, 0)
        Me.RibbonControl1.MaxItemId = 5
        Me.RibbonControl1.Name = "RibbonControl1"
        Me.RibbonControl1.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage1})
        Me.RibbonControl1.ShowApplicationButton = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonControl1.ShowPageHeadersMode = DevExpress.XtraBars.Ribbon.ShowPageHeadersMode.Show
        Me.RibbonControl1.ShowQatLocationSelector = False
        Me.RibbonControl1.ShowToolbarCustomizeItem = False
        Me.RibbonControl1.Size = New System.Drawing.Size(1351, 114)
        Me.RibbonControl1.Toolbar.ShowCustomizeItem = False
        Me.RibbonControl1.ToolbarLocation = DevExpress.XtraBars.Ribbon.RibbonQuickAccessToolbarLocation.Hidden
        '
        'btnNewStaffRecord
        '
        Me.btnNewStaffRecord.Caption = "New"
        Me.btnNewStaffRecord.CausesValidation = True
        Me.btnNewStaffRecord.Id = 0
        Me.btnNewStaffRecord.ImageOptions.Image = CType(resources.GetObject("btnNewStaffRecord.ImageOptions.Image"), System.Drawing.Image)
        Me.btnNewStaffRecord.ImageOptions.LargeImage = CType(resources.GetObject("btnNewStaffRecord.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnNewStaffRecord.ImageOptions.LargeImageIndex = 1
        Me.btnNewStaffRecord.Name = "btnNewStaffRecord"
        '
        'btnListStaff
        '
        Me.btnListStaff.Caption = "List Staff"
        Me.btnListStaff.CausesValidation = True
        Me.btnListStaff.Id = 1
        Me.btnListStaff.ImageOptions.Image = CType(resources.GetObject("btnListStaff.ImageOptions.Image"), System.Drawing.Image)
        Me.btnListStaff.ImageOptions.LargeImage = CType(resources.GetObject("btnListStaff.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnListStaff.ImageOptions.LargeImageIndex = 20
        Me.btnListStaff.Name = "btnListStaff"
        '
        'btnClose
        '
        Me.btnClose.Caption = "Close"
        Me.btnClose.CausesValidation = True
        Me.btnClose.Id = 2
        Me.btnClose.ImageOptions.Image = CType(resources.GetObject("btnClose.ImageOptions.Image"), System.Drawing.Image)
        Me.btnClose.ImageOptions.LargeImage = CType(resources.GetObject("btnClose.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnClose.ImageOptions.LargeImageIndex = 0
        Me.btnClose.Name = "btnClose"
        '
        'btnSalesAdminProfiles
        '
        Me.btnSalesAdminProfiles.Caption = "Sales Admin Profiles"
        Me.btnSalesAdminProfiles.CausesValidation = True
        Me.btnSalesAdminProfiles.Id = 4
        Me.btnSalesAdminProfiles.ImageOptions.Image = CType(resources.GetObject("btnSalesAdminProfiles.ImageOptions.Image"), System.Drawing.Image)
        Me.btnSalesAdminProfiles.ImageOptions.LargeImage = CType(resources.GetObject("btnSalesAdminProfiles.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnSalesAdminProfiles.Name = "btnSalesAdminProfiles"
        '
        'RibbonPage1
        '
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup1})
        Me.RibbonPage1.Name = "RibbonPage1"
        Me.RibbonPage1.Text = "RibbonPage1"
        '
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnNewStaffRecord)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnSalesAdminProfiles)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnListStaff)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnClose)
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        '
        'RegisterAccessoryCheckbox
        '
        Me.RegisterAccessoryCheckbox.Amc = 65
        Me.RegisterAccessoryCheckbox.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.RegisterAccessoryCheckbox.DmsDataControl = Nothing
        Me.RegisterAccessoryCheckbox.enabled = True
        Me.RegisterAccessoryCheckbox.FlatStyle = Nothing
        Me.RegisterAccessoryCheckbox.Location = New System.Drawing.Point(587, 8)
        Me.RegisterAccessoryCheckbox.MenuManager = Me.RibbonControl1
        Me.RegisterAccessoryCheckbox.Name = "RegisterAccessoryCheckbox"
        Me.RegisterAccessoryCheckbox.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RegisterAccessoryCheckbox.Properties.Appearance.Options.UseFont = True
        Me.RegisterAccessoryCheckbox.Properties.Caption = "Register Accessories?"
        Me.RegisterAccessoryCheckbox.RecordName = "Privilege"
        Me.RegisterAccessoryCheckbox.Size = New System.Drawing.Size(132, 19)
        Me.RegisterAccessoryCheckbox.Svmc = 0
        Me.RegisterAccessoryCheckbox.TabIndex = 15
        Me.RegisterAccessoryCheckbox.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.RegisterAccessoryCheckbox.TextImageRelation = Nothing
        Me.RegisterAccessoryCheckbox.UseVisualStyleBackColor = False
        Me.RegisterAccessoryCheckbox.Vmc = 0
        '
        'NoVehicleValuationCheckbox
        '
        Me.NoVehicleValuationCheckbox.Amc = 63
        Me.NoVehicleValuationCheckbox.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.NoVehicleValuationCheckbox.DmsDataControl = Nothing
        Me.NoVehicleValuationCheckbox.enabled = True
        Me.NoVehicleValuationCheckbox.FlatStyle = Nothing
        Me.NoVehicleValuationCheckbox.Location = New System.Drawing.Point(248, 226)
        Me.NoVehicleValuationCheckbox.MenuManager = Me.RibbonControl1
        Me.NoVehicleValuationCheckbox.Name = "NoVehicleValuationCheckbox"
        Me.NoVehicleValuationCheckbox.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NoVehicleValuationCheckbox.Properties.Appearance.Options.UseFont = True
        Me.NoVehicleValuationCheckbox.Properties.Caption = "No Vehicle Valuation?"
        Me.NoVehicleValuationCheckbox.RecordName = "Privilege"
        Me.NoVehicleValuationCheckbox.Size = New System.Drawing.Size(297, 19)
        Me.NoVehicleValuationCheckbox.Svmc = 0
        Me.NoVehicleValuationCheckbox.TabIndex = 14
        Me.NoVehicleValuationCheckbox.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.NoVehicleValuationCheckbox.TextImageRelation = Nothing
        Me.NoVehicleValuationCheckbox.UseVisualStyleBackColor = False
        Me.NoVehicleValuationCheckbox.Vmc = 0
        '
        'DmsLookup9
        '
        Me.DmsLookup9.AllowCreate = False
        Me.DmsLookup9.Amc = 62
        Me.DmsLookup9.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup9.Appearance.Options.UseFont = True
        Me.DmsLookup9.CacheResults = False
        Me.DmsLookup9.DefaultValue = Nothing
        Me.DmsLookup9.Description = Nothing
        Me.DmsLookup9.DmsDataControl = Nothing
        Me.DmsLookup9.DmsRecordName = "Staff"
        Me.DmsLookup9.IsCompany = False
        Me.DmsLookup9.Location = New System.Drawing.Point(16, 159)
        Me.DmsLookup9.LookupAmc = "1"
        Me.DmsLookup9.LookupData = ""
        Me.DmsLookup9.LookupFileName = "PROFILE.TABLES"
        Me.DmsLookup9.LookupItemName = "VEHICLE.OPTION.PROFILES"
        Me.DmsLookup9.Name = "DmsLookup9"
        Me.DmsLookup9.Size = New System.Drawing.Size(226, 24)
        Me.DmsLookup9.Svmc = 0
        Me.DmsLookup9.TabIndex = 13
        Me.DmsLookup9.Value = Nothing
        Me.DmsLookup9.Vmc = 0
        '
        'DmsLabel1
        '
        Me.DmsLabel1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel1.ImageAlign = Nothing
        Me.DmsLabel1.Location = New System.Drawing.Point(15, 139)
        Me.DmsLabel1.Name = "DmsLabel1"
        Me.DmsLabel1.Size = New System.Drawing.Size(101, 13)
        Me.DmsLabel1.TabIndex = 12
        Me.DmsLabel1.Text = "Vehicle Admin Access"
        Me.DmsLabel1.TextAlign = Nothing
        '
        'DmsCheckBox55
        '
        Me.DmsCheckBox55.Amc = 55
        Me.DmsCheckBox55.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.DmsCheckBox55.DmsDataControl = Nothing
        Me.DmsCheckBox55.enabled = True
        Me.DmsCheckBox55.FlatStyle = "Flat"
        Me.DmsCheckBox55.Location = New System.Drawing.Point(248, 200)
        Me.DmsCheckBox55.Name = "DmsCheckBox55"
        Me.DmsCheckBox55.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox55.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox55.Properties.Caption = "Allow to View Profit (with no access to Vehicle Administration)?"
        Me.DmsCheckBox55.RecordName = "Privilege"
        Me.DmsCheckBox55.Size = New System.Drawing.Size(322, 19)
        Me.DmsCheckBox55.Svmc = 0
        Me.DmsCheckBox55.TabIndex = 11
        Me.DmsCheckBox55.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox55.TextImageRelation = Nothing
        Me.DmsCheckBox55.UseVisualStyleBackColor = False
        Me.DmsCheckBox55.Vmc = 0
        '
        'DmsCheckBox42
        '
        Me.DmsCheckBox42.Amc = 42
        Me.DmsCheckBox42.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.DmsCheckBox42.DmsDataControl = Nothing
        Me.DmsCheckBox42.enabled = True
        Me.DmsCheckBox42.FlatStyle = "Flat"
        Me.DmsCheckBox42.Location = New System.Drawing.Point(248, 168)
        Me.DmsCheckBox42.Name = "DmsCheckBox42"
        Me.DmsCheckBox42.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox42.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox42.Properties.Caption = "Allow to Deliver (with no access to Vehicle Administration)?"
        Me.DmsCheckBox42.RecordName = "Privilege"
        Me.DmsCheckBox42.Size = New System.Drawing.Size(322, 19)
        Me.DmsCheckBox42.Svmc = 0
        Me.DmsCheckBox42.TabIndex = 10
        Me.DmsCheckBox42.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox42.TextImageRelation = Nothing
        Me.DmsCheckBox42.UseVisualStyleBackColor = False
        Me.DmsCheckBox42.Vmc = 0
        '
        'DmsCheckBox41
        '
        Me.DmsCheckBox41.Amc = 41
        Me.DmsCheckBox41.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.DmsCheckBox41.DmsDataControl = Nothing
        Me.DmsCheckBox41.enabled = True
        Me.DmsCheckBox41.FlatStyle = "Flat"
        Me.DmsCheckBox41.Location = New System.Drawing.Point(248, 136)
        Me.DmsCheckBox41.Name = "DmsCheckBox41"
        Me.DmsCheckBox41.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox41.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox41.Properties.Caption = "Allow to Invoice (with no access to Vehicle Administration)?"
        Me.DmsCheckBox41.RecordName = "Privilege"
        Me.DmsCheckBox41.Size = New System.Drawing.Size(322, 19)
        Me.DmsCheckBox41.Svmc = 0
        Me.DmsCheckBox41.TabIndex = 9
        Me.DmsCheckBox41.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox41.TextImageRelation = Nothing
        Me.DmsCheckBox41.UseVisualStyleBackColor = False
        Me.DmsCheckBox41.Vmc = 0
        '
        'DmsCheckBox39
        '
        Me.DmsCheckBox39.Amc = 39
        Me.DmsCheckBox39.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.DmsCheckBox39.DmsDataControl = Nothing
        Me.DmsCheckBox39.enabled = True
        Me.DmsCheckBox39.FlatStyle = "Flat"
        Me.DmsCheckBox39.Location = New System.Drawing.Point(248, 72)
        Me.DmsCheckBox39.Name = "DmsCheckBox39"
        Me.DmsCheckBox39.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox39.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox39.Properties.Caption = "Raising of Sales Orders Not Permitted"
        Me.DmsCheckBox39.RecordName = "Privilege"
        Me.DmsCheckBox39.Size = New System.Drawing.Size(256, 19)
        Me.DmsCheckBox39.Svmc = 0
        Me.DmsCheckBox39.TabIndex = 7
        Me.DmsCheckBox39.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox39.TextImageRelation = Nothing
        Me.DmsCheckBox39.UseVisualStyleBackColor = False
        Me.DmsCheckBox39.Vmc = 0
        '
        'DmsCheckBox38
        '
        Me.DmsCheckBox38.Amc = 38
        Me.DmsCheckBox38.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.DmsCheckBox38.DmsDataControl = Nothing
        Me.DmsCheckBox38.enabled = True
        Me.DmsCheckBox38.FlatStyle = "Flat"
        Me.DmsCheckBox38.Location = New System.Drawing.Point(248, 104)
        Me.DmsCheckBox38.Name = "DmsCheckBox38"
        Me.DmsCheckBox38.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox38.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox38.Properties.Caption = "Allow to re-open a deal?"
        Me.DmsCheckBox38.RecordName = "Privilege"
        Me.DmsCheckBox38.Size = New System.Drawing.Size(256, 19)
        Me.DmsCheckBox38.Svmc = 0
        Me.DmsCheckBox38.TabIndex = 8
        Me.DmsCheckBox38.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox38.TextImageRelation = Nothing
        Me.DmsCheckBox38.UseVisualStyleBackColor = False
        Me.DmsCheckBox38.Vmc = 0
        '
        'DmsCheckBox35
        '
        Me.DmsCheckBox35.Amc = 35
        Me.DmsCheckBox35.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.DmsCheckBox35.DmsDataControl = Nothing
        Me.DmsCheckBox35.enabled = True
        Me.DmsCheckBox35.FlatStyle = "Flat"
        Me.DmsCheckBox35.Location = New System.Drawing.Point(248, 40)
        Me.DmsCheckBox35.Name = "DmsCheckBox35"
        Me.DmsCheckBox35.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox35.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox35.Properties.Caption = "Sales Order Processing"
        Me.DmsCheckBox35.RecordName = "Privilege"
        Me.DmsCheckBox35.Size = New System.Drawing.Size(256, 19)
        Me.DmsCheckBox35.Svmc = 0
        Me.DmsCheckBox35.TabIndex = 6
        Me.DmsCheckBox35.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox35.TextImageRelation = Nothing
        Me.DmsCheckBox35.UseVisualStyleBackColor = False
        Me.DmsCheckBox35.Vmc = 0
        '
        'DmsCheckBox33
        '
        Me.DmsCheckBox33.Amc = 33
        Me.DmsCheckBox33.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.DmsCheckBox33.DmsDataControl = Nothing
        Me.DmsCheckBox33.enabled = True
        Me.DmsCheckBox33.FlatStyle = "Flat"
        Me.DmsCheckBox33.Location = New System.Drawing.Point(248, 8)
        Me.DmsCheckBox33.Name = "DmsCheckBox33"
        Me.DmsCheckBox33.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox33.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox33.Properties.Caption = "Mark Enquiries as Lost (Sales Toolkit)"
        Me.DmsCheckBox33.RecordName = "Privilege"
        Me.DmsCheckBox33.Size = New System.Drawing.Size(256, 19)
        Me.DmsCheckBox33.Svmc = 0
        Me.DmsCheckBox33.TabIndex = 5
        Me.DmsCheckBox33.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox33.TextImageRelation = Nothing
        Me.DmsCheckBox33.UseVisualStyleBackColor = False
        Me.DmsCheckBox33.Vmc = 0
        '
        'DmsCheckBox9
        '
        Me.DmsCheckBox9.Amc = 8
        Me.DmsCheckBox9.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.DmsCheckBox9.DmsDataControl = Nothing
        Me.DmsCheckBox9.enabled = True
        Me.DmsCheckBox9.FlatStyle = "Flat"
        Me.DmsCheckBox9.Location = New System.Drawing.Point(16, 104)
        Me.DmsCheckBox9.Name = "DmsCheckBox9"
        Me.DmsCheckBox9.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox9.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox9.Properties.Caption = "Vehicle Parameters"
        Me.DmsCheckBox9.RecordName = "Privilege"
        Me.DmsCheckBox9.Size = New System.Drawing.Size(200, 19)
        Me.DmsCheckBox9.Svmc = 0
        Me.DmsCheckBox9.TabIndex = 4
        Me.DmsCheckBox9.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox9.TextImageRelation = Nothing
        Me.DmsCheckBox9.UseVisualStyleBackColor = False
        Me.DmsCheckBox9.Vmc = 0
        '
        'DmsCheckBox8
        '
        Me.DmsCheckBox8.Amc = 7
        Me.DmsCheckBox8.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.DmsCheckBox8.DmsDataControl = Nothing
        Me.DmsCheckBox8.enabled = True
        Me.DmsCheckBox8.FlatStyle = "Flat"
        Me.DmsCheckBox8.Location = New System.Drawing.Point(16, 72)
        Me.DmsCheckBox8.Name = "DmsCheckBox8"
        Me.DmsCheckBox8.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox8.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox8.Properties.Caption = "Vehicle Administrators Toolkit"
        Me.DmsCheckBox8.RecordName = "Privilege"
        Me.DmsCheckBox8.Size = New System.Drawing.Size(200, 19)
        Me.DmsCheckBox8.Svmc = 0
        Me.DmsCheckBox8.TabIndex = 3
        Me.DmsCheckBox8.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox8.TextImageRelation = Nothing
        Me.DmsCheckBox8.UseVisualStyleBackColor = False
        Me.DmsCheckBox8.Vmc = 0
        '
        'DmsCheckBox7
        '
        Me.DmsCheckBox7.Amc = 6
        Me.DmsCheckBox7.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.DmsCheckBox7.DmsDataControl = Nothing
        Me.DmsCheckBox7.enabled = True
        Me.DmsCheckBox7.FlatStyle = "Flat"
        Me.DmsCheckBox7.Location = New System.Drawing.Point(16, 40)
        Me.DmsCheckBox7.Name = "DmsCheckBox7"
        Me.DmsCheckBox7.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox7.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox7.Properties.Caption = "Sales Managers Toolkit"
        Me.DmsCheckBox7.RecordName = "Privilege"
        Me.DmsCheckBox7.Size = New System.Drawing.Size(152, 19)
        Me.DmsCheckBox7.Svmc = 0
        Me.DmsCheckBox7.TabIndex = 2
        Me.DmsCheckBox7.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox7.TextImageRelation = Nothing
        Me.DmsCheckBox7.UseVisualStyleBackColor = False
        Me.DmsCheckBox7.Vmc = 0
        '
        'DmsCheckBox6
        '
        Me.DmsCheckBox6.Amc = 5
        Me.DmsCheckBox6.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.DmsCheckBox6.DmsDataControl = Nothing
        Me.DmsCheckBox6.enabled = True
        Me.DmsCheckBox6.FlatStyle = "Flat"
        Me.DmsCheckBox6.Location = New System.Drawing.Point(16, 8)
        Me.DmsCheckBox6.Name = "DmsCheckBox6"
        Me.DmsCheckBox6.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox6.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox6.Properties.Caption = "Sales Toolkit"
        Me.DmsCheckBox6.RecordName = "Privilege"
        Me.DmsCheckBox6.Size = New System.Drawing.Size(152, 19)
        Me.DmsCheckBox6.Svmc = 0
        Me.DmsCheckBox6.TabIndex = 1
        Me.DmsCheckBox6.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox6.TextImageRelation = Nothing
        Me.DmsCheckBox6.UseVisualStyleBackColor = False
        Me.DmsCheckBox6.Vmc = 0
        '
        'tabWorkshop
        '
        Me.tabWorkshop.Controls.Add(Me.cbCantCreditPartsOnJob)
        Me.tabWorkshop.Controls.Add(Me.DmsCheckBox63)
        Me.tabWorkshop.Controls.Add(Me.DmsCheckBox40)
        Me.tabWorkshop.Controls.Add(Me.DmsCheckBox37)
        Me.tabWorkshop.Controls.Add(Me.DmsCheckBox32)
        Me.tabWorkshop.Controls.Add(Me.DmsCheckBox20)
        Me.tabWorkshop.Controls.Add(Me.DmsCheckBox19)
        Me.tabWorkshop.Controls.Add(Me.DmsCheckBox18)
        Me.tabWorkshop.Controls.Add(Me.DmsCheckBox17)
        Me.tabWorkshop.Controls.Add(Me.btnTechSetup)
        Me.tabWorkshop.Name = "tabWorkshop"
        Me.tabWorkshop.Size = New System.Drawing.Size(1310, 255)
        Me.tabWorkshop.Text = "Service"
        '
        'cbCantCreditPartsOnJob
        '
        Me.cbCantCreditPartsOnJob.Amc = 69
        Me.cbCantCreditPartsOnJob.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.cbCantCreditPartsOnJob.DmsDataControl = Nothing
        Me.cbCantCreditPartsOnJob.enabled = True
        Me.cbCantCreditPartsOnJob.FlatStyle = Nothing
        Me.cbCantCreditPartsOnJob.Location = New System.Drawing.Point(232, 128)
        Me.cbCantCreditPartsOnJob.MenuManager = Me.RibbonControl1
        Me.cbCantCreditPartsOnJob.Name = "cbCantCreditPartsOnJob"
        Me.cbCantCreditPartsOnJob.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbCantCreditPartsOnJob.Properties.Appearance.Options.UseFont = True
        Me.cbCantCreditPartsOnJob.Properties.Caption = "Can't Credit Parts On Job?"
        Me.cbCantCreditPartsOnJob.RecordName = "Privilege"
        Me.cbCantCreditPartsOnJob.Size = New System.Drawing.Size(165, 19)
        Me.cbCantCreditPartsOnJob.Svmc = 0
        Me.cbCantCreditPartsOnJob.TabIndex = 18
        Me.cbCantCreditPartsOnJob.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.cbCantCreditPartsOnJob.TextImageRelation = Nothing
        Me.cbCantCreditPartsOnJob.UseVisualStyleBackColor = False
        Me.cbCantCreditPartsOnJob.Vmc = 0
        '
        'DmsCheckBox63
        '
        Me.DmsCheckBox63.Amc = 60
        Me.DmsCheckBox63.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.DmsCheckBox63.DmsDataControl = Nothing
        Me.DmsCheckBox63.enabled = True
        Me.DmsCheckBox63.FlatStyle = "Flat"
        Me.DmsCheckBox63.Location = New System.Drawing.Point(16, 103)
        Me.DmsCheckBox63.Name = "DmsCheckBox63"
        Me.DmsCheckBox63.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox63.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox63.Properties.Caption = "Service Digital Reception"
        Me.DmsCheckBox63.RecordName = "Privilege"
        Me.DmsCheckBox63.Size = New System.Drawing.Size(200, 19)
        Me.DmsCheckBox63.Svmc = 0
        Me.DmsCheckBox63.TabIndex = 17
        Me.DmsCheckBox63.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox63.TextImageRelation = Nothing
        Me.DmsCheckBox63.UseVisualStyleBackColor = False
        Me.DmsCheckBox63.Vmc = 0
        '
        'DmsCheckBox40
        '
        Me.DmsCheckBox40.Amc = 40
        Me.DmsCheckBox40.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.DmsCheckBox40.DmsDataControl = Nothing
        Me.DmsCheckBox40.enabled = True
        Me.DmsCheckBox40.FlatStyle = "Flat"
        Me.DmsCheckBox40.Location = New System.Drawing.Point(232, 16)
        Me.DmsCheckBox40.Name = "DmsCheckBox40"
        Me.DmsCheckBox40.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox40.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox40.Properties.Caption = "Manually Add Technicians Clockings (for themselves)"
        Me.DmsCheckBox40.RecordName = "Privilege"
        Me.DmsCheckBox40.Size = New System.Drawing.Size(269, 19)
        Me.DmsCheckBox40.Svmc = 0
        Me.DmsCheckBox40.TabIndex = 12
        Me.DmsCheckBox40.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox40.TextImageRelation = Nothing
        Me.DmsCheckBox40.UseVisualStyleBackColor = False
        Me.DmsCheckBox40.Vmc = 0
        '
        'DmsCheckBox37
        '
        Me.DmsCheckBox37.Amc = 37
        Me.DmsCheckBox37.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.DmsCheckBox37.DmsDataControl = Nothing
        Me.DmsCheckBox37.enabled = True
        Me.DmsCheckBox37.FlatStyle = "Flat"
        Me.DmsCheckBox37.Location = New System.Drawing.Point(232, 103)
        Me.DmsCheckBox37.Name = "DmsCheckBox37"
        Me.DmsCheckBox37.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox37.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox37.Properties.Caption = "Create Job on Sales Vehicle?"
        Me.DmsCheckBox37.RecordName = "Privilege"
        Me.DmsCheckBox37.Size = New System.Drawing.Size(200, 19)
        Me.DmsCheckBox37.Svmc = 0
        Me.DmsCheckBox37.TabIndex = 16
        Me.DmsCheckBox37.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox37.TextImageRelation = Nothing
        Me.DmsCheckBox37.UseVisualStyleBackColor = False
        Me.DmsCheckBox37.Vmc = 0
        '
        'DmsCheckBox32
        '
        Me.DmsCheckBox32.Amc = 32
        Me.DmsCheckBox32.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.DmsCheckBox32.DmsDataControl = Nothing
        Me.DmsCheckBox32.enabled = True
        Me.DmsCheckBox32.FlatStyle = "Flat"
        Me.DmsCheckBox32.Location = New System.Drawing.Point(232, 74)
        Me.DmsCheckBox32.Name = "DmsCheckBox32"
        Me.DmsCheckBox32.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox32.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox32.Properties.Caption = "Warranty"
        Me.DmsCheckBox32.RecordName = "Privilege"
        Me.DmsCheckBox32.Size = New System.Drawing.Size(200, 19)
        Me.DmsCheckBox32.Svmc = 0
        Me.DmsCheckBox32.TabIndex = 15
        Me.DmsCheckBox32.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox32.TextImageRelation = Nothing
        Me.DmsCheckBox32.UseVisualStyleBackColor = False
        Me.DmsCheckBox32.Vmc = 0
        '
        'DmsCheckBox20
        '
        Me.DmsCheckBox20.Amc = 20
        Me.DmsCheckBox20.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.DmsCheckBox20.DmsDataControl = Nothing
        Me.DmsCheckBox20.enabled = True
        Me.DmsCheckBox20.FlatStyle = "Flat"
        Me.DmsCheckBox20.Location = New System.Drawing.Point(232, 45)
        Me.DmsCheckBox20.Name = "DmsCheckBox20"
        Me.DmsCheckBox20.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox20.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox20.Properties.Caption = "Parameters"
    End Sub

End Class
