Partial Class frmStaffRecord
    Inherits TalvoTia.frmDmsBase

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmStaffRecord))
        Dim DmsData1 As DorleVo.clsDmsData = New DorleVo.clsDmsData()

        Me.DmsCheckBox58.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox58.TextImageRelation = Nothing
        Me.DmsCheckBox58.UseVisualStyleBackColor = False
        Me.DmsCheckBox58.Vmc = 0
        Me.Label29.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.Label29.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label29.ImageAlign = Nothing
        Me.Label29.Location = New System.Drawing.Point(13, 117)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(98, 26)
        Me.Label29.TabIndex = 2
        Me.Label29.Text = "%ge of booked time used in calc"
        Me.Label29.TextAlign = Nothing
        Me.Label30.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label30.ImageAlign = Nothing
        Me.Label30.Location = New System.Drawing.Point(13, 60)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(82, 13)
        Me.Label30.TabIndex = 1
        Me.Label30.Text = "Charge Out Rate"
        Me.Label30.TextAlign = Nothing
        Me.Label31.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label31.ImageAlign = Nothing
        Me.Label31.Location = New System.Drawing.Point(13, 31)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(52, 13)
        Me.Label31.TabIndex = 0
        Me.Label31.Text = "Hourly Pay"
        Me.Label31.TextAlign = Nothing
        Me.btnDeleteAbsence.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnDeleteAbsence.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDeleteAbsence.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnDeleteAbsence.Appearance.Options.UseBackColor = True
        Me.btnDeleteAbsence.Appearance.Options.UseFont = True
        Me.btnDeleteAbsence.Appearance.Options.UseForeColor = True
        Me.btnDeleteAbsence.DefaultButton = False
        Me.btnDeleteAbsence.DmsDataControl = Nothing
        Me.btnDeleteAbsence.Enabled = False
        Me.btnDeleteAbsence.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDeleteAbsence.Location = New System.Drawing.Point(363, 405)
        Me.btnDeleteAbsence.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnDeleteAbsence.Name = "btnDeleteAbsence"
        Me.btnDeleteAbsence.Size = New System.Drawing.Size(75, 23)
        Me.btnDeleteAbsence.TabIndex = 22
        Me.btnDeleteAbsence.Text = "Delete"
        Me.btnDeleteAbsence.UseVisualStyleBackColor = False
        Me.btnDelete.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnDelete.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDelete.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnDelete.Appearance.Options.UseBackColor = True
        Me.btnDelete.Appearance.Options.UseFont = True
        Me.btnDelete.Appearance.Options.UseForeColor = True
        Me.btnDelete.DefaultButton = False
        Me.btnDelete.DmsDataControl = Nothing
        Me.btnDelete.Enabled = False
        Me.btnDelete.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDelete.Location = New System.Drawing.Point(687, 405)
        Me.btnDelete.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(95, 45)
        Me.btnDelete.TabIndex = 20
        Me.btnDelete.Text = "Delete"
        Me.btnDelete.UseVisualStyleBackColor = False
        Me.DmsCheckBox59.Amc = 21
        Me.DmsCheckBox59.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox59.DmsDataControl = Nothing
        Me.DmsCheckBox59.enabled = True
        Me.DmsCheckBox59.FlatStyle = "Flat"
        Me.DmsCheckBox59.Location = New System.Drawing.Point(7, 238)
        Me.DmsCheckBox59.Name = "DmsCheckBox59"
        Me.DmsCheckBox59.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox59.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox59.Properties.Caption = "Valeter Only"
        Me.DmsCheckBox59.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox59.RecordName = "Technician"
        Me.DmsCheckBox59.Size = New System.Drawing.Size(142, 19)
        Me.DmsCheckBox59.Svmc = 0
        Me.DmsCheckBox59.TabIndex = 19
        Me.DmsCheckBox59.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox59.TextImageRelation = Nothing
        Me.DmsCheckBox59.UseVisualStyleBackColor = False
        Me.DmsCheckBox59.Vmc = 0
        Me.btnAddSkill.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnAddSkill.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAddSkill.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnAddSkill.Appearance.Options.UseBackColor = True
        Me.btnAddSkill.Appearance.Options.UseFont = True
        Me.btnAddSkill.Appearance.Options.UseForeColor = True
        Me.btnAddSkill.DefaultButton = False
        Me.btnAddSkill.DmsDataControl = Nothing
        Me.btnAddSkill.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAddSkill.Location = New System.Drawing.Point(336, 138)
        Me.btnAddSkill.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnAddSkill.Name = "btnAddSkill"
        Me.btnAddSkill.Size = New System.Drawing.Size(75, 23)
        Me.btnAddSkill.TabIndex = 18
        Me.btnAddSkill.Text = "Add"
        Me.btnAddSkill.UseVisualStyleBackColor = False
        Me.btnAddHolidays.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnAddHolidays.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAddHolidays.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnAddHolidays.Appearance.Options.UseBackColor = True
        Me.btnAddHolidays.Appearance.Options.UseFont = True
        Me.btnAddHolidays.Appearance.Options.UseForeColor = True
        Me.btnAddHolidays.DefaultButton = False
        Me.btnAddHolidays.DmsDataControl = Nothing
        Me.btnAddHolidays.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAddHolidays.Location = New System.Drawing.Point(451, 405)
        Me.btnAddHolidays.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnAddHolidays.Name = "btnAddHolidays"
        Me.btnAddHolidays.Size = New System.Drawing.Size(75, 23)
        Me.btnAddHolidays.TabIndex = 12
        Me.btnAddHolidays.Text = "Add"
        Me.btnAddHolidays.UseVisualStyleBackColor = False
        Me.btnResetTemp.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnResetTemp.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnResetTemp.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnResetTemp.Appearance.Options.UseBackColor = True
        Me.btnResetTemp.Appearance.Options.UseFont = True
        Me.btnResetTemp.Appearance.Options.UseForeColor = True
        Me.btnResetTemp.DefaultButton = False
        Me.btnResetTemp.DmsDataControl = Nothing
        Me.btnResetTemp.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnResetTemp.Location = New System.Drawing.Point(347, 76)
        Me.btnResetTemp.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnResetTemp.Name = "btnResetTemp"
        Me.btnResetTemp.Size = New System.Drawing.Size(64, 24)
        Me.btnResetTemp.TabIndex = 16
        Me.btnResetTemp.Text = "Reset"
        Me.btnResetTemp.UseVisualStyleBackColor = False
        Me.DmsLookup7.AllowCreate = False
        Me.DmsLookup7.Amc = 1
        Me.DmsLookup7.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup7.Appearance.Options.UseFont = True
        Me.DmsLookup7.CacheResults = False
        Me.DmsLookup7.DefaultValue = "1"
        Me.DmsLookup7.Description = Nothing
        Me.DmsLookup7.DmsDataControl = Nothing
        Me.DmsLookup7.DmsRecordName = "Technician"
        Me.DmsLookup7.IsCompany = False
        Me.DmsLookup7.Location = New System.Drawing.Point(126, 75)
        Me.DmsLookup7.LookupAmc = "1"
        Me.DmsLookup7.LookupData = ""
        Me.DmsLookup7.LookupFileName = "PARAMETERS"
        Me.DmsLookup7.LookupItemName = "BRANCH.LIST"
        Me.DmsLookup7.Name = "DmsLookup7"
        Me.DmsLookup7.Size = New System.Drawing.Size(200, 24)
        Me.DmsLookup7.Svmc = 0
        Me.DmsLookup7.TabIndex = 7
        Me.DmsLookup7.Value = Nothing
        Me.DmsLookup7.Vmc = 3
        Me.Label32.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label32.ImageAlign = Nothing
        Me.Label32.Location = New System.Drawing.Point(8, 77)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(88, 13)
        Me.Label32.TabIndex = 14
        Me.Label32.Text = "Temporary Branch"
        Me.Label32.TextAlign = Nothing
        Me.DmsTextBox15.AIPrompt = ""
        Me.DmsTextBox15.Amc = 20
        Me.DmsTextBox15.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox15.Appearance.Options.UseFont = True
        Me.DmsTextBox15.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox15.DmsDataControl = Nothing
        Me.DmsTextBox15.HintText = ""
        Me.DmsTextBox15.IsModified = False
        Me.DmsTextBox15.IsSage = False
        Me.DmsTextBox15.Location = New System.Drawing.Point(126, 206)
        Me.DmsTextBox15.MultiLine = False
        Me.DmsTextBox15.MultiLineSeperator = "ü"
        Me.DmsTextBox15.Name = "DmsTextBox15"
        Me.DmsTextBox15.Password = False
        Me.DmsTextBox15.ReadOnly = False
        Me.DmsTextBox15.RecordName = "Technician"
        Me.DmsTextBox15.SelectionStart = 0
        Me.DmsTextBox15.Size = New System.Drawing.Size(88, 24)
        Me.DmsTextBox15.Svmc = 0
        Me.DmsTextBox15.TabIndex = 13
        Me.DmsTextBox15.Type = DorleVo.DmsTextBox.DataType.Numeric
        Me.DmsTextBox15.Vmc = 0
        Me.DmsTextBox15.WordWrap = False
        Me.Label33.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label33.ImageAlign = Nothing
        Me.Label33.Location = New System.Drawing.Point(8, 208)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(67, 13)
        Me.Label33.TabIndex = 12
        Me.Label33.Text = "Cost Per Hour"
        Me.Label33.TextAlign = Nothing
        Me.tableHolidays.AllowManualSort = False
        Me.tableHolidays.AllowMultiSelect = False
        Me.tableHolidays.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tableHolidays.Appearance.Options.UseFont = True
        Me.tableHolidays.Backcolor = System.Drawing.Color.Empty
        Me.tableHolidays.CacheResults = False
        Me.tableHolidays.Checked = False
        Me.tableHolidays.Cols = 0
        Me.tableHolidays.ColumnAutoSize = True
        Me.tableHolidays.DmsDataControl = Nothing
        Me.tableHolidays.Location = New System.Drawing.Point(126, 299)
        Me.tableHolidays.Name = "tableHolidays"
        Me.tableHolidays.NoRefresh = False
        Me.tableHolidays.Size = New System.Drawing.Size(400, 96)
        Me.tableHolidays.TabIndex = 11
        Me.tableHolidays.TableStyle = DorleVo.DmsTable.Style.UltraFlat
        Me.Label34.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label34.ImageAlign = Nothing
        Me.Label34.Location = New System.Drawing.Point(8, 299)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(41, 13)
        Me.Label34.TabIndex = 10
        Me.Label34.Text = "Absence"
        Me.Label34.TextAlign = Nothing
        Me.DmsTextBox16.AIPrompt = ""
        Me.DmsTextBox16.Amc = 4
        Me.DmsTextBox16.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox16.Appearance.Options.UseFont = True
        Me.DmsTextBox16.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox16.DmsDataControl = Nothing
        Me.DmsTextBox16.HintText = ""
        Me.DmsTextBox16.IsModified = False
        Me.DmsTextBox16.IsSage = False
        Me.DmsTextBox16.Location = New System.Drawing.Point(126, 270)
        Me.DmsTextBox16.MultiLine = False
        Me.DmsTextBox16.MultiLineSeperator = "ü"
        Me.DmsTextBox16.Name = "DmsTextBox16"
        Me.DmsTextBox16.Password = False
        Me.DmsTextBox16.ReadOnly = False
        Me.DmsTextBox16.RecordName = "Technician"
        Me.DmsTextBox16.SelectionStart = 0
        Me.DmsTextBox16.Size = New System.Drawing.Size(56, 24)
        Me.DmsTextBox16.Svmc = 0
        Me.DmsTextBox16.TabIndex = 10
        Me.DmsTextBox16.Type = DorleVo.DmsTextBox.DataType.Numeric
        Me.DmsTextBox16.Vmc = 0
        Me.DmsTextBox16.WordWrap = False
        Me.tableSkills.AllowManualSort = False
        Me.tableSkills.AllowMultiSelect = False
        Me.tableSkills.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tableSkills.Appearance.Options.UseFont = True
        Me.tableSkills.Backcolor = System.Drawing.Color.Empty
        Me.tableSkills.CacheResults = False
        Me.tableSkills.Checked = False
        Me.tableSkills.Cols = 0
        Me.tableSkills.ColumnAutoSize = True
        Me.tableSkills.DmsDataControl = Nothing
        Me.tableSkills.Location = New System.Drawing.Point(126, 137)
        Me.tableSkills.Name = "tableSkills"
        Me.tableSkills.NoRefresh = False
        Me.tableSkills.Size = New System.Drawing.Size(200, 56)
        Me.tableSkills.TabIndex = 9
        Me.tableSkills.TableStyle = DorleVo.DmsTable.Style.UltraFlat
        Me.DmsTextBox17.AIPrompt = ""
        Me.DmsTextBox17.Amc = 2
        Me.DmsTextBox17.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox17.Appearance.Options.UseFont = True
        Me.DmsTextBox17.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox17.DmsDataControl = Nothing
        Me.DmsTextBox17.HintText = ""
        Me.DmsTextBox17.IsModified = False
        Me.DmsTextBox17.IsSage = False
        Me.DmsTextBox17.Location = New System.Drawing.Point(126, 107)
        Me.DmsTextBox17.MultiLine = False
        Me.DmsTextBox17.MultiLineSeperator = "ü"
        Me.DmsTextBox17.Name = "DmsTextBox17"
        Me.DmsTextBox17.Password = False
        Me.DmsTextBox17.ReadOnly = False
        Me.DmsTextBox17.RecordName = "Technician"
        Me.DmsTextBox17.SelectionStart = 0
        Me.DmsTextBox17.Size = New System.Drawing.Size(56, 24)
        Me.DmsTextBox17.Svmc = 0
        Me.DmsTextBox17.TabIndex = 8
        Me.DmsTextBox17.Type = DorleVo.DmsTextBox.DataType.Time
        Me.DmsTextBox17.Vmc = 0
        Me.DmsTextBox17.WordWrap = False
        Me.DmsLookup8.AllowCreate = False
        Me.DmsLookup8.Amc = 1
        Me.DmsLookup8.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup8.Appearance.Options.UseFont = True
        Me.DmsLookup8.CacheResults = False
        Me.DmsLookup8.DefaultValue = "1"
        Me.DmsLookup8.Description = Nothing
        Me.DmsLookup8.DmsDataControl = Nothing
        Me.DmsLookup8.DmsRecordName = "Technician"
        Me.DmsLookup8.IsCompany = False
        Me.DmsLookup8.Location = New System.Drawing.Point(126, 44)
        Me.DmsLookup8.LookupAmc = "1"
        Me.DmsLookup8.LookupData = ""
        Me.DmsLookup8.LookupFileName = "PARAMETERS"
        Me.DmsLookup8.LookupItemName = "BRANCH.LIST"
        Me.DmsLookup8.Name = "DmsLookup8"
        Me.DmsLookup8.Size = New System.Drawing.Size(284, 24)
        Me.DmsLookup8.Svmc = 0
        Me.DmsLookup8.TabIndex = 6
        Me.DmsLookup8.Value = Nothing
        Me.DmsLookup8.Vmc = 1
        Me.DmsTextBox18.AIPrompt = ""
        Me.DmsTextBox18.Amc = 1
        Me.DmsTextBox18.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox18.Appearance.Options.UseFont = True
        Me.DmsTextBox18.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox18.DmsDataControl = Nothing
        Me.DmsTextBox18.HintText = ""
        Me.DmsTextBox18.IsModified = False
        Me.DmsTextBox18.IsSage = False
        Me.DmsTextBox18.Location = New System.Drawing.Point(126, 16)
        Me.DmsTextBox18.MultiLine = False
        Me.DmsTextBox18.MultiLineSeperator = "ü"
        Me.DmsTextBox18.Name = "DmsTextBox18"
        Me.DmsTextBox18.Password = False
        Me.DmsTextBox18.ReadOnly = False
        Me.DmsTextBox18.RecordName = "Technician"
        Me.DmsTextBox18.SelectionStart = 0
        Me.DmsTextBox18.Size = New System.Drawing.Size(284, 24)
        Me.DmsTextBox18.Svmc = 0
        Me.DmsTextBox18.TabIndex = 5
        Me.DmsTextBox18.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox18.Vmc = 2
        Me.DmsTextBox18.WordWrap = False
        Me.Label35.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label35.ImageAlign = Nothing
        Me.Label35.Location = New System.Drawing.Point(8, 46)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(33, 13)
        Me.Label35.TabIndex = 4
        Me.Label35.Text = "Branch"
        Me.Label35.TextAlign = Nothing
        Me.Label36.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label36.ImageAlign = Nothing
        Me.Label36.Location = New System.Drawing.Point(8, 271)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(60, 13)
        Me.Label36.TabIndex = 3
        Me.Label36.Text = "Efficiency %"
        Me.Label36.TextAlign = Nothing
        Me.Label37.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label37.ImageAlign = Nothing
        Me.Label37.Location = New System.Drawing.Point(8, 137)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(22, 13)
        Me.Label37.TabIndex = 2
        Me.Label37.Text = "Skills"
        Me.Label37.TextAlign = Nothing
        Me.Label38.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label38.ImageAlign = Nothing
        Me.Label38.Location = New System.Drawing.Point(8, 106)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(22, 13)
        Me.Label38.TabIndex = 1
        Me.Label38.Text = "Shift"
        Me.Label38.TextAlign = Nothing
        Me.Label39.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label39.ImageAlign = Nothing
        Me.Label39.Location = New System.Drawing.Point(8, 16)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(27, 13)
        Me.Label39.TabIndex = 0
        Me.Label39.Text = "Name"
        Me.Label39.TextAlign = Nothing
        Me.btnSave.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnSave.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSave.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnSave.Appearance.Options.UseBackColor = True
        Me.btnSave.Appearance.Options.UseFont = True
        Me.btnSave.Appearance.Options.UseForeColor = True
        Me.btnSave.DefaultButton = False
        Me.btnSave.DmsDataControl = Nothing
        Me.btnSave.Enabled = False
        Me.btnSave.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSave.Location = New System.Drawing.Point(823, 405)
        Me.btnSave.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(95, 45)
        Me.btnSave.TabIndex = 5
        Me.btnSave.Text = "Update"
        Me.btnSave.UseVisualStyleBackColor = False
        Me.tabEmailSignature.Appearance.PageClient.BackColor = System.Drawing.SystemColors.Control
        Me.tabEmailSignature.Appearance.PageClient.Options.UseBackColor = True
        Me.tabEmailSignature.Controls.Add(Me.Label26)
        Me.tabEmailSignature.Controls.Add(Me.DmsTextBox11)
        Me.tabEmailSignature.Name = "tabEmailSignature"
        Me.tabEmailSignature.Padding = New System.Windows.Forms.Padding(3)
        Me.tabEmailSignature.Size = New System.Drawing.Size(1327, 532)
        Me.tabEmailSignature.Text = "Email Signature"
        Me.Label26.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label26.ImageAlign = Nothing
        Me.Label26.Location = New System.Drawing.Point(16, 23)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(77, 13)
        Me.Label26.TabIndex = 1
        Me.Label26.Text = "Email Signature:"
        Me.Label26.TextAlign = Nothing
        Me.DmsTextBox11.AIPrompt = ""
        Me.DmsTextBox11.Amc = 4
        Me.DmsTextBox11.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox11.Appearance.Options.UseFont = True
        Me.DmsTextBox11.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox11.DmsDataControl = Nothing
        Me.DmsTextBox11.HintText = ""
        Me.DmsTextBox11.IsModified = False
        Me.DmsTextBox11.IsSage = False
        Me.DmsTextBox11.Location = New System.Drawing.Point(109, 23)
        Me.DmsTextBox11.MultiLine = True
        Me.DmsTextBox11.MultiLineSeperator = "ü"
        Me.DmsTextBox11.Name = "DmsTextBox11"
        Me.DmsTextBox11.Password = False
        Me.DmsTextBox11.ReadOnly = False
        Me.DmsTextBox11.RecordName = "Staff"
        Me.DmsTextBox11.SelectionStart = 0
        Me.DmsTextBox11.Size = New System.Drawing.Size(477, 219)
        Me.DmsTextBox11.Svmc = 0
        Me.DmsTextBox11.TabIndex = 0
        Me.DmsTextBox11.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox11.Vmc = 6
        Me.DmsTextBox11.WordWrap = False
        Me.XtraTabPage1.Controls.Add(Me.StaffAuditRecordReport)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(1327, 532)
        Me.XtraTabPage1.Text = "Audit"
        Me.StaffAuditRecordReport.AllowColumnMove = True
        Me.StaffAuditRecordReport.AllowSort = True
        Me.StaffAuditRecordReport.AllowUpdate = False
        Me.StaffAuditRecordReport.AllowUpdateOnBlur = False
        Me.StaffAuditRecordReport.AlternatingRows = False
        Me.StaffAuditRecordReport.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.StaffAuditRecordReport.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StaffAuditRecordReport.Appearance.Options.UseBorderColor = True
        Me.StaffAuditRecordReport.Appearance.Options.UseFont = True
        Me.StaffAuditRecordReport.AutoFilter = True
        Me.StaffAuditRecordReport.CacheResults = False
        Me.StaffAuditRecordReport.CaptionHeight = 0
        Me.StaffAuditRecordReport.CollapseColor = System.Drawing.Color.Empty
        Me.StaffAuditRecordReport.ComboBoxSource = Nothing
        Me.StaffAuditRecordReport.Cursor = System.Windows.Forms.Cursors.Default
        Me.StaffAuditRecordReport.DataMember = ""
        Me.StaffAuditRecordReport.DataSource = Nothing
        Me.StaffAuditRecordReport.DataView = Nothing
        Me.StaffAuditRecordReport.DisableDefaultRightClick = False
        DmsData1.NoEvents = False
        DmsData1.OperatingSilent = False
        DmsData1.SessionId = Nothing
        Me.StaffAuditRecordReport.DmsDataControl = DmsData1
        Me.StaffAuditRecordReport.ExpandColor = System.Drawing.Color.Empty
        Me.StaffAuditRecordReport.ExportInProgress = False
        Me.StaffAuditRecordReport.FetchRowStyles = False
        Me.StaffAuditRecordReport.FilterBar = False
        Me.StaffAuditRecordReport.GroupBar = False
        Me.StaffAuditRecordReport.GroupByCaption = Nothing
        Me.StaffAuditRecordReport.GroupSummary = DorleVo.DmsReport.GroupFooterMode.Standard
        Me.StaffAuditRecordReport.Heading = Nothing
        Me.StaffAuditRecordReport.Location = New System.Drawing.Point(23, 43)
        Me.StaffAuditRecordReport.LookupDataSource = Nothing
        Me.StaffAuditRecordReport.MainViewStyle = DorleVo.DmsReport.ViewStyles.BandedView
        Me.StaffAuditRecordReport.MarqueeStyle = Nothing
        Me.StaffAuditRecordReport.MultiSelect = False
        Me.StaffAuditRecordReport.Name = "StaffAuditRecordReport"
        Me.StaffAuditRecordReport.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.StaffAuditRecordReport.ScrollTrack = False
        Me.StaffAuditRecordReport.ShowSelectedCell = True
        Me.StaffAuditRecordReport.Size = New System.Drawing.Size(400, 200)
        Me.StaffAuditRecordReport.SourceDataView = Nothing
        Me.StaffAuditRecordReport.TabIndex = 0
        Me.StaffAuditRecordReport.ToolTipController = Nothing
        Me.StaffAuditRecordReport.WrapCellPointer = False
        Me.btnNew.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnNew.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNew.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnNew.Appearance.Options.UseBackColor = True
        Me.btnNew.Appearance.Options.UseFont = True
        Me.btnNew.Appearance.Options.UseForeColor = True
        Me.btnNew.DefaultButton = False
        Me.btnNew.DmsDataControl = Nothing
        Me.btnNew.Enabled = False
        Me.btnNew.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnNew.Location = New System.Drawing.Point(560, 111)
        Me.btnNew.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnNew.Name = "btnNew"
        Me.btnNew.Size = New System.Drawing.Size(75, 23)
        Me.btnNew.TabIndex = 4
        Me.btnNew.Text = "New"
        Me.btnNew.UseVisualStyleBackColor = False
        Me.btnNew.Visible = False
        Me.txtStaffNo2.AllowCreate = False
        Me.txtStaffNo2.Amc = 1
        Me.txtStaffNo2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtStaffNo2.Appearance.Options.UseFont = True
        Me.txtStaffNo2.CacheResults = False
        Me.txtStaffNo2.DefaultValue = Nothing
        Me.txtStaffNo2.Description = Nothing
        Me.txtStaffNo2.DmsDataControl = Nothing
        Me.txtStaffNo2.DmsRecordName = "StaffNo"
        Me.txtStaffNo2.IsCompany = False
        Me.txtStaffNo2.Location = New System.Drawing.Point(195, 110)
        Me.txtStaffNo2.LookupAmc = "1"
        Me.txtStaffNo2.LookupData = ""
        Me.txtStaffNo2.LookupFileName = "PROFILE.TABLES"
        Me.txtStaffNo2.LookupItemName = "6"
        Me.txtStaffNo2.Name = "txtStaffNo2"
        Me.txtStaffNo2.Size = New System.Drawing.Size(240, 24)
        Me.txtStaffNo2.Svmc = 0
        Me.txtStaffNo2.TabIndex = 2
        Me.txtStaffNo2.Value = Nothing
        Me.txtStaffNo2.Vmc = 0
        Me.DmsButton2.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.DmsButton2.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.DmsButton2.Appearance.ForeColor = System.Drawing.Color.Black
        Me.DmsButton2.Appearance.Options.UseBackColor = True
        Me.DmsButton2.Appearance.Options.UseBorderColor = True
        Me.DmsButton2.Appearance.Options.UseForeColor = True
        Me.DmsButton2.Appearance.Options.UseTextOptions = True
        Me.DmsButton2.AppearanceHovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.DmsButton2.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.DmsButton2.AppearanceHovered.Options.UseBackColor = True
        Me.DmsButton2.AppearanceHovered.Options.UseForeColor = True
        Me.DmsButton2.DefaultButton = False
        Me.DmsButton2.DmsDataControl = Nothing
        Me.DmsButton2.Location = New System.Drawing.Point(21, 142)
        Me.DmsButton2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.DmsButton2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.DmsButton2.Name = "DmsButton2"
        Me.DmsButton2.Size = New System.Drawing.Size(87, 23)
        Me.DmsButton2.TabIndex = 10
        Me.DmsButton2.Text = "Copy Privileges"
        Me.DmsButton2.UseVisualStyleBackColor = False
        'frmStaffRecord
        Me.AcceptButton = Me.btnLoadSave
        Me.Appearance.BackColor = System.Drawing.Color.AliceBlue
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(1356, 716)
        Me.Controls.Add(Me.RibbonControl1)
        Me.Controls.Add(Me.txtStaffNo2)
        Me.Controls.Add(Me.btnNew)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.btnLoadSave)
        Me.Controls.Add(Me.txtStaffNo)
        Me.Controls.Add(Me.Label1)
        Me.IconOptions.Icon = CType(resources.GetObject("frmStaffRecord.IconOptions.Icon"), System.Drawing.Icon)
        Me.IconOptions.SvgImage = CType(resources.GetObject("frmStaffRecord.IconOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "frmStaffRecord"
        Me.Text = "Staff Records [BR: 0 CO: ]"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Controls.SetChildIndex(Me.Label1, 0)
        Me.Controls.SetChildIndex(Me.txtStaffNo, 0)
        Me.Controls.SetChildIndex(Me.btnLoadSave, 0)
        Me.Controls.SetChildIndex(Me.TabControl1, 0)
        Me.Controls.SetChildIndex(Me.btnNew, 0)
        Me.Controls.SetChildIndex(Me.txtStaffNo2, 0)
        Me.Controls.SetChildIndex(Me.RibbonControl1, 0)
        CType(Me.TabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.tabBasic.ResumeLayout(False)
        Me.tabBasic.PerformLayout()
        Me.tabSalesDept.ResumeLayout(False)
        Me.tabSalesDept.PerformLayout()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        Me.GroupControl3.PerformLayout()
        Me.tabLeaving.ResumeLayout(False)
        Me.tabLeaving.PerformLayout()
        CType(Me.GroupBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.tabPrivileges.ResumeLayout(False)
        Me.tabPrivileges.PerformLayout()
        CType(Me.DmsCheckBox57.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TabControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl2.ResumeLayout(False)
        Me.General.ResumeLayout(False)
        CType(Me.DiscountCheckBox.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckExport.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabSales.ResumeLayout(False)
        Me.tabSales.PerformLayout()
        CType(Me.lblDiscountAuthority.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RegisterAccessoryCheckbox.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NoVehicleValuationCheckbox.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox55.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox42.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox41.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox39.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox38.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox35.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox33.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox9.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox8.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox7.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabWorkshop.ResumeLayout(False)
        CType(Me.cbCantCreditPartsOnJob.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox63.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox40.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox37.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox32.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox20.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox19.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox18.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox17.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabRetail.ResumeLayout(False)
        CType(Me.DmsCheckBox5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabMarketing.ResumeLayout(False)
        CType(Me.DmsCheckBox36.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox24.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox23.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox22.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox21.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabParts.ResumeLayout(False)
        Me.tabParts.PerformLayout()
        CType(Me.DmsCheckBox56.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox16.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox15.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox14.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox13.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox12.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox11.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox10.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabAccounts.ResumeLayout(False)
        CType(Me.TabControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl3.ResumeLayout(False)
        Me.tabAcctSl.ResumeLayout(False)
        CType(Me.DmsCheckBox49.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox48.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox47.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox46.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox45.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox44.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox43.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox25.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabAcctPl.ResumeLayout(False)
        CType(Me.DmsCheckBox50.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox51.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox52.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox53.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox54.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox26.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabAcctOther.ResumeLayout(False)
        CType(Me.DmsCheckBox66.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox34.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox29.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox28.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox27.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabGeneralManager.ResumeLayout(False)
        CType(Me.DmsCheckBox65.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox31.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox30.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabPO.ResumeLayout(False)
        Me.tabPO.PerformLayout()
        Me.tabGarsatro.ResumeLayout(False)
        Me.tabGarsatro.PerformLayout()
        Me.tabHire.ResumeLayout(False)
        CType(Me.RatesTableCheckbox.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox62.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox61.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox60.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabUtilities.ResumeLayout(False)
        CType(Me.DmsCheckBox64.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.DmsCheckBox1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabAttendance.ResumeLayout(False)
        Me.tabAttendance.PerformLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        Me.tabTechnician.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.DmsDaySelector, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DmsDaySelector.ResumeLayout(False)
        CType(Me.ChkSunday.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkSaturday.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkFriday.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkThursday.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkWednesday.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkTuesday.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkMonday.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpBonus, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpBonus.ResumeLayout(False)
        Me.grpBonus.PerformLayout()
        CType(Me.DmsCheckBox58.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox59.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabEmailSignature.ResumeLayout(False)
        Me.tabEmailSignature.PerformLayout()
        Me.XtraTabPage1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
