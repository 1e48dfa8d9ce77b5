Partial Class frmViewFordWarrantyClaim
  Inherits TalvoTia.frmDmsBase

  'NOTE: The following procedure is required by the Windows Form Designer
  'It can be modified using the Windows Form Designer.  
  'Do not modify it using the code editor.
  <System.Diagnostics.DebuggerStepThrough()>
  Private Sub InitializeComponentPart5()
    Me.tabDiagnostics.Controls.Add(Me.BatteryTestTextBox2)
    Me.tabDiagnostics.Controls.Add(Me.RVCTextBox2)
    Me.tabDiagnostics.Controls.Add(Me.RVCTextBox3)
    Me.tabDiagnostics.Controls.Add(Me.UndefDTCTextBox6)
    Me.tabDiagnostics.Controls.Add(Me.UndefDTCTextBox5)
    Me.tabDiagnostics.Controls.Add(Me.UndefDTCTextBox4)
    Me.tabDiagnostics.Controls.Add(Me.UndefDTCTextBox2)
    Me.tabDiagnostics.Controls.Add(Me.UndefDTCTextBox3)
    Me.tabDiagnostics.Controls.Add(Me.ChassisDTCTextBox4)
    Me.tabDiagnostics.Controls.Add(Me.BodyDTCTextBox6)
    Me.tabDiagnostics.Controls.Add(Me.BodyDTCTextBox5)
    Me.tabDiagnostics.Controls.Add(Me.ChassisDTCTextBox6)
    Me.tabDiagnostics.Controls.Add(Me.ChassisDTCTextBox5)
    Me.tabDiagnostics.Controls.Add(Me.BodyDTCTextBox2)
    Me.tabDiagnostics.Controls.Add(Me.ChassisDTCTextBox2)
    Me.tabDiagnostics.Controls.Add(Me.BodyDTCTextBox3)
    Me.tabDiagnostics.Controls.Add(Me.BodyDTCTextBox4)
    Me.tabDiagnostics.Controls.Add(Me.ChassisDTCTextBox3)
    Me.tabDiagnostics.Controls.Add(Me.KOECTextBox4)
    Me.tabDiagnostics.Controls.Add(Me.KOECTextBox5)
    Me.tabDiagnostics.Controls.Add(Me.KOECTextBox6)
    Me.tabDiagnostics.Controls.Add(Me.KOERTextBox2)
    Me.tabDiagnostics.Controls.Add(Me.KOERTextBox3)
    Me.tabDiagnostics.Controls.Add(Me.KOERTextBox4)
    Me.tabDiagnostics.Controls.Add(Me.KOERTextBox5)
    Me.tabDiagnostics.Controls.Add(Me.KOERTextBox6)
    Me.tabDiagnostics.Controls.Add(Me.KOECTextBox3)
    Me.tabDiagnostics.Controls.Add(Me.KOECTextBox2)
    Me.tabDiagnostics.Controls.Add(Me.BatteryTestTextBox1)
    Me.tabDiagnostics.Controls.Add(Me.RVCTextBox1)
    Me.tabDiagnostics.Controls.Add(Me.UndefDTCTextBox1)
    Me.tabDiagnostics.Controls.Add(Me.ChassisDTCTextBox1)
    Me.tabDiagnostics.Controls.Add(Me.BodyDTCTextBox1)
    Me.tabDiagnostics.Controls.Add(Me.KOERTextBox1)
    Me.tabDiagnostics.Controls.Add(Me.KOECTextBox1)
    Me.tabDiagnostics.Controls.Add(Me.BatteryTestLabel)
    Me.tabDiagnostics.Controls.Add(Me.RVCLabel)
    Me.tabDiagnostics.Controls.Add(Me.UndefDTCLabel)
    Me.tabDiagnostics.Controls.Add(Me.ChassisDTCLabel)
    Me.tabDiagnostics.Controls.Add(Me.BodyDTCLabel)
    Me.tabDiagnostics.Controls.Add(Me.KOERLabel)
    Me.tabDiagnostics.Controls.Add(Me.KOECLabel)
    Me.tabDiagnostics.Controls.Add(Me.KOEDLabel)
    Me.tabDiagnostics.Controls.Add(Me.KOEDTextBox6)
    Me.tabDiagnostics.Controls.Add(Me.KOEDTextBox4)
    Me.tabDiagnostics.Controls.Add(Me.KOEDTextBox5)
    Me.tabDiagnostics.Controls.Add(Me.KOEDTextBox3)
    Me.tabDiagnostics.Controls.Add(Me.KOEDTextBox2)
    Me.tabDiagnostics.Controls.Add(Me.KOEDTextBox1)
    Me.tabDiagnostics.Controls.Add(Me.MalfunctionLightOnCheckBox)
    Me.tabDiagnostics.Controls.Add(Me.DiagnosticCodeLabel)
    Me.tabDiagnostics.Name = "tabDiagnostics"
    Me.tabDiagnostics.Padding = New System.Windows.Forms.Padding(3)
    Me.tabDiagnostics.Size = New System.Drawing.Size(754, 445)
    Me.tabDiagnostics.Text = "Diagnostics"
    '
    'ReplacementDOTTextBox7
    '
    Me.ReplacementDOTTextBox7.Amc = 9
    Me.ReplacementDOTTextBox7.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.ReplacementDOTTextBox7.Appearance.Options.UseFont = True
    Me.ReplacementDOTTextBox7.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
    Me.ReplacementDOTTextBox7.DmsDataControl = Nothing
    Me.ReplacementDOTTextBox7.IsModified = False
    Me.ReplacementDOTTextBox7.IsSage = False
    Me.ReplacementDOTTextBox7.Location = New System.Drawing.Point(592, 402)
    Me.ReplacementDOTTextBox7.MultiLine = False
    Me.ReplacementDOTTextBox7.MultiLineSeperator = "ü"
    Me.ReplacementDOTTextBox7.Name = "ReplacementDOTTextBox7"
    Me.ReplacementDOTTextBox7.Password = False
    Me.ReplacementDOTTextBox7.RecordName = "FordWarrData"
    Me.ReplacementDOTTextBox7.SelectionStart = 0
    Me.ReplacementDOTTextBox7.Size = New System.Drawing.Size(70, 24)
    Me.ReplacementDOTTextBox7.Svmc = 0
    Me.ReplacementDOTTextBox7.TabIndex = 104
    Me.ReplacementDOTTextBox7.Type = DorleVo.DmsTextBox.DataType.dtString
    Me.ReplacementDOTTextBox7.Vmc = 14
    '
    'ReplacementDOTTextBox6
    '
    Me.ReplacementDOTTextBox6.Amc = 9
    Me.ReplacementDOTTextBox6.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.ReplacementDOTTextBox6.Appearance.Options.UseFont = True
    Me.ReplacementDOTTextBox6.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
    Me.ReplacementDOTTextBox6.DmsDataControl = Nothing
    Me.ReplacementDOTTextBox6.IsModified = False
    Me.ReplacementDOTTextBox6.IsSage = False
    Me.ReplacementDOTTextBox6.Location = New System.Drawing.Point(516, 402)
    Me.ReplacementDOTTextBox6.MultiLine = False
    Me.ReplacementDOTTextBox6.MultiLineSeperator = "ü"
    Me.ReplacementDOTTextBox6.Name = "ReplacementDOTTextBox6"
    Me.ReplacementDOTTextBox6.Password = False
    Me.ReplacementDOTTextBox6.RecordName = "FordWarrData"
    Me.ReplacementDOTTextBox6.SelectionStart = 0
    Me.ReplacementDOTTextBox6.Size = New System.Drawing.Size(70, 24)
    Me.ReplacementDOTTextBox6.Svmc = 0
    Me.ReplacementDOTTextBox6.TabIndex = 103
    Me.ReplacementDOTTextBox6.Type = DorleVo.DmsTextBox.DataType.dtString
    Me.ReplacementDOTTextBox6.Vmc = 13
    '
    'ReplacementDOTTextBox5
    '
    Me.ReplacementDOTTextBox5.Amc = 9
    Me.ReplacementDOTTextBox5.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.ReplacementDOTTextBox5.Appearance.Options.UseFont = True
    Me.ReplacementDOTTextBox5.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
    Me.ReplacementDOTTextBox5.DmsDataControl = Nothing
    Me.ReplacementDOTTextBox5.IsModified = False
    Me.ReplacementDOTTextBox5.IsSage = False
    Me.ReplacementDOTTextBox5.Location = New System.Drawing.Point(438, 402)
    Me.ReplacementDOTTextBox5.MultiLine = False
    Me.ReplacementDOTTextBox5.MultiLineSeperator = "ü"
    Me.ReplacementDOTTextBox5.Name = "ReplacementDOTTextBox5"
    Me.ReplacementDOTTextBox5.Password = False
    Me.ReplacementDOTTextBox5.RecordName = "FordWarrData"
    Me.ReplacementDOTTextBox5.SelectionStart = 0
    Me.ReplacementDOTTextBox5.Size = New System.Drawing.Size(70, 24)
    Me.ReplacementDOTTextBox5.Svmc = 0
    Me.ReplacementDOTTextBox5.TabIndex = 102
    Me.ReplacementDOTTextBox5.Type = DorleVo.DmsTextBox.DataType.dtString
    Me.ReplacementDOTTextBox5.Vmc = 12
    '
    'ReplacementDOTTextBox4
    '
    Me.ReplacementDOTTextBox4.Amc = 9
    Me.ReplacementDOTTextBox4.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.ReplacementDOTTextBox4.Appearance.Options.UseFont = True
    Me.ReplacementDOTTextBox4.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
    Me.ReplacementDOTTextBox4.DmsDataControl = Nothing
    Me.ReplacementDOTTextBox4.IsModified = False
    Me.ReplacementDOTTextBox4.IsSage = False
    Me.ReplacementDOTTextBox4.Location = New System.Drawing.Point(362, 402)
    Me.ReplacementDOTTextBox4.MultiLine = False
    Me.ReplacementDOTTextBox4.MultiLineSeperator = "ü"
    Me.ReplacementDOTTextBox4.Name = "ReplacementDOTTextBox4"
    Me.ReplacementDOTTextBox4.Password = False
    Me.ReplacementDOTTextBox4.RecordName = "FordWarrData"
    Me.ReplacementDOTTextBox4.SelectionStart = 0
    Me.ReplacementDOTTextBox4.Size = New System.Drawing.Size(70, 24)
    Me.ReplacementDOTTextBox4.Svmc = 0
    Me.ReplacementDOTTextBox4.TabIndex = 101
    Me.ReplacementDOTTextBox4.Type = DorleVo.DmsTextBox.DataType.dtString
    Me.ReplacementDOTTextBox4.Vmc = 11
    '
    'ReplacementDOTTextBox3
    '
    Me.ReplacementDOTTextBox3.Amc = 9
    Me.ReplacementDOTTextBox3.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.ReplacementDOTTextBox3.Appearance.Options.UseFont = True
    Me.ReplacementDOTTextBox3.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
    Me.ReplacementDOTTextBox3.DmsDataControl = Nothing
    Me.ReplacementDOTTextBox3.IsModified = False
    Me.ReplacementDOTTextBox3.IsSage = False
    Me.ReplacementDOTTextBox3.Location = New System.Drawing.Point(284, 402)
    Me.ReplacementDOTTextBox3.MultiLine = False
    Me.ReplacementDOTTextBox3.MultiLineSeperator = "ü"
    Me.ReplacementDOTTextBox3.Name = "ReplacementDOTTextBox3"
    Me.ReplacementDOTTextBox3.Password = False
    Me.ReplacementDOTTextBox3.RecordName = "FordWarrData"
    Me.ReplacementDOTTextBox3.SelectionStart = 0
    Me.ReplacementDOTTextBox3.Size = New System.Drawing.Size(70, 24)
    Me.ReplacementDOTTextBox3.Svmc = 0
    Me.ReplacementDOTTextBox3.TabIndex = 100
    Me.ReplacementDOTTextBox3.Type = DorleVo.DmsTextBox.DataType.dtString
    Me.ReplacementDOTTextBox3.Vmc = 10
    '
    'ReplacementDOTTextBox2
    '
    Me.ReplacementDOTTextBox2.Amc = 9
    Me.ReplacementDOTTextBox2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.ReplacementDOTTextBox2.Appearance.Options.UseFont = True
    Me.ReplacementDOTTextBox2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
    Me.ReplacementDOTTextBox2.DmsDataControl = Nothing
    Me.ReplacementDOTTextBox2.IsModified = False
    Me.ReplacementDOTTextBox2.IsSage = False
    Me.ReplacementDOTTextBox2.Location = New System.Drawing.Point(208, 402)
    Me.ReplacementDOTTextBox2.MultiLine = False
    Me.ReplacementDOTTextBox2.MultiLineSeperator = "ü"
    Me.ReplacementDOTTextBox2.Name = "ReplacementDOTTextBox2"
    Me.ReplacementDOTTextBox2.Password = False
    Me.ReplacementDOTTextBox2.RecordName = "FordWarrData"
    Me.ReplacementDOTTextBox2.SelectionStart = 0
    Me.ReplacementDOTTextBox2.Size = New System.Drawing.Size(70, 24)
    Me.ReplacementDOTTextBox2.Svmc = 0
    Me.ReplacementDOTTextBox2.TabIndex = 99
    Me.ReplacementDOTTextBox2.Type = DorleVo.DmsTextBox.DataType.dtString
    Me.ReplacementDOTTextBox2.Vmc = 9
    '
    'ReplacedDOTTextBox7
    '
    Me.ReplacedDOTTextBox7.Amc = 9
    Me.ReplacedDOTTextBox7.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.ReplacedDOTTextBox7.Appearance.Options.UseFont = True
    Me.ReplacedDOTTextBox7.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
    Me.ReplacedDOTTextBox7.DmsDataControl = Nothing
    Me.ReplacedDOTTextBox7.IsModified = False
    Me.ReplacedDOTTextBox7.IsSage = False
    Me.ReplacedDOTTextBox7.Location = New System.Drawing.Point(592, 370)
    Me.ReplacedDOTTextBox7.MultiLine = False
    Me.ReplacedDOTTextBox7.MultiLineSeperator = "ü"
    Me.ReplacedDOTTextBox7.Name = "ReplacedDOTTextBox7"
    Me.ReplacedDOTTextBox7.Password = False
    Me.ReplacedDOTTextBox7.RecordName = "FordWarrData"
    Me.ReplacedDOTTextBox7.SelectionStart = 0
    Me.ReplacedDOTTextBox7.Size = New System.Drawing.Size(70, 24)
    Me.ReplacedDOTTextBox7.Svmc = 0
    Me.ReplacedDOTTextBox7.TabIndex = 97
    Me.ReplacedDOTTextBox7.Type = DorleVo.DmsTextBox.DataType.dtString
    Me.ReplacedDOTTextBox7.Vmc = 7
    '
    'ReplacedDOTTextBox6
    '
    Me.ReplacedDOTTextBox6.Amc = 9
    Me.ReplacedDOTTextBox6.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.ReplacedDOTTextBox6.Appearance.Options.UseFont = True
    Me.ReplacedDOTTextBox6.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
    Me.ReplacedDOTTextBox6.DmsDataControl = Nothing
    Me.ReplacedDOTTextBox6.IsModified = False
    Me.ReplacedDOTTextBox6.IsSage = False
    Me.ReplacedDOTTextBox6.Location = New System.Drawing.Point(516, 370)
    Me.ReplacedDOTTextBox6.MultiLine = False
    Me.ReplacedDOTTextBox6.MultiLineSeperator = "ü"
    Me.ReplacedDOTTextBox6.Name = "ReplacedDOTTextBox6"
    Me.ReplacedDOTTextBox6.Password = False
    Me.ReplacedDOTTextBox6.RecordName = "FordWarrData"
    Me.ReplacedDOTTextBox6.SelectionStart = 0
    Me.ReplacedDOTTextBox6.Size = New System.Drawing.Size(70, 24)
    Me.ReplacedDOTTextBox6.Svmc = 0
    Me.ReplacedDOTTextBox6.TabIndex = 96
    Me.ReplacedDOTTextBox6.Type = DorleVo.DmsTextBox.DataType.dtString
    Me.ReplacedDOTTextBox6.Vmc = 6
    '
    'ReplacedDOTTextBox5
    '
    Me.ReplacedDOTTextBox5.Amc = 9
    Me.ReplacedDOTTextBox5.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.ReplacedDOTTextBox5.Appearance.Options.UseFont = True
    Me.ReplacedDOTTextBox5.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
    Me.ReplacedDOTTextBox5.DmsDataControl = Nothing
    Me.ReplacedDOTTextBox5.IsModified = False
    Me.ReplacedDOTTextBox5.IsSage = False
    Me.ReplacedDOTTextBox5.Location = New System.Drawing.Point(438, 370)
    Me.ReplacedDOTTextBox5.MultiLine = False
    Me.ReplacedDOTTextBox5.MultiLineSeperator = "ü"
    Me.ReplacedDOTTextBox5.Name = "ReplacedDOTTextBox5"
    Me.ReplacedDOTTextBox5.Password = False
    Me.ReplacedDOTTextBox5.RecordName = "FordWarrData"
    Me.ReplacedDOTTextBox5.SelectionStart = 0
    Me.ReplacedDOTTextBox5.Size = New System.Drawing.Size(70, 24)
    Me.ReplacedDOTTextBox5.Svmc = 0
    Me.ReplacedDOTTextBox5.TabIndex = 95
    Me.ReplacedDOTTextBox5.Type = DorleVo.DmsTextBox.DataType.dtString
    Me.ReplacedDOTTextBox5.Vmc = 5
    '
    'ReplacedDOTTextBox4
    '
    Me.ReplacedDOTTextBox4.Amc = 9
    Me.ReplacedDOTTextBox4.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.ReplacedDOTTextBox4.Appearance.Options.UseFont = True
    Me.ReplacedDOTTextBox4.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
    Me.ReplacedDOTTextBox4.DmsDataControl = Nothing
    Me.ReplacedDOTTextBox4.IsModified = False
    Me.ReplacedDOTTextBox4.IsSage = False
    Me.ReplacedDOTTextBox4.Location = New System.Drawing.Point(362, 370)
    Me.ReplacedDOTTextBox4.MultiLine = False
    Me.ReplacedDOTTextBox4.MultiLineSeperator = "ü"
    Me.ReplacedDOTTextBox4.Name = "ReplacedDOTTextBox4"
    Me.ReplacedDOTTextBox4.Password = False
    Me.ReplacedDOTTextBox4.RecordName = "FordWarrData"
    Me.ReplacedDOTTextBox4.SelectionStart = 0
    Me.ReplacedDOTTextBox4.Size = New System.Drawing.Size(70, 24)
    Me.ReplacedDOTTextBox4.Svmc = 0
    Me.ReplacedDOTTextBox4.TabIndex = 94
    Me.ReplacedDOTTextBox4.Type = DorleVo.DmsTextBox.DataType.dtString
    Me.ReplacedDOTTextBox4.Vmc = 4
    '
    'ReplacedDOTTextBox3
    '
    Me.ReplacedDOTTextBox3.Amc = 9
    Me.ReplacedDOTTextBox3.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.ReplacedDOTTextBox3.Appearance.Options.UseFont = True
    Me.ReplacedDOTTextBox3.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
    Me.ReplacedDOTTextBox3.DmsDataControl = Nothing
    Me.ReplacedDOTTextBox3.IsModified = False
    Me.ReplacedDOTTextBox3.IsSage = False
    Me.ReplacedDOTTextBox3.Location = New System.Drawing.Point(284, 370)
    Me.ReplacedDOTTextBox3.MultiLine = False
    Me.ReplacedDOTTextBox3.MultiLineSeperator = "ü"
    Me.ReplacedDOTTextBox3.Name = "ReplacedDOTTextBox3"
    Me.ReplacedDOTTextBox3.Password = False
    Me.ReplacedDOTTextBox3.RecordName = "FordWarrData"
    Me.ReplacedDOTTextBox3.SelectionStart = 0
    Me.ReplacedDOTTextBox3.Size = New System.Drawing.Size(70, 24)
    Me.ReplacedDOTTextBox3.Svmc = 0
    Me.ReplacedDOTTextBox3.TabIndex = 93
    Me.ReplacedDOTTextBox3.Type = DorleVo.DmsTextBox.DataType.dtString
    Me.ReplacedDOTTextBox3.Vmc = 3
    '
    'ReplacedDOTTextBox2
    '
    Me.ReplacedDOTTextBox2.Amc = 9
    Me.ReplacedDOTTextBox2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.ReplacedDOTTextBox2.Appearance.Options.UseFont = True
    Me.ReplacedDOTTextBox2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
    Me.ReplacedDOTTextBox2.DmsDataControl = Nothing
    Me.ReplacedDOTTextBox2.IsModified = False
    Me.ReplacedDOTTextBox2.IsSage = False
    Me.ReplacedDOTTextBox2.Location = New System.Drawing.Point(208, 370)
    Me.ReplacedDOTTextBox2.MultiLine = False
    Me.ReplacedDOTTextBox2.MultiLineSeperator = "ü"
    Me.ReplacedDOTTextBox2.Name = "ReplacedDOTTextBox2"
    Me.ReplacedDOTTextBox2.Password = False
    Me.ReplacedDOTTextBox2.RecordName = "FordWarrData"
    Me.ReplacedDOTTextBox2.SelectionStart = 0
    Me.ReplacedDOTTextBox2.Size = New System.Drawing.Size(70, 24)
    Me.ReplacedDOTTextBox2.Svmc = 0
    Me.ReplacedDOTTextBox2.TabIndex = 92
    Me.ReplacedDOTTextBox2.Type = DorleVo.DmsTextBox.DataType.dtString
    Me.ReplacedDOTTextBox2.Vmc = 2
    '
    'ReplacementDOTTextBox1
    '
    Me.ReplacementDOTTextBox1.Amc = 9
    Me.ReplacementDOTTextBox1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.ReplacementDOTTextBox1.Appearance.Options.UseFont = True
    Me.ReplacementDOTTextBox1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
    Me.ReplacementDOTTextBox1.DmsDataControl = Nothing
    Me.ReplacementDOTTextBox1.IsModified = False
    Me.ReplacementDOTTextBox1.IsSage = False
    Me.ReplacementDOTTextBox1.Location = New System.Drawing.Point(131, 402)
    Me.ReplacementDOTTextBox1.MultiLine = False
    Me.ReplacementDOTTextBox1.MultiLineSeperator = "ü"
    Me.ReplacementDOTTextBox1.Name = "ReplacementDOTTextBox1"
    Me.ReplacementDOTTextBox1.Password = False
    Me.ReplacementDOTTextBox1.RecordName = "FordWarrData"
    Me.ReplacementDOTTextBox1.SelectionStart = 0
    Me.ReplacementDOTTextBox1.Size = New System.Drawing.Size(70, 24)
    Me.ReplacementDOTTextBox1.Svmc = 0
    Me.ReplacementDOTTextBox1.TabIndex = 98
    Me.ReplacementDOTTextBox1.Type = DorleVo.DmsTextBox.DataType.dtString
    Me.ReplacementDOTTextBox1.Vmc = 8
    '
    'ReplacedDOTTextBox1
    '
    Me.ReplacedDOTTextBox1.Amc = 9
    Me.ReplacedDOTTextBox1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.ReplacedDOTTextBox1.Appearance.Options.UseFont = True
    Me.ReplacedDOTTextBox1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
    Me.ReplacedDOTTextBox1.DmsDataControl = Nothing
    Me.ReplacedDOTTextBox1.IsModified = False
    Me.ReplacedDOTTextBox1.IsSage = False
    Me.ReplacedDOTTextBox1.Location = New System.Drawing.Point(131, 370)
    Me.ReplacedDOTTextBox1.MultiLine = False
    Me.ReplacedDOTTextBox1.MultiLineSeperator = "ü"
    Me.ReplacedDOTTextBox1.Name = "ReplacedDOTTextBox1"
    Me.ReplacedDOTTextBox1.Password = False
    Me.ReplacedDOTTextBox1.RecordName = "FordWarrData"
    Me.ReplacedDOTTextBox1.SelectionStart = 0
    Me.ReplacedDOTTextBox1.Size = New System.Drawing.Size(70, 24)
    Me.ReplacedDOTTextBox1.Svmc = 0
    Me.ReplacedDOTTextBox1.TabIndex = 91
    Me.ReplacedDOTTextBox1.Type = DorleVo.DmsTextBox.DataType.dtString
    Me.ReplacedDOTTextBox1.Vmc = 1
    '
    'DmsLabel23
    '
    Me.DmsLabel23.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.DmsLabel23.ImageAlign = Nothing
    Me.DmsLabel23.Location = New System.Drawing.Point(17, 402)
    Me.DmsLabel23.Name = "DmsLabel23"
    Me.DmsLabel23.Size = New System.Drawing.Size(109, 13)
    Me.DmsLabel23.TabIndex = 99
    Me.DmsLabel23.Text = "Replacement tyre DOT"
    Me.DmsLabel23.TextAlign = Nothing
    '
    'DmsLabel22
    '
    Me.DmsLabel22.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.DmsLabel22.ImageAlign = Nothing
    Me.DmsLabel22.Location = New System.Drawing.Point(16, 370)
    Me.DmsLabel22.Name = "DmsLabel22"
    Me.DmsLabel22.Size = New System.Drawing.Size(91, 13)
    Me.DmsLabel22.TabIndex = 98
    Me.DmsLabel22.Text = "Replaced tyre DOT"
    Me.DmsLabel22.TextAlign = Nothing
    '
    'DmsTextBox50
    '
    Me.DmsTextBox50.Amc = 54
    Me.DmsTextBox50.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.DmsTextBox50.Appearance.Options.UseFont = True
    Me.DmsTextBox50.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
    Me.DmsTextBox50.DmsDataControl = Nothing
    Me.DmsTextBox50.IsModified = False
    Me.DmsTextBox50.IsSage = False
    Me.DmsTextBox50.Location = New System.Drawing.Point(513, 330)
    Me.DmsTextBox50.MultiLine = False
    Me.DmsTextBox50.MultiLineSeperator = "ü"
    Me.DmsTextBox50.Name = "DmsTextBox50"
    Me.DmsTextBox50.Password = False
    Me.DmsTextBox50.RecordName = "FordWarrData"
    Me.DmsTextBox50.SelectionStart = 0
    Me.DmsTextBox50.Size = New System.Drawing.Size(65, 24)
    Me.DmsTextBox50.Svmc = 0
    Me.DmsTextBox50.TabIndex = 90
    Me.DmsTextBox50.Type = DorleVo.DmsTextBox.DataType.dtString
    Me.DmsTextBox50.Vmc = 16
    '
    'DmsTextBox49
    '
    Me.DmsTextBox49.Amc = 54
    Me.DmsTextBox49.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.DmsTextBox49.Appearance.Options.UseFont = True
    Me.DmsTextBox49.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
    Me.DmsTextBox49.DmsDataControl = Nothing
    Me.DmsTextBox49.IsModified = False
    Me.DmsTextBox49.IsSage = False
    Me.DmsTextBox49.Location = New System.Drawing.Point(442, 330)
    Me.DmsTextBox49.MultiLine = False
    Me.DmsTextBox49.MultiLineSeperator = "ü"
    Me.DmsTextBox49.Name = "DmsTextBox49"
    Me.DmsTextBox49.Password = False
    Me.DmsTextBox49.RecordName = "FordWarrData"
    Me.DmsTextBox49.SelectionStart = 0
    Me.DmsTextBox49.Size = New System.Drawing.Size(65, 24)
    Me.DmsTextBox49.Svmc = 0
    Me.DmsTextBox49.TabIndex = 89
    Me.DmsTextBox49.Type = DorleVo.DmsTextBox.DataType.dtString
    Me.DmsTextBox49.Vmc = 15
    '
    'DmsTextBox48
    '
    Me.DmsTextBox48.Amc = 54
    Me.DmsTextBox48.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.DmsTextBox48.Appearance.Options.UseFont = True
    Me.DmsTextBox48.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
    Me.DmsTextBox48.DmsDataControl = Nothing
    Me.DmsTextBox48.IsModified = False
    Me.DmsTextBox48.IsSage = False
    Me.DmsTextBox48.Location = New System.Drawing.Point(371, 330)
    Me.DmsTextBox48.MultiLine = False
    Me.DmsTextBox48.MultiLineSeperator = "ü"
    Me.DmsTextBox48.Name = "DmsTextBox48"
    Me.DmsTextBox48.Password = False
    Me.DmsTextBox48.RecordName = "FordWarrData"
    Me.DmsTextBox48.SelectionStart = 0
    Me.DmsTextBox48.Size = New System.Drawing.Size(65, 24)
    Me.DmsTextBox48.Svmc = 0
    Me.DmsTextBox48.TabIndex = 88
    Me.DmsTextBox48.Type = DorleVo.DmsTextBox.DataType.dtString
    Me.DmsTextBox48.Vmc = 14
    '
    'DmsTextBox47
    '
    Me.DmsTextBox47.Amc = 54
    Me.DmsTextBox47.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.DmsTextBox47.Appearance.Options.UseFont = True
    Me.DmsTextBox47.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
    Me.DmsTextBox47.DmsDataControl = Nothing
    Me.DmsTextBox47.IsModified = False
    Me.DmsTextBox47.IsSage = False
    Me.DmsTextBox47.Location = New System.Drawing.Point(300, 330)
    Me.DmsTextBox47.MultiLine = False
    Me.DmsTextBox47.MultiLineSeperator = "ü"
    Me.DmsTextBox47.Name = "DmsTextBox47"
    Me.DmsTextBox47.Password = False
    Me.DmsTextBox47.RecordName = "FordWarrData"
    Me.DmsTextBox47.SelectionStart = 0
    Me.DmsTextBox47.Size = New System.Drawing.Size(65, 24)
    Me.DmsTextBox47.Svmc = 0
    Me.DmsTextBox47.TabIndex = 87
    Me.DmsTextBox47.Type = DorleVo.DmsTextBox.DataType.dtString
    Me.DmsTextBox47.Vmc = 13
    '
    'DmsTextBox46
    '
    Me.DmsTextBox46.Amc = 54
    Me.DmsTextBox46.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.DmsTextBox46.Appearance.Options.UseFont = True
    Me.DmsTextBox46.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
    Me.DmsTextBox46.DmsDataControl = Nothing
    Me.DmsTextBox46.IsModified = False
    Me.DmsTextBox46.IsSage = False
    Me.DmsTextBox46.Location = New System.Drawing.Point(229, 330)
    Me.DmsTextBox46.MultiLine = False
    Me.DmsTextBox46.MultiLineSeperator = "ü"
    Me.DmsTextBox46.Name = "DmsTextBox46"
    Me.DmsTextBox46.Password = False
    Me.DmsTextBox46.RecordName = "FordWarrData"
    Me.DmsTextBox46.SelectionStart = 0
    Me.DmsTextBox46.Size = New System.Drawing.Size(65, 24)
    Me.DmsTextBox46.Svmc = 0
    Me.DmsTextBox46.TabIndex = 86
    Me.DmsTextBox46.Type = DorleVo.DmsTextBox.DataType.dtString
    Me.DmsTextBox46.Vmc = 12
    '
    'DmsTextBox45
    '
    Me.DmsTextBox45.Amc = 54
    Me.DmsTextBox45.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.DmsTextBox45.Appearance.Options.UseFont = True
    Me.DmsTextBox45.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
    Me.DmsTextBox45.DmsDataControl = Nothing
    Me.DmsTextBox45.IsModified = False
    Me.DmsTextBox45.IsSage = False
    Me.DmsTextBox45.Location = New System.Drawing.Point(158, 330)
    Me.DmsTextBox45.MultiLine = False
    Me.DmsTextBox45.MultiLineSeperator = "ü"
    Me.DmsTextBox45.Name = "DmsTextBox45"
    Me.DmsTextBox45.Password = False
    Me.DmsTextBox45.RecordName = "FordWarrData"
    Me.DmsTextBox45.SelectionStart = 0
    Me.DmsTextBox45.Size = New System.Drawing.Size(65, 24)
    Me.DmsTextBox45.Svmc = 0
    Me.DmsTextBox45.TabIndex = 85
    Me.DmsTextBox45.Type = DorleVo.DmsTextBox.DataType.dtString
    Me.DmsTextBox45.Vmc = 11
    '
    'DmsTextBox44
    '
    Me.DmsTextBox44.Amc = 54
    Me.DmsTextBox44.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.DmsTextBox44.Appearance.Options.UseFont = True
    Me.DmsTextBox44.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
    Me.DmsTextBox44.DmsDataControl = Nothing
    Me.DmsTextBox44.IsModified = False
    Me.DmsTextBox44.IsSage = False
    Me.DmsTextBox44.Location = New System.Drawing.Point(87, 330)
    Me.DmsTextBox44.MultiLine = False
    Me.DmsTextBox44.MultiLineSeperator = "ü"
    Me.DmsTextBox44.Name = "DmsTextBox44"
    Me.DmsTextBox44.Password = False
    Me.DmsTextBox44.RecordName = "FordWarrData"
    Me.DmsTextBox44.SelectionStart = 0
    Me.DmsTextBox44.Size = New System.Drawing.Size(65, 24)
    Me.DmsTextBox44.Svmc = 0
    Me.DmsTextBox44.TabIndex = 84
    Me.DmsTextBox44.Type = DorleVo.DmsTextBox.DataType.dtString
    Me.DmsTextBox44.Vmc = 10
    '
    'DmsTextBox43
    '
    Me.DmsTextBox43.Amc = 54
    Me.DmsTextBox43.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.DmsTextBox43.Appearance.Options.UseFont = True
    Me.DmsTextBox43.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
    Me.DmsTextBox43.DmsDataControl = Nothing
    Me.DmsTextBox43.IsModified = False
    Me.DmsTextBox43.IsSage = False
    Me.DmsTextBox43.Location = New System.Drawing.Point(16, 330)
    Me.DmsTextBox43.MultiLine = False
    Me.DmsTextBox43.MultiLineSeperator = "ü"
    Me.DmsTextBox43.Name = "DmsTextBox43"
    Me.DmsTextBox43.Password = False
    Me.DmsTextBox43.RecordName = "FordWarrData"
    Me.DmsTextBox43.SelectionStart = 0
    Me.DmsTextBox43.Size = New System.Drawing.Size(65, 24)
    Me.DmsTextBox43.Svmc = 0
    Me.DmsTextBox43.TabIndex = 83
    Me.DmsTextBox43.Type = DorleVo.DmsTextBox.DataType.dtString
    Me.DmsTextBox43.Vmc = 9
    '
    'DmsTextBox42
    '
    Me.DmsTextBox42.Amc = 54
    Me.DmsTextBox42.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.DmsTextBox42.Appearance.Options.UseFont = True
    Me.DmsTextBox42.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
    Me.DmsTextBox42.DmsDataControl = Nothing
    Me.DmsTextBox42.IsModified = False
    Me.DmsTextBox42.IsSage = False
    Me.DmsTextBox42.Location = New System.Drawing.Point(513, 300)
    Me.DmsTextBox42.MultiLine = False
    Me.DmsTextBox42.MultiLineSeperator = "ü"
    Me.DmsTextBox42.Name = "DmsTextBox42"
    Me.DmsTextBox42.Password = False
    Me.DmsTextBox42.RecordName = "FordWarrData"
    Me.DmsTextBox42.SelectionStart = 0
    Me.DmsTextBox42.Size = New System.Drawing.Size(65, 24)
    Me.DmsTextBox42.Svmc = 0
    Me.DmsTextBox42.TabIndex = 82
    Me.DmsTextBox42.Type = DorleVo.DmsTextBox.DataType.dtString
    Me.DmsTextBox42.Vmc = 8
    '
    'DmsTextBox41
    '
    Me.DmsTextBox41.Amc = 54
    Me.DmsTextBox41.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.DmsTextBox41.Appearance.Options.UseFont = True
    Me.DmsTextBox41.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
    Me.DmsTextBox41.DmsDataControl = Nothing
    Me.DmsTextBox41.IsModified = False
    Me.DmsTextBox41.IsSage = False
    Me.DmsTextBox41.Location = New System.Drawing.Point(442, 300)
    Me.DmsTextBox41.MultiLine = False
    Me.DmsTextBox41.MultiLineSeperator = "ü"
    Me.DmsTextBox41.Name = "DmsTextBox41"
    Me.DmsTextBox41.Password = False
    Me.DmsTextBox41.RecordName = "FordWarrData"
    Me.DmsTextBox41.SelectionStart = 0
    Me.DmsTextBox41.Size = New System.Drawing.Size(65, 24)
    Me.DmsTextBox41.Svmc = 0
    Me.DmsTextBox41.TabIndex = 81
    Me.DmsTextBox41.Type = DorleVo.DmsTextBox.DataType.dtString
    Me.DmsTextBox41.Vmc = 7
    '
    'DmsTextBox40
    '
    Me.DmsTextBox40.Amc = 54
    Me.DmsTextBox40.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.DmsTextBox40.Appearance.Options.UseFont = True
    Me.DmsTextBox40.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
    Me.DmsTextBox40.DmsDataControl = Nothing
    Me.DmsTextBox40.IsModified = False
    Me.DmsTextBox40.IsSage = False
    Me.DmsTextBox40.Location = New System.Drawing.Point(371, 300)
    Me.DmsTextBox40.MultiLine = False
    Me.DmsTextBox40.MultiLineSeperator = "ü"
    Me.DmsTextBox40.Name = "DmsTextBox40"
    Me.DmsTextBox40.Password = False
    Me.DmsTextBox40.RecordName = "FordWarrData"
    Me.DmsTextBox40.SelectionStart = 0
    Me.DmsTextBox40.Size = New System.Drawing.Size(65, 24)
    Me.DmsTextBox40.Svmc = 0
    Me.DmsTextBox40.TabIndex = 80
    Me.DmsTextBox40.Type = DorleVo.DmsTextBox.DataType.dtString
    Me.DmsTextBox40.Vmc = 6
    '
    'DmsTextBox39
    '
    Me.DmsTextBox39.Amc = 54
    Me.DmsTextBox39.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.DmsTextBox39.Appearance.Options.UseFont = True
    Me.DmsTextBox39.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
    Me.DmsTextBox39.DmsDataControl = Nothing
    Me.DmsTextBox39.IsModified = False
    Me.DmsTextBox39.IsSage = False
    Me.DmsTextBox39.Location = New System.Drawing.Point(300, 300)
    Me.DmsTextBox39.MultiLine = False
    Me.DmsTextBox39.MultiLineSeperator = "ü"
    Me.DmsTextBox39.Name = "DmsTextBox39"
    Me.DmsTextBox39.Password = False
    Me.DmsTextBox39.RecordName = "FordWarrData"
    Me.DmsTextBox39.SelectionStart = 0
    Me.DmsTextBox39.Size = New System.Drawing.Size(65, 24)
    Me.DmsTextBox39.Svmc = 0
    Me.DmsTextBox39.TabIndex = 79
    Me.DmsTextBox39.Type = DorleVo.DmsTextBox.DataType.dtString
    Me.DmsTextBox39.Vmc = 5
    '
    'DmsTextBox38
    '
    Me.DmsTextBox38.Amc = 54
    Me.DmsTextBox38.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.DmsTextBox38.Appearance.Options.UseFont = True
    Me.DmsTextBox38.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
    Me.DmsTextBox38.DmsDataControl = Nothing
    Me.DmsTextBox38.IsModified = False
    Me.DmsTextBox38.IsSage = False
    Me.DmsTextBox38.Location = New System.Drawing.Point(229, 300)
    Me.DmsTextBox38.MultiLine = False
    Me.DmsTextBox38.MultiLineSeperator = "ü"
    Me.DmsTextBox38.Name = "DmsTextBox38"
    Me.DmsTextBox38.Password = False
    Me.DmsTextBox38.RecordName = "FordWarrData"
    Me.DmsTextBox38.SelectionStart = 0
    Me.DmsTextBox38.Size = New System.Drawing.Size(65, 24)
    Me.DmsTextBox38.Svmc = 0
    Me.DmsTextBox38.TabIndex = 78
    Me.DmsTextBox38.Type = DorleVo.DmsTextBox.DataType.dtString
    Me.DmsTextBox38.Vmc = 4
    '
    'DmsTextBox37
    '
    Me.DmsTextBox37.Amc = 44
    Me.DmsTextBox37.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.DmsTextBox37.Appearance.Options.UseFont = True
    Me.DmsTextBox37.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
    Me.DmsTextBox37.DmsDataControl = Nothing
    Me.DmsTextBox37.IsModified = False
    Me.DmsTextBox37.IsSage = False
    Me.DmsTextBox37.Location = New System.Drawing.Point(564, 251)
    Me.DmsTextBox37.MultiLine = False
    Me.DmsTextBox37.MultiLineSeperator = "ü"
    Me.DmsTextBox37.Name = "DmsTextBox37"
    Me.DmsTextBox37.Password = False
    Me.DmsTextBox37.RecordName = "FordWarrData"
    Me.DmsTextBox37.SelectionStart = 0
    Me.DmsTextBox37.Size = New System.Drawing.Size(45, 24)
    Me.DmsTextBox37.Svmc = 0
    Me.DmsTextBox37.TabIndex = 72
    Me.DmsTextBox37.Type = DorleVo.DmsTextBox.DataType.dtString
    Me.DmsTextBox37.Vmc = 10
    '
    'DmsTextBox36
    '
    Me.DmsTextBox36.Amc = 44
    Me.DmsTextBox36.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.DmsTextBox36.Appearance.Options.UseFont = True
    Me.DmsTextBox36.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
    Me.DmsTextBox36.DmsDataControl = Nothing
    Me.DmsTextBox36.IsModified = False
    Me.DmsTextBox36.IsSage = False
    Me.DmsTextBox36.Location = New System.Drawing.Point(513, 251)
    Me.DmsTextBox36.MultiLine = False
    Me.DmsTextBox36.MultiLineSeperator = "ü"
    Me.DmsTextBox36.Name = "DmsTextBox36"
    Me.DmsTextBox36.Password = False
    Me.DmsTextBox36.RecordName = "FordWarrData"
    Me.DmsTextBox36.SelectionStart = 0
    Me.DmsTextBox36.Size = New System.Drawing.Size(45, 24)
    Me.DmsTextBox36.Svmc = 0
    Me.DmsTextBox36.TabIndex = 71
    Me.DmsTextBox36.Type = DorleVo.DmsTextBox.DataType.dtString
    Me.DmsTextBox36.Vmc = 9
    '
    'DmsTextBox35
    '
    Me.DmsTextBox35.Amc = 44
    Me.DmsTextBox35.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.DmsTextBox35.Appearance.Options.UseFont = True
    Me.DmsTextBox35.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
    Me.DmsTextBox35.DmsDataControl = Nothing
    Me.DmsTextBox35.IsModified = False
    Me.DmsTextBox35.IsSage = False
    Me.DmsTextBox35.Location = New System.Drawing.Point(462, 250)
    Me.DmsTextBox35.MultiLine = False
    Me.DmsTextBox35.MultiLineSeperator = "ü"
    Me.DmsTextBox35.Name = "DmsTextBox35"
    Me.DmsTextBox35.Password = False
    Me.DmsTextBox35.RecordName = "FordWarrData"
    Me.DmsTextBox35.SelectionStart = 0
    Me.DmsTextBox35.Size = New System.Drawing.Size(45, 24)
    Me.DmsTextBox35.Svmc = 0
    Me.DmsTextBox35.TabIndex = 70
    Me.DmsTextBox35.Type = DorleVo.DmsTextBox.DataType.dtString
    Me.DmsTextBox35.Vmc = 8
    '
    'DmsTextBox34
    '
    Me.DmsTextBox34.Amc = 44
    Me.DmsTextBox34.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.DmsTextBox34.Appearance.Options.UseFont = True
    Me.DmsTextBox34.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
    Me.DmsTextBox34.DmsDataControl = Nothing
    Me.DmsTextBox34.IsModified = False
    Me.DmsTextBox34.IsSage = False
    Me.DmsTextBox34.Location = New System.Drawing.Point(411, 250)
    Me.DmsTextBox34.MultiLine = False
    Me.DmsTextBox34.MultiLineSeperator = "ü"
    Me.DmsTextBox34.Name = "DmsTextBox34"
    Me.DmsTextBox34.Password = False
    Me.DmsTextBox34.RecordName = "FordWarrData"
    Me.DmsTextBox34.SelectionStart = 0
    Me.DmsTextBox34.Size = New System.Drawing.Size(45, 24)
    Me.DmsTextBox34.Svmc = 0
    Me.DmsTextBox34.TabIndex = 69
    Me.DmsTextBox34.Type = DorleVo.DmsTextBox.DataType.dtString
    Me.DmsTextBox34.Vmc = 7
    '
    'UndefDTCTextBox10
    '
    Me.UndefDTCTextBox10.Amc = 53
    Me.UndefDTCTextBox10.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.UndefDTCTextBox10.Appearance.Options.UseFont = True
    Me.UndefDTCTextBox10.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
    Me.UndefDTCTextBox10.DmsDataControl = Nothing
    Me.UndefDTCTextBox10.IsModified = False
    Me.UndefDTCTextBox10.IsSage = False
    Me.UndefDTCTextBox10.Location = New System.Drawing.Point(564, 220)
    Me.UndefDTCTextBox10.MultiLine = False
    Me.UndefDTCTextBox10.MultiLineSeperator = "ü"
    Me.UndefDTCTextBox10.Name = "UndefDTCTextBox10"
    Me.UndefDTCTextBox10.Password = False
    Me.UndefDTCTextBox10.RecordName = "FordWarrData"
    Me.UndefDTCTextBox10.SelectionStart = 0
    Me.UndefDTCTextBox10.Size = New System.Drawing.Size(45, 24)
    Me.UndefDTCTextBox10.Svmc = 0
    Me.UndefDTCTextBox10.TabIndex = 62
    Me.UndefDTCTextBox10.Type = DorleVo.DmsTextBox.DataType.dtString
    Me.UndefDTCTextBox10.Vmc = 10
    '
    'UndefDTCTextBox9
    '
    Me.UndefDTCTextBox9.Amc = 53
    Me.UndefDTCTextBox9.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.UndefDTCTextBox9.Appearance.Options.UseFont = True
    Me.UndefDTCTextBox9.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
    Me.UndefDTCTextBox9.DmsDataControl = Nothing
    Me.UndefDTCTextBox9.IsModified = False
    Me.UndefDTCTextBox9.IsSage = False
    Me.UndefDTCTextBox9.Location = New System.Drawing.Point(513, 220)
    Me.UndefDTCTextBox9.MultiLine = False
    Me.UndefDTCTextBox9.MultiLineSeperator = "ü"
    Me.UndefDTCTextBox9.Name = "UndefDTCTextBox9"
    Me.UndefDTCTextBox9.Password = False
    Me.UndefDTCTextBox9.RecordName = "FordWarrData"
    Me.UndefDTCTextBox9.SelectionStart = 0
    Me.UndefDTCTextBox9.Size = New System.Drawing.Size(45, 24)
    Me.UndefDTCTextBox9.Svmc = 0
    Me.UndefDTCTextBox9.TabIndex = 61
    Me.UndefDTCTextBox9.Type = DorleVo.DmsTextBox.DataType.dtString
    Me.UndefDTCTextBox9.Vmc = 9
    '
    'UndefDTCTextBox8
    '
    Me.UndefDTCTextBox8.Amc = 53
    Me.UndefDTCTextBox8.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.UndefDTCTextBox8.Appearance.Options.UseFont = True
    Me.UndefDTCTextBox8.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
    Me.UndefDTCTextBox8.DmsDataControl = Nothing
    Me.UndefDTCTextBox8.IsModified = False
    Me.UndefDTCTextBox8.IsSage = False
    Me.UndefDTCTextBox8.Location = New System.Drawing.Point(462, 220)
    Me.UndefDTCTextBox8.MultiLine = False
    Me.UndefDTCTextBox8.MultiLineSeperator = "ü"
    Me.UndefDTCTextBox8.Name = "UndefDTCTextBox8"
    Me.UndefDTCTextBox8.Password = False
    Me.UndefDTCTextBox8.RecordName = "FordWarrData"
    Me.UndefDTCTextBox8.SelectionStart = 0
    Me.UndefDTCTextBox8.Size = New System.Drawing.Size(45, 24)
    Me.UndefDTCTextBox8.Svmc = 0
    Me.UndefDTCTextBox8.TabIndex = 60
    Me.UndefDTCTextBox8.Type = DorleVo.DmsTextBox.DataType.dtString
    Me.UndefDTCTextBox8.Vmc = 8
    '
    'UndefDTCTextBox7
    '
    Me.UndefDTCTextBox7.Amc = 53
    Me.UndefDTCTextBox7.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.UndefDTCTextBox7.Appearance.Options.UseFont = True
    Me.UndefDTCTextBox7.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
    Me.UndefDTCTextBox7.DmsDataControl = Nothing
    Me.UndefDTCTextBox7.IsModified = False
    Me.UndefDTCTextBox7.IsSage = False
    Me.UndefDTCTextBox7.Location = New System.Drawing.Point(411, 220)
    Me.UndefDTCTextBox7.MultiLine = False
    Me.UndefDTCTextBox7.MultiLineSeperator = "ü"
    Me.UndefDTCTextBox7.Name = "UndefDTCTextBox7"
    Me.UndefDTCTextBox7.Password = False
    Me.UndefDTCTextBox7.RecordName = "FordWarrData"
    Me.UndefDTCTextBox7.SelectionStart = 0
    Me.UndefDTCTextBox7.Size = New System.Drawing.Size(45, 24)
    Me.UndefDTCTextBox7.Svmc = 0
    Me.UndefDTCTextBox7.TabIndex = 59
    Me.UndefDTCTextBox7.Type = DorleVo.DmsTextBox.DataType.dtString
    Me.UndefDTCTextBox7.Vmc = 7
    '
    'ChassisDTCTextBox10
    '
    Me.ChassisDTCTextBox10.Amc = 52
    Me.ChassisDTCTextBox10.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.ChassisDTCTextBox10.Appearance.Options.UseFont = True
  End Sub

End Class
