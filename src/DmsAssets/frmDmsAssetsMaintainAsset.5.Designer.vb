Partial Public Class frmDmsAssetsMaintainAsset
    Inherits TalvoTia.frmDmsBase

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim DmsData1 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Me.DmsLookup1.AllowCreate = False
        Me.DmsLookup1.Amc = 22
        Me.DmsLookup1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup1.Appearance.Options.UseFont = True
        Me.DmsLookup1.DefaultValue = "D"
        Me.DmsLookup1.Description = New String() {"Diesel", "Petrol"}
        Me.DmsLookup1.DmsDataControl = Nothing
        Me.DmsLookup1.DmsRecordName = "asset"
        Me.DmsLookup1.IsCompany = False
        Me.DmsLookup1.Location = New System.Drawing.Point(672, 344)
        Me.DmsLookup1.LookupAmc = "0"
        Me.DmsLookup1.LookupData = ""
        Me.DmsLookup1.LookupFileName = "PROFILE.TABLES"
        Me.DmsLookup1.LookupItemName = ""
        Me.DmsLookup1.Name = "DmsLookup1"
        Me.DmsLookup1.Size = New System.Drawing.Size(80, 24)
        Me.DmsLookup1.Svmc = 0
        Me.DmsLookup1.TabIndex = 5
        Me.DmsLookup1.Value = New String() {"D", "P"}
        Me.DmsLookup1.Vmc = 0
        '
        'Label8
        '
        Me.Label8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label8.ImageAlign = Nothing
        Me.Label8.Location = New System.Drawing.Point(650, 34)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(33, 13)
        Me.Label8.TabIndex = 18
        Me.Label8.Text = "Branch"
        Me.Label8.TextAlign = "MiddleLeft"
        '
        'Label20
        '
        Me.Label20.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label20.ImageAlign = Nothing
        Me.Label20.Location = New System.Drawing.Point(650, 152)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(72, 13)
        Me.Label20.TabIndex = 40
        Me.Label20.Text = "Min Age Rental"
        Me.Label20.TextAlign = "MiddleLeft"
        '
        'DmsTextBox6
        '
        Me.DmsTextBox6.AIPrompt = ""
        Me.DmsTextBox6.Amc = 23
        Me.DmsTextBox6.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox6.Appearance.Options.UseFont = True
        Me.DmsTextBox6.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox6.DmsDataControl = Nothing
        Me.DmsTextBox6.IsModified = False
        Me.DmsTextBox6.IsSage = False
        Me.DmsTextBox6.Location = New System.Drawing.Point(748, 149)
        Me.DmsTextBox6.MultiLine = False
        Me.DmsTextBox6.MultiLineSeperator = "ü"
        Me.DmsTextBox6.Name = "DmsTextBox6"
        Me.DmsTextBox6.Password = False
        Me.DmsTextBox6.RecordName = "asset"
        Me.DmsTextBox6.SelectionStart = 0
        Me.DmsTextBox6.Size = New System.Drawing.Size(32, 24)
        Me.DmsTextBox6.Svmc = 0
        Me.DmsTextBox6.TabIndex = 11
        Me.DmsTextBox6.Type = DorleVo.DmsTextBox.DataType.Numeric
        Me.DmsTextBox6.Vmc = 0
        Me.DmsTextBox6.WordWrap = False
        '
        'Label7
        '
        Me.Label7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label7.ImageAlign = Nothing
        Me.Label7.Location = New System.Drawing.Point(650, 66)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(29, 13)
        Me.Label7.TabIndex = 16
        Me.Label7.Text = "Group"
        Me.Label7.TextAlign = "MiddleLeft"
        '
        'dmsLuGroup
        '
        Me.dmsLuGroup.AllowCreate = False
        Me.dmsLuGroup.Amc = 12
        Me.dmsLuGroup.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dmsLuGroup.Appearance.Options.UseFont = True
        Me.dmsLuGroup.Cursor = System.Windows.Forms.Cursors.Default
        Me.dmsLuGroup.DefaultValue = Nothing
        Me.dmsLuGroup.Description = Nothing
        Me.dmsLuGroup.DmsDataControl = Nothing
        Me.dmsLuGroup.DmsRecordName = "asset"
        Me.dmsLuGroup.IsCompany = False
        Me.dmsLuGroup.Location = New System.Drawing.Point(747, 60)
        Me.dmsLuGroup.LookupAmc = "1"
        Me.dmsLuGroup.LookupData = ""
        Me.dmsLuGroup.LookupFileName = "PROFILE.TABLES"
        Me.dmsLuGroup.LookupItemName = "HSGROUPS"
        Me.dmsLuGroup.Name = "dmsLuGroup"
        Me.dmsLuGroup.Size = New System.Drawing.Size(172, 24)
        Me.dmsLuGroup.Svmc = 0
        Me.dmsLuGroup.TabIndex = 14
        Me.dmsLuGroup.Value = Nothing
        Me.dmsLuGroup.Vmc = 0
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label22)
        Me.GroupBox4.Controls.Add(Me.DmsTextBox3)
        Me.GroupBox4.Controls.Add(Me.Label23)
        Me.GroupBox4.Controls.Add(Me.DmsTextBox4)
        Me.GroupBox4.Location = New System.Drawing.Point(631, 203)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(281, 83)
        Me.GroupBox4.TabIndex = 52
        Me.GroupBox4.Text = "Current Mileage"
        '
        'Label22
        '
        Me.Label22.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label22.ImageAlign = Nothing
        Me.Label22.Location = New System.Drawing.Point(19, 30)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(23, 13)
        Me.Label22.TabIndex = 42
        Me.Label22.Text = "Date"
        Me.Label22.TextAlign = "MiddleLeft"
        '
        'DmsTextBox3
        '
        Me.DmsTextBox3.AIPrompt = ""
        Me.DmsTextBox3.Amc = 20
        Me.DmsTextBox3.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox3.Appearance.Options.UseFont = True
        Me.DmsTextBox3.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox3.DmsDataControl = Nothing
        Me.DmsTextBox3.IsModified = False
        Me.DmsTextBox3.IsSage = False
        Me.DmsTextBox3.Location = New System.Drawing.Point(116, 26)
        Me.DmsTextBox3.MultiLine = False
        Me.DmsTextBox3.MultiLineSeperator = "ü"
        Me.DmsTextBox3.Name = "DmsTextBox3"
        Me.DmsTextBox3.Password = False
        Me.DmsTextBox3.RecordName = "asset"
        Me.DmsTextBox3.SelectionStart = 0
        Me.DmsTextBox3.Size = New System.Drawing.Size(112, 24)
        Me.DmsTextBox3.Svmc = 0
        Me.DmsTextBox3.TabIndex = 17
        Me.DmsTextBox3.Type = DorleVo.DmsTextBox.DataType.Calendar
        Me.DmsTextBox3.Vmc = 0
        Me.DmsTextBox3.WordWrap = False
        '
        'Label23
        '
        Me.Label23.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label23.ImageAlign = Nothing
        Me.Label23.Location = New System.Drawing.Point(19, 60)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(39, 13)
        Me.Label23.TabIndex = 43
        Me.Label23.Text = "Reading"
        Me.Label23.TextAlign = "MiddleLeft"
        '
        'DmsTextBox4
        '
        Me.DmsTextBox4.AIPrompt = ""
        Me.DmsTextBox4.Amc = 19
        Me.DmsTextBox4.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox4.Appearance.Options.UseFont = True
        Me.DmsTextBox4.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox4.DmsDataControl = Nothing
        Me.DmsTextBox4.IsModified = False
        Me.DmsTextBox4.IsSage = False
        Me.DmsTextBox4.Location = New System.Drawing.Point(116, 56)
        Me.DmsTextBox4.MultiLine = False
        Me.DmsTextBox4.MultiLineSeperator = "ü"
        Me.DmsTextBox4.Name = "DmsTextBox4"
        Me.DmsTextBox4.Password = False
        Me.DmsTextBox4.RecordName = "asset"
        Me.DmsTextBox4.SelectionStart = 0
        Me.DmsTextBox4.Size = New System.Drawing.Size(112, 24)
        Me.DmsTextBox4.Svmc = 0
        Me.DmsTextBox4.TabIndex = 18
        Me.DmsTextBox4.Type = DorleVo.DmsTextBox.DataType.Numeric
        Me.DmsTextBox4.Vmc = 0
        Me.DmsTextBox4.WordWrap = False
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Location = New System.Drawing.Point(8, 310)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedTabPage = Me.TabPage1
        Me.TabControl1.Size = New System.Drawing.Size(1334, 349)
        Me.TabControl1.TabIndex = 52
        Me.TabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.TabPage1, Me.TabPage2, Me.TabPage7, Me.tabDisposal, Me.TabPage5, Me.TabPage3, Me.tabOutstandingPO, Me.tabIncome, Me.tabRecharges})
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.DmsAccountList4)
        Me.TabPage1.Controls.Add(Me.DmsLookup3)
        Me.TabPage1.Controls.Add(Me.Label68)
        Me.TabPage1.Controls.Add(Me.GroupBox2)
        Me.TabPage1.Controls.Add(Me.GroupBox3)
        Me.TabPage1.Controls.Add(Me.DmsTextBox16)
        Me.TabPage1.Controls.Add(Me.Label37)
        Me.TabPage1.Controls.Add(Me.DmsTextBox20)
        Me.TabPage1.Controls.Add(Me.Label41)
        Me.TabPage1.Controls.Add(Me.Label64)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(1332, 324)
        Me.TabPage1.Text = "Purchase/Finance"
        '
        'DmsAccountList4
        '
        Me.DmsAccountList4.AllCompanies = False
        Me.DmsAccountList4.Amc = 50
        Me.DmsAccountList4.DepartmentUsage = "ALL"
        Me.DmsAccountList4.DmsDataControl = Nothing
        Me.DmsAccountList4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsAccountList4.Location = New System.Drawing.Point(393, 266)
        Me.DmsAccountList4.MinimumSize = New System.Drawing.Size(228, 0)
        Me.DmsAccountList4.Name = "DmsAccountList4"
        Me.DmsAccountList4.RecordName = "asset"
        Me.DmsAccountList4.Size = New System.Drawing.Size(385, 23)
        Me.DmsAccountList4.Svmc = 0
        Me.DmsAccountList4.TabIndex = 58
        Me.DmsAccountList4.Type = DorleVo.DmsAccountList.AccountType.PLAccountsOnly
        Me.DmsAccountList4.Vmc = 0
        '
        'DmsLookup3
        '
        Me.DmsLookup3.AllowCreate = False
        Me.DmsLookup3.Amc = 69
        Me.DmsLookup3.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup3.Appearance.Options.UseFont = True
        Me.DmsLookup3.DefaultValue = "1"
        Me.DmsLookup3.Description = New String() {"Proportionally to no of days", "Even Monthly"}
        Me.DmsLookup3.DmsDataControl = Nothing
        Me.DmsLookup3.DmsRecordName = "asset"
        Me.DmsLookup3.IsCompany = False
        Me.DmsLookup3.Location = New System.Drawing.Point(128, 266)
        Me.DmsLookup3.LookupAmc = "0"
        Me.DmsLookup3.LookupData = ""
        Me.DmsLookup3.LookupFileName = "PROFILE.TABLES"
        Me.DmsLookup3.LookupItemName = Nothing
        Me.DmsLookup3.Name = "DmsLookup3"
        Me.DmsLookup3.Size = New System.Drawing.Size(160, 24)
        Me.DmsLookup3.Svmc = 0
        Me.DmsLookup3.TabIndex = 57
        Me.DmsLookup3.Value = New String() {"0", "1"}
        Me.DmsLookup3.Vmc = 0
        '
        'Label68
        '
        Me.Label68.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.Label68.Appearance.Options.UseBackColor = True
        Me.Label68.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label68.ImageAlign = Nothing
        Me.Label68.Location = New System.Drawing.Point(24, 266)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(80, 13)
        Me.Label68.TabIndex = 56
        Me.Label68.Text = "Accounting Type"
        Me.Label68.TextAlign = "MiddleLeft"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.btnPurchase)
        Me.GroupBox2.Controls.Add(Me.txtFulleOwned)
        Me.GroupBox2.Controls.Add(Me.Label21)
        Me.GroupBox2.Controls.Add(Me.txtPurchAssetValue)
        Me.GroupBox2.Controls.Add(Me.txtPurchStartDate)
        Me.GroupBox2.Controls.Add(Me.Label24)
        Me.GroupBox2.Controls.Add(Me.Label26)
        Me.GroupBox2.Controls.Add(Me.txtPurchResidual)
        Me.GroupBox2.Controls.Add(Me.txtPurchEndDate)
        Me.GroupBox2.Controls.Add(Me.Label25)
        Me.GroupBox2.Location = New System.Drawing.Point(16, 8)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(264, 185)
        Me.GroupBox2.TabIndex = 40
        Me.GroupBox2.Text = "Purchase & Proposed Sale Details"
        '
        'btnPurchase
        '
        Me.btnPurchase.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPurchase.Appearance.Options.UseFont = True
        Me.btnPurchase.DefaultButton = False
        Me.btnPurchase.DmsDataControl = Nothing
        Me.btnPurchase.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPurchase.Location = New System.Drawing.Point(208, 32)
        Me.btnPurchase.Name = "btnPurchase"
        Me.btnPurchase.Size = New System.Drawing.Size(48, 24)
        Me.btnPurchase.TabIndex = 26
        Me.btnPurchase.Text = "Post"
        Me.btnPurchase.UseVisualStyleBackColor = False
        '
        'txtFulleOwned
        '
        Me.txtFulleOwned.Amc = 70
        Me.txtFulleOwned.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.txtFulleOwned.DmsDataControl = Nothing
        Me.txtFulleOwned.enabled = True
        Me.txtFulleOwned.FlatStyle = "Flat"
        Me.txtFulleOwned.Location = New System.Drawing.Point(8, 134)
        Me.txtFulleOwned.Name = "txtFulleOwned"
        Me.txtFulleOwned.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFulleOwned.Properties.Appearance.Options.UseFont = True
        Me.txtFulleOwned.Properties.Caption = "Fully owned (no finance)"
        Me.txtFulleOwned.RecordName = "asset"
        Me.txtFulleOwned.Size = New System.Drawing.Size(152, 20)
        Me.txtFulleOwned.Svmc = 0
        Me.txtFulleOwned.TabIndex = 25
        Me.txtFulleOwned.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.txtFulleOwned.TextImageRelation = Nothing
        Me.txtFulleOwned.UseVisualStyleBackColor = False
        Me.txtFulleOwned.Vmc = 0
        '
        'Label21
        '
        Me.Label21.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Appearance.Options.UseBackColor = True
        Me.Label21.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label21.ImageAlign = Nothing
        Me.Label21.Location = New System.Drawing.Point(8, 58)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(56, 13)
        Me.Label21.TabIndex = 7
        Me.Label21.Text = "Asset Value"
        Me.Label21.TextAlign = "MiddleLeft"
        '
        'txtPurchAssetValue
        '
        Me.txtPurchAssetValue.AIPrompt = ""
        Me.txtPurchAssetValue.Amc = 42
        Me.txtPurchAssetValue.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPurchAssetValue.Appearance.Options.UseFont = True
        Me.txtPurchAssetValue.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtPurchAssetValue.DmsDataControl = Nothing
        Me.txtPurchAssetValue.IsModified = False
        Me.txtPurchAssetValue.IsSage = False
        Me.txtPurchAssetValue.Location = New System.Drawing.Point(112, 58)
        Me.txtPurchAssetValue.MultiLine = False
        Me.txtPurchAssetValue.MultiLineSeperator = "ü"
        Me.txtPurchAssetValue.Name = "txtPurchAssetValue"
        Me.txtPurchAssetValue.Password = False
        Me.txtPurchAssetValue.RecordName = "asset"
        Me.txtPurchAssetValue.SelectionStart = 0
        Me.txtPurchAssetValue.Size = New System.Drawing.Size(90, 24)
        Me.txtPurchAssetValue.Svmc = 0
        Me.txtPurchAssetValue.TabIndex = 22
        Me.txtPurchAssetValue.Type = DorleVo.DmsTextBox.DataType.Monetary
        Me.txtPurchAssetValue.Vmc = 0
        Me.txtPurchAssetValue.WordWrap = False
        '
        'txtPurchStartDate
        '
        Me.txtPurchStartDate.AIPrompt = ""
        Me.txtPurchStartDate.Amc = 43
        Me.txtPurchStartDate.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPurchStartDate.Appearance.Options.UseFont = True
        Me.txtPurchStartDate.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtPurchStartDate.DmsDataControl = Nothing
        Me.txtPurchStartDate.IsModified = False
        Me.txtPurchStartDate.IsSage = False
        Me.txtPurchStartDate.Location = New System.Drawing.Point(112, 32)
        Me.txtPurchStartDate.MultiLine = False
        Me.txtPurchStartDate.MultiLineSeperator = "ü"
        Me.txtPurchStartDate.Name = "txtPurchStartDate"
        Me.txtPurchStartDate.Password = False
        Me.txtPurchStartDate.RecordName = "asset"
        Me.txtPurchStartDate.SelectionStart = 0
        Me.txtPurchStartDate.Size = New System.Drawing.Size(90, 24)
        Me.txtPurchStartDate.Svmc = 0
        Me.txtPurchStartDate.TabIndex = 21
        Me.txtPurchStartDate.Type = DorleVo.DmsTextBox.DataType.Calendar
        Me.txtPurchStartDate.Vmc = 0
        Me.txtPurchStartDate.WordWrap = False
        '
        'Label24
        '
        Me.Label24.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label24.ImageAlign = Nothing
        Me.Label24.Location = New System.Drawing.Point(8, 32)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(50, 13)
        Me.Label24.TabIndex = 8
        Me.Label24.Text = "Start Date"
        Me.Label24.TextAlign = "MiddleLeft"
        '
        'Label26
        '
        Me.Label26.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.Label26.Appearance.Options.UseBackColor = True
        Me.Label26.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label26.ImageAlign = Nothing
        Me.Label26.Location = New System.Drawing.Point(8, 110)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(40, 13)
        Me.Label26.TabIndex = 10
        Me.Label26.Text = "Residual"
        Me.Label26.TextAlign = "MiddleLeft"
        '
        'txtPurchResidual
        '
        Me.txtPurchResidual.AIPrompt = ""
        Me.txtPurchResidual.Amc = 45
        Me.txtPurchResidual.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPurchResidual.Appearance.Options.UseFont = True
        Me.txtPurchResidual.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtPurchResidual.DmsDataControl = Nothing
        Me.txtPurchResidual.IsModified = False
        Me.txtPurchResidual.IsSage = False
        Me.txtPurchResidual.Location = New System.Drawing.Point(112, 110)
        Me.txtPurchResidual.MultiLine = False
        Me.txtPurchResidual.MultiLineSeperator = "ü"
        Me.txtPurchResidual.Name = "txtPurchResidual"
        Me.txtPurchResidual.Password = False
        Me.txtPurchResidual.RecordName = "asset"
        Me.txtPurchResidual.SelectionStart = 0
        Me.txtPurchResidual.Size = New System.Drawing.Size(90, 24)
        Me.txtPurchResidual.Svmc = 0
        Me.txtPurchResidual.TabIndex = 24
        Me.txtPurchResidual.Type = DorleVo.DmsTextBox.DataType.Monetary
        Me.txtPurchResidual.Vmc = 0
        Me.txtPurchResidual.WordWrap = False
        '
        'txtPurchEndDate
        '
        Me.txtPurchEndDate.AIPrompt = ""
        Me.txtPurchEndDate.Amc = 44
        Me.txtPurchEndDate.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPurchEndDate.Appearance.Options.UseFont = True
        Me.txtPurchEndDate.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtPurchEndDate.DmsDataControl = Nothing
        Me.txtPurchEndDate.IsModified = False
        Me.txtPurchEndDate.IsSage = False
        Me.txtPurchEndDate.Location = New System.Drawing.Point(112, 84)
        Me.txtPurchEndDate.MultiLine = False
        Me.txtPurchEndDate.MultiLineSeperator = "ü"
        Me.txtPurchEndDate.Name = "txtPurchEndDate"
        Me.txtPurchEndDate.Password = False
        Me.txtPurchEndDate.RecordName = "asset"
        Me.txtPurchEndDate.SelectionStart = 0
        Me.txtPurchEndDate.Size = New System.Drawing.Size(90, 24)
        Me.txtPurchEndDate.Svmc = 0
        Me.txtPurchEndDate.TabIndex = 23
        Me.txtPurchEndDate.Type = DorleVo.DmsTextBox.DataType.Calendar
        Me.txtPurchEndDate.Vmc = 0
        Me.txtPurchEndDate.WordWrap = False
        '
        'Label25
        '
        Me.Label25.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Appearance.Options.UseBackColor = True
        Me.Label25.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label25.ImageAlign = Nothing
        Me.Label25.Location = New System.Drawing.Point(8, 84)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(44, 13)
        Me.Label25.TabIndex = 9
        Me.Label25.Text = "End Date"
        Me.Label25.TextAlign = "MiddleLeft"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.DmsAccountList3)
        Me.GroupBox3.Controls.Add(Me.DmsCheckBox2)
        Me.GroupBox3.Controls.Add(Me.rptFin)
        Me.GroupBox3.Controls.Add(Me.DmsTextBox54)
        Me.GroupBox3.Controls.Add(Me.Label91)
        Me.GroupBox3.Controls.Add(Me.btnInvoiceToFinanceCompany)
        Me.GroupBox3.Controls.Add(Me.DmsTextBox48)
        Me.GroupBox3.Controls.Add(Me.Label83)
        Me.GroupBox3.Controls.Add(Me.DmsTextBox43)
        Me.GroupBox3.Controls.Add(Me.Label78)
        Me.GroupBox3.Controls.Add(Me.txtFinNoOfPayments)
        Me.GroupBox3.Controls.Add(Me.Label54)
        Me.GroupBox3.Controls.Add(Me.txtFinalPayment)
        Me.GroupBox3.Controls.Add(Me.txtFinMonthlyPayment)
        Me.GroupBox3.Controls.Add(Me.txtFinIniitlaPayment)
        Me.GroupBox3.Controls.Add(Me.Label45)
        Me.GroupBox3.Controls.Add(Me.Label51)
        Me.GroupBox3.Controls.Add(Me.Label53)
        Me.GroupBox3.Controls.Add(Me.DmsTextBox31)
        Me.GroupBox3.Controls.Add(Me.DmsTextBox30)
        Me.GroupBox3.Controls.Add(Me.DmsTextBox19)
        Me.GroupBox3.Controls.Add(Me.Label43)
        Me.GroupBox3.Controls.Add(Me.Label35)
        Me.GroupBox3.Controls.Add(Me.Label31)
        Me.GroupBox3.Controls.Add(Me.Label17)
        Me.GroupBox3.Controls.Add(Me.Label12)
        Me.GroupBox3.Controls.Add(Me.Label40)
        Me.GroupBox3.Controls.Add(Me.Label39)
        Me.GroupBox3.Controls.Add(Me.DmsTextBox18)
        Me.GroupBox3.Location = New System.Drawing.Point(288, 8)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(751, 222)
        Me.GroupBox3.TabIndex = 41
        Me.GroupBox3.Text = "Finance Details"
        '
        'DmsAccountList3
        '
        Me.DmsAccountList3.AllCompanies = False
        Me.DmsAccountList3.Amc = 63
        Me.DmsAccountList3.DepartmentUsage = "ALL"
        Me.DmsAccountList3.DmsDataControl = Nothing
        Me.DmsAccountList3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsAccountList3.Location = New System.Drawing.Point(108, 24)
        Me.DmsAccountList3.MinimumSize = New System.Drawing.Size(228, 0)
        Me.DmsAccountList3.Name = "DmsAccountList3"
        Me.DmsAccountList3.RecordName = "asset"
        Me.DmsAccountList3.Size = New System.Drawing.Size(416, 23)
        Me.DmsAccountList3.Svmc = 0
        Me.DmsAccountList3.TabIndex = 62
        Me.DmsAccountList3.Type = DorleVo.DmsAccountList.AccountType.PLAccountsOnly
        Me.DmsAccountList3.Vmc = 0
        '
        'DmsCheckBox2
        '
        Me.DmsCheckBox2.Amc = 66
        Me.DmsCheckBox2.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox2.DmsDataControl = Nothing
        Me.DmsCheckBox2.enabled = True
        Me.DmsCheckBox2.FlatStyle = "Flat"
        Me.DmsCheckBox2.Location = New System.Drawing.Point(15, 190)
        Me.DmsCheckBox2.Name = "DmsCheckBox2"
        Me.DmsCheckBox2.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox2.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox2.Properties.Caption = "No Vat on Payments (HP)?"
        Me.DmsCheckBox2.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox2.RecordName = "asset"
        Me.DmsCheckBox2.Size = New System.Drawing.Size(168, 20)
        Me.DmsCheckBox2.Svmc = 0
        Me.DmsCheckBox2.TabIndex = 61
        Me.DmsCheckBox2.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox2.TextImageRelation = Nothing
        Me.DmsCheckBox2.UseVisualStyleBackColor = False
        Me.DmsCheckBox2.Vmc = 9
        '
        'rptFin
        '
        Me.rptFin.AllowColumnMove = False
        Me.rptFin.AllowSort = True
        Me.rptFin.AllowUpdate = False
        Me.rptFin.AllowUpdateOnBlur = False
        Me.rptFin.AlternatingRows = False
        Me.rptFin.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.rptFin.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rptFin.Appearance.Options.UseFont = True
        Me.rptFin.AutoFilter = True
        Me.rptFin.CaptionHeight = 0
        Me.rptFin.CollapseColor = System.Drawing.Color.Empty
        Me.rptFin.ComboBoxSource = Nothing
        Me.rptFin.Cursor = System.Windows.Forms.Cursors.Default
        Me.rptFin.DataMember = ""
        Me.rptFin.DataSource = Nothing
        Me.rptFin.DataView = Nothing
        DmsData1.NoEvents = False
        DmsData1.OperatingSilent = False
        DmsData1.SessionId = ""
        Me.rptFin.DmsDataControl = DmsData1
        Me.rptFin.ExpandColor = System.Drawing.Color.Empty
        Me.rptFin.ExportInProgress = False
        Me.rptFin.FetchRowStyles = False
        Me.rptFin.FilterBar = False
        Me.rptFin.GroupBar = False
        Me.rptFin.GroupByCaption = Nothing
        Me.rptFin.GroupSummary = DorleVo.DmsReport.GroupFooterMode.Detailed
        Me.rptFin.Heading = Nothing
        Me.rptFin.Location = New System.Drawing.Point(561, 48)
        Me.rptFin.LookupDataSource = Nothing
        Me.rptFin.MainViewStyle = DorleVo.DmsReport.ViewStyles.TabbedView
        Me.rptFin.MarqueeStyle = Nothing
        Me.rptFin.MultiSelect = False
        Me.rptFin.Name = "rptFin"
        Me.rptFin.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.rptFin.ScrollTrack = False
        Me.rptFin.ShowSelectedCell = True
        Me.rptFin.Size = New System.Drawing.Size(178, 134)
        Me.rptFin.SourceDataView = Nothing
        Me.rptFin.TabIndex = 58
        Me.rptFin.ToolTipController = Nothing
        Me.rptFin.WrapCellPointer = False
        '
        'DmsTextBox54
        '
        Me.DmsTextBox54.AIPrompt = ""
        Me.DmsTextBox54.Amc = 66
        Me.DmsTextBox54.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox54.Appearance.Options.UseFont = True
        Me.DmsTextBox54.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox54.DmsDataControl = Nothing
        Me.DmsTextBox54.IsModified = False
        Me.DmsTextBox54.IsSage = False
        Me.DmsTextBox54.Location = New System.Drawing.Point(433, 50)
        Me.DmsTextBox54.MultiLine = False
        Me.DmsTextBox54.MultiLineSeperator = "ü"
        Me.DmsTextBox54.Name = "DmsTextBox54"
        Me.DmsTextBox54.Password = False
        Me.DmsTextBox54.RecordName = "asset"
        Me.DmsTextBox54.SelectionStart = 0
        Me.DmsTextBox54.Size = New System.Drawing.Size(91, 24)
        Me.DmsTextBox54.Svmc = 0
        Me.DmsTextBox54.TabIndex = 59
        Me.DmsTextBox54.Type = DorleVo.DmsTextBox.DataType.Calendar
        Me.DmsTextBox54.Vmc = 6
        Me.DmsTextBox54.WordWrap = False
        '
        'Label91
        '
        Me.Label91.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.Label91.Appearance.Options.UseBackColor = True
        Me.Label91.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label91.ImageAlign = Nothing
        Me.Label91.Location = New System.Drawing.Point(337, 54)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(64, 13)
        Me.Label91.TabIndex = 60
        Me.Label91.Text = "Finance Start"
        Me.Label91.TextAlign = "MiddleLeft"
        '
        'btnInvoiceToFinanceCompany
        '
        Me.btnInvoiceToFinanceCompany.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnInvoiceToFinanceCompany.Appearance.Options.UseFont = True
        Me.btnInvoiceToFinanceCompany.DefaultButton = False
        Me.btnInvoiceToFinanceCompany.DmsDataControl = Nothing
        Me.btnInvoiceToFinanceCompany.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnInvoiceToFinanceCompany.Location = New System.Drawing.Point(205, 156)
        Me.btnInvoiceToFinanceCompany.Name = "btnInvoiceToFinanceCompany"
        Me.btnInvoiceToFinanceCompany.Size = New System.Drawing.Size(104, 24)
        Me.btnInvoiceToFinanceCompany.TabIndex = 58
        Me.btnInvoiceToFinanceCompany.TabStop = False
        Me.btnInvoiceToFinanceCompany.Text = "Invoice to Finance"
        Me.btnInvoiceToFinanceCompany.UseVisualStyleBackColor = False
        Me.btnInvoiceToFinanceCompany.Visible = False
        '
        'DmsTextBox48
        '
        Me.DmsTextBox48.AIPrompt = ""
        Me.DmsTextBox48.Amc = 72
        Me.DmsTextBox48.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox48.Appearance.Options.UseFont = True
        Me.DmsTextBox48.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox48.DmsDataControl = Nothing
        Me.DmsTextBox48.IsModified = False
        Me.DmsTextBox48.IsSage = False
        Me.DmsTextBox48.Location = New System.Drawing.Point(433, 76)
        Me.DmsTextBox48.MultiLine = False
        Me.DmsTextBox48.MultiLineSeperator = "ü"
        Me.DmsTextBox48.Name = "DmsTextBox48"
        Me.DmsTextBox48.Password = False
        Me.DmsTextBox48.RecordName = "asset"
        Me.DmsTextBox48.SelectionStart = 0
        Me.DmsTextBox48.Size = New System.Drawing.Size(72, 24)
        Me.DmsTextBox48.Svmc = 0
        Me.DmsTextBox48.TabIndex = 56
        Me.DmsTextBox48.Type = DorleVo.DmsTextBox.DataType.Monetary
        Me.DmsTextBox48.Vmc = 1
        Me.DmsTextBox48.WordWrap = False
        '
        'Label83
        '
        Me.Label83.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.Label83.Appearance.Options.UseBackColor = True
        Me.Label83.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label83.ImageAlign = Nothing
        Me.Label83.Location = New System.Drawing.Point(337, 80)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(83, 13)
        Me.Label83.TabIndex = 57
        Me.Label83.Text = "Amount Financed"
        Me.Label83.TextAlign = "MiddleLeft"
        '
        'DmsTextBox43
        '
        Me.DmsTextBox43.AIPrompt = ""
        Me.DmsTextBox43.Amc = 168
        Me.DmsTextBox43.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox43.Appearance.Options.UseFont = True
        Me.DmsTextBox43.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox43.DmsDataControl = Nothing
        Me.DmsTextBox43.Enabled = False
        Me.DmsTextBox43.IsModified = False
        Me.DmsTextBox43.IsSage = False
        Me.DmsTextBox43.Location = New System.Drawing.Point(108, 129)
        Me.DmsTextBox43.MultiLine = False
        Me.DmsTextBox43.MultiLineSeperator = "ü"
        Me.DmsTextBox43.Name = "DmsTextBox43"
        Me.DmsTextBox43.Password = False
        Me.DmsTextBox43.RecordName = "asset"
        Me.DmsTextBox43.SelectionStart = 0
        Me.DmsTextBox43.Size = New System.Drawing.Size(90, 24)
        Me.DmsTextBox43.Svmc = 0
        Me.DmsTextBox43.TabIndex = 54
        Me.DmsTextBox43.Type = DorleVo.DmsTextBox.DataType.Monetary
        Me.DmsTextBox43.Vmc = 2
        Me.DmsTextBox43.WordWrap = False
        '
        'Label78
        '
        Me.Label78.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.Label78.Appearance.Options.UseBackColor = True
        Me.Label78.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label78.ImageAlign = Nothing
        Me.Label78.Location = New System.Drawing.Point(15, 132)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(70, 13)
        Me.Label78.TabIndex = 55
        Me.Label78.Text = "Current Month"
        Me.Label78.TextAlign = "MiddleLeft"
        '
        'txtFinNoOfPayments
        '
        Me.txtFinNoOfPayments.AIPrompt = ""
        Me.txtFinNoOfPayments.Amc = 66
        Me.txtFinNoOfPayments.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFinNoOfPayments.Appearance.Options.UseFont = True
        Me.txtFinNoOfPayments.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtFinNoOfPayments.DmsDataControl = Nothing
        Me.txtFinNoOfPayments.IsModified = False
        Me.txtFinNoOfPayments.IsSage = False
        Me.txtFinNoOfPayments.Location = New System.Drawing.Point(433, 154)
        Me.txtFinNoOfPayments.MultiLine = False
        Me.txtFinNoOfPayments.MultiLineSeperator = "ü"
        Me.txtFinNoOfPayments.Name = "txtFinNoOfPayments"
        Me.txtFinNoOfPayments.Password = False
        Me.txtFinNoOfPayments.RecordName = "asset"
        Me.txtFinNoOfPayments.SelectionStart = 0
        Me.txtFinNoOfPayments.Size = New System.Drawing.Size(72, 24)
        Me.txtFinNoOfPayments.Svmc = 0
        Me.txtFinNoOfPayments.TabIndex = 53
        Me.txtFinNoOfPayments.Type = DorleVo.DmsTextBox.DataType.Numeric
        Me.txtFinNoOfPayments.Vmc = 3
        Me.txtFinNoOfPayments.WordWrap = False
        '
        'Label54
        '
        Me.Label54.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.Label54.Appearance.Options.UseBackColor = True
        Me.Label54.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label54.ImageAlign = Nothing
        Me.Label54.Location = New System.Drawing.Point(337, 158)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(76, 13)
        Me.Label54.TabIndex = 52
        Me.Label54.Text = "No of Payments"
        Me.Label54.TextAlign = "MiddleLeft"
        '
        'txtFinalPayment
        '
        Me.txtFinalPayment.AIPrompt = ""
        Me.txtFinalPayment.Amc = 66
        Me.txtFinalPayment.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFinalPayment.Appearance.Options.UseFont = True
        Me.txtFinalPayment.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtFinalPayment.DmsDataControl = Nothing
        Me.txtFinalPayment.IsModified = False
        Me.txtFinalPayment.IsSage = False
        Me.txtFinalPayment.Location = New System.Drawing.Point(433, 180)
        Me.txtFinalPayment.MultiLine = False
        Me.txtFinalPayment.MultiLineSeperator = "ü"
        Me.txtFinalPayment.Name = "txtFinalPayment"
        Me.txtFinalPayment.Password = False
        Me.txtFinalPayment.RecordName = "asset"
        Me.txtFinalPayment.SelectionStart = 0
        Me.txtFinalPayment.Size = New System.Drawing.Size(72, 24)
        Me.txtFinalPayment.Svmc = 0
        Me.txtFinalPayment.TabIndex = 48
        Me.txtFinalPayment.Type = DorleVo.DmsTextBox.DataType.Monetary
        Me.txtFinalPayment.Vmc = 4
        Me.txtFinalPayment.WordWrap = False
        '
        'txtFinMonthlyPayment
        '
        Me.txtFinMonthlyPayment.AIPrompt = ""
        Me.txtFinMonthlyPayment.Amc = 66
        Me.txtFinMonthlyPayment.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFinMonthlyPayment.Appearance.Options.UseFont = True
        Me.txtFinMonthlyPayment.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtFinMonthlyPayment.DmsDataControl = Nothing
        Me.txtFinMonthlyPayment.IsModified = False
        Me.txtFinMonthlyPayment.IsSage = False
        Me.txtFinMonthlyPayment.Location = New System.Drawing.Point(433, 128)
        Me.txtFinMonthlyPayment.MultiLine = False
        Me.txtFinMonthlyPayment.MultiLineSeperator = "ü"
        Me.txtFinMonthlyPayment.Name = "txtFinMonthlyPayment"
        Me.txtFinMonthlyPayment.Password = False
        Me.txtFinMonthlyPayment.RecordName = "asset"
        Me.txtFinMonthlyPayment.SelectionStart = 0
        Me.txtFinMonthlyPayment.Size = New System.Drawing.Size(72, 24)
        Me.txtFinMonthlyPayment.Svmc = 0
        Me.txtFinMonthlyPayment.TabIndex = 47
        Me.txtFinMonthlyPayment.Type = DorleVo.DmsTextBox.DataType.Monetary
        Me.txtFinMonthlyPayment.Vmc = 2
        Me.txtFinMonthlyPayment.WordWrap = False
        '
        'txtFinIniitlaPayment
        '
        Me.txtFinIniitlaPayment.AIPrompt = ""
        Me.txtFinIniitlaPayment.Amc = 66
        Me.txtFinIniitlaPayment.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFinIniitlaPayment.Appearance.Options.UseFont = True
        Me.txtFinIniitlaPayment.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtFinIniitlaPayment.DmsDataControl = Nothing
        Me.txtFinIniitlaPayment.IsModified = False
        Me.txtFinIniitlaPayment.IsSage = False
        Me.txtFinIniitlaPayment.Location = New System.Drawing.Point(433, 102)
        Me.txtFinIniitlaPayment.MultiLine = False
        Me.txtFinIniitlaPayment.MultiLineSeperator = "ü"
        Me.txtFinIniitlaPayment.Name = "txtFinIniitlaPayment"
        Me.txtFinIniitlaPayment.Password = False
        Me.txtFinIniitlaPayment.RecordName = "asset"
        Me.txtFinIniitlaPayment.SelectionStart = 0
        Me.txtFinIniitlaPayment.Size = New System.Drawing.Size(72, 24)
        Me.txtFinIniitlaPayment.Svmc = 0
        Me.txtFinIniitlaPayment.TabIndex = 46
        Me.txtFinIniitlaPayment.Type = DorleVo.DmsTextBox.DataType.Monetary
        Me.txtFinIniitlaPayment.Vmc = 1
        Me.txtFinIniitlaPayment.WordWrap = False
        '
        'Label45
        '
        Me.Label45.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.Label45.Appearance.Options.UseBackColor = True
        Me.Label45.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label45.ImageAlign = Nothing
        Me.Label45.Location = New System.Drawing.Point(337, 184)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(67, 13)
        Me.Label45.TabIndex = 51
        Me.Label45.Text = "Final Payment"
        Me.Label45.TextAlign = "MiddleLeft"
        '
        'Label51
        '
        Me.Label51.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.Label51.Appearance.Options.UseBackColor = True
        Me.Label51.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label51.ImageAlign = Nothing
        Me.Label51.Location = New System.Drawing.Point(337, 132)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(83, 13)
        Me.Label51.TabIndex = 50
        Me.Label51.Text = "Monthly Payment"
        Me.Label51.TextAlign = "MiddleLeft"
        '
        'Label53
        '
        Me.Label53.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.Label53.Appearance.Options.UseBackColor = True
        Me.Label53.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label53.ImageAlign = Nothing
        Me.Label53.Location = New System.Drawing.Point(337, 106)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(71, 13)
        Me.Label53.TabIndex = 49
        Me.Label53.Text = "Initial Payment"
        Me.Label53.TextAlign = "MiddleLeft"
        '
        'DmsTextBox31
        '
        Me.DmsTextBox31.AIPrompt = ""
        Me.DmsTextBox31.Amc = 168
        Me.DmsTextBox31.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox31.Appearance.Options.UseFont = True
        Me.DmsTextBox31.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox31.DmsDataControl = Nothing
        Me.DmsTextBox31.IsModified = False
        Me.DmsTextBox31.IsSage = False
        Me.DmsTextBox31.Location = New System.Drawing.Point(108, 156)
        Me.DmsTextBox31.MultiLine = False
        Me.DmsTextBox31.MultiLineSeperator = "ü"
        Me.DmsTextBox31.Name = "DmsTextBox31"
        Me.DmsTextBox31.Password = False
        Me.DmsTextBox31.RecordName = "asset"
        Me.DmsTextBox31.SelectionStart = 0
        Me.DmsTextBox31.Size = New System.Drawing.Size(90, 24)
        Me.DmsTextBox31.Svmc = 0
        Me.DmsTextBox31.TabIndex = 31
        Me.DmsTextBox31.Type = DorleVo.DmsTextBox.DataType.Monetary
        Me.DmsTextBox31.Vmc = 0
        Me.DmsTextBox31.WordWrap = False
        '
        'DmsTextBox30
        '
        Me.DmsTextBox30.AIPrompt = ""
        Me.DmsTextBox30.Amc = 167
        Me.DmsTextBox30.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox30.Appearance.Options.UseFont = True
        Me.DmsTextBox30.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox30.DmsDataControl = Nothing
        Me.DmsTextBox30.Enabled = False
        Me.DmsTextBox30.IsModified = False
        Me.DmsTextBox30.IsSage = False
        Me.DmsTextBox30.Location = New System.Drawing.Point(108, 103)
        Me.DmsTextBox30.MultiLine = False
        Me.DmsTextBox30.MultiLineSeperator = "ü"
        Me.DmsTextBox30.Name = "DmsTextBox30"
        Me.DmsTextBox30.Password = False
        Me.DmsTextBox30.RecordName = "asset"
        Me.DmsTextBox30.SelectionStart = 0
        Me.DmsTextBox30.Size = New System.Drawing.Size(90, 24)
        Me.DmsTextBox30.Svmc = 0
        Me.DmsTextBox30.TabIndex = 30
        Me.DmsTextBox30.Type = DorleVo.DmsTextBox.DataType.Monetary
        Me.DmsTextBox30.Vmc = 1
        Me.DmsTextBox30.WordWrap = False
        '
        'DmsTextBox19
        '
        Me.DmsTextBox19.AIPrompt = ""
        Me.DmsTextBox19.Amc = 166
        Me.DmsTextBox19.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox19.Appearance.Options.UseFont = True
        Me.DmsTextBox19.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox19.DmsDataControl = Nothing
    End Sub

End Class
