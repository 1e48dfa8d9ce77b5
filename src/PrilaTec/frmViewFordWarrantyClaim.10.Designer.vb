Partial Class frmViewFordWarrantyClaim
    Inherits TalvoTia.frmDmsBase

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart7()
        CType(Me.BodyDTCTextBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BodyDTCTextBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChassisDTCTextBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KOECTextBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KOECTextBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KOECTextBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KOERTextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KOERTextBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KOERTextBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KOERTextBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KOERTextBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KOECTextBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KOECTextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BatteryTestTextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RVCTextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UndefDTCTextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChassisDTCTextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BodyDTCTextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KOERTextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KOECTextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BatteryTestLabel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RVCLabel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UndefDTCLabel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChassisDTCLabel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BodyDTCLabel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KOERLabel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KOECLabel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KOEDLabel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KOEDTextBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KOEDTextBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KOEDTextBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KOEDTextBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KOEDTextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KOEDTextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MalfunctionLightOnCheckBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DiagnosticCodeLabel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabFreightLoanerAppeal.SuspendLayout()
        CType(Me.AppealCheckBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AppealReasonTextBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AppealReasonLabel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AppealCommentsTextBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AppealCommentsLabel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabClaim.SuspendLayout()
        CType(Me.DmsTextBox19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsLabel11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsTextBox18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsTextBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BodyDTCTextBox3
        '
        Me.BodyDTCTextBox3.Amc = 51
        Me.BodyDTCTextBox3.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BodyDTCTextBox3.Appearance.Options.UseFont = True
        Me.BodyDTCTextBox3.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BodyDTCTextBox3.DmsDataControl = Nothing
        Me.BodyDTCTextBox3.IsModified = False
        Me.BodyDTCTextBox3.IsSage = False
        Me.BodyDTCTextBox3.Location = New System.Drawing.Point(207, 160)
        Me.BodyDTCTextBox3.MultiLine = False
        Me.BodyDTCTextBox3.MultiLineSeperator = "ü"
        Me.BodyDTCTextBox3.Name = "BodyDTCTextBox3"
        Me.BodyDTCTextBox3.Password = False
        Me.BodyDTCTextBox3.RecordName = "FordWarrData"
        Me.BodyDTCTextBox3.SelectionStart = 0
        Me.BodyDTCTextBox3.Size = New System.Drawing.Size(45, 24)
        Me.BodyDTCTextBox3.Svmc = 0
        Me.BodyDTCTextBox3.TabIndex = 34
        Me.BodyDTCTextBox3.Type = DorleVo.DmsTextBox.DataType.Value
        Me.BodyDTCTextBox3.Vmc = 3
        '
        'BodyDTCTextBox4
        '
        Me.BodyDTCTextBox4.Amc = 51
        Me.BodyDTCTextBox4.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BodyDTCTextBox4.Appearance.Options.UseFont = True
        Me.BodyDTCTextBox4.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BodyDTCTextBox4.DmsDataControl = Nothing
        Me.BodyDTCTextBox4.IsModified = False
        Me.BodyDTCTextBox4.IsSage = False
        Me.BodyDTCTextBox4.Location = New System.Drawing.Point(258, 160)
        Me.BodyDTCTextBox4.MultiLine = False
        Me.BodyDTCTextBox4.MultiLineSeperator = "ü"
        Me.BodyDTCTextBox4.Name = "BodyDTCTextBox4"
        Me.BodyDTCTextBox4.Password = False
        Me.BodyDTCTextBox4.RecordName = "FordWarrData"
        Me.BodyDTCTextBox4.SelectionStart = 0
        Me.BodyDTCTextBox4.Size = New System.Drawing.Size(45, 24)
        Me.BodyDTCTextBox4.Svmc = 0
        Me.BodyDTCTextBox4.TabIndex = 35
        Me.BodyDTCTextBox4.Type = DorleVo.DmsTextBox.DataType.Value
        Me.BodyDTCTextBox4.Vmc = 4
        '
        'ChassisDTCTextBox3
        '
        Me.ChassisDTCTextBox3.Amc = 52
        Me.ChassisDTCTextBox3.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChassisDTCTextBox3.Appearance.Options.UseFont = True
        Me.ChassisDTCTextBox3.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ChassisDTCTextBox3.DmsDataControl = Nothing
        Me.ChassisDTCTextBox3.IsModified = False
        Me.ChassisDTCTextBox3.IsSage = False
        Me.ChassisDTCTextBox3.Location = New System.Drawing.Point(207, 190)
        Me.ChassisDTCTextBox3.MultiLine = False
        Me.ChassisDTCTextBox3.MultiLineSeperator = "ü"
        Me.ChassisDTCTextBox3.Name = "ChassisDTCTextBox3"
        Me.ChassisDTCTextBox3.Password = False
        Me.ChassisDTCTextBox3.RecordName = "FordWarrData"
        Me.ChassisDTCTextBox3.SelectionStart = 0
        Me.ChassisDTCTextBox3.Size = New System.Drawing.Size(45, 24)
        Me.ChassisDTCTextBox3.Svmc = 0
        Me.ChassisDTCTextBox3.TabIndex = 45
        Me.ChassisDTCTextBox3.Type = DorleVo.DmsTextBox.DataType.Value
        Me.ChassisDTCTextBox3.Vmc = 3
        '
        'KOECTextBox4
        '
        Me.KOECTextBox4.Amc = 49
        Me.KOECTextBox4.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KOECTextBox4.Appearance.Options.UseFont = True
        Me.KOECTextBox4.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.KOECTextBox4.DmsDataControl = Nothing
        Me.KOECTextBox4.IsModified = False
        Me.KOECTextBox4.IsSage = False
        Me.KOECTextBox4.Location = New System.Drawing.Point(258, 100)
        Me.KOECTextBox4.MultiLine = False
        Me.KOECTextBox4.MultiLineSeperator = "ü"
        Me.KOECTextBox4.Name = "KOECTextBox4"
        Me.KOECTextBox4.Password = False
        Me.KOECTextBox4.RecordName = "FordWarrData"
        Me.KOECTextBox4.SelectionStart = 0
        Me.KOECTextBox4.Size = New System.Drawing.Size(45, 24)
        Me.KOECTextBox4.Svmc = 0
        Me.KOECTextBox4.TabIndex = 15
        Me.KOECTextBox4.Type = DorleVo.DmsTextBox.DataType.Value
        Me.KOECTextBox4.Vmc = 4
        '
        'KOECTextBox5
        '
        Me.KOECTextBox5.Amc = 49
        Me.KOECTextBox5.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KOECTextBox5.Appearance.Options.UseFont = True
        Me.KOECTextBox5.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.KOECTextBox5.DmsDataControl = Nothing
        Me.KOECTextBox5.IsModified = False
        Me.KOECTextBox5.IsSage = False
        Me.KOECTextBox5.Location = New System.Drawing.Point(309, 100)
        Me.KOECTextBox5.MultiLine = False
        Me.KOECTextBox5.MultiLineSeperator = "ü"
        Me.KOECTextBox5.Name = "KOECTextBox5"
        Me.KOECTextBox5.Password = False
        Me.KOECTextBox5.RecordName = "FordWarrData"
        Me.KOECTextBox5.SelectionStart = 0
        Me.KOECTextBox5.Size = New System.Drawing.Size(45, 24)
        Me.KOECTextBox5.Svmc = 0
        Me.KOECTextBox5.TabIndex = 16
        Me.KOECTextBox5.Type = DorleVo.DmsTextBox.DataType.Value
        Me.KOECTextBox5.Vmc = 5
        '
        'KOECTextBox6
        '
        Me.KOECTextBox6.Amc = 49
        Me.KOECTextBox6.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KOECTextBox6.Appearance.Options.UseFont = True
        Me.KOECTextBox6.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.KOECTextBox6.DmsDataControl = Nothing
        Me.KOECTextBox6.IsModified = False
        Me.KOECTextBox6.IsSage = False
        Me.KOECTextBox6.Location = New System.Drawing.Point(360, 100)
        Me.KOECTextBox6.MultiLine = False
        Me.KOECTextBox6.MultiLineSeperator = "ü"
        Me.KOECTextBox6.Name = "KOECTextBox6"
        Me.KOECTextBox6.Password = False
        Me.KOECTextBox6.RecordName = "FordWarrData"
        Me.KOECTextBox6.SelectionStart = 0
        Me.KOECTextBox6.Size = New System.Drawing.Size(45, 24)
        Me.KOECTextBox6.Svmc = 0
        Me.KOECTextBox6.TabIndex = 17
        Me.KOECTextBox6.Type = DorleVo.DmsTextBox.DataType.Value
        Me.KOECTextBox6.Vmc = 6
        '
        'KOERTextBox2
        '
        Me.KOERTextBox2.Amc = 50
        Me.KOERTextBox2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KOERTextBox2.Appearance.Options.UseFont = True
        Me.KOERTextBox2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.KOERTextBox2.DmsDataControl = Nothing
        Me.KOERTextBox2.IsModified = False
        Me.KOERTextBox2.IsSage = False
        Me.KOERTextBox2.Location = New System.Drawing.Point(156, 130)
        Me.KOERTextBox2.MultiLine = False
        Me.KOERTextBox2.MultiLineSeperator = "ü"
        Me.KOERTextBox2.Name = "KOERTextBox2"
        Me.KOERTextBox2.Password = False
        Me.KOERTextBox2.RecordName = "FordWarrData"
        Me.KOERTextBox2.SelectionStart = 0
        Me.KOERTextBox2.Size = New System.Drawing.Size(45, 24)
        Me.KOERTextBox2.Svmc = 0
        Me.KOERTextBox2.TabIndex = 23
        Me.KOERTextBox2.Type = DorleVo.DmsTextBox.DataType.Value
        Me.KOERTextBox2.Vmc = 2
        '
        'KOERTextBox3
        '
        Me.KOERTextBox3.Amc = 50
        Me.KOERTextBox3.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KOERTextBox3.Appearance.Options.UseFont = True
        Me.KOERTextBox3.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.KOERTextBox3.DmsDataControl = Nothing
        Me.KOERTextBox3.IsModified = False
        Me.KOERTextBox3.IsSage = False
        Me.KOERTextBox3.Location = New System.Drawing.Point(207, 130)
        Me.KOERTextBox3.MultiLine = False
        Me.KOERTextBox3.MultiLineSeperator = "ü"
        Me.KOERTextBox3.Name = "KOERTextBox3"
        Me.KOERTextBox3.Password = False
        Me.KOERTextBox3.RecordName = "FordWarrData"
        Me.KOERTextBox3.SelectionStart = 0
        Me.KOERTextBox3.Size = New System.Drawing.Size(45, 24)
        Me.KOERTextBox3.Svmc = 0
        Me.KOERTextBox3.TabIndex = 24
        Me.KOERTextBox3.Type = DorleVo.DmsTextBox.DataType.Value
        Me.KOERTextBox3.Vmc = 3
        '
        'KOERTextBox4
        '
        Me.KOERTextBox4.Amc = 50
        Me.KOERTextBox4.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KOERTextBox4.Appearance.Options.UseFont = True
        Me.KOERTextBox4.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.KOERTextBox4.DmsDataControl = Nothing
        Me.KOERTextBox4.IsModified = False
        Me.KOERTextBox4.IsSage = False
        Me.KOERTextBox4.Location = New System.Drawing.Point(258, 130)
        Me.KOERTextBox4.MultiLine = False
        Me.KOERTextBox4.MultiLineSeperator = "ü"
        Me.KOERTextBox4.Name = "KOERTextBox4"
        Me.KOERTextBox4.Password = False
        Me.KOERTextBox4.RecordName = "FordWarrData"
        Me.KOERTextBox4.SelectionStart = 0
        Me.KOERTextBox4.Size = New System.Drawing.Size(45, 24)
        Me.KOERTextBox4.Svmc = 0
        Me.KOERTextBox4.TabIndex = 25
        Me.KOERTextBox4.Type = DorleVo.DmsTextBox.DataType.Value
        Me.KOERTextBox4.Vmc = 4
        '
        'KOERTextBox5
        '
        Me.KOERTextBox5.Amc = 50
        Me.KOERTextBox5.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KOERTextBox5.Appearance.Options.UseFont = True
        Me.KOERTextBox5.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.KOERTextBox5.DmsDataControl = Nothing
        Me.KOERTextBox5.IsModified = False
        Me.KOERTextBox5.IsSage = False
        Me.KOERTextBox5.Location = New System.Drawing.Point(309, 130)
        Me.KOERTextBox5.MultiLine = False
        Me.KOERTextBox5.MultiLineSeperator = "ü"
        Me.KOERTextBox5.Name = "KOERTextBox5"
        Me.KOERTextBox5.Password = False
        Me.KOERTextBox5.RecordName = "FordWarrData"
        Me.KOERTextBox5.SelectionStart = 0
        Me.KOERTextBox5.Size = New System.Drawing.Size(45, 24)
        Me.KOERTextBox5.Svmc = 0
        Me.KOERTextBox5.TabIndex = 26
        Me.KOERTextBox5.Type = DorleVo.DmsTextBox.DataType.Value
        Me.KOERTextBox5.Vmc = 5
        '
        'KOERTextBox6
        '
        Me.KOERTextBox6.Amc = 50
        Me.KOERTextBox6.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KOERTextBox6.Appearance.Options.UseFont = True
        Me.KOERTextBox6.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.KOERTextBox6.DmsDataControl = Nothing
        Me.KOERTextBox6.IsModified = False
        Me.KOERTextBox6.IsSage = False
        Me.KOERTextBox6.Location = New System.Drawing.Point(360, 130)
        Me.KOERTextBox6.MultiLine = False
        Me.KOERTextBox6.MultiLineSeperator = "ü"
        Me.KOERTextBox6.Name = "KOERTextBox6"
        Me.KOERTextBox6.Password = False
        Me.KOERTextBox6.RecordName = "FordWarrData"
        Me.KOERTextBox6.SelectionStart = 0
        Me.KOERTextBox6.Size = New System.Drawing.Size(45, 24)
        Me.KOERTextBox6.Svmc = 0
        Me.KOERTextBox6.TabIndex = 27
        Me.KOERTextBox6.Type = DorleVo.DmsTextBox.DataType.Value
        Me.KOERTextBox6.Vmc = 6
        '
        'KOECTextBox3
        '
        Me.KOECTextBox3.Amc = 49
        Me.KOECTextBox3.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KOECTextBox3.Appearance.Options.UseFont = True
        Me.KOECTextBox3.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.KOECTextBox3.DmsDataControl = Nothing
        Me.KOECTextBox3.IsModified = False
        Me.KOECTextBox3.IsSage = False
        Me.KOECTextBox3.Location = New System.Drawing.Point(207, 100)
        Me.KOECTextBox3.MultiLine = False
        Me.KOECTextBox3.MultiLineSeperator = "ü"
        Me.KOECTextBox3.Name = "KOECTextBox3"
        Me.KOECTextBox3.Password = False
        Me.KOECTextBox3.RecordName = "FordWarrData"
        Me.KOECTextBox3.SelectionStart = 0
        Me.KOECTextBox3.Size = New System.Drawing.Size(45, 24)
        Me.KOECTextBox3.Svmc = 0
        Me.KOECTextBox3.TabIndex = 14
        Me.KOECTextBox3.Type = DorleVo.DmsTextBox.DataType.Value
        Me.KOECTextBox3.Vmc = 3
        '
        'KOECTextBox2
        '
        Me.KOECTextBox2.Amc = 49
        Me.KOECTextBox2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KOECTextBox2.Appearance.Options.UseFont = True
        Me.KOECTextBox2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.KOECTextBox2.DmsDataControl = Nothing
        Me.KOECTextBox2.IsModified = False
        Me.KOECTextBox2.IsSage = False
        Me.KOECTextBox2.Location = New System.Drawing.Point(156, 100)
        Me.KOECTextBox2.MultiLine = False
        Me.KOECTextBox2.MultiLineSeperator = "ü"
        Me.KOECTextBox2.Name = "KOECTextBox2"
        Me.KOECTextBox2.Password = False
        Me.KOECTextBox2.RecordName = "FordWarrData"
        Me.KOECTextBox2.SelectionStart = 0
        Me.KOECTextBox2.Size = New System.Drawing.Size(45, 24)
        Me.KOECTextBox2.Svmc = 0
        Me.KOECTextBox2.TabIndex = 13
        Me.KOECTextBox2.Type = DorleVo.DmsTextBox.DataType.Value
        Me.KOECTextBox2.Vmc = 2
        '
        'BatteryTestTextBox1
        '
        Me.BatteryTestTextBox1.Amc = 55
        Me.BatteryTestTextBox1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BatteryTestTextBox1.Appearance.Options.UseFont = True
        Me.BatteryTestTextBox1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BatteryTestTextBox1.DmsDataControl = Nothing
        Me.BatteryTestTextBox1.IsModified = False
        Me.BatteryTestTextBox1.IsSage = False
        Me.BatteryTestTextBox1.Location = New System.Drawing.Point(105, 38)
        Me.BatteryTestTextBox1.MultiLine = False
        Me.BatteryTestTextBox1.MultiLineSeperator = "ü"
        Me.BatteryTestTextBox1.Name = "BatteryTestTextBox1"
        Me.BatteryTestTextBox1.Password = False
        Me.BatteryTestTextBox1.RecordName = "FordWarrData"
        Me.BatteryTestTextBox1.SelectionStart = 0
        Me.BatteryTestTextBox1.Size = New System.Drawing.Size(80, 24)
        Me.BatteryTestTextBox1.Svmc = 0
        Me.BatteryTestTextBox1.TabIndex = 73
        Me.BatteryTestTextBox1.Type = DorleVo.DmsTextBox.DataType.Value
        Me.BatteryTestTextBox1.Vmc = 1
        '
        'RVCTextBox1
        '
        Me.RVCTextBox1.Amc = 54
        Me.RVCTextBox1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RVCTextBox1.Appearance.Options.UseFont = True
        Me.RVCTextBox1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.RVCTextBox1.DmsDataControl = Nothing
        Me.RVCTextBox1.IsModified = False
        Me.RVCTextBox1.IsSage = False
        Me.RVCTextBox1.Location = New System.Drawing.Point(16, 300)
        Me.RVCTextBox1.MultiLine = False
        Me.RVCTextBox1.MultiLineSeperator = "ü"
        Me.RVCTextBox1.Name = "RVCTextBox1"
        Me.RVCTextBox1.Password = False
        Me.RVCTextBox1.RecordName = "FordWarrData"
        Me.RVCTextBox1.SelectionStart = 0
        Me.RVCTextBox1.Size = New System.Drawing.Size(65, 24)
        Me.RVCTextBox1.Svmc = 0
        Me.RVCTextBox1.TabIndex = 75
        Me.RVCTextBox1.Type = DorleVo.DmsTextBox.DataType.Value
        Me.RVCTextBox1.Vmc = 1
        '
        'UndefDTCTextBox1
        '
        Me.UndefDTCTextBox1.Amc = 53
        Me.UndefDTCTextBox1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UndefDTCTextBox1.Appearance.Options.UseFont = True
        Me.UndefDTCTextBox1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.UndefDTCTextBox1.DmsDataControl = Nothing
        Me.UndefDTCTextBox1.IsModified = False
        Me.UndefDTCTextBox1.IsSage = False
        Me.UndefDTCTextBox1.Location = New System.Drawing.Point(105, 220)
        Me.UndefDTCTextBox1.MultiLine = False
        Me.UndefDTCTextBox1.MultiLineSeperator = "ü"
        Me.UndefDTCTextBox1.Name = "UndefDTCTextBox1"
        Me.UndefDTCTextBox1.Password = False
        Me.UndefDTCTextBox1.RecordName = "FordWarrData"
        Me.UndefDTCTextBox1.SelectionStart = 0
        Me.UndefDTCTextBox1.Size = New System.Drawing.Size(45, 24)
        Me.UndefDTCTextBox1.Svmc = 0
        Me.UndefDTCTextBox1.TabIndex = 53
        Me.UndefDTCTextBox1.Type = DorleVo.DmsTextBox.DataType.Value
        Me.UndefDTCTextBox1.Vmc = 1
        '
        'ChassisDTCTextBox1
        '
        Me.ChassisDTCTextBox1.Amc = 52
        Me.ChassisDTCTextBox1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChassisDTCTextBox1.Appearance.Options.UseFont = True
        Me.ChassisDTCTextBox1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ChassisDTCTextBox1.DmsDataControl = Nothing
        Me.ChassisDTCTextBox1.IsModified = False
        Me.ChassisDTCTextBox1.IsSage = False
        Me.ChassisDTCTextBox1.Location = New System.Drawing.Point(105, 190)
        Me.ChassisDTCTextBox1.MultiLine = False
        Me.ChassisDTCTextBox1.MultiLineSeperator = "ü"
        Me.ChassisDTCTextBox1.Name = "ChassisDTCTextBox1"
        Me.ChassisDTCTextBox1.Password = False
        Me.ChassisDTCTextBox1.RecordName = "FordWarrData"
        Me.ChassisDTCTextBox1.SelectionStart = 0
        Me.ChassisDTCTextBox1.Size = New System.Drawing.Size(45, 24)
        Me.ChassisDTCTextBox1.Svmc = 0
        Me.ChassisDTCTextBox1.TabIndex = 43
        Me.ChassisDTCTextBox1.Type = DorleVo.DmsTextBox.DataType.Value
        Me.ChassisDTCTextBox1.Vmc = 1
        '
        'BodyDTCTextBox1
        '
        Me.BodyDTCTextBox1.Amc = 51
        Me.BodyDTCTextBox1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BodyDTCTextBox1.Appearance.Options.UseFont = True
        Me.BodyDTCTextBox1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BodyDTCTextBox1.DmsDataControl = Nothing
        Me.BodyDTCTextBox1.IsModified = False
        Me.BodyDTCTextBox1.IsSage = False
        Me.BodyDTCTextBox1.Location = New System.Drawing.Point(105, 160)
        Me.BodyDTCTextBox1.MultiLine = False
        Me.BodyDTCTextBox1.MultiLineSeperator = "ü"
        Me.BodyDTCTextBox1.Name = "BodyDTCTextBox1"
        Me.BodyDTCTextBox1.Password = False
        Me.BodyDTCTextBox1.RecordName = "FordWarrData"
        Me.BodyDTCTextBox1.SelectionStart = 0
        Me.BodyDTCTextBox1.Size = New System.Drawing.Size(45, 24)
        Me.BodyDTCTextBox1.Svmc = 0
        Me.BodyDTCTextBox1.TabIndex = 32
        Me.BodyDTCTextBox1.Type = DorleVo.DmsTextBox.DataType.Value
        Me.BodyDTCTextBox1.Vmc = 1
        '
        'KOERTextBox1
        '
        Me.KOERTextBox1.Amc = 50
        Me.KOERTextBox1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KOERTextBox1.Appearance.Options.UseFont = True
        Me.KOERTextBox1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.KOERTextBox1.DmsDataControl = Nothing
        Me.KOERTextBox1.IsModified = False
        Me.KOERTextBox1.IsSage = False
        Me.KOERTextBox1.Location = New System.Drawing.Point(105, 130)
        Me.KOERTextBox1.MultiLine = False
        Me.KOERTextBox1.MultiLineSeperator = "ü"
        Me.KOERTextBox1.Name = "KOERTextBox1"
        Me.KOERTextBox1.Password = False
        Me.KOERTextBox1.RecordName = "FordWarrData"
        Me.KOERTextBox1.SelectionStart = 0
        Me.KOERTextBox1.Size = New System.Drawing.Size(45, 24)
        Me.KOERTextBox1.Svmc = 0
        Me.KOERTextBox1.TabIndex = 22
        Me.KOERTextBox1.Type = DorleVo.DmsTextBox.DataType.Value
        Me.KOERTextBox1.Vmc = 1
        '
        'KOECTextBox1
        '
        Me.KOECTextBox1.Amc = 49
        Me.KOECTextBox1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KOECTextBox1.Appearance.Options.UseFont = True
        Me.KOECTextBox1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.KOECTextBox1.DmsDataControl = Nothing
        Me.KOECTextBox1.IsModified = False
        Me.KOECTextBox1.IsSage = False
        Me.KOECTextBox1.Location = New System.Drawing.Point(105, 100)
        Me.KOECTextBox1.MultiLine = False
        Me.KOECTextBox1.MultiLineSeperator = "ü"
        Me.KOECTextBox1.Name = "KOECTextBox1"
        Me.KOECTextBox1.Password = False
        Me.KOECTextBox1.RecordName = "FordWarrData"
        Me.KOECTextBox1.SelectionStart = 0
        Me.KOECTextBox1.Size = New System.Drawing.Size(45, 24)
        Me.KOECTextBox1.Svmc = 0
        Me.KOECTextBox1.TabIndex = 12
        Me.KOECTextBox1.Type = DorleVo.DmsTextBox.DataType.Value
        Me.KOECTextBox1.Vmc = 1
        '
        'BatteryTestLabel
        '
        Me.BatteryTestLabel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BatteryTestLabel.ImageAlign = Nothing
        Me.BatteryTestLabel.Location = New System.Drawing.Point(17, 41)
        Me.BatteryTestLabel.Name = "BatteryTestLabel"
        Me.BatteryTestLabel.Size = New System.Drawing.Size(69, 13)
        Me.BatteryTestLabel.TabIndex = 55
        Me.BatteryTestLabel.Text = "Battery Codes"
        Me.BatteryTestLabel.TextAlign = Nothing
        '
        'RVCLabel
        '
        Me.RVCLabel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RVCLabel.ImageAlign = Nothing
        Me.RVCLabel.Location = New System.Drawing.Point(16, 281)
        Me.RVCLabel.Name = "RVCLabel"
        Me.RVCLabel.Size = New System.Drawing.Size(155, 13)
        Me.RVCLabel.TabIndex = 54
        Me.RVCLabel.Text = "Required Measurements/Results"
        Me.RVCLabel.TextAlign = Nothing
        '
        'UndefDTCLabel
        '
        Me.UndefDTCLabel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.UndefDTCLabel.ImageAlign = Nothing
        Me.UndefDTCLabel.Location = New System.Drawing.Point(17, 220)
        Me.UndefDTCLabel.Name = "UndefDTCLabel"
        Me.UndefDTCLabel.Size = New System.Drawing.Size(52, 13)
        Me.UndefDTCLabel.TabIndex = 53
        Me.UndefDTCLabel.Text = "Undef DTC"
        Me.UndefDTCLabel.TextAlign = Nothing
        '
        'ChassisDTCLabel
        '
        Me.ChassisDTCLabel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ChassisDTCLabel.ImageAlign = Nothing
        Me.ChassisDTCLabel.Location = New System.Drawing.Point(17, 190)
        Me.ChassisDTCLabel.Name = "ChassisDTCLabel"
        Me.ChassisDTCLabel.Size = New System.Drawing.Size(59, 13)
        Me.ChassisDTCLabel.TabIndex = 52
        Me.ChassisDTCLabel.Text = "Chassis DTC"
        Me.ChassisDTCLabel.TextAlign = Nothing
        '
        'BodyDTCLabel
        '
        Me.BodyDTCLabel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BodyDTCLabel.ImageAlign = Nothing
        Me.BodyDTCLabel.Location = New System.Drawing.Point(17, 160)
        Me.BodyDTCLabel.Name = "BodyDTCLabel"
        Me.BodyDTCLabel.Size = New System.Drawing.Size(47, 13)
        Me.BodyDTCLabel.TabIndex = 51
        Me.BodyDTCLabel.Text = "Body DTC"
        Me.BodyDTCLabel.TextAlign = Nothing
        '
        'KOERLabel
        '
        Me.KOERLabel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.KOERLabel.ImageAlign = Nothing
        Me.KOERLabel.Location = New System.Drawing.Point(17, 130)
        Me.KOERLabel.Name = "KOERLabel"
        Me.KOERLabel.Size = New System.Drawing.Size(27, 13)
        Me.KOERLabel.TabIndex = 50
        Me.KOERLabel.Text = "KOER"
        Me.KOERLabel.TextAlign = Nothing
        '
        'KOECLabel
        '
        Me.KOECLabel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.KOECLabel.ImageAlign = Nothing
        Me.KOECLabel.Location = New System.Drawing.Point(17, 100)
        Me.KOECLabel.Name = "KOECLabel"
        Me.KOECLabel.Size = New System.Drawing.Size(27, 13)
        Me.KOECLabel.TabIndex = 49
        Me.KOECLabel.Text = "KOEC"
        Me.KOECLabel.TextAlign = Nothing
        '
        'KOEDLabel
        '
        Me.KOEDLabel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.KOEDLabel.ImageAlign = Nothing
        Me.KOEDLabel.Location = New System.Drawing.Point(17, 70)
        Me.KOEDLabel.Name = "KOEDLabel"
        Me.KOEDLabel.Size = New System.Drawing.Size(28, 13)
        Me.KOEDLabel.TabIndex = 48
        Me.KOEDLabel.Text = "KOEO"
        Me.KOEDLabel.TextAlign = Nothing
        '
        'KOEDTextBox6
        '
        Me.KOEDTextBox6.Amc = 48
        Me.KOEDTextBox6.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KOEDTextBox6.Appearance.Options.UseFont = True
        Me.KOEDTextBox6.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.KOEDTextBox6.DmsDataControl = Nothing
        Me.KOEDTextBox6.IsModified = False
        Me.KOEDTextBox6.IsSage = False
        Me.KOEDTextBox6.Location = New System.Drawing.Point(360, 70)
        Me.KOEDTextBox6.MultiLine = False
        Me.KOEDTextBox6.MultiLineSeperator = "ü"
        Me.KOEDTextBox6.Name = "KOEDTextBox6"
        Me.KOEDTextBox6.Password = False
        Me.KOEDTextBox6.RecordName = "FordWarrData"
        Me.KOEDTextBox6.SelectionStart = 0
        Me.KOEDTextBox6.Size = New System.Drawing.Size(45, 24)
        Me.KOEDTextBox6.Svmc = 0
        Me.KOEDTextBox6.TabIndex = 7
        Me.KOEDTextBox6.Type = DorleVo.DmsTextBox.DataType.Value
        Me.KOEDTextBox6.Vmc = 6
        '
        'KOEDTextBox4
        '
        Me.KOEDTextBox4.Amc = 48
        Me.KOEDTextBox4.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KOEDTextBox4.Appearance.Options.UseFont = True
        Me.KOEDTextBox4.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.KOEDTextBox4.DmsDataControl = Nothing
        Me.KOEDTextBox4.IsModified = False
        Me.KOEDTextBox4.IsSage = False
        Me.KOEDTextBox4.Location = New System.Drawing.Point(258, 70)
        Me.KOEDTextBox4.MultiLine = False
        Me.KOEDTextBox4.MultiLineSeperator = "ü"
        Me.KOEDTextBox4.Name = "KOEDTextBox4"
        Me.KOEDTextBox4.Password = False
        Me.KOEDTextBox4.RecordName = "FordWarrData"
        Me.KOEDTextBox4.SelectionStart = 0
        Me.KOEDTextBox4.Size = New System.Drawing.Size(45, 24)
        Me.KOEDTextBox4.Svmc = 0
        Me.KOEDTextBox4.TabIndex = 5
        Me.KOEDTextBox4.Type = DorleVo.DmsTextBox.DataType.Value
        Me.KOEDTextBox4.Vmc = 4
        '
        'KOEDTextBox5
        '
        Me.KOEDTextBox5.Amc = 48
        Me.KOEDTextBox5.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KOEDTextBox5.Appearance.Options.UseFont = True
        Me.KOEDTextBox5.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.KOEDTextBox5.DmsDataControl = Nothing
        Me.KOEDTextBox5.IsModified = False
        Me.KOEDTextBox5.IsSage = False
        Me.KOEDTextBox5.Location = New System.Drawing.Point(309, 70)
        Me.KOEDTextBox5.MultiLine = False
        Me.KOEDTextBox5.MultiLineSeperator = "ü"
        Me.KOEDTextBox5.Name = "KOEDTextBox5"
        Me.KOEDTextBox5.Password = False
        Me.KOEDTextBox5.RecordName = "FordWarrData"
        Me.KOEDTextBox5.SelectionStart = 0
        Me.KOEDTextBox5.Size = New System.Drawing.Size(45, 24)
        Me.KOEDTextBox5.Svmc = 0
        Me.KOEDTextBox5.TabIndex = 6
        Me.KOEDTextBox5.Type = DorleVo.DmsTextBox.DataType.Value
        Me.KOEDTextBox5.Vmc = 5
        '
        'KOEDTextBox3
        '
        Me.KOEDTextBox3.Amc = 48
        Me.KOEDTextBox3.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KOEDTextBox3.Appearance.Options.UseFont = True
        Me.KOEDTextBox3.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.KOEDTextBox3.DmsDataControl = Nothing
        Me.KOEDTextBox3.IsModified = False
        Me.KOEDTextBox3.IsSage = False
        Me.KOEDTextBox3.Location = New System.Drawing.Point(207, 70)
        Me.KOEDTextBox3.MultiLine = False
        Me.KOEDTextBox3.MultiLineSeperator = "ü"
        Me.KOEDTextBox3.Name = "KOEDTextBox3"
        Me.KOEDTextBox3.Password = False
        Me.KOEDTextBox3.RecordName = "FordWarrData"
        Me.KOEDTextBox3.SelectionStart = 0
        Me.KOEDTextBox3.Size = New System.Drawing.Size(45, 24)
        Me.KOEDTextBox3.Svmc = 0
        Me.KOEDTextBox3.TabIndex = 4
        Me.KOEDTextBox3.Type = DorleVo.DmsTextBox.DataType.Value
        Me.KOEDTextBox3.Vmc = 3
        '
        'KOEDTextBox2
        '
        Me.KOEDTextBox2.Amc = 48
        Me.KOEDTextBox2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KOEDTextBox2.Appearance.Options.UseFont = True
        Me.KOEDTextBox2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.KOEDTextBox2.DmsDataControl = Nothing
        Me.KOEDTextBox2.IsModified = False
        Me.KOEDTextBox2.IsSage = False
        Me.KOEDTextBox2.Location = New System.Drawing.Point(156, 70)
        Me.KOEDTextBox2.MultiLine = False
        Me.KOEDTextBox2.MultiLineSeperator = "ü"
        Me.KOEDTextBox2.Name = "KOEDTextBox2"
        Me.KOEDTextBox2.Password = False
        Me.KOEDTextBox2.RecordName = "FordWarrData"
        Me.KOEDTextBox2.SelectionStart = 0
        Me.KOEDTextBox2.Size = New System.Drawing.Size(45, 24)
        Me.KOEDTextBox2.Svmc = 0
        Me.KOEDTextBox2.TabIndex = 3
        Me.KOEDTextBox2.Type = DorleVo.DmsTextBox.DataType.Value
        Me.KOEDTextBox2.Vmc = 2
        '
        'KOEDTextBox1
        '
        Me.KOEDTextBox1.Amc = 48
        Me.KOEDTextBox1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KOEDTextBox1.Appearance.Options.UseFont = True
        Me.KOEDTextBox1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.KOEDTextBox1.DmsDataControl = Nothing
        Me.KOEDTextBox1.IsModified = False
        Me.KOEDTextBox1.IsSage = False
        Me.KOEDTextBox1.Location = New System.Drawing.Point(105, 70)
        Me.KOEDTextBox1.MultiLine = False
        Me.KOEDTextBox1.MultiLineSeperator = "ü"
        Me.KOEDTextBox1.Name = "KOEDTextBox1"
        Me.KOEDTextBox1.Password = False
        Me.KOEDTextBox1.RecordName = "FordWarrData"
        Me.KOEDTextBox1.SelectionStart = 0
        Me.KOEDTextBox1.Size = New System.Drawing.Size(45, 24)
        Me.KOEDTextBox1.Svmc = 0
        Me.KOEDTextBox1.TabIndex = 2
        Me.KOEDTextBox1.Type = DorleVo.DmsTextBox.DataType.Value
        Me.KOEDTextBox1.Vmc = 1
        '
        'MalfunctionLightOnCheckBox
        '
        Me.MalfunctionLightOnCheckBox.Amc = 56
        Me.MalfunctionLightOnCheckBox.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.MalfunctionLightOnCheckBox.DmsDataControl = Nothing
        Me.MalfunctionLightOnCheckBox.enabled = True
        Me.MalfunctionLightOnCheckBox.FlatStyle = "Flat"
        Me.MalfunctionLightOnCheckBox.Location = New System.Drawing.Point(488, 35)
        Me.MalfunctionLightOnCheckBox.Name = "MalfunctionLightOnCheckBox"
        Me.MalfunctionLightOnCheckBox.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MalfunctionLightOnCheckBox.Properties.Appearance.Options.UseFont = True
        Me.MalfunctionLightOnCheckBox.Properties.Caption = "Malfunction Light On"
        Me.MalfunctionLightOnCheckBox.RecordName = "FordWarrData"
        Me.MalfunctionLightOnCheckBox.Size = New System.Drawing.Size(121, 19)
        Me.MalfunctionLightOnCheckBox.Svmc = 0
        Me.MalfunctionLightOnCheckBox.TabIndex = 1
        Me.MalfunctionLightOnCheckBox.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.MalfunctionLightOnCheckBox.TextImageRelation = Nothing
        Me.MalfunctionLightOnCheckBox.UseVisualStyleBackColor = True
        Me.MalfunctionLightOnCheckBox.Vmc = 0
        '
        'DiagnosticCodeLabel
        '
        Me.DiagnosticCodeLabel.Appearance.ForeColor = System.Drawing.Color.Red
        Me.DiagnosticCodeLabel.Appearance.Options.UseForeColor = True
        Me.DiagnosticCodeLabel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DiagnosticCodeLabel.ImageAlign = Nothing
        Me.DiagnosticCodeLabel.Location = New System.Drawing.Point(17, 15)
        Me.DiagnosticCodeLabel.Name = "DiagnosticCodeLabel"
        Me.DiagnosticCodeLabel.Size = New System.Drawing.Size(82, 13)
        Me.DiagnosticCodeLabel.TabIndex = 39
        Me.DiagnosticCodeLabel.Text = "Diagnostic Codes"
        Me.DiagnosticCodeLabel.TextAlign = Nothing
        '
        'tabFreightLoanerAppeal
        '
        Me.tabFreightLoanerAppeal.Controls.Add(Me.AppealCheckBox)
        Me.tabFreightLoanerAppeal.Controls.Add(Me.Label3)
        Me.tabFreightLoanerAppeal.Controls.Add(Me.AppealReasonTextBox)
        Me.tabFreightLoanerAppeal.Controls.Add(Me.AppealReasonLabel)
        Me.tabFreightLoanerAppeal.Controls.Add(Me.AppealCommentsTextBox)
        Me.tabFreightLoanerAppeal.Controls.Add(Me.AppealCommentsLabel)
        Me.tabFreightLoanerAppeal.Name = "tabFreightLoanerAppeal"
        Me.tabFreightLoanerAppeal.Padding = New System.Windows.Forms.Padding(3)
        Me.tabFreightLoanerAppeal.Size = New System.Drawing.Size(754, 445)
        Me.tabFreightLoanerAppeal.Text = "Appeals"
        '
        'AppealCheckBox
        '
        Me.AppealCheckBox.Amc = 68
        Me.AppealCheckBox.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.AppealCheckBox.DmsDataControl = Nothing
        Me.AppealCheckBox.enabled = True
        Me.AppealCheckBox.FlatStyle = "Flat"
        Me.AppealCheckBox.Location = New System.Drawing.Point(10, 48)
        Me.AppealCheckBox.Name = "AppealCheckBox"
        Me.AppealCheckBox.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AppealCheckBox.Properties.Appearance.Options.UseFont = True
        Me.AppealCheckBox.Properties.Caption = "Send Appeal Claim"
        Me.AppealCheckBox.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.AppealCheckBox.RecordName = "FordWarrData"
        Me.AppealCheckBox.Size = New System.Drawing.Size(141, 19)
        Me.AppealCheckBox.Svmc = 0
        Me.AppealCheckBox.TabIndex = 1
        Me.AppealCheckBox.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.AppealCheckBox.TextImageRelation = Nothing
        Me.AppealCheckBox.UseVisualStyleBackColor = True
        Me.AppealCheckBox.Vmc = 1
        '
        'Label3
        '
        Me.Label3.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Appearance.Options.UseFont = True
        Me.Label3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label3.ImageAlign = Nothing
        Me.Label3.Location = New System.Drawing.Point(10, 12)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(62, 20)
        Me.Label3.TabIndex = 22
        Me.Label3.Text = "Appeals:"
        Me.Label3.TextAlign = Nothing
        '
        'AppealReasonTextBox
        '
        Me.AppealReasonTextBox.Amc = 69
        Me.AppealReasonTextBox.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AppealReasonTextBox.Appearance.Options.UseFont = True
        Me.AppealReasonTextBox.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.AppealReasonTextBox.DmsDataControl = Nothing
        Me.AppealReasonTextBox.IsModified = False
        Me.AppealReasonTextBox.IsSage = False
        Me.AppealReasonTextBox.Location = New System.Drawing.Point(134, 83)
        Me.AppealReasonTextBox.MultiLine = False
        Me.AppealReasonTextBox.MultiLineSeperator = "ü"
        Me.AppealReasonTextBox.Name = "AppealReasonTextBox"
        Me.AppealReasonTextBox.Password = False
        Me.AppealReasonTextBox.RecordName = "FordWarrData"
        Me.AppealReasonTextBox.SelectionStart = 0
        Me.AppealReasonTextBox.Size = New System.Drawing.Size(62, 24)
        Me.AppealReasonTextBox.Svmc = 0
        Me.AppealReasonTextBox.TabIndex = 2
        Me.AppealReasonTextBox.Type = DorleVo.DmsTextBox.DataType.Value
        Me.AppealReasonTextBox.Vmc = 1
        '
        'AppealReasonLabel
        '
        Me.AppealReasonLabel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AppealReasonLabel.ImageAlign = Nothing
        Me.AppealReasonLabel.Location = New System.Drawing.Point(12, 83)
        Me.AppealReasonLabel.Name = "AppealReasonLabel"
        Me.AppealReasonLabel.Size = New System.Drawing.Size(72, 13)
        Me.AppealReasonLabel.TabIndex = 17
        Me.AppealReasonLabel.Text = "Appeal Reason"
        Me.AppealReasonLabel.TextAlign = Nothing
        '
        'AppealCommentsTextBox
        '
        Me.AppealCommentsTextBox.Amc = 69
        Me.AppealCommentsTextBox.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AppealCommentsTextBox.Appearance.Options.UseFont = True
        Me.AppealCommentsTextBox.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.AppealCommentsTextBox.DmsDataControl = Nothing
        Me.AppealCommentsTextBox.IsModified = False
        Me.AppealCommentsTextBox.IsSage = False
        Me.AppealCommentsTextBox.Location = New System.Drawing.Point(134, 117)
        Me.AppealCommentsTextBox.MultiLine = True
        Me.AppealCommentsTextBox.MultiLineSeperator = "ü"
        Me.AppealCommentsTextBox.Name = "AppealCommentsTextBox"
        Me.AppealCommentsTextBox.Password = False
        Me.AppealCommentsTextBox.RecordName = "FordWarrData"
        Me.AppealCommentsTextBox.SelectionStart = 0
        Me.AppealCommentsTextBox.Size = New System.Drawing.Size(193, 127)
        Me.AppealCommentsTextBox.Svmc = 0
        Me.AppealCommentsTextBox.TabIndex = 3
        Me.AppealCommentsTextBox.Type = DorleVo.DmsTextBox.DataType.Value
        Me.AppealCommentsTextBox.Vmc = 2
        '
        'AppealCommentsLabel
        '
        Me.AppealCommentsLabel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AppealCommentsLabel.ImageAlign = Nothing
        Me.AppealCommentsLabel.Location = New System.Drawing.Point(12, 117)
        Me.AppealCommentsLabel.Name = "AppealCommentsLabel"
        Me.AppealCommentsLabel.Size = New System.Drawing.Size(86, 13)
        Me.AppealCommentsLabel.TabIndex = 15
        Me.AppealCommentsLabel.Text = "Appeal Comments"
        Me.AppealCommentsLabel.TextAlign = Nothing
        '
        'tabClaim
        '
        Me.tabClaim.Controls.Add(Me.DmsTextBox19)
        Me.tabClaim.Controls.Add(Me.DmsLabel11)
        Me.tabClaim.Controls.Add(Me.DmsTextBox18)
        Me.tabClaim.Controls.Add(Me.DmsTextBox17)
        Me.tabClaim.Controls.Add(Me.DmsTextBox16)
        Me.tabClaim.Controls.Add(Me.DmsTextBox15)
        Me.tabClaim.Controls.Add(Me.DmsTextBox14)
        Me.tabClaim.Controls.Add(Me.DmsTextBox13)
        Me.tabClaim.Controls.Add(Me.DmsLabel10)
        Me.tabClaim.Controls.Add(Me.DmsLabel9)
        Me.tabClaim.Controls.Add(Me.DmsLabel8)
        Me.tabClaim.Controls.Add(Me.DmsLabel7)
        Me.tabClaim.Controls.Add(Me.DmsLabel6)
        Me.tabClaim.Controls.Add(Me.DmsLabel5)
        Me.tabClaim.Controls.Add(Me.DmsLabel4)
        Me.tabClaim.Controls.Add(Me.DmsLabel3)
        Me.tabClaim.Controls.Add(Me.DmsLabel2)
        Me.tabClaim.Controls.Add(Me.DmsTextBox12)
        Me.tabClaim.Controls.Add(Me.TotalMiscTextBox)
        Me.tabClaim.Controls.Add(Me.TotalMiscLabel)
        Me.tabClaim.Controls.Add(Me.TotalClaimTextBox)
        Me.tabClaim.Controls.Add(Me.TotalPartsTextBox)
        Me.tabClaim.Controls.Add(Me.TotalLabourTextBox)
        Me.tabClaim.Controls.Add(Me.TotalPartsLabel)
        Me.tabClaim.Controls.Add(Me.TotalLabourLabel)
        Me.tabClaim.Controls.Add(Me.TotalClaimLabel)
        Me.tabClaim.Name = "tabClaim"
        Me.tabClaim.Size = New System.Drawing.Size(754, 445)
        Me.tabClaim.Text = "Summary"
        '
        'DmsTextBox19
        '
        Me.DmsTextBox19.Amc = 101
        Me.DmsTextBox19.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox19.Appearance.Options.UseFont = True
        Me.DmsTextBox19.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox19.DmsDataControl = Nothing
        Me.DmsTextBox19.Enabled = False
        Me.DmsTextBox19.IsModified = False
        Me.DmsTextBox19.IsSage = False
        Me.DmsTextBox19.Location = New System.Drawing.Point(461, 192)
        Me.DmsTextBox19.MultiLine = False
        Me.DmsTextBox19.MultiLineSeperator = "ü"
        Me.DmsTextBox19.Name = "DmsTextBox19"
        Me.DmsTextBox19.Password = False
        Me.DmsTextBox19.RecordName = "FordWarrData"
        Me.DmsTextBox19.SelectionStart = 0
        Me.DmsTextBox19.Size = New System.Drawing.Size(80, 24)
        Me.DmsTextBox19.Svmc = 0
        Me.DmsTextBox19.TabIndex = 38
        Me.DmsTextBox19.Type = DorleVo.DmsTextBox.DataType.Numeric
        Me.DmsTextBox19.Vmc = 0
        '
        'DmsLabel11
        '
        Me.DmsLabel11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel11.ImageAlign = Nothing
        Me.DmsLabel11.Location = New System.Drawing.Point(336, 191)
        Me.DmsLabel11.Name = "DmsLabel11"
        Me.DmsLabel11.Size = New System.Drawing.Size(87, 13)
        Me.DmsLabel11.TabIndex = 37
        Me.DmsLabel11.Text = "Approved Amount"
        Me.DmsLabel11.TextAlign = Nothing
        '
        'DmsTextBox18
        '
        Me.DmsTextBox18.Amc = 108
        Me.DmsTextBox18.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox18.Appearance.Options.UseFont = True
        Me.DmsTextBox18.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox18.DmsDataControl = Nothing
        Me.DmsTextBox18.Enabled = False
        Me.DmsTextBox18.IsModified = False
        Me.DmsTextBox18.IsSage = False
        Me.DmsTextBox18.Location = New System.Drawing.Point(461, 227)
        Me.DmsTextBox18.MultiLine = True
        Me.DmsTextBox18.MultiLineSeperator = "ü"
        Me.DmsTextBox18.Name = "DmsTextBox18"
        Me.DmsTextBox18.Password = False
        Me.DmsTextBox18.RecordName = "FordWarrData"
        Me.DmsTextBox18.SelectionStart = 0
        Me.DmsTextBox18.Size = New System.Drawing.Size(242, 115)
        Me.DmsTextBox18.Svmc = 0
        Me.DmsTextBox18.TabIndex = 36
        Me.DmsTextBox18.Type = DorleVo.DmsTextBox.DataType.Value
        Me.DmsTextBox18.Vmc = 0
        '
        'DmsTextBox17
        '
        Me.DmsTextBox17.Amc = 107
        Me.DmsTextBox17.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox17.Appearance.Options.UseFont = True
        Me.DmsTextBox17.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox17.DmsDataControl = Nothing
        Me.DmsTextBox17.Enabled = False
        Me.DmsTextBox17.IsModified = False
    End Sub

End Class
