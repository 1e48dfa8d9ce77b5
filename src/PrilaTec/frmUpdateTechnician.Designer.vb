<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmUpdateTechnician
    Inherits TalvoTia.frmDmsBase

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmUpdateTechnician))
        Me.Label1 = New DorleVo.DmsLabel()
        Me.txtTechNo = New DorleVo.DmsTextBox()
        Me.btnLoad = New DorleVo.DmsButton()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.btnDeleteAbsence = New DorleVo.DmsButton()
        Me.grpBonus = New System.Windows.Forms.GroupBox()
        Me.txtBonusPayAnalysis = New DorleVo.DmsLookup()
        Me.Label13 = New DorleVo.DmsLabel()
        Me.DmsTextBox8 = New DorleVo.DmsTextBox()
        Me.DmsTextBox7 = New DorleVo.DmsTextBox()
        Me.DmsTextBox6 = New DorleVo.DmsTextBox()
        Me.DmsCheckBox2 = New DorleVo.DmsCheckBox()
        Me.Label12 = New DorleVo.DmsLabel()
        Me.Label11 = New DorleVo.DmsLabel()
        Me.Label10 = New DorleVo.DmsLabel()
        Me.btnDelete = New DorleVo.DmsButton()
        Me.DmsCheckBox1 = New DorleVo.DmsCheckBox()
        Me.btnAddSkill = New DorleVo.DmsButton()
        Me.btnAddHolidays = New DorleVo.DmsButton()
        Me.btnResetTemp = New DorleVo.DmsButton()
        Me.DmsLookup2 = New DorleVo.DmsLookup()
        Me.Label9 = New DorleVo.DmsLabel()
        Me.DmsTextBox5 = New DorleVo.DmsTextBox()
        Me.Label8 = New DorleVo.DmsLabel()
        Me.tableHolidays = New DorleVo.DmsTable()
        Me.Label7 = New DorleVo.DmsLabel()
        Me.DmsTextBox4 = New DorleVo.DmsTextBox()
        Me.tableSkills = New DorleVo.DmsTable()
        Me.DmsTextBox3 = New DorleVo.DmsTextBox()
        Me.DmsLookup1 = New DorleVo.DmsLookup()
        Me.DmsTextBox2 = New DorleVo.DmsTextBox()
        Me.Label6 = New DorleVo.DmsLabel()
        Me.Label5 = New DorleVo.DmsLabel()
        Me.Label4 = New DorleVo.DmsLabel()
        Me.Label3 = New DorleVo.DmsLabel()
        Me.Label2 = New DorleVo.DmsLabel()
        Me.btnSave = New DorleVo.DmsButton()
        Me.txtTechsIdLookup = New DorleVo.DmsLookup()
        Me.Panel1.SuspendLayout()
        Me.grpBonus.SuspendLayout()
        CType(Me.DmsCheckBox2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(0, 551)
        Me.StatusBar1.Size = New System.Drawing.Size(992, 24)
        '
        'imgIcons
        '
        Me.imgIcons.ImageStream = CType(resources.GetObject("imgIcons.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imgIcons.Images.SetKeyName(0, "")
        Me.imgIcons.Images.SetKeyName(1, "")
        Me.imgIcons.Images.SetKeyName(2, "")
        Me.imgIcons.Images.SetKeyName(3, "")
        Me.imgIcons.Images.SetKeyName(4, "")
        Me.imgIcons.Images.SetKeyName(5, "")
        Me.imgIcons.Images.SetKeyName(6, "")
        Me.imgIcons.Images.SetKeyName(7, "")
        Me.imgIcons.Images.SetKeyName(8, "")
        Me.imgIcons.Images.SetKeyName(9, "")
        Me.imgIcons.Images.SetKeyName(10, "")
        Me.imgIcons.Images.SetKeyName(11, "")
        Me.imgIcons.Images.SetKeyName(12, "")
        Me.imgIcons.Images.SetKeyName(13, "")
        Me.imgIcons.Images.SetKeyName(14, "")
        Me.imgIcons.Images.SetKeyName(15, "")
        Me.imgIcons.Images.SetKeyName(16, "")
        Me.imgIcons.Images.SetKeyName(17, "")
        Me.imgIcons.Images.SetKeyName(18, "")
        Me.imgIcons.Images.SetKeyName(19, "")
        Me.imgIcons.Images.SetKeyName(20, "")
        Me.imgIcons.Images.SetKeyName(21, "")
        Me.imgIcons.Images.SetKeyName(22, "")
        '
        'Label1
        '
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.ImageAlign = Nothing
        Me.Label1.Location = New System.Drawing.Point(16, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(13, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "No"
        Me.Label1.TextAlign = Nothing
        '
        'txtTechNo
        '
        Me.txtTechNo.Amc = 1
        Me.txtTechNo.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTechNo.Appearance.Options.UseFont = True
        Me.txtTechNo.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtTechNo.DmsDataControl = Nothing
        Me.txtTechNo.IsModified = False
        Me.txtTechNo.IsSage = False
        Me.txtTechNo.Location = New System.Drawing.Point(104, 16)
        Me.txtTechNo.MultiLine = False
        Me.txtTechNo.MultiLineSeperator = "ü"
        Me.txtTechNo.Name = "txtTechNo"
        Me.txtTechNo.Password = False
        Me.txtTechNo.RecordName = "TechsId"
        Me.txtTechNo.SelectionStart = 0
        Me.txtTechNo.Size = New System.Drawing.Size(64, 24)
        Me.txtTechNo.Svmc = 0
        Me.txtTechNo.TabIndex = 1
        Me.txtTechNo.Type = DorleVo.DmsTextBox.DataType.Text
        Me.txtTechNo.Vmc = 0
        '
        'btnLoad
        '
        Me.btnLoad.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLoad.Appearance.Options.UseFont = True
        Me.btnLoad.DefaultButton = True
        Me.btnLoad.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnLoad.Location = New System.Drawing.Point(408, 16)
        Me.btnLoad.Name = "btnLoad"
        Me.btnLoad.Size = New System.Drawing.Size(75, 23)
        Me.btnLoad.TabIndex = 3
        Me.btnLoad.Text = "Load"
        Me.btnLoad.UseVisualStyleBackColor = False
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.btnDeleteAbsence)
        Me.Panel1.Controls.Add(Me.grpBonus)
        Me.Panel1.Controls.Add(Me.btnDelete)
        Me.Panel1.Controls.Add(Me.DmsCheckBox1)
        Me.Panel1.Controls.Add(Me.btnAddSkill)
        Me.Panel1.Controls.Add(Me.btnAddHolidays)
        Me.Panel1.Controls.Add(Me.btnResetTemp)
        Me.Panel1.Controls.Add(Me.DmsLookup2)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.DmsTextBox5)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.tableHolidays)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.DmsTextBox4)
        Me.Panel1.Controls.Add(Me.tableSkills)
        Me.Panel1.Controls.Add(Me.DmsTextBox3)
        Me.Panel1.Controls.Add(Me.DmsLookup1)
        Me.Panel1.Controls.Add(Me.DmsTextBox2)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.btnSave)
        Me.Panel1.Location = New System.Drawing.Point(16, 48)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(968, 496)
        Me.Panel1.TabIndex = 4
        '
        'btnDeleteAbsence
        '
        Me.btnDeleteAbsence.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDeleteAbsence.Appearance.Options.UseFont = True
        Me.btnDeleteAbsence.DefaultButton = False
        Me.btnDeleteAbsence.Enabled = False
        Me.btnDeleteAbsence.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDeleteAbsence.Location = New System.Drawing.Point(352, 376)
        Me.btnDeleteAbsence.Name = "btnDeleteAbsence"
        Me.btnDeleteAbsence.Size = New System.Drawing.Size(75, 23)
        Me.btnDeleteAbsence.TabIndex = 22
        Me.btnDeleteAbsence.Text = "Delete"
        Me.btnDeleteAbsence.UseVisualStyleBackColor = False
        '
        'grpBonus
        '
        Me.grpBonus.Controls.Add(Me.txtBonusPayAnalysis)
        Me.grpBonus.Controls.Add(Me.Label13)
        Me.grpBonus.Controls.Add(Me.DmsTextBox8)
        Me.grpBonus.Controls.Add(Me.DmsTextBox7)
        Me.grpBonus.Controls.Add(Me.DmsTextBox6)
        Me.grpBonus.Controls.Add(Me.DmsCheckBox2)
        Me.grpBonus.Controls.Add(Me.Label12)
        Me.grpBonus.Controls.Add(Me.Label11)
        Me.grpBonus.Controls.Add(Me.Label10)
        Me.grpBonus.Location = New System.Drawing.Point(552, 224)
        Me.grpBonus.Name = "grpBonus"
        Me.grpBonus.Size = New System.Drawing.Size(376, 184)
        Me.grpBonus.TabIndex = 21
        Me.grpBonus.TabStop = False
        Me.grpBonus.Text = "Bonus Scheme"
        '
        'txtBonusPayAnalysis
        '
        Me.txtBonusPayAnalysis.AllowCreate = True
        Me.txtBonusPayAnalysis.Amc = 29
        Me.txtBonusPayAnalysis.DefaultValue = "2"
        Me.txtBonusPayAnalysis.Description = Nothing
        Me.txtBonusPayAnalysis.DmsDataControl = Nothing
        Me.txtBonusPayAnalysis.DmsRecordName = "Technician"
        Me.txtBonusPayAnalysis.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBonusPayAnalysis.IsCompany = False
        Me.txtBonusPayAnalysis.Location = New System.Drawing.Point(158, 152)
        Me.txtBonusPayAnalysis.LookupAmc = "1"
        Me.txtBonusPayAnalysis.LookupFileName = "PROFILE.TABLES"
        Me.txtBonusPayAnalysis.LookupItemName = "PAYROLL.TYPES"
        Me.txtBonusPayAnalysis.Name = "txtBonusPayAnalysis"
        Me.txtBonusPayAnalysis.Size = New System.Drawing.Size(202, 24)
        Me.txtBonusPayAnalysis.Svmc = 0
        Me.txtBonusPayAnalysis.TabIndex = 8
        Me.txtBonusPayAnalysis.Value = Nothing
        Me.txtBonusPayAnalysis.Vmc = 0
        '
        'Label13
        '
        Me.Label13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label13.ImageAlign = Nothing
        Me.Label13.Location = New System.Drawing.Point(8, 144)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(109, 13)
        Me.Label13.TabIndex = 7
        Me.Label13.Text = "Pay Analysis for Bonus"
        Me.Label13.TextAlign = Nothing
        '
        'DmsTextBox8
        '
        Me.DmsTextBox8.Amc = 28
        Me.DmsTextBox8.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox8.Appearance.Options.UseFont = True
        Me.DmsTextBox8.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox8.DmsDataControl = Nothing
        Me.DmsTextBox8.IsModified = False
        Me.DmsTextBox8.IsSage = False
        Me.DmsTextBox8.Location = New System.Drawing.Point(158, 112)
        Me.DmsTextBox8.MultiLine = False
        Me.DmsTextBox8.MultiLineSeperator = "ü"
        Me.DmsTextBox8.Name = "DmsTextBox8"
        Me.DmsTextBox8.Password = False
        Me.DmsTextBox8.RecordName = "Technician"
        Me.DmsTextBox8.SelectionStart = 0
        Me.DmsTextBox8.Size = New System.Drawing.Size(72, 24)
        Me.DmsTextBox8.Svmc = 0
        Me.DmsTextBox8.TabIndex = 6
        Me.DmsTextBox8.Type = DorleVo.DmsTextBox.DataType.Number
        Me.DmsTextBox8.Vmc = 0
        '
        'DmsTextBox7
        '
        Me.DmsTextBox7.Amc = 26
        Me.DmsTextBox7.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox7.Appearance.Options.UseFont = True
        Me.DmsTextBox7.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox7.DmsDataControl = Nothing
        Me.DmsTextBox7.IsModified = False
        Me.DmsTextBox7.IsSage = False
        Me.DmsTextBox7.Location = New System.Drawing.Point(158, 48)
        Me.DmsTextBox7.MultiLine = False
        Me.DmsTextBox7.MultiLineSeperator = "ü"
        Me.DmsTextBox7.Name = "DmsTextBox7"
        Me.DmsTextBox7.Password = False
        Me.DmsTextBox7.RecordName = "Technician"
        Me.DmsTextBox7.SelectionStart = 0
        Me.DmsTextBox7.Size = New System.Drawing.Size(72, 24)
        Me.DmsTextBox7.Svmc = 0
        Me.DmsTextBox7.TabIndex = 5
        Me.DmsTextBox7.Type = DorleVo.DmsTextBox.DataType.Money
        Me.DmsTextBox7.Vmc = 0
        '
        'DmsTextBox6
        '
        Me.DmsTextBox6.Amc = 25
        Me.DmsTextBox6.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox6.Appearance.Options.UseFont = True
        Me.DmsTextBox6.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox6.DmsDataControl = Nothing
        Me.DmsTextBox6.IsModified = False
        Me.DmsTextBox6.IsSage = False
        Me.DmsTextBox6.Location = New System.Drawing.Point(158, 19)
        Me.DmsTextBox6.MultiLine = False
        Me.DmsTextBox6.MultiLineSeperator = "ü"
        Me.DmsTextBox6.Name = "DmsTextBox6"
        Me.DmsTextBox6.Password = False
        Me.DmsTextBox6.RecordName = "Technician"
        Me.DmsTextBox6.SelectionStart = 0
        Me.DmsTextBox6.Size = New System.Drawing.Size(72, 24)
        Me.DmsTextBox6.Svmc = 0
        Me.DmsTextBox6.TabIndex = 4
        Me.DmsTextBox6.Type = DorleVo.DmsTextBox.DataType.Money
        Me.DmsTextBox6.Vmc = 0
        '
        'DmsCheckBox2
        '
        Me.DmsCheckBox2.Amc = 27
        Me.DmsCheckBox2.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox2.DmsDataControl = Nothing
        Me.DmsCheckBox2.enabled = True
        Me.DmsCheckBox2.FlatStyle = "Flat"
        Me.DmsCheckBox2.Location = New System.Drawing.Point(8, 80)
        Me.DmsCheckBox2.Name = "DmsCheckBox2"
        Me.DmsCheckBox2.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox2.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox2.Properties.Caption = "Bonus Allowed ?"
        Me.DmsCheckBox2.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox2.RecordName = "Technician"
        Me.DmsCheckBox2.Size = New System.Drawing.Size(164, 19)
        Me.DmsCheckBox2.Svmc = 0
        Me.DmsCheckBox2.TabIndex = 3
        Me.DmsCheckBox2.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DmsCheckBox2.TextImageRelation = Nothing
        Me.DmsCheckBox2.UseVisualStyleBackColor = False
        Me.DmsCheckBox2.Vmc = 0
        '
        'Label12
        '
        Me.Label12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label12.ImageAlign = Nothing
        Me.Label12.Location = New System.Drawing.Point(8, 112)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(155, 13)
        Me.Label12.TabIndex = 2
        Me.Label12.Text = "%ge of booked time used in calc"
        Me.Label12.TextAlign = Nothing
        '
        'Label11
        '
        Me.Label11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label11.ImageAlign = Nothing
        Me.Label11.Location = New System.Drawing.Point(8, 48)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(82, 13)
        Me.Label11.TabIndex = 1
        Me.Label11.Text = "Charge Out Rate"
        Me.Label11.TextAlign = Nothing
        '
        'Label10
        '
        Me.Label10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label10.ImageAlign = Nothing
        Me.Label10.Location = New System.Drawing.Point(8, 22)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(52, 13)
        Me.Label10.TabIndex = 0
        Me.Label10.Text = "Hourly Pay"
        Me.Label10.TextAlign = Nothing
        '
        'btnDelete
        '
        Me.btnDelete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDelete.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDelete.Appearance.Options.UseFont = True
        Me.btnDelete.DefaultButton = False
        Me.btnDelete.Enabled = False
        Me.btnDelete.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDelete.Location = New System.Drawing.Point(580, 424)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(75, 32)
        Me.btnDelete.TabIndex = 20
        Me.btnDelete.Text = "Delete"
        Me.btnDelete.UseVisualStyleBackColor = False
        '
        'DmsCheckBox1
        '
        Me.DmsCheckBox1.Amc = 21
        Me.DmsCheckBox1.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox1.DmsDataControl = Nothing
        Me.DmsCheckBox1.enabled = True
        Me.DmsCheckBox1.FlatStyle = "Flat"
        Me.DmsCheckBox1.Location = New System.Drawing.Point(8, 464)
        Me.DmsCheckBox1.Name = "DmsCheckBox1"
        Me.DmsCheckBox1.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox1.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox1.Properties.Caption = "Valeter Only"
        Me.DmsCheckBox1.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox1.RecordName = "Technician"
        Me.DmsCheckBox1.Size = New System.Drawing.Size(128, 19)
        Me.DmsCheckBox1.Svmc = 0
        Me.DmsCheckBox1.TabIndex = 19
        Me.DmsCheckBox1.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DmsCheckBox1.TextImageRelation = Nothing
        Me.DmsCheckBox1.UseVisualStyleBackColor = False
        Me.DmsCheckBox1.Vmc = 0
        '
        'btnAddSkill
        '
        Me.btnAddSkill.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAddSkill.Appearance.Options.UseFont = True
        Me.btnAddSkill.DefaultButton = False
        Me.btnAddSkill.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAddSkill.Location = New System.Drawing.Point(336, 160)
        Me.btnAddSkill.Name = "btnAddSkill"
        Me.btnAddSkill.Size = New System.Drawing.Size(75, 23)
        Me.btnAddSkill.TabIndex = 18
        Me.btnAddSkill.Text = "Add"
        Me.btnAddSkill.UseVisualStyleBackColor = False
        '
        'btnAddHolidays
        '
        Me.btnAddHolidays.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAddHolidays.Appearance.Options.UseFont = True
        Me.btnAddHolidays.DefaultButton = False
        Me.btnAddHolidays.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAddHolidays.Location = New System.Drawing.Point(440, 376)
        Me.btnAddHolidays.Name = "btnAddHolidays"
        Me.btnAddHolidays.Size = New System.Drawing.Size(75, 23)
        Me.btnAddHolidays.TabIndex = 12
        Me.btnAddHolidays.Text = "Add"
        Me.btnAddHolidays.UseVisualStyleBackColor = False
        '
        'btnResetTemp
        '
        Me.btnResetTemp.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnResetTemp.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnResetTemp.Appearance.Options.UseFont = True
        Me.btnResetTemp.DefaultButton = False
        Me.btnResetTemp.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnResetTemp.Location = New System.Drawing.Point(368, 88)
        Me.btnResetTemp.Name = "btnResetTemp"
        Me.btnResetTemp.Size = New System.Drawing.Size(64, 24)
        Me.btnResetTemp.TabIndex = 16
        Me.btnResetTemp.Text = "Reset"
        Me.btnResetTemp.UseVisualStyleBackColor = False
        '
        'DmsLookup2
        '
        Me.DmsLookup2.AllowCreate = False
        Me.DmsLookup2.Amc = 1
        Me.DmsLookup2.DefaultValue = "1"
        Me.DmsLookup2.Description = Nothing
        Me.DmsLookup2.DmsDataControl = Nothing
        Me.DmsLookup2.DmsRecordName = "Technician"
        Me.DmsLookup2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup2.IsCompany = False
        Me.DmsLookup2.Location = New System.Drawing.Point(120, 80)
        Me.DmsLookup2.LookupAmc = "1"
        Me.DmsLookup2.LookupFileName = "PARAMETERS"
        Me.DmsLookup2.LookupItemName = "BRANCH.LIST"
        Me.DmsLookup2.Name = "DmsLookup2"
        Me.DmsLookup2.Size = New System.Drawing.Size(224, 24)
        Me.DmsLookup2.Svmc = 0
        Me.DmsLookup2.TabIndex = 7
        Me.DmsLookup2.Value = Nothing
        Me.DmsLookup2.Vmc = 3
        '
        'Label9
        '
        Me.Label9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label9.ImageAlign = Nothing
        Me.Label9.Location = New System.Drawing.Point(8, 80)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(88, 13)
        Me.Label9.TabIndex = 14
        Me.Label9.Text = "Temporary Branch"
        Me.Label9.TextAlign = Nothing
        '
        'DmsTextBox5
        '
        Me.DmsTextBox5.Amc = 20
        Me.DmsTextBox5.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox5.Appearance.Options.UseFont = True
        Me.DmsTextBox5.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox5.DmsDataControl = Nothing
        Me.DmsTextBox5.IsModified = False
        Me.DmsTextBox5.IsSage = False
        Me.DmsTextBox5.Location = New System.Drawing.Point(120, 424)
        Me.DmsTextBox5.MultiLine = False
        Me.DmsTextBox5.MultiLineSeperator = "ü"
        Me.DmsTextBox5.Name = "DmsTextBox5"
        Me.DmsTextBox5.Password = False
        Me.DmsTextBox5.RecordName = "Technician"
        Me.DmsTextBox5.SelectionStart = 0
        Me.DmsTextBox5.Size = New System.Drawing.Size(88, 24)
        Me.DmsTextBox5.Svmc = 0
        Me.DmsTextBox5.TabIndex = 13
        Me.DmsTextBox5.Type = DorleVo.DmsTextBox.DataType.Money
        Me.DmsTextBox5.Vmc = 0
        '
        'Label8
        '
        Me.Label8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label8.ImageAlign = Nothing
        Me.Label8.Location = New System.Drawing.Point(8, 424)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(67, 13)
        Me.Label8.TabIndex = 12
        Me.Label8.Text = "Cost Per Hour"
        Me.Label8.TextAlign = Nothing
        '
        'tableHolidays
        '
        Me.tableHolidays.AllowManualSort = False
        Me.tableHolidays.AllowMultiSelect = False
        Me.tableHolidays.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tableHolidays.Appearance.Options.UseFont = True
        Me.tableHolidays.Backcolor = System.Drawing.Color.Empty
        Me.tableHolidays.Checked = False
        Me.tableHolidays.Cols = 0
        Me.tableHolidays.ColumnAutoSize = True
        Me.tableHolidays.DmsDataControl = Nothing
        Me.tableHolidays.Location = New System.Drawing.Point(120, 272)
        Me.tableHolidays.Name = "tableHolidays"
        Me.tableHolidays.NoRefresh = False
        Me.tableHolidays.Size = New System.Drawing.Size(400, 96)
        Me.tableHolidays.TabIndex = 11
        Me.tableHolidays.TableStyle = DorleVo.DmsTable.Style.List
        '
        'Label7
        '
        Me.Label7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label7.ImageAlign = Nothing
        Me.Label7.Location = New System.Drawing.Point(8, 272)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(41, 13)
        Me.Label7.TabIndex = 10
        Me.Label7.Text = "Absence"
        Me.Label7.TextAlign = Nothing
        '
        'DmsTextBox4
        '
        Me.DmsTextBox4.Amc = 4
        Me.DmsTextBox4.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox4.Appearance.Options.UseFont = True
        Me.DmsTextBox4.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox4.DmsDataControl = Nothing
        Me.DmsTextBox4.IsModified = False
        Me.DmsTextBox4.IsSage = False
        Me.DmsTextBox4.Location = New System.Drawing.Point(120, 232)
        Me.DmsTextBox4.MultiLine = False
        Me.DmsTextBox4.MultiLineSeperator = "ü"
        Me.DmsTextBox4.Name = "DmsTextBox4"
        Me.DmsTextBox4.Password = False
        Me.DmsTextBox4.RecordName = "Technician"
        Me.DmsTextBox4.SelectionStart = 0
        Me.DmsTextBox4.Size = New System.Drawing.Size(56, 24)
        Me.DmsTextBox4.Svmc = 0
        Me.DmsTextBox4.TabIndex = 10
        Me.DmsTextBox4.Type = DorleVo.DmsTextBox.DataType.Money
        Me.DmsTextBox4.Vmc = 0
        '
        'tableSkills
        '
        Me.tableSkills.AllowManualSort = False
        Me.tableSkills.AllowMultiSelect = False
        Me.tableSkills.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tableSkills.Appearance.Options.UseFont = True
        Me.tableSkills.Backcolor = System.Drawing.Color.Empty
        Me.tableSkills.Checked = False
        Me.tableSkills.Cols = 0
        Me.tableSkills.ColumnAutoSize = True
        Me.tableSkills.DmsDataControl = Nothing
        Me.tableSkills.Location = New System.Drawing.Point(120, 160)
        Me.tableSkills.Name = "tableSkills"
        Me.tableSkills.NoRefresh = False
        Me.tableSkills.Size = New System.Drawing.Size(200, 56)
        Me.tableSkills.TabIndex = 9
        Me.tableSkills.TableStyle = DorleVo.DmsTable.Style.List
        '
        'DmsTextBox3
        '
        Me.DmsTextBox3.Amc = 2
        Me.DmsTextBox3.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox3.Appearance.Options.UseFont = True
        Me.DmsTextBox3.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox3.DmsDataControl = Nothing
        Me.DmsTextBox3.IsModified = False
        Me.DmsTextBox3.IsSage = False
        Me.DmsTextBox3.Location = New System.Drawing.Point(120, 128)
        Me.DmsTextBox3.MultiLine = False
        Me.DmsTextBox3.MultiLineSeperator = "ü"
        Me.DmsTextBox3.Name = "DmsTextBox3"
        Me.DmsTextBox3.Password = False
        Me.DmsTextBox3.RecordName = "Technician"
        Me.DmsTextBox3.SelectionStart = 0
        Me.DmsTextBox3.Size = New System.Drawing.Size(40, 24)
        Me.DmsTextBox3.Svmc = 0
        Me.DmsTextBox3.TabIndex = 8
        Me.DmsTextBox3.Type = DorleVo.DmsTextBox.DataType.Number
        Me.DmsTextBox3.Vmc = 0
        '
        'DmsLookup1
        '
        Me.DmsLookup1.AllowCreate = False
        Me.DmsLookup1.Amc = 1
        Me.DmsLookup1.DefaultValue = "1"
        Me.DmsLookup1.Description = Nothing
        Me.DmsLookup1.DmsDataControl = Nothing
        Me.DmsLookup1.DmsRecordName = "Technician"
        Me.DmsLookup1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup1.IsCompany = False
        Me.DmsLookup1.Location = New System.Drawing.Point(120, 48)
        Me.DmsLookup1.LookupAmc = "1"
        Me.DmsLookup1.LookupFileName = "PARAMETERS"
        Me.DmsLookup1.LookupItemName = "BRANCH.LIST"
        Me.DmsLookup1.Name = "DmsLookup1"
        Me.DmsLookup1.Size = New System.Drawing.Size(320, 24)
        Me.DmsLookup1.Svmc = 0
        Me.DmsLookup1.TabIndex = 6
        Me.DmsLookup1.Value = Nothing
        Me.DmsLookup1.Vmc = 1
        '
        'DmsTextBox2
        '
        Me.DmsTextBox2.Amc = 1
        Me.DmsTextBox2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox2.Appearance.Options.UseFont = True
        Me.DmsTextBox2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox2.DmsDataControl = Nothing
        Me.DmsTextBox2.IsModified = False
        Me.DmsTextBox2.IsSage = False
        Me.DmsTextBox2.Location = New System.Drawing.Point(120, 16)
        Me.DmsTextBox2.MultiLine = False
        Me.DmsTextBox2.MultiLineSeperator = "ü"
        Me.DmsTextBox2.Name = "DmsTextBox2"
        Me.DmsTextBox2.Password = False
        Me.DmsTextBox2.RecordName = "Technician"
        Me.DmsTextBox2.SelectionStart = 0
        Me.DmsTextBox2.Size = New System.Drawing.Size(312, 24)
        Me.DmsTextBox2.Svmc = 0
        Me.DmsTextBox2.TabIndex = 5
        Me.DmsTextBox2.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox2.Vmc = 2
        '
        'Label6
        '
        Me.Label6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label6.ImageAlign = Nothing
        Me.Label6.Location = New System.Drawing.Point(8, 48)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(33, 13)
        Me.Label6.TabIndex = 4
        Me.Label6.Text = "Branch"
        Me.Label6.TextAlign = Nothing
        '
        'Label5
        '
        Me.Label5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label5.ImageAlign = Nothing
        Me.Label5.Location = New System.Drawing.Point(8, 232)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(60, 13)
        Me.Label5.TabIndex = 3
        Me.Label5.Text = "Efficiency %"
        Me.Label5.TextAlign = Nothing
        '
        'Label4
        '
        Me.Label4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label4.ImageAlign = Nothing
        Me.Label4.Location = New System.Drawing.Point(8, 160)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(22, 13)
        Me.Label4.TabIndex = 2
        Me.Label4.Text = "Skills"
        Me.Label4.TextAlign = Nothing
        '
        'Label3
        '
        Me.Label3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label3.ImageAlign = Nothing
        Me.Label3.Location = New System.Drawing.Point(8, 128)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(22, 13)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "Shift"
        Me.Label3.TextAlign = Nothing
        '
        'Label2
        '
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label2.ImageAlign = Nothing
        Me.Label2.Location = New System.Drawing.Point(8, 16)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(27, 13)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Name"
        Me.Label2.TextAlign = Nothing
        '
        'btnSave
        '
        Me.btnSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSave.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSave.Appearance.Options.UseFont = True
        Me.btnSave.DefaultButton = False
        Me.btnSave.Enabled = False
        Me.btnSave.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSave.Location = New System.Drawing.Point(684, 424)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(75, 32)
        Me.btnSave.TabIndex = 5
        Me.btnSave.Text = "Update"
        Me.btnSave.UseVisualStyleBackColor = False
        '
        'txtTechsIdLookup
        '
        Me.txtTechsIdLookup.AllowCreate = False
        Me.txtTechsIdLookup.Amc = 1
        Me.txtTechsIdLookup.DefaultValue = Nothing
        Me.txtTechsIdLookup.Description = Nothing
        Me.txtTechsIdLookup.DmsDataControl = Nothing
        Me.txtTechsIdLookup.DmsRecordName = "TechsId"
        Me.txtTechsIdLookup.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTechsIdLookup.IsCompany = False
        Me.txtTechsIdLookup.Location = New System.Drawing.Point(184, 16)
        Me.txtTechsIdLookup.LookupAmc = "1"
        Me.txtTechsIdLookup.LookupFileName = "FUNCTIONS"
        Me.txtTechsIdLookup.LookupItemName = "WIN.WORKS.TECHNICIANS.LIST"
        Me.txtTechsIdLookup.Name = "txtTechsIdLookup"
        Me.txtTechsIdLookup.Size = New System.Drawing.Size(216, 24)
        Me.txtTechsIdLookup.Svmc = 0
        Me.txtTechsIdLookup.TabIndex = 2
        Me.txtTechsIdLookup.Value = Nothing
        Me.txtTechsIdLookup.Vmc = 0
        '
        'frmUpdateTechnician
        '
        Me.AcceptButton = Me.btnLoad
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(998, 575)
        Me.Controls.Add(Me.txtTechsIdLookup)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.btnLoad)
        Me.Controls.Add(Me.txtTechNo)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmUpdateTechnician"
        Me.Text = "Update Technician"
        Me.Controls.SetChildIndex(Me.Label1, 0)
        Me.Controls.SetChildIndex(Me.txtTechNo, 0)
        Me.Controls.SetChildIndex(Me.btnLoad, 0)
        Me.Controls.SetChildIndex(Me.Panel1, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.txtTechsIdLookup, 0)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.grpBonus.ResumeLayout(False)
        Me.grpBonus.PerformLayout()
        CType(Me.DmsCheckBox2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label1 As DorleVo.DmsLabel
    Friend WithEvents btnLoad As DorleVo.DmsButton
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label2 As DorleVo.DmsLabel
    Friend WithEvents Label3 As DorleVo.DmsLabel
    Friend WithEvents Label4 As DorleVo.DmsLabel
    Friend WithEvents Label5 As DorleVo.DmsLabel
    Friend WithEvents Label6 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox2 As DorleVo.DmsTextBox
    Friend WithEvents DmsLookup1 As DorleVo.DmsLookup
    Friend WithEvents DmsTextBox3 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox4 As DorleVo.DmsTextBox
    Friend WithEvents btnSave As DorleVo.DmsButton
    Friend WithEvents tableSkills As DorleVo.DmsTable
    Friend WithEvents Label7 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox5 As DorleVo.DmsTextBox
    Friend WithEvents Label8 As DorleVo.DmsLabel
    Friend WithEvents tableHolidays As DorleVo.DmsTable
    Friend WithEvents DmsLookup2 As DorleVo.DmsLookup
    Friend WithEvents Label9 As DorleVo.DmsLabel
    Friend WithEvents btnResetTemp As DorleVo.DmsButton
    Friend WithEvents btnAddHolidays As DorleVo.DmsButton
    Friend WithEvents btnAddSkill As DorleVo.DmsButton
    Friend WithEvents DmsCheckBox1 As DorleVo.DmsCheckBox
    Friend WithEvents btnDelete As DorleVo.DmsButton
    Friend WithEvents grpBonus As System.Windows.Forms.GroupBox
    Friend WithEvents Label10 As DorleVo.DmsLabel
    Friend WithEvents Label11 As DorleVo.DmsLabel
    Friend WithEvents Label12 As DorleVo.DmsLabel
    Friend WithEvents DmsCheckBox2 As DorleVo.DmsCheckBox
    Friend WithEvents DmsTextBox6 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox7 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox8 As DorleVo.DmsTextBox
    Friend WithEvents Label13 As DorleVo.DmsLabel
    Friend WithEvents txtTechNo As DorleVo.DmsTextBox
    Friend WithEvents txtTechsIdLookup As DorleVo.DmsLookup
    Friend WithEvents btnDeleteAbsence As DorleVo.DmsButton
    Friend WithEvents txtBonusPayAnalysis As DorleVo.DmsLookup
End Class
