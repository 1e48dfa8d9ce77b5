Partial Class frmStaffRecord
    Inherits TalvoTia.frmDmsBase

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Me.tblManagedBy.Appearance.Options.UseFont = True
        Me.tblManagedBy.Backcolor = System.Drawing.Color.Empty
        Me.tblManagedBy.CacheResults = False
        Me.tblManagedBy.Checked = False
        Me.tblManagedBy.Cols = 0
        Me.tblManagedBy.ColumnAutoSize = True
        Me.tblManagedBy.DmsDataControl = Nothing
        Me.tblManagedBy.Location = New System.Drawing.Point(679, 30)
        Me.tblManagedBy.Name = "tblManagedBy"
        Me.tblManagedBy.NoRefresh = False
        Me.tblManagedBy.Size = New System.Drawing.Size(256, 144)
        Me.tblManagedBy.TabIndex = 15
        Me.tblManagedBy.TableStyle = DorleVo.DmsTable.Style.Table
        '
        'btnRemoveManagedBy
        '
        Me.btnRemoveManagedBy.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnRemoveManagedBy.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRemoveManagedBy.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnRemoveManagedBy.Appearance.Options.UseBackColor = True
        Me.btnRemoveManagedBy.Appearance.Options.UseFont = True
        Me.btnRemoveManagedBy.Appearance.Options.UseForeColor = True
        Me.btnRemoveManagedBy.DefaultButton = False
        Me.btnRemoveManagedBy.DmsDataControl = Nothing
        Me.btnRemoveManagedBy.Enabled = False
        Me.btnRemoveManagedBy.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnRemoveManagedBy.Location = New System.Drawing.Point(951, 70)
        Me.btnRemoveManagedBy.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnRemoveManagedBy.Name = "btnRemoveManagedBy"
        Me.btnRemoveManagedBy.Size = New System.Drawing.Size(75, 24)
        Me.btnRemoveManagedBy.TabIndex = 17
        Me.btnRemoveManagedBy.Text = "Remove"
        Me.btnRemoveManagedBy.UseVisualStyleBackColor = False
        '
        'btnAddManagedBy
        '
        Me.btnAddManagedBy.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnAddManagedBy.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAddManagedBy.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnAddManagedBy.Appearance.Options.UseBackColor = True
        Me.btnAddManagedBy.Appearance.Options.UseFont = True
        Me.btnAddManagedBy.Appearance.Options.UseForeColor = True
        Me.btnAddManagedBy.DefaultButton = False
        Me.btnAddManagedBy.DmsDataControl = Nothing
        Me.btnAddManagedBy.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAddManagedBy.Location = New System.Drawing.Point(951, 30)
        Me.btnAddManagedBy.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnAddManagedBy.Name = "btnAddManagedBy"
        Me.btnAddManagedBy.Size = New System.Drawing.Size(75, 24)
        Me.btnAddManagedBy.TabIndex = 16
        Me.btnAddManagedBy.Text = "Add"
        Me.btnAddManagedBy.UseVisualStyleBackColor = False
        '
        'GroupControl1
        '
        Me.GroupControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right) _
                    , System.Windows.Forms.AnchorStyles)
        Me.GroupControl1.Appearance.BackColor = System.Drawing.Color.AliceBlue
        Me.GroupControl1.Appearance.Options.UseBackColor = True
        Me.GroupControl1.Controls.Add(Me.btnRemoveFromTeam)
        Me.GroupControl1.Controls.Add(Me.btnCreateTeam)
        Me.GroupControl1.Controls.Add(Me.LabelControl1)
        Me.GroupControl1.Controls.Add(Me.btnRemoveTeamMember)
        Me.GroupControl1.Controls.Add(Me.tblTeams)
        Me.GroupControl1.Controls.Add(Me.btnAddTeamMember)
        Me.GroupControl1.Controls.Add(Me.btnAddToTeam)
        Me.GroupControl1.Controls.Add(Me.tblTeamMembers)
        Me.GroupControl1.Controls.Add(Me.btnDeleteTeam)
        Me.GroupControl1.Controls.Add(Me.lblTeamMembers)
        Me.GroupControl1.Location = New System.Drawing.Point(11, 331)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupControl1.Size = New System.Drawing.Size(1304, 192)
        Me.GroupControl1.TabIndex = 30
        Me.GroupControl1.Text = "Team Info"
        '
        'btnRemoveFromTeam
        '
        Me.btnRemoveFromTeam.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnRemoveFromTeam.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRemoveFromTeam.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnRemoveFromTeam.Appearance.Options.UseBackColor = True
        Me.btnRemoveFromTeam.Appearance.Options.UseFont = True
        Me.btnRemoveFromTeam.Appearance.Options.UseForeColor = True
        Me.btnRemoveFromTeam.DefaultButton = False
        Me.btnRemoveFromTeam.DmsDataControl = Nothing
        Me.btnRemoveFromTeam.Enabled = False
        Me.btnRemoveFromTeam.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnRemoveFromTeam.Location = New System.Drawing.Point(402, 111)
        Me.btnRemoveFromTeam.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnRemoveFromTeam.Name = "btnRemoveFromTeam"
        Me.btnRemoveFromTeam.Size = New System.Drawing.Size(86, 23)
        Me.btnRemoveFromTeam.TabIndex = 31
        Me.btnRemoveFromTeam.Text = "Leave Team"
        Me.btnRemoveFromTeam.UseVisualStyleBackColor = False
        '
        'btnCreateTeam
        '
        Me.btnCreateTeam.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnCreateTeam.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCreateTeam.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnCreateTeam.Appearance.Options.UseBackColor = True
        Me.btnCreateTeam.Appearance.Options.UseFont = True
        Me.btnCreateTeam.Appearance.Options.UseForeColor = True
        Me.btnCreateTeam.DefaultButton = False
        Me.btnCreateTeam.DmsDataControl = Nothing
        Me.btnCreateTeam.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCreateTeam.Location = New System.Drawing.Point(402, 33)
        Me.btnCreateTeam.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnCreateTeam.Name = "btnCreateTeam"
        Me.btnCreateTeam.Size = New System.Drawing.Size(86, 23)
        Me.btnCreateTeam.TabIndex = 30
        Me.btnCreateTeam.Text = "Create New"
        Me.btnCreateTeam.UseVisualStyleBackColor = False
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(18, 33)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(88, 13)
        Me.LabelControl1.TabIndex = 22
        Me.LabelControl1.Text = "Belonging to Team"
        '
        'btnRemoveTeamMember
        '
        Me.btnRemoveTeamMember.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnRemoveTeamMember.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRemoveTeamMember.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnRemoveTeamMember.Appearance.Options.UseBackColor = True
        Me.btnRemoveTeamMember.Appearance.Options.UseFont = True
        Me.btnRemoveTeamMember.Appearance.Options.UseForeColor = True
        Me.btnRemoveTeamMember.DefaultButton = False
        Me.btnRemoveTeamMember.DmsDataControl = Nothing
        Me.btnRemoveTeamMember.Enabled = False
        Me.btnRemoveTeamMember.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnRemoveTeamMember.Location = New System.Drawing.Point(951, 73)
        Me.btnRemoveTeamMember.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnRemoveTeamMember.Name = "btnRemoveTeamMember"
        Me.btnRemoveTeamMember.Size = New System.Drawing.Size(75, 23)
        Me.btnRemoveTeamMember.TabIndex = 29
        Me.btnRemoveTeamMember.Text = "Remove"
        Me.btnRemoveTeamMember.UseVisualStyleBackColor = False
        '
        'tblTeams
        '
        Me.tblTeams.AllowManualSort = False
        Me.tblTeams.AllowMultiSelect = False
        Me.tblTeams.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblTeams.Appearance.Options.UseFont = True
        Me.tblTeams.Backcolor = System.Drawing.Color.Empty
        Me.tblTeams.CacheResults = False
        Me.tblTeams.Checked = False
        Me.tblTeams.Cols = 0
        Me.tblTeams.ColumnAutoSize = True
        Me.tblTeams.DmsDataControl = Nothing
        Me.tblTeams.Location = New System.Drawing.Point(130, 33)
        Me.tblTeams.Name = "tblTeams"
        Me.tblTeams.NoRefresh = False
        Me.tblTeams.Size = New System.Drawing.Size(256, 144)
        Me.tblTeams.TabIndex = 23
        Me.tblTeams.TableStyle = DorleVo.DmsTable.Style.Table
        '
        'btnAddTeamMember
        '
        Me.btnAddTeamMember.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnAddTeamMember.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAddTeamMember.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnAddTeamMember.Appearance.Options.UseBackColor = True
        Me.btnAddTeamMember.Appearance.Options.UseFont = True
        Me.btnAddTeamMember.Appearance.Options.UseForeColor = True
        Me.btnAddTeamMember.DefaultButton = False
        Me.btnAddTeamMember.DmsDataControl = Nothing
        Me.btnAddTeamMember.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAddTeamMember.Location = New System.Drawing.Point(951, 33)
        Me.btnAddTeamMember.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnAddTeamMember.Name = "btnAddTeamMember"
        Me.btnAddTeamMember.Size = New System.Drawing.Size(75, 23)
        Me.btnAddTeamMember.TabIndex = 28
        Me.btnAddTeamMember.Text = "Add"
        Me.btnAddTeamMember.UseVisualStyleBackColor = False
        '
        'btnAddToTeam
        '
        Me.btnAddToTeam.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnAddToTeam.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAddToTeam.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnAddToTeam.Appearance.Options.UseBackColor = True
        Me.btnAddToTeam.Appearance.Options.UseFont = True
        Me.btnAddToTeam.Appearance.Options.UseForeColor = True
        Me.btnAddToTeam.DefaultButton = False
        Me.btnAddToTeam.DmsDataControl = Nothing
        Me.btnAddToTeam.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAddToTeam.Location = New System.Drawing.Point(402, 73)
        Me.btnAddToTeam.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnAddToTeam.Name = "btnAddToTeam"
        Me.btnAddToTeam.Size = New System.Drawing.Size(86, 23)
        Me.btnAddToTeam.TabIndex = 24
        Me.btnAddToTeam.Text = "Add To Team"
        Me.btnAddToTeam.UseVisualStyleBackColor = False
        '
        'tblTeamMembers
        '
        Me.tblTeamMembers.AllowManualSort = False
        Me.tblTeamMembers.AllowMultiSelect = False
        Me.tblTeamMembers.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblTeamMembers.Appearance.Options.UseFont = True
        Me.tblTeamMembers.Backcolor = System.Drawing.Color.Empty
        Me.tblTeamMembers.CacheResults = False
        Me.tblTeamMembers.Checked = False
        Me.tblTeamMembers.Cols = 0
        Me.tblTeamMembers.ColumnAutoSize = True
        Me.tblTeamMembers.DmsDataControl = Nothing
        Me.tblTeamMembers.Location = New System.Drawing.Point(679, 33)
        Me.tblTeamMembers.Name = "tblTeamMembers"
        Me.tblTeamMembers.NoRefresh = False
        Me.tblTeamMembers.Size = New System.Drawing.Size(256, 144)
        Me.tblTeamMembers.TabIndex = 27
        Me.tblTeamMembers.TableStyle = DorleVo.DmsTable.Style.Table
        '
        'btnDeleteTeam
        '
        Me.btnDeleteTeam.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnDeleteTeam.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDeleteTeam.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnDeleteTeam.Appearance.Options.UseBackColor = True
        Me.btnDeleteTeam.Appearance.Options.UseFont = True
        Me.btnDeleteTeam.Appearance.Options.UseForeColor = True
        Me.btnDeleteTeam.DefaultButton = False
        Me.btnDeleteTeam.DmsDataControl = Nothing
        Me.btnDeleteTeam.Enabled = False
        Me.btnDeleteTeam.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDeleteTeam.Location = New System.Drawing.Point(402, 150)
        Me.btnDeleteTeam.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnDeleteTeam.Name = "btnDeleteTeam"
        Me.btnDeleteTeam.Size = New System.Drawing.Size(86, 23)
        Me.btnDeleteTeam.TabIndex = 25
        Me.btnDeleteTeam.Text = "Delete Team"
        Me.btnDeleteTeam.UseVisualStyleBackColor = False
        '
        'lblTeamMembers
        '
        Me.lblTeamMembers.Location = New System.Drawing.Point(567, 33)
        Me.lblTeamMembers.Name = "lblTeamMembers"
        Me.lblTeamMembers.Size = New System.Drawing.Size(88, 13)
        Me.lblTeamMembers.TabIndex = 26
        Me.lblTeamMembers.Text = "Members of Team "
        '
        'DmsLookup6
        '
        Me.DmsLookup6.AllowCreate = True
        Me.DmsLookup6.Amc = 60
        Me.DmsLookup6.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup6.Appearance.Options.UseFont = True
        Me.DmsLookup6.CacheResults = False
        Me.DmsLookup6.DefaultValue = "1"
        Me.DmsLookup6.Description = Nothing
        Me.DmsLookup6.DmsDataControl = Nothing
        Me.DmsLookup6.DmsRecordName = "Staff"
        Me.DmsLookup6.IsCompany = False
        Me.DmsLookup6.Location = New System.Drawing.Point(136, 56)
        Me.DmsLookup6.LookupAmc = "1"
        Me.DmsLookup6.LookupData = ""
        Me.DmsLookup6.LookupFileName = "PROFILE.TABLES"
        Me.DmsLookup6.LookupItemName = "PAYROLL.TYPES"
        Me.DmsLookup6.Name = "DmsLookup6"
        Me.DmsLookup6.Size = New System.Drawing.Size(261, 24)
        Me.DmsLookup6.Svmc = 0
        Me.DmsLookup6.TabIndex = 21
        Me.DmsLookup6.Value = Nothing
        Me.DmsLookup6.Vmc = 0
        '
        'Label25
        '
        Me.Label25.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.Label25.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label25.ImageAlign = Nothing
        Me.Label25.Location = New System.Drawing.Point(24, 53)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(80, 26)
        Me.Label25.TabIndex = 20
        Me.Label25.Text = "Payment Type for Basic Pay"
        Me.Label25.TextAlign = Nothing
        '
        'DmsTextBox10
        '
        Me.DmsTextBox10.AIPrompt = ""
        Me.DmsTextBox10.Amc = 59
        Me.DmsTextBox10.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox10.Appearance.Options.UseFont = True
        Me.DmsTextBox10.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox10.DmsDataControl = Nothing
        Me.DmsTextBox10.HintText = ""
        Me.DmsTextBox10.IsModified = False
        Me.DmsTextBox10.IsSage = False
        Me.DmsTextBox10.Location = New System.Drawing.Point(136, 26)
        Me.DmsTextBox10.MultiLine = False
        Me.DmsTextBox10.MultiLineSeperator = "ü"
        Me.DmsTextBox10.Name = "DmsTextBox10"
        Me.DmsTextBox10.Password = False
        Me.DmsTextBox10.ReadOnly = False
        Me.DmsTextBox10.RecordName = "Staff"
        Me.DmsTextBox10.SelectionStart = CType(0, Object)
        Me.DmsTextBox10.Size = New System.Drawing.Size(112, 24)
        Me.DmsTextBox10.Svmc = 0
        Me.DmsTextBox10.TabIndex = 19
        Me.DmsTextBox10.Type = DorleVo.DmsTextBox.DataType.Normal
        Me.DmsTextBox10.Vmc = 0
        Me.DmsTextBox10.WordWrap = False
        '
        'Label24
        '
        Me.Label24.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label24.ImageAlign = Nothing
        Me.Label24.Location = New System.Drawing.Point(24, 26)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(48, 13)
        Me.Label24.TabIndex = 18
        Me.Label24.Text = "Payroll No"
        Me.Label24.TextAlign = Nothing
        '
        'DmsTextBox7
        '
        Me.DmsTextBox7.AIPrompt = ""
        Me.DmsTextBox7.Amc = 53
        Me.DmsTextBox7.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox7.Appearance.Options.UseFont = True
        Me.DmsTextBox7.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox7.DmsDataControl = Nothing
        Me.DmsTextBox7.HintText = ""
        Me.DmsTextBox7.IsModified = False
        Me.DmsTextBox7.IsSage = False
        Me.DmsTextBox7.Location = New System.Drawing.Point(136, 91)
        Me.DmsTextBox7.MultiLine = False
        Me.DmsTextBox7.MultiLineSeperator = "ü"
        Me.DmsTextBox7.Name = "DmsTextBox7"
        Me.DmsTextBox7.Password = False
        Me.DmsTextBox7.ReadOnly = False
        Me.DmsTextBox7.RecordName = "Staff"
        Me.DmsTextBox7.SelectionStart = CType(0, Object)
        Me.DmsTextBox7.Size = New System.Drawing.Size(62, 24)
        Me.DmsTextBox7.Svmc = 0
        Me.DmsTextBox7.TabIndex = 5
        Me.DmsTextBox7.Type = DorleVo.DmsTextBox.DataType.Normal
        Me.DmsTextBox7.Vmc = 0
        Me.DmsTextBox7.WordWrap = False
        '
        'DmsLookup5
        '
        Me.DmsLookup5.AllowCreate = True
        Me.DmsLookup5.Amc = 52
        Me.DmsLookup5.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup5.Appearance.Options.UseFont = True
        Me.DmsLookup5.CacheResults = False
        Me.DmsLookup5.DefaultValue = "1"
        Me.DmsLookup5.Description = Nothing
        Me.DmsLookup5.DmsDataControl = Nothing
        Me.DmsLookup5.DmsRecordName = "Staff"
        Me.DmsLookup5.IsCompany = False
        Me.DmsLookup5.Location = New System.Drawing.Point(618, 75)
        Me.DmsLookup5.LookupAmc = "1"
        Me.DmsLookup5.LookupData = ""
        Me.DmsLookup5.LookupFileName = "PROFILE.TABLES"
        Me.DmsLookup5.LookupItemName = "ATTENDANCE.DEPARTMENTS"
        Me.DmsLookup5.Name = "DmsLookup5"
        Me.DmsLookup5.Size = New System.Drawing.Size(261, 24)
        Me.DmsLookup5.Svmc = 0
        Me.DmsLookup5.TabIndex = 4
        Me.DmsLookup5.Value = Nothing
        Me.DmsLookup5.Vmc = 0
        '
        'DmsLookup4
        '
        Me.DmsLookup4.AllowCreate = False
        Me.DmsLookup4.Amc = 51
        Me.DmsLookup4.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup4.Appearance.Options.UseFont = True
        Me.DmsLookup4.CacheResults = False
        Me.DmsLookup4.DefaultValue = "1"
        Me.DmsLookup4.Description = Nothing
        Me.DmsLookup4.DmsDataControl = Nothing
        Me.DmsLookup4.DmsRecordName = "Staff"
        Me.DmsLookup4.IsCompany = False
        Me.DmsLookup4.Location = New System.Drawing.Point(618, 43)
        Me.DmsLookup4.LookupAmc = "1"
        Me.DmsLookup4.LookupData = ""
        Me.DmsLookup4.LookupFileName = "PARAMETERS"
        Me.DmsLookup4.LookupItemName = "BRANCH.LIST"
        Me.DmsLookup4.Name = "DmsLookup4"
        Me.DmsLookup4.Size = New System.Drawing.Size(227, 24)
        Me.DmsLookup4.Svmc = 0
        Me.DmsLookup4.TabIndex = 3
        Me.DmsLookup4.Value = Nothing
        Me.DmsLookup4.Vmc = 0
        '
        'Label16
        '
        Me.Label16.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.Label16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label16.ImageAlign = Nothing
        Me.Label16.Location = New System.Drawing.Point(24, 91)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(92, 26)
        Me.Label16.TabIndex = 2
        Me.Label16.Text = "Hours taken as breaks"
        Me.Label16.TextAlign = Nothing
        '
        'Label15
        '
        Me.Label15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label15.ImageAlign = Nothing
        Me.Label15.Location = New System.Drawing.Point(506, 75)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(57, 13)
        Me.Label15.TabIndex = 1
        Me.Label15.Text = "Department"
        Me.Label15.TextAlign = Nothing
        '
        'Label14
        '
        Me.Label14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label14.ImageAlign = Nothing
        Me.Label14.Location = New System.Drawing.Point(506, 43)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(63, 13)
        Me.Label14.TabIndex = 0
        Me.Label14.Text = "Home Branch"
        Me.Label14.TextAlign = Nothing
        '
        'tabTechnician
        '
        Me.tabTechnician.Controls.Add(Me.Panel1)
        Me.tabTechnician.Name = "tabTechnician"
        Me.tabTechnician.Size = New System.Drawing.Size(1327, 532)
        Me.tabTechnician.Text = "Technician Setup"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.DmsButton1)
        Me.Panel1.Controls.Add(Me.DmsLabel6)
        Me.Panel1.Controls.Add(Me.DmsTextBox23)
        Me.Panel1.Controls.Add(Me.DmsDaySelector)
        Me.Panel1.Controls.Add(Me.grpBonus)
        Me.Panel1.Controls.Add(Me.btnDeleteAbsence)
        Me.Panel1.Controls.Add(Me.btnDelete)
        Me.Panel1.Controls.Add(Me.DmsCheckBox59)
        Me.Panel1.Controls.Add(Me.btnAddSkill)
        Me.Panel1.Controls.Add(Me.btnAddHolidays)
        Me.Panel1.Controls.Add(Me.btnResetTemp)
        Me.Panel1.Controls.Add(Me.DmsLookup7)
        Me.Panel1.Controls.Add(Me.Label32)
        Me.Panel1.Controls.Add(Me.DmsTextBox15)
        Me.Panel1.Controls.Add(Me.Label33)
        Me.Panel1.Controls.Add(Me.tableHolidays)
        Me.Panel1.Controls.Add(Me.Label34)
        Me.Panel1.Controls.Add(Me.DmsTextBox16)
        Me.Panel1.Controls.Add(Me.tableSkills)
        Me.Panel1.Controls.Add(Me.DmsTextBox17)
        Me.Panel1.Controls.Add(Me.DmsLookup8)
        Me.Panel1.Controls.Add(Me.DmsTextBox18)
        Me.Panel1.Controls.Add(Me.Label35)
        Me.Panel1.Controls.Add(Me.Label36)
        Me.Panel1.Controls.Add(Me.Label37)
        Me.Panel1.Controls.Add(Me.Label38)
        Me.Panel1.Controls.Add(Me.Label39)
        Me.Panel1.Controls.Add(Me.btnSave)
        Me.Panel1.Location = New System.Drawing.Point(12, 13)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1034, 500)
        Me.Panel1.TabIndex = 8
        '
        'DmsButton1
        '
        Me.DmsButton1.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.DmsButton1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsButton1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.DmsButton1.Appearance.Options.UseBackColor = True
        Me.DmsButton1.Appearance.Options.UseFont = True
        Me.DmsButton1.Appearance.Options.UseForeColor = True
        Me.DmsButton1.DefaultButton = False
        Me.DmsButton1.DmsDataControl = Nothing
        Me.DmsButton1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsButton1.Location = New System.Drawing.Point(227, 426)
        Me.DmsButton1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.DmsButton1.Name = "DmsButton1"
        Me.DmsButton1.Size = New System.Drawing.Size(64, 24)
        Me.DmsButton1.TabIndex = 25
        Me.DmsButton1.Text = "Reset"
        Me.DmsButton1.UseVisualStyleBackColor = False
        '
        'DmsLabel6
        '
        Me.DmsLabel6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel6.ImageAlign = Nothing
        Me.DmsLabel6.Location = New System.Drawing.Point(9, 424)
        Me.DmsLabel6.Name = "DmsLabel6"
        Me.DmsLabel6.Size = New System.Drawing.Size(103, 13)
        Me.DmsLabel6.TabIndex = 1
        Me.DmsLabel6.Text = "Technician Start Date"
        Me.DmsLabel6.TextAlign = Nothing
        '
        'DmsTextBox23
        '
        Me.DmsTextBox23.AIPrompt = ""
        Me.DmsTextBox23.Amc = 31
        Me.DmsTextBox23.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox23.DmsDataControl = Nothing
        Me.DmsTextBox23.HintText = ""
        Me.DmsTextBox23.IsModified = False
        Me.DmsTextBox23.IsSage = False
        Me.DmsTextBox23.Location = New System.Drawing.Point(126, 424)
        Me.DmsTextBox23.MultiLine = False
        Me.DmsTextBox23.MultiLineSeperator = "ü"
        Me.DmsTextBox23.Name = "DmsTextBox23"
        Me.DmsTextBox23.Password = False
        Me.DmsTextBox23.ReadOnly = False
        Me.DmsTextBox23.RecordName = "Technician"
        Me.DmsTextBox23.SelectionStart = CType(0, Object)
        Me.DmsTextBox23.Size = New System.Drawing.Size(95, 26)
        Me.DmsTextBox23.Svmc = 0
        Me.DmsTextBox23.TabIndex = 0
        Me.DmsTextBox23.Type = DorleVo.DmsTextBox.DataType.Date
        Me.DmsTextBox23.Vmc = 1
        Me.DmsTextBox23.WordWrap = False
        '
        'DmsDaySelector
        '
        Me.DmsDaySelector.Appearance.BackColor = System.Drawing.Color.AliceBlue
        Me.DmsDaySelector.Appearance.Options.UseBackColor = True
        Me.DmsDaySelector.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.DmsDaySelector.AppearanceCaption.ForeColor = System.Drawing.Color.White
        Me.DmsDaySelector.AppearanceCaption.Options.UseFont = True
        Me.DmsDaySelector.AppearanceCaption.Options.UseForeColor = True
        Me.DmsDaySelector.Controls.Add(Me.ChkSunday)
        Me.DmsDaySelector.Controls.Add(Me.ChkSaturday)
        Me.DmsDaySelector.Controls.Add(Me.ChkFriday)
        Me.DmsDaySelector.Controls.Add(Me.ChkThursday)
        Me.DmsDaySelector.Controls.Add(Me.ChkWednesday)
        Me.DmsDaySelector.Controls.Add(Me.ChkTuesday)
        Me.DmsDaySelector.Controls.Add(Me.ChkMonday)
        Me.DmsDaySelector.Location = New System.Drawing.Point(629, 241)
        Me.DmsDaySelector.Name = "DmsDaySelector"
        Me.DmsDaySelector.Padding = New System.Windows.Forms.Padding(2)
        Me.DmsDaySelector.Size = New System.Drawing.Size(289, 82)
        Me.DmsDaySelector.TabIndex = 24
        Me.DmsDaySelector.Text = "Work Day Selector"
        '
        'ChkSunday
        '
        Me.ChkSunday.Amc = 30
        Me.ChkSunday.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.ChkSunday.DmsDataControl = Nothing
        Me.ChkSunday.enabled = True
        Me.ChkSunday.FlatStyle = Nothing
        Me.ChkSunday.Location = New System.Drawing.Point(226, 28)
        Me.ChkSunday.MenuManager = Me.RibbonControl1
        Me.ChkSunday.Name = "ChkSunday"
        Me.ChkSunday.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkSunday.Properties.Appearance.Options.UseFont = True
        Me.ChkSunday.Properties.Caption = "Sunday"
        Me.ChkSunday.RecordName = "Technician"
        Me.ChkSunday.Size = New System.Drawing.Size(63, 19)
        Me.ChkSunday.Svmc = 0
        Me.ChkSunday.TabIndex = 6
        Me.ChkSunday.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.ChkSunday.TextImageRelation = Nothing
        Me.ChkSunday.UseVisualStyleBackColor = False
        Me.ChkSunday.Vmc = 7
        '
        'ChkSaturday
        '
        Me.ChkSaturday.Amc = 30
        Me.ChkSaturday.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.ChkSaturday.DmsDataControl = Nothing
        Me.ChkSaturday.enabled = True
        Me.ChkSaturday.FlatStyle = Nothing
        Me.ChkSaturday.Location = New System.Drawing.Point(164, 55)
        Me.ChkSaturday.MenuManager = Me.RibbonControl1
        Me.ChkSaturday.Name = "ChkSaturday"
        Me.ChkSaturday.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkSaturday.Properties.Appearance.Options.UseFont = True
        Me.ChkSaturday.Properties.Caption = "Saturday"
        Me.ChkSaturday.RecordName = "Technician"
        Me.ChkSaturday.Size = New System.Drawing.Size(75, 19)
        Me.ChkSaturday.Svmc = 0
        Me.ChkSaturday.TabIndex = 5
        Me.ChkSaturday.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.ChkSaturday.TextImageRelation = Nothing
        Me.ChkSaturday.UseVisualStyleBackColor = False
        Me.ChkSaturday.Vmc = 6
        '
        'ChkFriday
        '
        Me.ChkFriday.Amc = 30
        Me.ChkFriday.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.ChkFriday.DmsDataControl = Nothing
        Me.ChkFriday.enabled = True
        Me.ChkFriday.FlatStyle = Nothing
        Me.ChkFriday.Location = New System.Drawing.Point(164, 27)
        Me.ChkFriday.MenuManager = Me.RibbonControl1
        Me.ChkFriday.Name = "ChkFriday"
        Me.ChkFriday.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkFriday.Properties.Appearance.Options.UseFont = True
        Me.ChkFriday.Properties.Caption = "Friday"
        Me.ChkFriday.RecordName = "Technician"
        Me.ChkFriday.Size = New System.Drawing.Size(56, 19)
        Me.ChkFriday.Svmc = 0
        Me.ChkFriday.TabIndex = 4
        Me.ChkFriday.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.ChkFriday.TextImageRelation = Nothing
        Me.ChkFriday.UseVisualStyleBackColor = False
        Me.ChkFriday.Vmc = 5
        '
        'ChkThursday
        '
        Me.ChkThursday.Amc = 30
        Me.ChkThursday.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.ChkThursday.DmsDataControl = Nothing
        Me.ChkThursday.enabled = True
        Me.ChkThursday.FlatStyle = Nothing
        Me.ChkThursday.Location = New System.Drawing.Point(81, 55)
        Me.ChkThursday.MenuManager = Me.RibbonControl1
        Me.ChkThursday.Name = "ChkThursday"
        Me.ChkThursday.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkThursday.Properties.Appearance.Options.UseFont = True
        Me.ChkThursday.Properties.Caption = "Thursday"
        Me.ChkThursday.RecordName = "Technician"
        Me.ChkThursday.Size = New System.Drawing.Size(80, 19)
        Me.ChkThursday.Svmc = 0
        Me.ChkThursday.TabIndex = 3
        Me.ChkThursday.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.ChkThursday.TextImageRelation = Nothing
        Me.ChkThursday.UseVisualStyleBackColor = False
        Me.ChkThursday.Vmc = 4
        '
        'ChkWednesday
        '
        Me.ChkWednesday.Amc = 30
        Me.ChkWednesday.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.ChkWednesday.DmsDataControl = Nothing
        Me.ChkWednesday.enabled = True
        Me.ChkWednesday.FlatStyle = Nothing
        Me.ChkWednesday.Location = New System.Drawing.Point(81, 28)
        Me.ChkWednesday.MenuManager = Me.RibbonControl1
        Me.ChkWednesday.Name = "ChkWednesday"
        Me.ChkWednesday.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkWednesday.Properties.Appearance.Options.UseFont = True
        Me.ChkWednesday.Properties.Caption = "Wednesday"
        Me.ChkWednesday.RecordName = "Technician"
        Me.ChkWednesday.Size = New System.Drawing.Size(80, 19)
        Me.ChkWednesday.Svmc = 0
        Me.ChkWednesday.TabIndex = 2
        Me.ChkWednesday.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.ChkWednesday.TextImageRelation = Nothing
        Me.ChkWednesday.UseVisualStyleBackColor = False
        Me.ChkWednesday.Vmc = 3
        '
        'ChkTuesday
        '
        Me.ChkTuesday.Amc = 30
        Me.ChkTuesday.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.ChkTuesday.DmsDataControl = Nothing
        Me.ChkTuesday.enabled = True
        Me.ChkTuesday.FlatStyle = Nothing
        Me.ChkTuesday.Location = New System.Drawing.Point(11, 55)
        Me.ChkTuesday.MenuManager = Me.RibbonControl1
        Me.ChkTuesday.Name = "ChkTuesday"
        Me.ChkTuesday.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkTuesday.Properties.Appearance.Options.UseFont = True
        Me.ChkTuesday.Properties.Caption = "Tuesday"
        Me.ChkTuesday.RecordName = "Technician"
        Me.ChkTuesday.Size = New System.Drawing.Size(64, 19)
        Me.ChkTuesday.Svmc = 0
        Me.ChkTuesday.TabIndex = 1
        Me.ChkTuesday.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.ChkTuesday.TextImageRelation = Nothing
        Me.ChkTuesday.UseVisualStyleBackColor = False
        Me.ChkTuesday.Vmc = 2
        '
        'ChkMonday
        '
        Me.ChkMonday.Amc = 30
        Me.ChkMonday.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.ChkMonday.DmsDataControl = Nothing
        Me.ChkMonday.enabled = True
        Me.ChkMonday.FlatStyle = Nothing
        Me.ChkMonday.Location = New System.Drawing.Point(11, 28)
        Me.ChkMonday.MenuManager = Me.RibbonControl1
        Me.ChkMonday.Name = "ChkMonday"
        Me.ChkMonday.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkMonday.Properties.Appearance.Options.UseFont = True
        Me.ChkMonday.Properties.Caption = "Monday"
        Me.ChkMonday.RecordName = "Technician"
        Me.ChkMonday.Size = New System.Drawing.Size(64, 19)
        Me.ChkMonday.Svmc = 0
        Me.ChkMonday.TabIndex = 0
        Me.ChkMonday.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.ChkMonday.TextImageRelation = Nothing
        Me.ChkMonday.UseVisualStyleBackColor = False
        Me.ChkMonday.Vmc = 1
        '
        'grpBonus
        '
        Me.grpBonus.Appearance.BackColor = System.Drawing.Color.AliceBlue
        Me.grpBonus.Appearance.Options.UseBackColor = True
        Me.grpBonus.Controls.Add(Me.txtBonusPayAnalysis)
        Me.grpBonus.Controls.Add(Me.Label28)
        Me.grpBonus.Controls.Add(Me.DmsTextBox12)
        Me.grpBonus.Controls.Add(Me.DmsTextBox13)
        Me.grpBonus.Controls.Add(Me.DmsTextBox14)
        Me.grpBonus.Controls.Add(Me.DmsCheckBox58)
        Me.grpBonus.Controls.Add(Me.Label29)
        Me.grpBonus.Controls.Add(Me.Label30)
        Me.grpBonus.Controls.Add(Me.Label31)
        Me.grpBonus.Location = New System.Drawing.Point(629, 16)
        Me.grpBonus.Name = "grpBonus"
        Me.grpBonus.Padding = New System.Windows.Forms.Padding(2)
        Me.grpBonus.Size = New System.Drawing.Size(317, 199)
        Me.grpBonus.TabIndex = 23
        Me.grpBonus.Text = "Bonus Scheme"
        '
        'txtBonusPayAnalysis
        '
        Me.txtBonusPayAnalysis.AllowCreate = True
        Me.txtBonusPayAnalysis.Amc = 29
        Me.txtBonusPayAnalysis.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBonusPayAnalysis.Appearance.Options.UseFont = True
        Me.txtBonusPayAnalysis.CacheResults = False
        Me.txtBonusPayAnalysis.DefaultValue = "2"
        Me.txtBonusPayAnalysis.Description = Nothing
        Me.txtBonusPayAnalysis.DmsDataControl = Nothing
        Me.txtBonusPayAnalysis.DmsRecordName = "Technician"
        Me.txtBonusPayAnalysis.IsCompany = False
        Me.txtBonusPayAnalysis.Location = New System.Drawing.Point(117, 154)
        Me.txtBonusPayAnalysis.LookupAmc = "1"
        Me.txtBonusPayAnalysis.LookupData = ""
        Me.txtBonusPayAnalysis.LookupFileName = "PROFILE.TABLES"
        Me.txtBonusPayAnalysis.LookupItemName = "PAYROLL.TYPES"
        Me.txtBonusPayAnalysis.Name = "txtBonusPayAnalysis"
        Me.txtBonusPayAnalysis.Size = New System.Drawing.Size(195, 24)
        Me.txtBonusPayAnalysis.Svmc = 0
        Me.txtBonusPayAnalysis.TabIndex = 8
        Me.txtBonusPayAnalysis.Value = Nothing
        Me.txtBonusPayAnalysis.Vmc = 0
        '
        'Label28
        '
        Me.Label28.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.Label28.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label28.ImageAlign = Nothing
        Me.Label28.Location = New System.Drawing.Point(13, 152)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(98, 26)
        Me.Label28.TabIndex = 7
        Me.Label28.Text = "Pay Analysis for Bonus"
        Me.Label28.TextAlign = Nothing
        '
        'DmsTextBox12
        '
        Me.DmsTextBox12.AIPrompt = ""
        Me.DmsTextBox12.Amc = 28
        Me.DmsTextBox12.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox12.Appearance.Options.UseFont = True
        Me.DmsTextBox12.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox12.DmsDataControl = Nothing
        Me.DmsTextBox12.HintText = ""
        Me.DmsTextBox12.IsModified = False
        Me.DmsTextBox12.IsSage = False
        Me.DmsTextBox12.Location = New System.Drawing.Point(117, 117)
        Me.DmsTextBox12.MultiLine = False
        Me.DmsTextBox12.MultiLineSeperator = "ü"
        Me.DmsTextBox12.Name = "DmsTextBox12"
        Me.DmsTextBox12.Password = False
        Me.DmsTextBox12.ReadOnly = False
        Me.DmsTextBox12.RecordName = "Technician"
        Me.DmsTextBox12.SelectionStart = CType(0, Object)
        Me.DmsTextBox12.Size = New System.Drawing.Size(74, 24)
        Me.DmsTextBox12.Svmc = 0
        Me.DmsTextBox12.TabIndex = 6
        Me.DmsTextBox12.Type = DorleVo.DmsTextBox.DataType.Currency
        Me.DmsTextBox12.Vmc = 0
        Me.DmsTextBox12.WordWrap = False
        '
        'DmsTextBox13
        '
        Me.DmsTextBox13.AIPrompt = ""
        Me.DmsTextBox13.Amc = 26
        Me.DmsTextBox13.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox13.Appearance.Options.UseFont = True
        Me.DmsTextBox13.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox13.DmsDataControl = Nothing
        Me.DmsTextBox13.HintText = ""
        Me.DmsTextBox13.IsModified = False
        Me.DmsTextBox13.IsSage = False
        Me.DmsTextBox13.Location = New System.Drawing.Point(117, 58)
        Me.DmsTextBox13.MultiLine = False
        Me.DmsTextBox13.MultiLineSeperator = "ü"
        Me.DmsTextBox13.Name = "DmsTextBox13"
        Me.DmsTextBox13.Password = False
        Me.DmsTextBox13.ReadOnly = False
        Me.DmsTextBox13.RecordName = "Technician"
        Me.DmsTextBox13.SelectionStart = CType(0, Object)
        Me.DmsTextBox13.Size = New System.Drawing.Size(72, 24)
        Me.DmsTextBox13.Svmc = 0
        Me.DmsTextBox13.TabIndex = 5
        Me.DmsTextBox13.Type = DorleVo.DmsTextBox.DataType.Numeric
        Me.DmsTextBox13.Vmc = 0
        Me.DmsTextBox13.WordWrap = False
        '
        'DmsTextBox14
        '
        Me.DmsTextBox14.AIPrompt = ""
        Me.DmsTextBox14.Amc = 25
        Me.DmsTextBox14.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox14.Appearance.Options.UseFont = True
        Me.DmsTextBox14.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox14.DmsDataControl = Nothing
        Me.DmsTextBox14.HintText = ""
        Me.DmsTextBox14.IsModified = False
        Me.DmsTextBox14.IsSage = False
        Me.DmsTextBox14.Location = New System.Drawing.Point(117, 30)
        Me.DmsTextBox14.MultiLine = False
        Me.DmsTextBox14.MultiLineSeperator = "ü"
        Me.DmsTextBox14.Name = "DmsTextBox14"
        Me.DmsTextBox14.Password = False
        Me.DmsTextBox14.ReadOnly = False
        Me.DmsTextBox14.RecordName = "Technician"
        Me.DmsTextBox14.SelectionStart = CType(0, Object)
        Me.DmsTextBox14.Size = New System.Drawing.Size(72, 24)
        Me.DmsTextBox14.Svmc = 0
        Me.DmsTextBox14.TabIndex = 4
        Me.DmsTextBox14.Type = DorleVo.DmsTextBox.DataType.Numeric
        Me.DmsTextBox14.Vmc = 0
        Me.DmsTextBox14.WordWrap = False
        '
        'DmsCheckBox58
        '
        Me.DmsCheckBox58.Amc = 27
        Me.DmsCheckBox58.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox58.DmsDataControl = Nothing
        Me.DmsCheckBox58.enabled = True
        Me.DmsCheckBox58.FlatStyle = "Flat"
        Me.DmsCheckBox58.Location = New System.Drawing.Point(11, 87)
        Me.DmsCheckBox58.Name = "DmsCheckBox58"
        Me.DmsCheckBox58.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox58.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox58.Properties.Caption = "Bonus Allowed ?        "
        Me.DmsCheckBox58.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox58.RecordName = "Technician"
        Me.DmsCheckBox58.Size = New System.Drawing.Size(123, 19)
        Me.DmsCheckBox58.Svmc = 0
        Me.DmsCheckBox58.TabIndex = 3
    End Sub
End Class
