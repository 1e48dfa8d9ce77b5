Partial Class frmStaffRecord
    Inherits TalvoTia.frmDmsBase

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        '
        'DmsCheckBox20
        '
        Me.DmsCheckBox20.RecordName = "Privilege"
        Me.DmsCheckBox20.Size = New System.Drawing.Size(200, 19)
        Me.DmsCheckBox20.Svmc = 0
        Me.DmsCheckBox20.TabIndex = 14
        Me.DmsCheckBox20.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox20.TextImageRelation = Nothing
        Me.DmsCheckBox20.UseVisualStyleBackColor = False
        Me.DmsCheckBox20.Vmc = 0
        '
        'DmsCheckBox19
        '
        Me.DmsCheckBox19.Amc = 19
        Me.DmsCheckBox19.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.DmsCheckBox19.DmsDataControl = Nothing
        Me.DmsCheckBox19.enabled = True
        Me.DmsCheckBox19.FlatStyle = "Flat"
        Me.DmsCheckBox19.Location = New System.Drawing.Point(16, 45)
        Me.DmsCheckBox19.Name = "DmsCheckBox19"
        Me.DmsCheckBox19.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox19.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox19.Properties.Caption = "Managers Toolkit"
        Me.DmsCheckBox19.RecordName = "Privilege"
        Me.DmsCheckBox19.Size = New System.Drawing.Size(200, 19)
        Me.DmsCheckBox19.Svmc = 0
        Me.DmsCheckBox19.TabIndex = 13
        Me.DmsCheckBox19.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox19.TextImageRelation = Nothing
        Me.DmsCheckBox19.UseVisualStyleBackColor = False
        Me.DmsCheckBox19.Vmc = 0
        '
        'DmsCheckBox18
        '
        Me.DmsCheckBox18.Amc = 18
        Me.DmsCheckBox18.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.DmsCheckBox18.DmsDataControl = Nothing
        Me.DmsCheckBox18.enabled = True
        Me.DmsCheckBox18.FlatStyle = "Flat"
        Me.DmsCheckBox18.Location = New System.Drawing.Point(16, 74)
        Me.DmsCheckBox18.Name = "DmsCheckBox18"
        Me.DmsCheckBox18.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox18.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox18.Properties.Caption = "Technicians Clock"
        Me.DmsCheckBox18.RecordName = "Privilege"
        Me.DmsCheckBox18.Size = New System.Drawing.Size(200, 19)
        Me.DmsCheckBox18.Svmc = 0
        Me.DmsCheckBox18.TabIndex = 11
        Me.DmsCheckBox18.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox18.TextImageRelation = Nothing
        Me.DmsCheckBox18.UseVisualStyleBackColor = False
        Me.DmsCheckBox18.Vmc = 0
        '
        'DmsCheckBox17
        '
        Me.DmsCheckBox17.Amc = 17
        Me.DmsCheckBox17.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.DmsCheckBox17.DmsDataControl = Nothing
        Me.DmsCheckBox17.enabled = True
        Me.DmsCheckBox17.FlatStyle = "Flat"
        Me.DmsCheckBox17.Location = New System.Drawing.Point(16, 16)
        Me.DmsCheckBox17.Name = "DmsCheckBox17"
        Me.DmsCheckBox17.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox17.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox17.Properties.Caption = "Service Reception"
        Me.DmsCheckBox17.RecordName = "Privilege"
        Me.DmsCheckBox17.Size = New System.Drawing.Size(200, 19)
        Me.DmsCheckBox17.Svmc = 0
        Me.DmsCheckBox17.TabIndex = 10
        Me.DmsCheckBox17.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox17.TextImageRelation = Nothing
        Me.DmsCheckBox17.UseVisualStyleBackColor = False
        Me.DmsCheckBox17.Vmc = 0
        '
        'btnTechSetup
        '
        Me.btnTechSetup.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnTechSetup.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTechSetup.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnTechSetup.Appearance.Options.UseBackColor = True
        Me.btnTechSetup.Appearance.Options.UseFont = True
        Me.btnTechSetup.Appearance.Options.UseForeColor = True
        Me.btnTechSetup.DefaultButton = False
        Me.btnTechSetup.DmsDataControl = Nothing
        Me.btnTechSetup.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnTechSetup.Location = New System.Drawing.Point(560, 160)
        Me.btnTechSetup.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnTechSetup.Name = "btnTechSetup"
        Me.btnTechSetup.Size = New System.Drawing.Size(75, 23)
        Me.btnTechSetup.TabIndex = 0
        Me.btnTechSetup.Text = "Setup Tech"
        Me.btnTechSetup.UseVisualStyleBackColor = False
        Me.btnTechSetup.Visible = False
        '
        'tabRetail
        '
        Me.tabRetail.Controls.Add(Me.DmsCheckBox5)
        Me.tabRetail.Controls.Add(Me.DmsCheckBox3)
        Me.tabRetail.Controls.Add(Me.DmsCheckBox2)
        Me.tabRetail.Name = "tabRetail"
        Me.tabRetail.Size = New System.Drawing.Size(1310, 255)
        Me.tabRetail.Text = "Retail"
        '
        'DmsCheckBox5
        '
        Me.DmsCheckBox5.Amc = 3
        Me.DmsCheckBox5.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.DmsCheckBox5.DmsDataControl = Nothing
        Me.DmsCheckBox5.enabled = True
        Me.DmsCheckBox5.FlatStyle = "Flat"
        Me.DmsCheckBox5.Location = New System.Drawing.Point(16, 80)
        Me.DmsCheckBox5.Name = "DmsCheckBox5"
        Me.DmsCheckBox5.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox5.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox5.Properties.Caption = "Authorise Purchase Orders"
        Me.DmsCheckBox5.RecordName = "Privilege"
        Me.DmsCheckBox5.Size = New System.Drawing.Size(200, 19)
        Me.DmsCheckBox5.Svmc = 0
        Me.DmsCheckBox5.TabIndex = 19
        Me.DmsCheckBox5.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox5.TextImageRelation = Nothing
        Me.DmsCheckBox5.UseVisualStyleBackColor = False
        Me.DmsCheckBox5.Vmc = 0
        '
        'DmsCheckBox3
        '
        Me.DmsCheckBox3.Amc = 2
        Me.DmsCheckBox3.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.DmsCheckBox3.DmsDataControl = Nothing
        Me.DmsCheckBox3.enabled = True
        Me.DmsCheckBox3.FlatStyle = "Flat"
        Me.DmsCheckBox3.Location = New System.Drawing.Point(16, 48)
        Me.DmsCheckBox3.Name = "DmsCheckBox3"
        Me.DmsCheckBox3.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox3.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox3.Properties.Caption = "Head Office System"
        Me.DmsCheckBox3.RecordName = "Privilege"
        Me.DmsCheckBox3.Size = New System.Drawing.Size(152, 19)
        Me.DmsCheckBox3.Svmc = 0
        Me.DmsCheckBox3.TabIndex = 18
        Me.DmsCheckBox3.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox3.TextImageRelation = Nothing
        Me.DmsCheckBox3.UseVisualStyleBackColor = False
        Me.DmsCheckBox3.Vmc = 0
        '
        'DmsCheckBox2
        '
        Me.DmsCheckBox2.Amc = 1
        Me.DmsCheckBox2.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.DmsCheckBox2.DmsDataControl = Nothing
        Me.DmsCheckBox2.enabled = True
        Me.DmsCheckBox2.FlatStyle = "Flat"
        Me.DmsCheckBox2.Location = New System.Drawing.Point(16, 16)
        Me.DmsCheckBox2.Name = "DmsCheckBox2"
        Me.DmsCheckBox2.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox2.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox2.Properties.Caption = "Shop Manager"
        Me.DmsCheckBox2.RecordName = "Privilege"
        Me.DmsCheckBox2.Size = New System.Drawing.Size(152, 19)
        Me.DmsCheckBox2.Svmc = 0
        Me.DmsCheckBox2.TabIndex = 17
        Me.DmsCheckBox2.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox2.TextImageRelation = Nothing
        Me.DmsCheckBox2.UseVisualStyleBackColor = False
        Me.DmsCheckBox2.Vmc = 0
        '
        'tabMarketing
        '
        Me.tabMarketing.Controls.Add(Me.DmsCheckBox36)
        Me.tabMarketing.Controls.Add(Me.DmsCheckBox24)
        Me.tabMarketing.Controls.Add(Me.DmsCheckBox23)
        Me.tabMarketing.Controls.Add(Me.DmsCheckBox22)
        Me.tabMarketing.Controls.Add(Me.DmsCheckBox21)
        Me.tabMarketing.Name = "tabMarketing"
        Me.tabMarketing.Size = New System.Drawing.Size(1310, 255)
        Me.tabMarketing.Text = "Marketing"
        '
        'DmsCheckBox36
        '
        Me.DmsCheckBox36.Amc = 36
        Me.DmsCheckBox36.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.DmsCheckBox36.DmsDataControl = Nothing
        Me.DmsCheckBox36.enabled = True
        Me.DmsCheckBox36.FlatStyle = "Flat"
        Me.DmsCheckBox36.Location = New System.Drawing.Point(240, 16)
        Me.DmsCheckBox36.Name = "DmsCheckBox36"
        Me.DmsCheckBox36.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox36.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox36.Properties.Caption = "Delete Customer / Vehicle?"
        Me.DmsCheckBox36.RecordName = "Privilege"
        Me.DmsCheckBox36.Size = New System.Drawing.Size(200, 19)
        Me.DmsCheckBox36.Svmc = 0
        Me.DmsCheckBox36.TabIndex = 24
        Me.DmsCheckBox36.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox36.TextImageRelation = Nothing
        Me.DmsCheckBox36.UseVisualStyleBackColor = False
        Me.DmsCheckBox36.Vmc = 0
        '
        'DmsCheckBox24
        '
        Me.DmsCheckBox24.Amc = 24
        Me.DmsCheckBox24.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.DmsCheckBox24.DmsDataControl = Nothing
        Me.DmsCheckBox24.enabled = True
        Me.DmsCheckBox24.FlatStyle = "Flat"
        Me.DmsCheckBox24.Location = New System.Drawing.Point(16, 112)
        Me.DmsCheckBox24.Name = "DmsCheckBox24"
        Me.DmsCheckBox24.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox24.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox24.Properties.Caption = "User Defined Fields Maintenance"
        Me.DmsCheckBox24.RecordName = "Privilege"
        Me.DmsCheckBox24.Size = New System.Drawing.Size(200, 19)
        Me.DmsCheckBox24.Svmc = 0
        Me.DmsCheckBox24.TabIndex = 23
        Me.DmsCheckBox24.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox24.TextImageRelation = Nothing
        Me.DmsCheckBox24.UseVisualStyleBackColor = False
        Me.DmsCheckBox24.Vmc = 0
        '
        'DmsCheckBox23
        '
        Me.DmsCheckBox23.Amc = 23
        Me.DmsCheckBox23.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.DmsCheckBox23.DmsDataControl = Nothing
        Me.DmsCheckBox23.enabled = True
        Me.DmsCheckBox23.FlatStyle = "Flat"
        Me.DmsCheckBox23.Location = New System.Drawing.Point(16, 80)
        Me.DmsCheckBox23.Name = "DmsCheckBox23"
        Me.DmsCheckBox23.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox23.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox23.Properties.Caption = "View New Customers"
        Me.DmsCheckBox23.RecordName = "Privilege"
        Me.DmsCheckBox23.Size = New System.Drawing.Size(200, 19)
        Me.DmsCheckBox23.Svmc = 0
        Me.DmsCheckBox23.TabIndex = 22
        Me.DmsCheckBox23.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox23.TextImageRelation = Nothing
        Me.DmsCheckBox23.UseVisualStyleBackColor = False
        Me.DmsCheckBox23.Vmc = 0
        '
        'DmsCheckBox22
        '
        Me.DmsCheckBox22.Amc = 22
        Me.DmsCheckBox22.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.DmsCheckBox22.DmsDataControl = Nothing
        Me.DmsCheckBox22.enabled = True
        Me.DmsCheckBox22.FlatStyle = "Flat"
        Me.DmsCheckBox22.Location = New System.Drawing.Point(16, 48)
        Me.DmsCheckBox22.Name = "DmsCheckBox22"
        Me.DmsCheckBox22.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox22.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox22.Properties.Caption = "Campaigns && Service Follow Up"
        Me.DmsCheckBox22.RecordName = "Privilege"
        Me.DmsCheckBox22.Size = New System.Drawing.Size(200, 19)
        Me.DmsCheckBox22.Svmc = 0
        Me.DmsCheckBox22.TabIndex = 21
        Me.DmsCheckBox22.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox22.TextImageRelation = Nothing
        Me.DmsCheckBox22.UseVisualStyleBackColor = False
        Me.DmsCheckBox22.Vmc = 0
        '
        'DmsCheckBox21
        '
        Me.DmsCheckBox21.Amc = 21
        Me.DmsCheckBox21.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.DmsCheckBox21.DmsDataControl = Nothing
        Me.DmsCheckBox21.enabled = True
        Me.DmsCheckBox21.FlatStyle = "Flat"
        Me.DmsCheckBox21.Location = New System.Drawing.Point(16, 16)
        Me.DmsCheckBox21.Name = "DmsCheckBox21"
        Me.DmsCheckBox21.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox21.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox21.Properties.Caption = "Receptionists Toolkit"
        Me.DmsCheckBox21.RecordName = "Privilege"
        Me.DmsCheckBox21.Size = New System.Drawing.Size(200, 19)
        Me.DmsCheckBox21.Svmc = 0
        Me.DmsCheckBox21.TabIndex = 20
        Me.DmsCheckBox21.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox21.TextImageRelation = Nothing
        Me.DmsCheckBox21.UseVisualStyleBackColor = False
        Me.DmsCheckBox21.Vmc = 0
        '
        'tabParts
        '
        Me.tabParts.Controls.Add(Me.DmsCheckBox56)
        Me.tabParts.Controls.Add(Me.DmsTextBox9)
        Me.tabParts.Controls.Add(Me.Label23)
        Me.tabParts.Controls.Add(Me.DmsCheckBox16)
        Me.tabParts.Controls.Add(Me.DmsCheckBox15)
        Me.tabParts.Controls.Add(Me.DmsCheckBox14)
        Me.tabParts.Controls.Add(Me.DmsCheckBox13)
        Me.tabParts.Controls.Add(Me.DmsCheckBox12)
        Me.tabParts.Controls.Add(Me.DmsCheckBox11)
        Me.tabParts.Controls.Add(Me.DmsCheckBox10)
        Me.tabParts.Name = "tabParts"
        Me.tabParts.Size = New System.Drawing.Size(1310, 255)
        Me.tabParts.Text = "Parts"
        '
        'DmsCheckBox56
        '
        Me.DmsCheckBox56.Amc = 16
        Me.DmsCheckBox56.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.DmsCheckBox56.DmsDataControl = Nothing
        Me.DmsCheckBox56.enabled = True
        Me.DmsCheckBox56.FlatStyle = "Flat"
        Me.DmsCheckBox56.Location = New System.Drawing.Point(256, 80)
        Me.DmsCheckBox56.Name = "DmsCheckBox56"
        Me.DmsCheckBox56.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox56.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox56.Properties.Caption = "Kits Setup"
        Me.DmsCheckBox56.RecordName = "Privilege"
        Me.DmsCheckBox56.Size = New System.Drawing.Size(200, 19)
        Me.DmsCheckBox56.Svmc = 0
        Me.DmsCheckBox56.TabIndex = 34
        Me.DmsCheckBox56.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox56.TextImageRelation = Nothing
        Me.DmsCheckBox56.UseVisualStyleBackColor = False
        Me.DmsCheckBox56.Vmc = 0
        '
        'DmsTextBox9
        '
        Me.DmsTextBox9.AIPrompt = ""
        Me.DmsTextBox9.Amc = 58
        Me.DmsTextBox9.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox9.Appearance.Options.UseFont = True
        Me.DmsTextBox9.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox9.DmsDataControl = Nothing
        Me.DmsTextBox9.HintText = ""
        Me.DmsTextBox9.IsModified = False
        Me.DmsTextBox9.IsSage = False
        Me.DmsTextBox9.Location = New System.Drawing.Point(527, 152)
        Me.DmsTextBox9.MultiLine = False
        Me.DmsTextBox9.MultiLineSeperator = "ü"
        Me.DmsTextBox9.Name = "DmsTextBox9"
        Me.DmsTextBox9.Password = False
        Me.DmsTextBox9.ReadOnly = False
        Me.DmsTextBox9.RecordName = "Staff"
        Me.DmsTextBox9.SelectionStart = 0
        Me.DmsTextBox9.Size = New System.Drawing.Size(88, 24)
        Me.DmsTextBox9.Svmc = 0
        Me.DmsTextBox9.TabIndex = 35
        Me.DmsTextBox9.Type = DorleVo.DmsTextBox.DataType.PosNumeric
        Me.DmsTextBox9.Vmc = 0
        Me.DmsTextBox9.WordWrap = False
        '
        'Label23
        '
        Me.Label23.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label23.ImageAlign = Nothing
        Me.Label23.Location = New System.Drawing.Point(256, 152)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(250, 13)
        Me.Label23.TabIndex = 11
        Me.Label23.Text = "Parts Margin to Retain (-1 to allow to go below cost)"
        Me.Label23.TextAlign = Nothing
        '
        'DmsCheckBox16
        '
        Me.DmsCheckBox16.Amc = 15
        Me.DmsCheckBox16.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.DmsCheckBox16.DmsDataControl = Nothing
        Me.DmsCheckBox16.enabled = True
        Me.DmsCheckBox16.FlatStyle = "Flat"
        Me.DmsCheckBox16.Location = New System.Drawing.Point(256, 48)
        Me.DmsCheckBox16.Name = "DmsCheckBox16"
        Me.DmsCheckBox16.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox16.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox16.Properties.Caption = "Managers Toolkit"
        Me.DmsCheckBox16.RecordName = "Privilege"
        Me.DmsCheckBox16.Size = New System.Drawing.Size(200, 19)
        Me.DmsCheckBox16.Svmc = 0
        Me.DmsCheckBox16.TabIndex = 33
        Me.DmsCheckBox16.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox16.TextImageRelation = Nothing
        Me.DmsCheckBox16.UseVisualStyleBackColor = False
        Me.DmsCheckBox16.Vmc = 0
        '
        'DmsCheckBox15
        '
        Me.DmsCheckBox15.Amc = 14
        Me.DmsCheckBox15.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.DmsCheckBox15.DmsDataControl = Nothing
        Me.DmsCheckBox15.enabled = True
        Me.DmsCheckBox15.FlatStyle = "Flat"
        Me.DmsCheckBox15.Location = New System.Drawing.Point(256, 16)
        Me.DmsCheckBox15.Name = "DmsCheckBox15"
        Me.DmsCheckBox15.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox15.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox15.Properties.Caption = "Stock Order"
        Me.DmsCheckBox15.RecordName = "Privilege"
        Me.DmsCheckBox15.Size = New System.Drawing.Size(200, 19)
        Me.DmsCheckBox15.Svmc = 0
        Me.DmsCheckBox15.TabIndex = 32
        Me.DmsCheckBox15.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox15.TextImageRelation = Nothing
        Me.DmsCheckBox15.UseVisualStyleBackColor = False
        Me.DmsCheckBox15.Vmc = 0
        '
        'DmsCheckBox14
        '
        Me.DmsCheckBox14.Amc = 13
        Me.DmsCheckBox14.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.DmsCheckBox14.DmsDataControl = Nothing
        Me.DmsCheckBox14.enabled = True
        Me.DmsCheckBox14.FlatStyle = "Flat"
        Me.DmsCheckBox14.Location = New System.Drawing.Point(16, 144)
        Me.DmsCheckBox14.Name = "DmsCheckBox14"
        Me.DmsCheckBox14.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox14.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox14.Properties.Caption = "Stock Check"
        Me.DmsCheckBox14.RecordName = "Privilege"
        Me.DmsCheckBox14.Size = New System.Drawing.Size(200, 19)
        Me.DmsCheckBox14.Svmc = 0
        Me.DmsCheckBox14.TabIndex = 30
        Me.DmsCheckBox14.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox14.TextImageRelation = Nothing
        Me.DmsCheckBox14.UseVisualStyleBackColor = False
        Me.DmsCheckBox14.Vmc = 0
        '
        'DmsCheckBox13
        '
        Me.DmsCheckBox13.Amc = 12
        Me.DmsCheckBox13.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.DmsCheckBox13.DmsDataControl = Nothing
        Me.DmsCheckBox13.enabled = True
        Me.DmsCheckBox13.FlatStyle = "Flat"
        Me.DmsCheckBox13.Location = New System.Drawing.Point(16, 112)
        Me.DmsCheckBox13.Name = "DmsCheckBox13"
        Me.DmsCheckBox13.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox13.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox13.Properties.Caption = "Return Old Units"
        Me.DmsCheckBox13.RecordName = "Privilege"
        Me.DmsCheckBox13.Size = New System.Drawing.Size(200, 19)
        Me.DmsCheckBox13.Svmc = 0
        Me.DmsCheckBox13.TabIndex = 29
        Me.DmsCheckBox13.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox13.TextImageRelation = Nothing
        Me.DmsCheckBox13.UseVisualStyleBackColor = False
        Me.DmsCheckBox13.Vmc = 0
        '
        'DmsCheckBox12
        '
        Me.DmsCheckBox12.Amc = 11
        Me.DmsCheckBox12.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.DmsCheckBox12.DmsDataControl = Nothing
        Me.DmsCheckBox12.enabled = True
        Me.DmsCheckBox12.FlatStyle = "Flat"
        Me.DmsCheckBox12.Location = New System.Drawing.Point(16, 80)
        Me.DmsCheckBox12.Name = "DmsCheckBox12"
        Me.DmsCheckBox12.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox12.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox12.Properties.Caption = "Goods In"
        Me.DmsCheckBox12.RecordName = "Privilege"
        Me.DmsCheckBox12.Size = New System.Drawing.Size(200, 19)
        Me.DmsCheckBox12.Svmc = 0
        Me.DmsCheckBox12.TabIndex = 27
        Me.DmsCheckBox12.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox12.TextImageRelation = Nothing
        Me.DmsCheckBox12.UseVisualStyleBackColor = False
        Me.DmsCheckBox12.Vmc = 0
        '
        'DmsCheckBox11
        '
        Me.DmsCheckBox11.Amc = 10
        Me.DmsCheckBox11.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.DmsCheckBox11.DmsDataControl = Nothing
        Me.DmsCheckBox11.enabled = True
        Me.DmsCheckBox11.FlatStyle = "Flat"
        Me.DmsCheckBox11.Location = New System.Drawing.Point(16, 48)
        Me.DmsCheckBox11.Name = "DmsCheckBox11"
        Me.DmsCheckBox11.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox11.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox11.Properties.Caption = "View/Update Parts Records"
        Me.DmsCheckBox11.RecordName = "Privilege"
        Me.DmsCheckBox11.Size = New System.Drawing.Size(200, 19)
        Me.DmsCheckBox11.Svmc = 0
        Me.DmsCheckBox11.TabIndex = 26
        Me.DmsCheckBox11.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox11.TextImageRelation = Nothing
        Me.DmsCheckBox11.UseVisualStyleBackColor = False
        Me.DmsCheckBox11.Vmc = 0
        '
        'DmsCheckBox10
        '
        Me.DmsCheckBox10.Amc = 9
        Me.DmsCheckBox10.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.DmsCheckBox10.DmsDataControl = Nothing
        Me.DmsCheckBox10.enabled = True
        Me.DmsCheckBox10.FlatStyle = "Flat"
        Me.DmsCheckBox10.Location = New System.Drawing.Point(16, 16)
        Me.DmsCheckBox10.Name = "DmsCheckBox10"
        Me.DmsCheckBox10.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox10.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox10.Properties.Caption = "Point of Sale"
        Me.DmsCheckBox10.RecordName = "Privilege"
        Me.DmsCheckBox10.Size = New System.Drawing.Size(200, 19)
        Me.DmsCheckBox10.Svmc = 0
        Me.DmsCheckBox10.TabIndex = 25
        Me.DmsCheckBox10.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox10.TextImageRelation = Nothing
        Me.DmsCheckBox10.UseVisualStyleBackColor = False
        Me.DmsCheckBox10.Vmc = 0
        '
        'tabAccounts
        '
        Me.tabAccounts.Controls.Add(Me.TabControl3)
        Me.tabAccounts.Name = "tabAccounts"
        Me.tabAccounts.Size = New System.Drawing.Size(1310, 255)
        Me.tabAccounts.Text = "Accounts"
        '
        'TabControl3
        '
        Me.TabControl3.Location = New System.Drawing.Point(16, 8)
        Me.TabControl3.Name = "TabControl3"
        Me.TabControl3.SelectedTabPage = Me.tabAcctSl
        Me.TabControl3.Size = New System.Drawing.Size(912, 232)
        Me.TabControl3.TabIndex = 19
        Me.TabControl3.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tabAcctSl, Me.tabAcctPl, Me.tabAcctOther})
        '
        'tabAcctSl
        '
        Me.tabAcctSl.Controls.Add(Me.DmsCheckBox49)
        Me.tabAcctSl.Controls.Add(Me.DmsCheckBox48)
        Me.tabAcctSl.Controls.Add(Me.DmsCheckBox47)
        Me.tabAcctSl.Controls.Add(Me.DmsCheckBox46)
        Me.tabAcctSl.Controls.Add(Me.DmsCheckBox45)
        Me.tabAcctSl.Controls.Add(Me.DmsCheckBox44)
        Me.tabAcctSl.Controls.Add(Me.DmsCheckBox43)
        Me.tabAcctSl.Controls.Add(Me.DmsCheckBox25)
        Me.tabAcctSl.Name = "tabAcctSl"
        Me.tabAcctSl.Size = New System.Drawing.Size(906, 204)
        Me.tabAcctSl.Text = "Sales Ledger"
        '
        'DmsCheckBox49
        '
        Me.DmsCheckBox49.Amc = 47
        Me.DmsCheckBox49.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.DmsCheckBox49.DmsDataControl = Nothing
        Me.DmsCheckBox49.enabled = True
        Me.DmsCheckBox49.FlatStyle = "Flat"
        Me.DmsCheckBox49.Location = New System.Drawing.Point(40, 128)
        Me.DmsCheckBox49.Name = "DmsCheckBox49"
        Me.DmsCheckBox49.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox49.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox49.Properties.Caption = "Reports"
        Me.DmsCheckBox49.RecordName = "Privilege"
        Me.DmsCheckBox49.Size = New System.Drawing.Size(200, 19)
        Me.DmsCheckBox49.Svmc = 0
        Me.DmsCheckBox49.TabIndex = 42
        Me.DmsCheckBox49.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox49.TextImageRelation = Nothing
        Me.DmsCheckBox49.UseVisualStyleBackColor = False
        Me.DmsCheckBox49.Vmc = 0
        '
        'DmsCheckBox48
        '
        Me.DmsCheckBox48.Amc = 49
        Me.DmsCheckBox48.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.DmsCheckBox48.DmsDataControl = Nothing
        Me.DmsCheckBox48.enabled = True
        Me.DmsCheckBox48.FlatStyle = "Flat"
        Me.DmsCheckBox48.Location = New System.Drawing.Point(40, 176)
        Me.DmsCheckBox48.Name = "DmsCheckBox48"
        Me.DmsCheckBox48.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox48.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox48.Properties.Caption = "Setup"
        Me.DmsCheckBox48.RecordName = "Privilege"
        Me.DmsCheckBox48.Size = New System.Drawing.Size(200, 19)
        Me.DmsCheckBox48.Svmc = 0
        Me.DmsCheckBox48.TabIndex = 44
        Me.DmsCheckBox48.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox48.TextImageRelation = Nothing
        Me.DmsCheckBox48.UseVisualStyleBackColor = False
        Me.DmsCheckBox48.Vmc = 0
        '
        'DmsCheckBox47
        '
        Me.DmsCheckBox47.Amc = 46
        Me.DmsCheckBox47.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.DmsCheckBox47.DmsDataControl = Nothing
        Me.DmsCheckBox47.enabled = True
        Me.DmsCheckBox47.FlatStyle = "Flat"
        Me.DmsCheckBox47.Location = New System.Drawing.Point(40, 104)
        Me.DmsCheckBox47.Name = "DmsCheckBox47"
        Me.DmsCheckBox47.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox47.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox47.Properties.Caption = "Journals"
        Me.DmsCheckBox47.RecordName = "Privilege"
        Me.DmsCheckBox47.Size = New System.Drawing.Size(200, 19)
        Me.DmsCheckBox47.Svmc = 0
        Me.DmsCheckBox47.TabIndex = 40
        Me.DmsCheckBox47.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox47.TextImageRelation = Nothing
        Me.DmsCheckBox47.UseVisualStyleBackColor = False
        Me.DmsCheckBox47.Vmc = 0
        '
        'DmsCheckBox46
        '
        Me.DmsCheckBox46.Amc = 48
        Me.DmsCheckBox46.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.DmsCheckBox46.DmsDataControl = Nothing
        Me.DmsCheckBox46.enabled = True
        Me.DmsCheckBox46.FlatStyle = "Flat"
        Me.DmsCheckBox46.Location = New System.Drawing.Point(40, 152)
        Me.DmsCheckBox46.Name = "DmsCheckBox46"
        Me.DmsCheckBox46.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox46.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox46.Properties.Caption = "Statements"
        Me.DmsCheckBox46.RecordName = "Privilege"
        Me.DmsCheckBox46.Size = New System.Drawing.Size(200, 19)
        Me.DmsCheckBox46.Svmc = 0
        Me.DmsCheckBox46.TabIndex = 43
        Me.DmsCheckBox46.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox46.TextImageRelation = Nothing
        Me.DmsCheckBox46.UseVisualStyleBackColor = False
        Me.DmsCheckBox46.Vmc = 0
        '
        'DmsCheckBox45
        '
        Me.DmsCheckBox45.Amc = 45
        Me.DmsCheckBox45.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.DmsCheckBox45.DmsDataControl = Nothing
        Me.DmsCheckBox45.enabled = True
        Me.DmsCheckBox45.FlatStyle = "Flat"
        Me.DmsCheckBox45.Location = New System.Drawing.Point(40, 80)
        Me.DmsCheckBox45.Name = "DmsCheckBox45"
        Me.DmsCheckBox45.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox45.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox45.Properties.Caption = "Receipts"
        Me.DmsCheckBox45.RecordName = "Privilege"
        Me.DmsCheckBox45.Size = New System.Drawing.Size(200, 19)
        Me.DmsCheckBox45.Svmc = 0
        Me.DmsCheckBox45.TabIndex = 39
        Me.DmsCheckBox45.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox45.TextImageRelation = Nothing
        Me.DmsCheckBox45.UseVisualStyleBackColor = False
        Me.DmsCheckBox45.Vmc = 0
        '
        'DmsCheckBox44
        '
        Me.DmsCheckBox44.Amc = 44
        Me.DmsCheckBox44.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.DmsCheckBox44.DmsDataControl = Nothing
        Me.DmsCheckBox44.enabled = True
        Me.DmsCheckBox44.FlatStyle = "Flat"
        Me.DmsCheckBox44.Location = New System.Drawing.Point(40, 56)
        Me.DmsCheckBox44.Name = "DmsCheckBox44"
        Me.DmsCheckBox44.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox44.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox44.Properties.Caption = "Invoice"
        Me.DmsCheckBox44.RecordName = "Privilege"
        Me.DmsCheckBox44.Size = New System.Drawing.Size(200, 19)
        Me.DmsCheckBox44.Svmc = 0
        Me.DmsCheckBox44.TabIndex = 38
        Me.DmsCheckBox44.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox44.TextImageRelation = Nothing
        Me.DmsCheckBox44.UseVisualStyleBackColor = False
        Me.DmsCheckBox44.Vmc = 0
        '
        'DmsCheckBox43
        '
        Me.DmsCheckBox43.Amc = 43
        Me.DmsCheckBox43.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.DmsCheckBox43.DmsDataControl = Nothing
        Me.DmsCheckBox43.enabled = True
        Me.DmsCheckBox43.FlatStyle = "Flat"
        Me.DmsCheckBox43.Location = New System.Drawing.Point(40, 32)
        Me.DmsCheckBox43.Name = "DmsCheckBox43"
        Me.DmsCheckBox43.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox43.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox43.Properties.Caption = "Enquiry"
        Me.DmsCheckBox43.RecordName = "Privilege"
        Me.DmsCheckBox43.Size = New System.Drawing.Size(200, 19)
        Me.DmsCheckBox43.Svmc = 0
        Me.DmsCheckBox43.TabIndex = 37
        Me.DmsCheckBox43.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox43.TextImageRelation = Nothing
        Me.DmsCheckBox43.UseVisualStyleBackColor = False
        Me.DmsCheckBox43.Vmc = 0
        '
        'DmsCheckBox25
        '
        Me.DmsCheckBox25.Amc = 26
        Me.DmsCheckBox25.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.DmsCheckBox25.DmsDataControl = Nothing
        Me.DmsCheckBox25.enabled = True
        Me.DmsCheckBox25.FlatStyle = "Flat"
        Me.DmsCheckBox25.Location = New System.Drawing.Point(8, 8)
        Me.DmsCheckBox25.Name = "DmsCheckBox25"
        Me.DmsCheckBox25.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox25.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox25.Properties.Caption = "Sales Ledger Menu"
        Me.DmsCheckBox25.RecordName = "Privilege"
        Me.DmsCheckBox25.Size = New System.Drawing.Size(200, 19)
        Me.DmsCheckBox25.Svmc = 0
        Me.DmsCheckBox25.TabIndex = 36
        Me.DmsCheckBox25.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox25.TextImageRelation = Nothing
        Me.DmsCheckBox25.UseVisualStyleBackColor = False
        Me.DmsCheckBox25.Vmc = 0
        '
        'tabAcctPl
        '
        Me.tabAcctPl.Controls.Add(Me.DmsCheckBox50)
        Me.tabAcctPl.Controls.Add(Me.DmsCheckBox51)
        Me.tabAcctPl.Controls.Add(Me.DmsCheckBox52)
        Me.tabAcctPl.Controls.Add(Me.DmsCheckBox53)
        Me.tabAcctPl.Controls.Add(Me.DmsCheckBox54)
        Me.tabAcctPl.Controls.Add(Me.DmsCheckBox26)
        Me.tabAcctPl.Name = "tabAcctPl"
        Me.tabAcctPl.Size = New System.Drawing.Size(906, 204)
        Me.tabAcctPl.Text = "Purchase Ledger"
        '
        'DmsCheckBox50
        '
        Me.DmsCheckBox50.Amc = 53
        Me.DmsCheckBox50.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.DmsCheckBox50.DmsDataControl = Nothing
        Me.DmsCheckBox50.enabled = True
        Me.DmsCheckBox50.FlatStyle = "Flat"
        Me.DmsCheckBox50.Location = New System.Drawing.Point(40, 112)
        Me.DmsCheckBox50.Name = "DmsCheckBox50"
        Me.DmsCheckBox50.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox50.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox50.Properties.Caption = "Reports"
        Me.DmsCheckBox50.RecordName = "Privilege"
        Me.DmsCheckBox50.Size = New System.Drawing.Size(200, 19)
        Me.DmsCheckBox50.Svmc = 0
        Me.DmsCheckBox50.TabIndex = 49
        Me.DmsCheckBox50.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox50.TextImageRelation = Nothing
        Me.DmsCheckBox50.UseVisualStyleBackColor = False
        Me.DmsCheckBox50.Vmc = 0
        '
        'DmsCheckBox51
        '
        Me.DmsCheckBox51.Amc = 54
        Me.DmsCheckBox51.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.DmsCheckBox51.DmsDataControl = Nothing
        Me.DmsCheckBox51.enabled = True
        Me.DmsCheckBox51.FlatStyle = "Flat"
        Me.DmsCheckBox51.Location = New System.Drawing.Point(40, 136)
        Me.DmsCheckBox51.Name = "DmsCheckBox51"
        Me.DmsCheckBox51.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox51.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox51.Properties.Caption = "Setup"
        Me.DmsCheckBox51.RecordName = "Privilege"
        Me.DmsCheckBox51.Size = New System.Drawing.Size(200, 19)
        Me.DmsCheckBox51.Svmc = 0
        Me.DmsCheckBox51.TabIndex = 50
        Me.DmsCheckBox51.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox51.TextImageRelation = Nothing
        Me.DmsCheckBox51.UseVisualStyleBackColor = False
        Me.DmsCheckBox51.Vmc = 0
        '
        'DmsCheckBox52
        '
        Me.DmsCheckBox52.Amc = 52
        Me.DmsCheckBox52.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.DmsCheckBox52.DmsDataControl = Nothing
        Me.DmsCheckBox52.enabled = True
        Me.DmsCheckBox52.FlatStyle = "Flat"
        Me.DmsCheckBox52.Location = New System.Drawing.Point(40, 88)
        Me.DmsCheckBox52.Name = "DmsCheckBox52"
        Me.DmsCheckBox52.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox52.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox52.Properties.Caption = "Payments"
        Me.DmsCheckBox52.RecordName = "Privilege"
        Me.DmsCheckBox52.Size = New System.Drawing.Size(200, 19)
        Me.DmsCheckBox52.Svmc = 0
        Me.DmsCheckBox52.TabIndex = 48
        Me.DmsCheckBox52.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox52.TextImageRelation = Nothing
        Me.DmsCheckBox52.UseVisualStyleBackColor = False
        Me.DmsCheckBox52.Vmc = 0
        '
        'DmsCheckBox53
        '
        Me.DmsCheckBox53.Amc = 51
        Me.DmsCheckBox53.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.DmsCheckBox53.DmsDataControl = Nothing
        Me.DmsCheckBox53.enabled = True
        Me.DmsCheckBox53.FlatStyle = "Flat"
        Me.DmsCheckBox53.Location = New System.Drawing.Point(40, 64)
        Me.DmsCheckBox53.Name = "DmsCheckBox53"
        Me.DmsCheckBox53.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox53.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox53.Properties.Caption = "Invoice"
        Me.DmsCheckBox53.RecordName = "Privilege"
        Me.DmsCheckBox53.Size = New System.Drawing.Size(200, 19)
        Me.DmsCheckBox53.Svmc = 0
        Me.DmsCheckBox53.TabIndex = 47
        Me.DmsCheckBox53.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox53.TextImageRelation = Nothing
        Me.DmsCheckBox53.UseVisualStyleBackColor = False
        Me.DmsCheckBox53.Vmc = 0
        '
        'DmsCheckBox54
        '
        Me.DmsCheckBox54.Amc = 50
        Me.DmsCheckBox54.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.DmsCheckBox54.DmsDataControl = Nothing
        Me.DmsCheckBox54.enabled = True
        Me.DmsCheckBox54.FlatStyle = "Flat"
        Me.DmsCheckBox54.Location = New System.Drawing.Point(40, 40)
        Me.DmsCheckBox54.Name = "DmsCheckBox54"
        Me.DmsCheckBox54.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox54.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox54.Properties.Caption = "Enquiry"
        Me.DmsCheckBox54.RecordName = "Privilege"
        Me.DmsCheckBox54.Size = New System.Drawing.Size(200, 19)
        Me.DmsCheckBox54.Svmc = 0
        Me.DmsCheckBox54.TabIndex = 46
        Me.DmsCheckBox54.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox54.TextImageRelation = Nothing
        Me.DmsCheckBox54.UseVisualStyleBackColor = False
        Me.DmsCheckBox54.Vmc = 0
        '
        'DmsCheckBox26
        '
        Me.DmsCheckBox26.Amc = 31
        Me.DmsCheckBox26.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.DmsCheckBox26.DmsDataControl = Nothing
        Me.DmsCheckBox26.enabled = True
        Me.DmsCheckBox26.FlatStyle = "Flat"
        Me.DmsCheckBox26.Location = New System.Drawing.Point(8, 8)
        Me.DmsCheckBox26.Name = "DmsCheckBox26"
        Me.DmsCheckBox26.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox26.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox26.Properties.Caption = "Purchase Ledger Menu"
        Me.DmsCheckBox26.RecordName = "Privilege"
        Me.DmsCheckBox26.Size = New System.Drawing.Size(200, 19)
        Me.DmsCheckBox26.Svmc = 0
        Me.DmsCheckBox26.TabIndex = 45
        Me.DmsCheckBox26.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox26.TextImageRelation = Nothing
        Me.DmsCheckBox26.UseVisualStyleBackColor = False
        Me.DmsCheckBox26.Vmc = 0
        '
        'tabAcctOther
        '
        Me.tabAcctOther.Controls.Add(Me.DmsCheckBox66)
        Me.tabAcctOther.Controls.Add(Me.DmsCheckBox34)

    End Sub

End Class
