Partial Class frmStaffRecord
    Inherits TalvoTia.frmDmsBase

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        tabAcctOther.Controls.Add(DmsCheckBox29)
        tabAcctOther.Controls.Add(DmsCheckBox28)
        tabAcctOther.Controls.Add(DmsCheckBox27)
        tabAcctOther.Name = "tabAcctOther"
        tabAcctOther.Size = New System.Drawing.Size(906, 204)
        tabAcctOther.Text = "Other Accounts"
        '
        'DmsCheckBox66
        '
        Me.DmsCheckBox66.Amc = 70
        Me.DmsCheckBox66.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.DmsCheckBox66.DmsDataControl = Nothing
        Me.DmsCheckBox66.enabled = True
        Me.DmsCheckBox66.FlatStyle = "Flat"
        Me.DmsCheckBox66.Location = New System.Drawing.Point(8, 136)
        Me.DmsCheckBox66.Name = "DmsCheckBox66"
        Me.DmsCheckBox66.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox66.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox66.Properties.Caption = "Amend Cashbook Bank Dates"
        Me.DmsCheckBox66.RecordName = "Privilege"
        Me.DmsCheckBox66.Size = New System.Drawing.Size(265, 19)
        Me.DmsCheckBox66.Svmc = 0
        Me.DmsCheckBox66.TabIndex = 55
        Me.DmsCheckBox66.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DmsCheckBox66.TextImageRelation = Nothing
        Me.DmsCheckBox66.UseVisualStyleBackColor = False
        Me.DmsCheckBox66.Vmc = 0
        '
        'DmsCheckBox34
        '
        Me.DmsCheckBox34.Amc = 34
        Me.DmsCheckBox34.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.DmsCheckBox34.DmsDataControl = Nothing
        Me.DmsCheckBox34.enabled = True
        Me.DmsCheckBox34.FlatStyle = "Flat"
        Me.DmsCheckBox34.Location = New System.Drawing.Point(8, 104)
        Me.DmsCheckBox34.Name = "DmsCheckBox34"
        Me.DmsCheckBox34.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox34.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox34.Properties.Caption = "Till Reconciliation"
        Me.DmsCheckBox34.RecordName = "Privilege"
        Me.DmsCheckBox34.Size = New System.Drawing.Size(144, 19)
        Me.DmsCheckBox34.Svmc = 0
        Me.DmsCheckBox34.TabIndex = 54
        Me.DmsCheckBox34.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DmsCheckBox34.TextImageRelation = Nothing
        Me.DmsCheckBox34.UseVisualStyleBackColor = False
        Me.DmsCheckBox34.Vmc = 0
        '
        'DmsCheckBox29
        '
        Me.DmsCheckBox29.Amc = 28
        Me.DmsCheckBox29.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.DmsCheckBox29.DmsDataControl = Nothing
        Me.DmsCheckBox29.enabled = True
        Me.DmsCheckBox29.FlatStyle = "Flat"
        Me.DmsCheckBox29.Location = New System.Drawing.Point(8, 72)
        Me.DmsCheckBox29.Name = "DmsCheckBox29"
        Me.DmsCheckBox29.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox29.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox29.Properties.Caption = "VAT Return"
        Me.DmsCheckBox29.RecordName = "Privilege"
        Me.DmsCheckBox29.Size = New System.Drawing.Size(200, 19)
        Me.DmsCheckBox29.Svmc = 0
        Me.DmsCheckBox29.TabIndex = 53
        Me.DmsCheckBox29.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DmsCheckBox29.TextImageRelation = Nothing
        Me.DmsCheckBox29.UseVisualStyleBackColor = False
        Me.DmsCheckBox29.Vmc = 0
        '
        'DmsCheckBox28
        '
        Me.DmsCheckBox28.Amc = 27
        Me.DmsCheckBox28.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.DmsCheckBox28.DmsDataControl = Nothing
        Me.DmsCheckBox28.enabled = True
        Me.DmsCheckBox28.FlatStyle = "Flat"
        Me.DmsCheckBox28.Location = New System.Drawing.Point(8, 40)
        Me.DmsCheckBox28.Name = "DmsCheckBox28"
        Me.DmsCheckBox28.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox28.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox28.Properties.Caption = "Cash Book"
        Me.DmsCheckBox28.RecordName = "Privilege"
        Me.DmsCheckBox28.Size = New System.Drawing.Size(200, 19)
        Me.DmsCheckBox28.Svmc = 0
        Me.DmsCheckBox28.TabIndex = 52
        Me.DmsCheckBox28.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DmsCheckBox28.TextImageRelation = Nothing
        Me.DmsCheckBox28.UseVisualStyleBackColor = False
        Me.DmsCheckBox28.Vmc = 0
        '
        'DmsCheckBox27
        '
        Me.DmsCheckBox27.Amc = 25
        Me.DmsCheckBox27.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.DmsCheckBox27.DmsDataControl = Nothing
        Me.DmsCheckBox27.enabled = True
        Me.DmsCheckBox27.FlatStyle = "Flat"
        Me.DmsCheckBox27.Location = New System.Drawing.Point(8, 8)
        Me.DmsCheckBox27.Name = "DmsCheckBox27"
        Me.DmsCheckBox27.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox27.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox27.Properties.Caption = "Nominal Ledger"
        Me.DmsCheckBox27.RecordName = "Privilege"
        Me.DmsCheckBox27.Size = New System.Drawing.Size(200, 19)
        Me.DmsCheckBox27.Svmc = 0
        Me.DmsCheckBox27.TabIndex = 51
        Me.DmsCheckBox27.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DmsCheckBox27.TextImageRelation = Nothing
        Me.DmsCheckBox27.UseVisualStyleBackColor = False
        Me.DmsCheckBox27.Vmc = 0

        tabGeneralManager.Controls.Add(Me.DmsCheckBox65)
        tabGeneralManager.Controls.Add(Me.DmsCheckBox31)
        tabGeneralManager.Controls.Add(Me.DmsCheckBox30)
        tabGeneralManager.Controls.Add(Me.DmsCheckBox4)
        tabGeneralManager.Name = "tabGeneralManager"
        tabGeneralManager.Size = New System.Drawing.Size(1310, 255)
        tabGeneralManager.Text = "General Manager"
        '
        'DmsCheckBox65
        '
        Me.DmsCheckBox65.Amc = 68
        Me.DmsCheckBox65.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.DmsCheckBox65.DmsDataControl = Nothing
        Me.DmsCheckBox65.enabled = True
        Me.DmsCheckBox65.FlatStyle = "Flat"
        Me.DmsCheckBox65.Location = New System.Drawing.Point(235, 51)
        Me.DmsCheckBox65.Name = "DmsCheckBox65"
        Me.DmsCheckBox65.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox65.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox65.Properties.Caption = "Attendance System Master"
        Me.DmsCheckBox65.RecordName = "Privilege"
        Me.DmsCheckBox65.Size = New System.Drawing.Size(200, 19)
        Me.DmsCheckBox65.Svmc = 0
        Me.DmsCheckBox65.TabIndex = 59
        Me.DmsCheckBox65.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DmsCheckBox65.TextImageRelation = Nothing
        Me.DmsCheckBox65.UseVisualStyleBackColor = False
        Me.DmsCheckBox65.Vmc = 0
        '
        'DmsCheckBox31
        '
        Me.DmsCheckBox31.Amc = 30
        Me.DmsCheckBox31.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.DmsCheckBox31.DmsDataControl = Nothing
        Me.DmsCheckBox31.enabled = True
        Me.DmsCheckBox31.FlatStyle = "Flat"
        Me.DmsCheckBox31.Location = New System.Drawing.Point(8, 51)
        Me.DmsCheckBox31.Name = "DmsCheckBox31"
        Me.DmsCheckBox31.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox31.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox31.Properties.Caption = "Systems Maintenance"
        Me.DmsCheckBox31.RecordName = "Privilege"
        Me.DmsCheckBox31.Size = New System.Drawing.Size(200, 19)
        Me.DmsCheckBox31.Svmc = 0
        Me.DmsCheckBox31.TabIndex = 58
        Me.DmsCheckBox31.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DmsCheckBox31.TextImageRelation = Nothing
        Me.DmsCheckBox31.UseVisualStyleBackColor = False
        Me.DmsCheckBox31.Vmc = 0
        '
        'DmsCheckBox30
        '
        Me.DmsCheckBox30.Amc = 29
        Me.DmsCheckBox30.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.DmsCheckBox30.DmsDataControl = Nothing
        Me.DmsCheckBox30.enabled = True
        Me.DmsCheckBox30.FlatStyle = "Flat"
        Me.DmsCheckBox30.Location = New System.Drawing.Point(235, 16)
        Me.DmsCheckBox30.Name = "DmsCheckBox30"
        Me.DmsCheckBox30.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox30.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox30.Properties.Caption = "Alter Own Attendance"
        Me.DmsCheckBox30.RecordName = "Privilege"
        Me.DmsCheckBox30.Size = New System.Drawing.Size(200, 19)
        Me.DmsCheckBox30.Svmc = 0
        Me.DmsCheckBox30.TabIndex = 57
        Me.DmsCheckBox30.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DmsCheckBox30.TextImageRelation = Nothing
        Me.DmsCheckBox30.UseVisualStyleBackColor = False
        Me.DmsCheckBox30.Vmc = 0
        '
        'DmsCheckBox4
        '
        Me.DmsCheckBox4.Amc = 4
        Me.DmsCheckBox4.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.DmsCheckBox4.DmsDataControl = Nothing
        Me.DmsCheckBox4.enabled = True
        Me.DmsCheckBox4.FlatStyle = "Flat"
        Me.DmsCheckBox4.Location = New System.Drawing.Point(8, 16)
        Me.DmsCheckBox4.Name = "DmsCheckBox4"
        Me.DmsCheckBox4.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox4.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox4.Properties.Caption = "General Managers Toolkit"
        Me.DmsCheckBox4.RecordName = "Privilege"
        Me.DmsCheckBox4.Size = New System.Drawing.Size(176, 19)
        Me.DmsCheckBox4.Svmc = 0
        Me.DmsCheckBox4.TabIndex = 56
        Me.DmsCheckBox4.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DmsCheckBox4.TextImageRelation = Nothing
        Me.DmsCheckBox4.UseVisualStyleBackColor = False
        Me.DmsCheckBox4.Vmc = 0

        tabPO.Controls.Add(Me.btnAddAutorisationLevel)
        tabPO.Controls.Add(Me.btnAddExpenseOrderLevel)
        tabPO.Controls.Add(Me.tblAuthorisationLevels)
        tabPO.Controls.Add(Me.Label21)
        tabPO.Controls.Add(Me.tblExpenseLevels)
        tabPO.Controls.Add(Me.Label20)
        tabPO.Name = "tabPO"
        tabPO.Size = New System.Drawing.Size(1310, 255)
        tabPO.Text = "Expense Purchase Order"
        '
        'btnAddAutorisationLevel
        '
        btnAddAutorisationLevel.Appearance.BackColor = System.Drawing.Color.Transparent
        btnAddAutorisationLevel.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        btnAddAutorisationLevel.Appearance.ForeColor = System.Drawing.Color.Black
        btnAddAutorisationLevel.Appearance.Options.UseBackColor = True
        btnAddAutorisationLevel.Appearance.Options.UseFont = True
        btnAddAutorisationLevel.Appearance.Options.UseForeColor = True
        btnAddAutorisationLevel.DefaultButton = False
        btnAddAutorisationLevel.DmsDataControl = Nothing
        btnAddAutorisationLevel.FlatStyle = FlatStyle.Flat
        btnAddAutorisationLevel.Location = New System.Drawing.Point(400, 144)
        btnAddAutorisationLevel.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        btnAddAutorisationLevel.Name = "btnAddAutorisationLevel"
        btnAddAutorisationLevel.Size = New System.Drawing.Size(48, 23)
        btnAddAutorisationLevel.TabIndex = 60
        btnAddAutorisationLevel.Text = "Add"
        btnAddAutorisationLevel.UseVisualStyleBackColor = False
        '
        'btnAddExpenseOrderLevel
        '
        btnAddExpenseOrderLevel.Appearance.BackColor = System.Drawing.Color.Transparent
        btnAddExpenseOrderLevel.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        btnAddExpenseOrderLevel.Appearance.ForeColor = System.Drawing.Color.Black
        btnAddExpenseOrderLevel.Appearance.Options.UseBackColor = True
        btnAddExpenseOrderLevel.Appearance.Options.UseFont = True
        btnAddExpenseOrderLevel.Appearance.Options.UseForeColor = True
        btnAddExpenseOrderLevel.DefaultButton = False
        btnAddExpenseOrderLevel.DmsDataControl = Nothing
        btnAddExpenseOrderLevel.FlatStyle = FlatStyle.Flat
        btnAddExpenseOrderLevel.Location = New System.Drawing.Point(144, 144)
        btnAddExpenseOrderLevel.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        btnAddExpenseOrderLevel.Name = "btnAddExpenseOrderLevel"
        btnAddExpenseOrderLevel.Size = New System.Drawing.Size(48, 23)
        btnAddExpenseOrderLevel.TabIndex = 59
        btnAddExpenseOrderLevel.Text = "Add"
        btnAddExpenseOrderLevel.UseVisualStyleBackColor = False
        '
        'tblAuthorisationLevels
        '
        tblAuthorisationLevels.AllowManualSort = False
        tblAuthorisationLevels.AllowMultiSelect = False
        tblAuthorisationLevels.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        tblAuthorisationLevels.Appearance.Options.UseFont = True
        tblAuthorisationLevels.Backcolor = System.Drawing.Color.Empty
        tblAuthorisationLevels.CacheResults = False
        tblAuthorisationLevels.Checked = False
        tblAuthorisationLevels.Cols = 0
        tblAuthorisationLevels.ColumnAutoSize = True
        tblAuthorisationLevels.DmsDataControl = Nothing
        tblAuthorisationLevels.Location = New System.Drawing.Point(264, 48)
        tblAuthorisationLevels.Name = "tblAuthorisationLevels"
        tblAuthorisationLevels.NoRefresh = False
        tblAuthorisationLevels.Size = New System.Drawing.Size(128, 120)
        tblAuthorisationLevels.TabIndex = 3
        tblAuthorisationLevels.TableStyle = DorleVo.DmsTable.Style.DMS6
        '
        'Label21
        '
        Label21.FlatStyle = FlatStyle.Flat
        Label21.ImageAlign = Nothing
        Label21.Location = New System.Drawing.Point(264, 16)
        Label21.Name = "Label21"
        Label21.Size = New System.Drawing.Size(137, 13)
        Label21.TabIndex = 2
        Label21.Text = "Authorisation Levels Allowed"
        Label21.TextAlign = Nothing
        '
        'tblExpenseLevels
        '
        tblExpenseLevels.AllowManualSort = False
        tblExpenseLevels.AllowMultiSelect = False
        tblExpenseLevels.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        tblExpenseLevels.Appearance.Options.UseFont = True
        tblExpenseLevels.Backcolor = System.Drawing.Color.Empty
        tblExpenseLevels.CacheResults = False
        tblExpenseLevels.Checked = False
        tblExpenseLevels.Cols = 0
        tblExpenseLevels.ColumnAutoSize = True
        tblExpenseLevels.DmsDataControl = Nothing
        tblExpenseLevels.Location = New System.Drawing.Point(8, 48)
        tblExpenseLevels.Name = "tblExpenseLevels"
        tblExpenseLevels.NoRefresh = False
        tblExpenseLevels.Size = New System.Drawing.Size(128, 120)
        tblExpenseLevels.TabIndex = 1
        tblExpenseLevels.TableStyle = DorleVo.DmsTable.Style.DMS6
        '
        'Label20
        '
        Label20.FlatStyle = FlatStyle.Flat
        Label20.ImageAlign = Nothing
        Label20.Location = New System.Drawing.Point(8, 16)
        Label20.Name = "Label20"
        Label20.Size = New System.Drawing.Size(145, 13)
        Label20.TabIndex = 0
        Label20.Text = "Expense Order Levels Allowed"
        Label20.TextAlign = Nothing

        tabGarsatro.Controls.Add(btnCreateGarsatro)
        tabGarsatro.Controls.Add(btnAttachGarsatro)
        tabGarsatro.Controls.Add(txtGarsatroStaffNo)
        tabGarsatro.Controls.Add(Label22)
        tabGarsatro.Name = "tabGarsatro"
        tabGarsatro.Size = New System.Drawing.Size(1310, 255)
        tabGarsatro.Text = "e-Goodmanners"
        '
        'btnCreateGarsatro
        '
        btnCreateGarsatro.Appearance.BackColor = System.Drawing.Color.Transparent
        btnCreateGarsatro.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        btnCreateGarsatro.Appearance.ForeColor = System.Drawing.Color.Black
        btnCreateGarsatro.Appearance.Options.UseBackColor = True
        btnCreateGarsatro.Appearance.Options.UseFont = True
        btnCreateGarsatro.Appearance.Options.UseForeColor = True
        btnCreateGarsatro.DefaultButton = False
        btnCreateGarsatro.DmsDataControl = Nothing
        btnCreateGarsatro.FlatStyle = FlatStyle.Flat
        btnCreateGarsatro.Location = New System.Drawing.Point(344, 18)
        btnCreateGarsatro.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        btnCreateGarsatro.Name = "btnCreateGarsatro"
        btnCreateGarsatro.Size = New System.Drawing.Size(75, 23)
        btnCreateGarsatro.TabIndex = 63
        btnCreateGarsatro.Text = "Create"
        btnCreateGarsatro.UseVisualStyleBackColor = False
        '
        'btnAttachGarsatro
        '
        btnAttachGarsatro.Appearance.BackColor = System.Drawing.Color.Transparent
        btnAttachGarsatro.Appearance.BorderColor = System.Drawing.Color.SeaGreen
        btnAttachGarsatro.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        btnAttachGarsatro.Appearance.ForeColor = System.Drawing.Color.Black
        btnAttachGarsatro.Appearance.Options.UseBackColor = True
        btnAttachGarsatro.Appearance.Options.UseBorderColor = True
        btnAttachGarsatro.Appearance.Options.UseFont = True
        btnAttachGarsatro.Appearance.Options.UseForeColor = True
        btnAttachGarsatro.AppearanceHovered.BackColor = System.Drawing.Color.SeaGreen
        btnAttachGarsatro.AppearanceHovered.ForeColor = System.Drawing.Color.White
        btnAttachGarsatro.AppearanceHovered.Options.UseBackColor = True
        btnAttachGarsatro.AppearanceHovered.Options.UseForeColor = True
        btnAttachGarsatro.DefaultButton = True
        btnAttachGarsatro.DmsDataControl = Nothing
        btnAttachGarsatro.FlatStyle = FlatStyle.Flat
        btnAttachGarsatro.Location = New System.Drawing.Point(248, 18)
        btnAttachGarsatro.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        btnAttachGarsatro.Name = "btnAttachGarsatro"
        btnAttachGarsatro.Size = New System.Drawing.Size(75, 23)
        btnAttachGarsatro.TabIndex = 62
        btnAttachGarsatro.Text = "Existing User"
        btnAttachGarsatro.UseVisualStyleBackColor = False
        '
        'txtGarsatroStaffNo
        '
        txtGarsatroStaffNo.AIPrompt = ""
        txtGarsatroStaffNo.Amc = 57
        txtGarsatroStaffNo.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtGarsatroStaffNo.Appearance.Options.UseFont = True
        txtGarsatroStaffNo.AutoSizeMode = AutoSizeMode.GrowAndShrink
        txtGarsatroStaffNo.DmsDataControl = Nothing
        txtGarsatroStaffNo.HintText = ""
        txtGarsatroStaffNo.IsModified = False
        txtGarsatroStaffNo.IsSage = False
        txtGarsatroStaffNo.Location = New System.Drawing.Point(128, 16)
        txtGarsatroStaffNo.MultiLine = False
        txtGarsatroStaffNo.MultiLineSeperator = "ü"
        txtGarsatroStaffNo.Name = "txtGarsatroStaffNo"
        txtGarsatroStaffNo.Password = False
        txtGarsatroStaffNo.ReadOnly = False
        txtGarsatroStaffNo.RecordName = "Staff"
        txtGarsatroStaffNo.SelectionStart = 0
        txtGarsatroStaffNo.Size = New System.Drawing.Size(88, 24)
        txtGarsatroStaffNo.Svmc = 0
        txtGarsatroStaffNo.TabIndex = 61
        txtGarsatroStaffNo.Type = DorleVo.DmsTextBox.DataType.General
        txtGarsatroStaffNo.Vmc = 0
        txtGarsatroStaffNo.WordWrap = False
        '
        'Label22
        '
        Label22.FlatStyle = FlatStyle.Flat
        Label22.ImageAlign = Nothing
        Label22.Location = New System.Drawing.Point(16, 16)
        Label22.Name = "Label22"
        Label22.Size = New System.Drawing.Size(68, 13)
        Label22.TabIndex = 0
        Label22.Text = "e-GM Staff No"
        Label22.TextAlign = Nothing

        tabHire.Controls.Add(RatesTableCheckbox)
        tabHire.Controls.Add(DmsCheckBox62)
        tabHire.Controls.Add(DmsCheckBox61)
        tabHire.Controls.Add(DmsCheckBox60)
        tabHire.Name = "tabHire"
        tabHire.Padding = New Padding(3)
        tabHire.Size = New System.Drawing.Size(1310, 255)
        tabHire.Text = "Hire"
        '
        'RatesTableCheckbox
        '
        RatesTableCheckbox.Amc = 64
        RatesTableCheckbox.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        RatesTableCheckbox.DmsDataControl = Nothing
        RatesTableCheckbox.enabled = True
        RatesTableCheckbox.FlatStyle = "Flat"
        RatesTableCheckbox.Location = New System.Drawing.Point(24, 106)
        RatesTableCheckbox.Name = "RatesTableCheckbox"
        RatesTableCheckbox.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        RatesTableCheckbox.Properties.Appearance.Options.UseFont = True
        RatesTableCheckbox.Properties.Caption = "Rates Table"
        RatesTableCheckbox.RecordName = "Privilege"
        RatesTableCheckbox.Size = New System.Drawing.Size(200, 19)
        RatesTableCheckbox.Svmc = 0
        RatesTableCheckbox.TabIndex = 48
        RatesTableCheckbox.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        RatesTableCheckbox.TextImageRelation = Nothing
        RatesTableCheckbox.UseVisualStyleBackColor = False
        RatesTableCheckbox.Vmc = 0
        '
        'DmsCheckBox62
        '
        DmsCheckBox62.Amc = 59
        DmsCheckBox62.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        DmsCheckBox62.DmsDataControl = Nothing
        DmsCheckBox62.enabled = True
        DmsCheckBox62.FlatStyle = "Flat"
        DmsCheckBox62.Location = New System.Drawing.Point(24, 80)
        DmsCheckBox62.Name = "DmsCheckBox62"
        DmsCheckBox62.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DmsCheckBox62.Properties.Appearance.Options.UseFont = True
        DmsCheckBox62.Properties.Caption = "Rental"
        DmsCheckBox62.RecordName = "Privilege"
        DmsCheckBox62.Size = New System.Drawing.Size(200, 19)
        DmsCheckBox62.Svmc = 0
        DmsCheckBox62.TabIndex = 47
        DmsCheckBox62.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        DmsCheckBox62.TextImageRelation = Nothing
        DmsCheckBox62.UseVisualStyleBackColor = False
        DmsCheckBox62.Vmc = 0
        '
        'DmsCheckBox61
        '
        DmsCheckBox61.Amc = 58
        DmsCheckBox61.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        DmsCheckBox61.DmsDataControl = Nothing
        DmsCheckBox61.enabled = True
        DmsCheckBox61.FlatStyle = "Flat"
        DmsCheckBox61.Location = New System.Drawing.Point(24, 50)
        DmsCheckBox61.Name = "DmsCheckBox61"
        DmsCheckBox61.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DmsCheckBox61.Properties.Appearance.Options.UseFont = True
        DmsCheckBox61.Properties.Caption = "Contracts"
        DmsCheckBox61.RecordName = "Privilege"
        DmsCheckBox61.Size = New System.Drawing.Size(200, 19)
        DmsCheckBox61.Svmc = 0
        DmsCheckBox61.TabIndex = 46
        DmsCheckBox61.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        DmsCheckBox61.TextImageRelation = Nothing
        DmsCheckBox61.UseVisualStyleBackColor = False
        DmsCheckBox61.Vmc = 0
        '
        'DmsCheckBox60
        '
        DmsCheckBox60.Amc = 57
        DmsCheckBox60.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        DmsCheckBox60.DmsDataControl = Nothing
        DmsCheckBox60.enabled = True
        DmsCheckBox60.FlatStyle = "Flat"
        DmsCheckBox60.Location = New System.Drawing.Point(24, 20)
        DmsCheckBox60.Name = "DmsCheckBox60"
        DmsCheckBox60.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DmsCheckBox60.Properties.Appearance.Options.UseFont = True
        DmsCheckBox60.Properties.Caption = "Assets System"
        DmsCheckBox60.RecordName = "Privilege"
        DmsCheckBox60.Size = New System.Drawing.Size(200, 19)
        DmsCheckBox60.Svmc = 0
        DmsCheckBox60.TabIndex = 45
        DmsCheckBox60.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        DmsCheckBox60.TextImageRelation = Nothing
        DmsCheckBox60.UseVisualStyleBackColor = False
        DmsCheckBox60.Vmc = 0
        '
        'tabUtilities
        '
        Me.tabUtilities.Controls.Add(Me.DmsCheckBox64)
        Me.tabUtilities.Name = "tabUtilities"
        Me.tabUtilities.Size = New System.Drawing.Size(1310, 255)
        Me.tabUtilities.Text = "Utilities"
        '
        'DmsCheckBox64
        '
        Me.DmsCheckBox64.Amc = 62
        Me.DmsCheckBox64.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.DmsCheckBox64.DmsDataControl = Nothing
        Me.DmsCheckBox64.enabled = True
        Me.DmsCheckBox64.FlatStyle = "Flat"
        Me.DmsCheckBox64.Location = New System.Drawing.Point(16, 28)
        Me.DmsCheckBox64.Name = "DmsCheckBox64"
        Me.DmsCheckBox64.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox64.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox64.Properties.Caption = "Web Service API Gen"
        Me.DmsCheckBox64.RecordName = "Privilege"
        Me.DmsCheckBox64.Size = New System.Drawing.Size(255, 19)
        Me.DmsCheckBox64.Svmc = 0
        Me.DmsCheckBox64.TabIndex = 2
        Me.DmsCheckBox64.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DmsCheckBox64.TextImageRelation = Nothing
        Me.DmsCheckBox64.UseVisualStyleBackColor = False
        Me.DmsCheckBox64.Vmc = 0
        '
        'btnPassword
        '
        btnPassword.Appearance.BackColor = System.Drawing.Color.Transparent
        btnPassword.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        btnPassword.Appearance.ForeColor = System.Drawing.Color.Black
        btnPassword.Appearance.Options.UseBackColor = True
        btnPassword.Appearance.Options.UseFont = True
        btnPassword.Appearance.Options.UseForeColor = True
        btnPassword.DefaultButton = False
        btnPassword.DmsDataControl = Nothing
        btnPassword.FlatStyle = FlatStyle.Flat
        btnPassword.Location = New System.Drawing.Point(115, 103)
        btnPassword.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        btnPassword.Name = "btnPassword"
        btnPassword.Size = New System.Drawing.Size(75, 23)
        btnPassword.TabIndex = 7
        btnPassword.Text = "Change"
        btnPassword.UseVisualStyleBackColor = False
        '
        'Label8
        '
        Label8.FlatStyle = FlatStyle.Flat
        Label8.ImageAlign = Nothing
        Label8.Location = New System.Drawing.Point(24, 107)
        Label8.Name = "Label8"
        Label8.Size = New System.Drawing.Size(46, 13)
        Label8.TabIndex = 7
        Label8.Text = "Password"
        Label8.TextAlign = Nothing
        '
        'GroupBox1
        '
        GroupBox1.Appearance.BackColor = System.Drawing.Color.AliceBlue
        GroupBox1.Appearance.Options.UseBackColor = True
        GroupBox1.Controls.Add(btnAddBranch)
        GroupBox1.Controls.Add(Label3)
        GroupBox1.Controls.Add(DmsLookup1)
        GroupBox1.Controls.Add(Label7)
        GroupBox1.Controls.Add(tableBranches)
        GroupBox1.Location = New System.Drawing.Point(544, 16)
        GroupBox1.Name = "GroupBox1"
        GroupBox1.Padding = New Padding(2)
        GroupBox1.Size = New System.Drawing.Size(512, 176)
        GroupBox1.TabIndex = 6
        GroupBox1.Text = "Branches"
        '
        'btnAddBranch
        '
        btnAddBranch.Appearance.BackColor = System.Drawing.Color.Transparent
        btnAddBranch.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        btnAddBranch.Appearance.ForeColor = System.Drawing.Color.Black
        btnAddBranch.Appearance.Options.UseBackColor = True
        btnAddBranch.Appearance.Options.UseFont = True
        btnAddBranch.Appearance.Options.UseForeColor = True
        btnAddBranch.DefaultButton = False
        btnAddBranch.DmsDataControl = Nothing
        btnAddBranch.FlatStyle = FlatStyle.Flat
        btnAddBranch.Location = New System.Drawing.Point(388, 136)
        btnAddBranch.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        btnAddBranch.Name = "btnAddBranch"
        btnAddBranch.Size = New System.Drawing.Size(75, 23)
        btnAddBranch.TabIndex = 5
        btnAddBranch.Text = "Add"
        btnAddBranch.UseVisualStyleBackColor = False
        '
        'Label3
        '
        Label3.FlatStyle = FlatStyle.Flat
        Label3.ImageAlign = Nothing
        Label3.Location = New System.Drawing.Point(28, 136)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(55, 13)
        Label3.TabIndex = 7
        Label3.Text = "Add Branch"
        Label3.TextAlign = Nothing
        '
        'DmsLookup1
        '
        DmsLookup1.AllowCreate = False
        DmsLookup1.Amc = 1
        DmsLookup1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DmsLookup1.Appearance.Options.UseFont = True
        DmsLookup1.CacheResults = False
        DmsLookup1.DefaultValue = Nothing
        DmsLookup1.Description = Nothing
        DmsLookup1.DmsDataControl = Nothing
        DmsLookup1.DmsRecordName = "tmpBranch"
        DmsLookup1.IsCompany = False
        DmsLookup1.Location = New System.Drawing.Point(140, 136)
        DmsLookup1.LookupAmc = "1"
        DmsLookup1.LookupData = ""
        DmsLookup1.LookupFileName = "PARAMETERS"
        DmsLookup1.LookupItemName = "BRANCH.LIST"
        DmsLookup1.Name = "DmsLookup1"
        DmsLookup1.Size = New System.Drawing.Size(216, 24)
        DmsLookup1.Svmc = 0
        DmsLookup1.TabIndex = 4
        DmsLookup1.Value = Nothing
        DmsLookup1.Vmc = 0
        '
        'Label7
        '
        Label7.FlatStyle = FlatStyle.Flat
        Label7.ImageAlign = Nothing
        Label7.Location = New System.Drawing.Point(28, 32)
        Label7.Name = "Label7"
        Label7.Size = New System.Drawing.Size(73, 13)
        Label7.TabIndex = 5
        Label7.Text = "Allowed Access"
        Label7.TextAlign = Nothing
        '
        'tableBranches
        '
        tableBranches.AllowManualSort = False
        tableBranches.AllowMultiSelect = False
        tableBranches.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        tableBranches.Appearance.Options.UseFont = True
        tableBranches.Backcolor = System.Drawing.Color.Empty
        tableBranches.CacheResults = False
        tableBranches.Checked = False
        tableBranches.Cols = 0
        tableBranches.ColumnAutoSize = True
        tableBranches.DmsDataControl = Nothing
        tableBranches.Location = New System.Drawing.Point(140, 32)
        tableBranches.Name = "tableBranches"
        tableBranches.NoRefresh = False
        tableBranches.Size = New System.Drawing.Size(208, 88)
        tableBranches.TabIndex = 3
        tableBranches.TableStyle = DorleVo.DmsTable.Style.DMS6
        '
        'DmsCheckBox1
        '
        DmsCheckBox1.Amc = 17
        DmsCheckBox1.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        DmsCheckBox1.DmsDataControl = Nothing
        DmsCheckBox1.enabled = True
        DmsCheckBox1.FlatStyle = "Flat"
        DmsCheckBox1.Location = New System.Drawing.Point(21, 46)
        DmsCheckBox1.Name = "DmsCheckBox1"
        DmsCheckBox1.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DmsCheckBox1.Properties.Appearance.Options.UseFont = True
        DmsCheckBox1.Properties.Caption = "Direct Posting"
        DmsCheckBox1.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        DmsCheckBox1.RecordName = "Staff"
        DmsCheckBox1.Size = New System.Drawing.Size(136, 19)
        DmsCheckBox1.Svmc = 0
        DmsCheckBox1.TabIndex = 6
        DmsCheckBox1.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        DmsCheckBox1.TextImageRelation = Nothing
        DmsCheckBox1.UseVisualStyleBackColor = False
        DmsCheckBox1.Vmc = 2
        '
        'Label6
        '
        Label6.FlatStyle = FlatStyle.Flat
        Label6.ImageAlign = Nothing
        Label6.Location = New System.Drawing.Point(24, 19)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(73, 13)
        Label6.TabIndex = 0
        Label6.Text = "Privilege Profile"
        Label6.TextAlign = Nothing


        tabAttendance.Controls.Add(GroupControl2)
        tabAttendance.Controls.Add(GroupControl1)
        tabAttendance.Controls.Add(DmsLookup6)
        tabAttendance.Controls.Add(Label25)
        tabAttendance.Controls.Add(DmsTextBox10)
        tabAttendance.Controls.Add(Label24)
        tabAttendance.Controls.Add(DmsTextBox7)
        tabAttendance.Controls.Add(DmsLookup5)
        tabAttendance.Controls.Add(DmsLookup4)
        tabAttendance.Controls.Add(Label16)
        tabAttendance.Controls.Add(Label15)
        tabAttendance.Controls.Add(Label14)
        tabAttendance.Name = "tabAttendance"
        tabAttendance.Size = New System.Drawing.Size(1327, 532)
        tabAttendance.Text = "Personnel"
        '
        'GroupControl2
        '
        GroupControl2.Anchor = AnchorStyles.Top Or AnchorStyles.Left Or AnchorStyles.Right
        GroupControl2.Appearance.BackColor = System.Drawing.Color.AliceBlue
        GroupControl2.Appearance.Options.UseBackColor = True
        GroupControl2.Controls.Add(Label17)
        GroupControl2.Controls.Add(tblStaffManaged)
        GroupControl2.Controls.Add(btnAddStaffManaged)
        GroupControl2.Controls.Add(btnRemoveStaffManaged)
        GroupControl2.Controls.Add(Label18)
        GroupControl2.Controls.Add(tblManagedBy)
        GroupControl2.Controls.Add(btnRemoveManagedBy)
        GroupControl2.Controls.Add(btnAddManagedBy)
        GroupControl2.Location = New System.Drawing.Point(11, 131)
        GroupControl2.Name = "GroupControl2"
        GroupControl2.Padding = New Padding(2)
        GroupControl2.Size = New System.Drawing.Size(1304, 192)
        GroupControl2.TabIndex = 31
        GroupControl2.Text = "Staff Management Info"
        '
        'Label17
        '
        Label17.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Label17.FlatStyle = FlatStyle.Flat
        Label17.ImageAlign = Nothing
        Label17.Location = New System.Drawing.Point(18, 28)
        Label17.Name = "Label17"
        Label17.Size = New System.Drawing.Size(92, 26)
        Label17.TabIndex = 10
        Label17.Text = "Staff Managed by this Staff Member"
        Label17.TextAlign = Nothing
        '
        'tblStaffManaged
        '
        tblStaffManaged.AllowManualSort = False
        tblStaffManaged.AllowMultiSelect = False
        tblStaffManaged.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        tblStaffManaged.Appearance.Options.UseFont = True
        tblStaffManaged.Backcolor = System.Drawing.Color.Empty
        tblStaffManaged.CacheResults = False
        tblStaffManaged.Checked = False
        tblStaffManaged.Cols = 0
        tblStaffManaged.ColumnAutoSize = True
        tblStaffManaged.DmsDataControl = Nothing
        tblStaffManaged.Location = New System.Drawing.Point(130, 30)
        tblStaffManaged.Name = "tblStaffManaged"
        tblStaffManaged.NoRefresh = False
        tblStaffManaged.Size = New System.Drawing.Size(256, 144)
        tblStaffManaged.TabIndex = 11
        tblStaffManaged.TableStyle = DorleVo.DmsTable.Style.DMS6
        '
        'btnAddStaffManaged
        '
        btnAddStaffManaged.Appearance.BackColor = System.Drawing.Color.Transparent
        btnAddStaffManaged.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        btnAddStaffManaged.Appearance.ForeColor = System.Drawing.Color.Black
        btnAddStaffManaged.Appearance.Options.UseBackColor = True
        btnAddStaffManaged.Appearance.Options.UseFont = True
        btnAddStaffManaged.Appearance.Options.UseForeColor = True
        btnAddStaffManaged.DefaultButton = False
        btnAddStaffManaged.DmsDataControl = Nothing
        btnAddStaffManaged.FlatStyle = FlatStyle.Flat
        btnAddStaffManaged.Location = New System.Drawing.Point(402, 31)
        btnAddStaffManaged.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        btnAddStaffManaged.Name = "btnAddStaffManaged"
        btnAddStaffManaged.Size = New System.Drawing.Size(75, 23)
        btnAddStaffManaged.TabIndex = 12
        btnAddStaffManaged.Text = "Add"
        btnAddStaffManaged.UseVisualStyleBackColor = False
        '
        'btnRemoveStaffManaged
        '
        btnRemoveStaffManaged.Appearance.BackColor = System.Drawing.Color.Transparent
        btnRemoveStaffManaged.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        btnRemoveStaffManaged.Appearance.ForeColor = System.Drawing.Color.Black
        btnRemoveStaffManaged.Appearance.Options.UseBackColor = True
        btnRemoveStaffManaged.Appearance.Options.UseFont = True
        btnRemoveStaffManaged.Appearance.Options.UseForeColor = True
        btnRemoveStaffManaged.DefaultButton = False
        btnRemoveStaffManaged.DmsDataControl = Nothing
        btnRemoveStaffManaged.Enabled = False
        btnRemoveStaffManaged.FlatStyle = FlatStyle.Flat
        btnRemoveStaffManaged.Location = New System.Drawing.Point(402, 71)
        btnRemoveStaffManaged.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        btnRemoveStaffManaged.Name = "btnRemoveStaffManaged"
        btnRemoveStaffManaged.Size = New System.Drawing.Size(75, 23)
        btnRemoveStaffManaged.TabIndex = 13
        btnRemoveStaffManaged.Text = "Remove"
        btnRemoveStaffManaged.UseVisualStyleBackColor = False
        '
        'Label18
        '
        Label18.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Label18.FlatStyle = FlatStyle.Flat
        Label18.ImageAlign = Nothing
        Label18.Location = New System.Drawing.Point(567, 30)
        Label18.Name = "Label18"
        Label18.Size = New System.Drawing.Size(92, 26)
        Label18.TabIndex = 14
        Label18.Text = "Managers of this Staff Member"
        Label18.TextAlign = Nothing
        '
        'tblManagedBy
        '
        tblManagedBy.AllowManualSort = False
        tblManagedBy.AllowMultiSelect = False
        tblManagedBy.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    End Sub

End Class
