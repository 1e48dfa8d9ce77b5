Partial Class frmViewFordWarrantyClaim
    Inherits TalvoTia.frmDmsBase

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart6()
        '
        'ChassisDTCTextBox10
        '
        ChassisDTCTextBox10.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        ChassisDTCTextBox10.DmsDataControl = Nothing
        ChassisDTCTextBox10.IsModified = False
        ChassisDTCTextBox10.IsSage = False
        ChassisDTCTextBox10.Location = New System.Drawing.Point(564, 190)
        ChassisDTCTextBox10.MultiLine = False
        ChassisDTCTextBox10.MultiLineSeperator = "ü"
        ChassisDTCTextBox10.Name = "ChassisDTCTextBox10"
        ChassisDTCTextBox10.Password = False
        ChassisDTCTextBox10.RecordName = "FordWarrData"
        ChassisDTCTextBox10.SelectionStart = CObj(0)
        ChassisDTCTextBox10.Size = New System.Drawing.Size(45, 24)
        ChassisDTCTextBox10.Svmc = 0
        ChassisDTCTextBox10.TabIndex = 52
        ChassisDTCTextBox10.Type = DorleVo.DmsTextBox.DataType.String
        ChassisDTCTextBox10.Vmc = 10
        '
        'ChassisDTCTextBox9
        '
        ChassisDTCTextBox9.Amc = 52
        ChassisDTCTextBox9.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ChassisDTCTextBox9.Appearance.Options.UseFont = True
        ChassisDTCTextBox9.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        ChassisDTCTextBox9.DmsDataControl = Nothing
        ChassisDTCTextBox9.IsModified = False
        ChassisDTCTextBox9.IsSage = False
        ChassisDTCTextBox9.Location = New System.Drawing.Point(513, 190)
        ChassisDTCTextBox9.MultiLine = False
        ChassisDTCTextBox9.MultiLineSeperator = "ü"
        ChassisDTCTextBox9.Name = "ChassisDTCTextBox9"
        ChassisDTCTextBox9.Password = False
        ChassisDTCTextBox9.RecordName = "FordWarrData"
        ChassisDTCTextBox9.SelectionStart = CObj(0)
        ChassisDTCTextBox9.Size = New System.Drawing.Size(45, 24)
        ChassisDTCTextBox9.Svmc = 0
        ChassisDTCTextBox9.TabIndex = 51
        ChassisDTCTextBox9.Type = DorleVo.DmsTextBox.DataType.String
        ChassisDTCTextBox9.Vmc = 9
        '
        'ChassisDTCTextBox8
        '
        ChassisDTCTextBox8.Amc = 52
        ChassisDTCTextBox8.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ChassisDTCTextBox8.Appearance.Options.UseFont = True
        ChassisDTCTextBox8.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        ChassisDTCTextBox8.DmsDataControl = Nothing
        ChassisDTCTextBox8.IsModified = False
        ChassisDTCTextBox8.IsSage = False
        ChassisDTCTextBox8.Location = New System.Drawing.Point(462, 190)
        ChassisDTCTextBox8.MultiLine = False
        ChassisDTCTextBox8.MultiLineSeperator = "ü"
        ChassisDTCTextBox8.Name = "ChassisDTCTextBox8"
        ChassisDTCTextBox8.Password = False
        ChassisDTCTextBox8.RecordName = "FordWarrData"
        ChassisDTCTextBox8.SelectionStart = CObj(0)
        ChassisDTCTextBox8.Size = New System.Drawing.Size(45, 24)
        ChassisDTCTextBox8.Svmc = 0
        ChassisDTCTextBox8.TabIndex = 50
        ChassisDTCTextBox8.Type = DorleVo.DmsTextBox.DataType.String
        ChassisDTCTextBox8.Vmc = 8
        '
        'ChassisDTCTextBox7
        '
        ChassisDTCTextBox7.Amc = 52
        ChassisDTCTextBox7.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ChassisDTCTextBox7.Appearance.Options.UseFont = True
        ChassisDTCTextBox7.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        ChassisDTCTextBox7.DmsDataControl = Nothing
        ChassisDTCTextBox7.IsModified = False
        ChassisDTCTextBox7.IsSage = False
        ChassisDTCTextBox7.Location = New System.Drawing.Point(411, 190)
        ChassisDTCTextBox7.MultiLine = False
        ChassisDTCTextBox7.MultiLineSeperator = "ü"
        ChassisDTCTextBox7.Name = "ChassisDTCTextBox7"
        ChassisDTCTextBox7.Password = False
        ChassisDTCTextBox7.RecordName = "FordWarrData"
        ChassisDTCTextBox7.SelectionStart = CObj(0)
        ChassisDTCTextBox7.Size = New System.Drawing.Size(45, 24)
        ChassisDTCTextBox7.Svmc = 0
        ChassisDTCTextBox7.TabIndex = 49
        ChassisDTCTextBox7.Type = DorleVo.DmsTextBox.DataType.String
        ChassisDTCTextBox7.Vmc = 7
        '
        'BodyDTCTextBox10
        '
        BodyDTCTextBox10.Amc = 51
        BodyDTCTextBox10.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        BodyDTCTextBox10.Appearance.Options.UseFont = True
        BodyDTCTextBox10.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        BodyDTCTextBox10.DmsDataControl = Nothing
        BodyDTCTextBox10.IsModified = False
        BodyDTCTextBox10.IsSage = False
        BodyDTCTextBox10.Location = New System.Drawing.Point(564, 160)
        BodyDTCTextBox10.MultiLine = False
        BodyDTCTextBox10.MultiLineSeperator = "ü"
        BodyDTCTextBox10.Name = "BodyDTCTextBox10"
        BodyDTCTextBox10.Password = False
        BodyDTCTextBox10.RecordName = "FordWarrData"
        BodyDTCTextBox10.SelectionStart = CObj(0)
        BodyDTCTextBox10.Size = New System.Drawing.Size(45, 24)
        BodyDTCTextBox10.Svmc = 0
        BodyDTCTextBox10.TabIndex = 42
        BodyDTCTextBox10.Type = DorleVo.DmsTextBox.DataType.String
        BodyDTCTextBox10.Vmc = 10
        '
        'BodyDTCTextBox9
        '
        BodyDTCTextBox9.Amc = 51
        BodyDTCTextBox9.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        BodyDTCTextBox9.Appearance.Options.UseFont = True
        BodyDTCTextBox9.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        BodyDTCTextBox9.DmsDataControl = Nothing
        BodyDTCTextBox9.IsModified = False
        BodyDTCTextBox9.IsSage = False
        BodyDTCTextBox9.Location = New System.Drawing.Point(513, 160)
        BodyDTCTextBox9.MultiLine = False
        BodyDTCTextBox9.MultiLineSeperator = "ü"
        BodyDTCTextBox9.Name = "BodyDTCTextBox9"
        BodyDTCTextBox9.Password = False
        BodyDTCTextBox9.RecordName = "FordWarrData"
        BodyDTCTextBox9.SelectionStart = CObj(0)
        BodyDTCTextBox9.Size = New System.Drawing.Size(45, 24)
        BodyDTCTextBox9.Svmc = 0
        BodyDTCTextBox9.TabIndex = 40
        BodyDTCTextBox9.Type = DorleVo.DmsTextBox.DataType.String
        BodyDTCTextBox9.Vmc = 9
        '
        'BodyDTCTextBox8
        '
        BodyDTCTextBox8.Amc = 51
        BodyDTCTextBox8.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        BodyDTCTextBox8.Appearance.Options.UseFont = True
        BodyDTCTextBox8.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        BodyDTCTextBox8.DmsDataControl = Nothing
        BodyDTCTextBox8.IsModified = False
        BodyDTCTextBox8.IsSage = False
        BodyDTCTextBox8.Location = New System.Drawing.Point(462, 160)
        BodyDTCTextBox8.MultiLine = False
        BodyDTCTextBox8.MultiLineSeperator = "ü"
        BodyDTCTextBox8.Name = "BodyDTCTextBox8"
        BodyDTCTextBox8.Password = False
        BodyDTCTextBox8.RecordName = "FordWarrData"
        BodyDTCTextBox8.SelectionStart = CObj(0)
        BodyDTCTextBox8.Size = New System.Drawing.Size(45, 24)
        BodyDTCTextBox8.Svmc = 0
        BodyDTCTextBox8.TabIndex = 39
        BodyDTCTextBox8.Type = DorleVo.DmsTextBox.DataType.String
        BodyDTCTextBox8.Vmc = 8
        '
        'BodyDTCTextBox7
        '
        BodyDTCTextBox7.Amc = 51
        BodyDTCTextBox7.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        BodyDTCTextBox7.Appearance.Options.UseFont = True
        BodyDTCTextBox7.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        BodyDTCTextBox7.DmsDataControl = Nothing
        BodyDTCTextBox7.IsModified = False
        BodyDTCTextBox7.IsSage = False
        BodyDTCTextBox7.Location = New System.Drawing.Point(411, 160)
        BodyDTCTextBox7.MultiLine = False
        BodyDTCTextBox7.MultiLineSeperator = "ü"
        BodyDTCTextBox7.Name = "BodyDTCTextBox7"
        BodyDTCTextBox7.Password = False
        BodyDTCTextBox7.RecordName = "FordWarrData"
        BodyDTCTextBox7.SelectionStart = CObj(0)
        BodyDTCTextBox7.Size = New System.Drawing.Size(45, 24)
        BodyDTCTextBox7.Svmc = 0
        BodyDTCTextBox7.TabIndex = 38
        BodyDTCTextBox7.Type = DorleVo.DmsTextBox.DataType.String
        BodyDTCTextBox7.Vmc = 7
        '
        'KOERTextBox10
        '
        KOERTextBox10.Amc = 50
        KOERTextBox10.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        KOERTextBox10.Appearance.Options.UseFont = True
        KOERTextBox10.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        KOERTextBox10.DmsDataControl = Nothing
        KOERTextBox10.IsModified = False
        KOERTextBox10.IsSage = False
        KOERTextBox10.Location = New System.Drawing.Point(564, 130)
        KOERTextBox10.MultiLine = False
        KOERTextBox10.MultiLineSeperator = "ü"
        KOERTextBox10.Name = "KOERTextBox10"
        KOERTextBox10.Password = False
        KOERTextBox10.RecordName = "FordWarrData"
        KOERTextBox10.SelectionStart = CObj(0)
        KOERTextBox10.Size = New System.Drawing.Size(45, 24)
        KOERTextBox10.Svmc = 0
        KOERTextBox10.TabIndex = 31
        KOERTextBox10.Type = DorleVo.DmsTextBox.DataType.String
        KOERTextBox10.Vmc = 10
        '
        'KOERTextBox9
        '
        KOERTextBox9.Amc = 50
        KOERTextBox9.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        KOERTextBox9.Appearance.Options.UseFont = True
        KOERTextBox9.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        KOERTextBox9.DmsDataControl = Nothing
        KOERTextBox9.IsModified = False
        KOERTextBox9.IsSage = False
        KOERTextBox9.Location = New System.Drawing.Point(513, 130)
        KOERTextBox9.MultiLine = False
        KOERTextBox9.MultiLineSeperator = "ü"
        KOERTextBox9.Name = "KOERTextBox9"
        KOERTextBox9.Password = False
        KOERTextBox9.RecordName = "FordWarrData"
        KOERTextBox9.SelectionStart = CObj(0)
        KOERTextBox9.Size = New System.Drawing.Size(45, 24)
        KOERTextBox9.Svmc = 0
        KOERTextBox9.TabIndex = 30
        KOERTextBox9.Type = DorleVo.DmsTextBox.DataType.String
        KOERTextBox9.Vmc = 9
        '
        'KOERTextBox8
        '
        KOERTextBox8.Amc = 50
        KOERTextBox8.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        KOERTextBox8.Appearance.Options.UseFont = True
        KOERTextBox8.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        KOERTextBox8.DmsDataControl = Nothing
        KOERTextBox8.IsModified = False
        KOERTextBox8.IsSage = False
        KOERTextBox8.Location = New System.Drawing.Point(462, 130)
        KOERTextBox8.MultiLine = False
        KOERTextBox8.MultiLineSeperator = "ü"
        KOERTextBox8.Name = "KOERTextBox8"
        KOERTextBox8.Password = False
        KOERTextBox8.RecordName = "FordWarrData"
        KOERTextBox8.SelectionStart = CObj(0)
        KOERTextBox8.Size = New System.Drawing.Size(45, 24)
        KOERTextBox8.Svmc = 0
        KOERTextBox8.TabIndex = 29
        KOERTextBox8.Type = DorleVo.DmsTextBox.DataType.String
        KOERTextBox8.Vmc = 8
        '
        'KOERTextBox7
        '
        KOERTextBox7.Amc = 50
        KOERTextBox7.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        KOERTextBox7.Appearance.Options.UseFont = True
        KOERTextBox7.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        KOERTextBox7.DmsDataControl = Nothing
        KOERTextBox7.IsModified = False
        KOERTextBox7.IsSage = False
        KOERTextBox7.Location = New System.Drawing.Point(411, 130)
        KOERTextBox7.MultiLine = False
        KOERTextBox7.MultiLineSeperator = "ü"
        KOERTextBox7.Name = "KOERTextBox7"
        KOERTextBox7.Password = False
        KOERTextBox7.RecordName = "FordWarrData"
        KOERTextBox7.SelectionStart = CObj(0)
        KOERTextBox7.Size = New System.Drawing.Size(45, 24)
        KOERTextBox7.Svmc = 0
        KOERTextBox7.TabIndex = 28
        KOERTextBox7.Type = DorleVo.DmsTextBox.DataType.String
        KOERTextBox7.Vmc = 7
        '
        'KOECTextBox10
        '
        KOECTextBox10.Amc = 49
        KOECTextBox10.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        KOECTextBox10.Appearance.Options.UseFont = True
        KOECTextBox10.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        KOECTextBox10.DmsDataControl = Nothing
        KOECTextBox10.IsModified = False
        KOECTextBox10.IsSage = False
        KOECTextBox10.Location = New System.Drawing.Point(564, 100)
        KOECTextBox10.MultiLine = False
        KOECTextBox10.MultiLineSeperator = "ü"
        KOECTextBox10.Name = "KOECTextBox10"
        KOECTextBox10.Password = False
        KOECTextBox10.RecordName = "FordWarrData"
        KOECTextBox10.SelectionStart = CObj(0)
        KOECTextBox10.Size = New System.Drawing.Size(45, 24)
        KOECTextBox10.Svmc = 0
        KOECTextBox10.TabIndex = 21
        KOECTextBox10.Type = DorleVo.DmsTextBox.DataType.String
        KOECTextBox10.Vmc = 10
        '
        'KOECTextBox9
        '
        KOECTextBox9.Amc = 49
        KOECTextBox9.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        KOECTextBox9.Appearance.Options.UseFont = True
        KOECTextBox9.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        KOECTextBox9.DmsDataControl = Nothing
        KOECTextBox9.IsModified = False
        KOECTextBox9.IsSage = False
        KOECTextBox9.Location = New System.Drawing.Point(513, 100)
        KOECTextBox9.MultiLine = False
        KOECTextBox9.MultiLineSeperator = "ü"
        KOECTextBox9.Name = "KOECTextBox9"
        KOECTextBox9.Password = False
        KOECTextBox9.RecordName = "FordWarrData"
        KOECTextBox9.SelectionStart = CObj(0)
        KOECTextBox9.Size = New System.Drawing.Size(45, 24)
        KOECTextBox9.Svmc = 0
        KOECTextBox9.TabIndex = 20
        KOECTextBox9.Type = DorleVo.DmsTextBox.DataType.String
        KOECTextBox9.Vmc = 9
        '
        'KOECTextBox8
        '
        KOECTextBox8.Amc = 49
        KOECTextBox8.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        KOECTextBox8.Appearance.Options.UseFont = True
        KOECTextBox8.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        KOECTextBox8.DmsDataControl = Nothing
        KOECTextBox8.IsModified = False
        KOECTextBox8.IsSage = False
        KOECTextBox8.Location = New System.Drawing.Point(462, 100)
        KOECTextBox8.MultiLine = False
        KOECTextBox8.MultiLineSeperator = "ü"
        KOECTextBox8.Name = "KOECTextBox8"
        KOECTextBox8.Password = False
        KOECTextBox8.RecordName = "FordWarrData"
        KOECTextBox8.SelectionStart = CObj(0)
        KOECTextBox8.Size = New System.Drawing.Size(45, 24)
        KOECTextBox8.Svmc = 0
        KOECTextBox8.TabIndex = 19
        KOECTextBox8.Type = DorleVo.DmsTextBox.DataType.String
        KOECTextBox8.Vmc = 8
        '
        'KOECTextBox7
        '
        KOECTextBox7.Amc = 49
        KOECTextBox7.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        KOECTextBox7.Appearance.Options.UseFont = True
        KOECTextBox7.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        KOECTextBox7.DmsDataControl = Nothing
        KOECTextBox7.IsModified = False
        KOECTextBox7.IsSage = False
        KOECTextBox7.Location = New System.Drawing.Point(411, 100)
        KOECTextBox7.MultiLine = False
        KOECTextBox7.MultiLineSeperator = "ü"
        KOECTextBox7.Name = "KOECTextBox7"
        KOECTextBox7.Password = False
        KOECTextBox7.RecordName = "FordWarrData"
        KOECTextBox7.SelectionStart = CObj(0)
        KOECTextBox7.Size = New System.Drawing.Size(45, 24)
        KOECTextBox7.Svmc = 0
        KOECTextBox7.TabIndex = 18
        KOECTextBox7.Type = DorleVo.DmsTextBox.DataType.String
        KOECTextBox7.Vmc = 7
        '
        'KOEDTextBox10
        '
        KOEDTextBox10.Amc = 48
        KOEDTextBox10.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        KOEDTextBox10.Appearance.Options.UseFont = True
        KOEDTextBox10.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        KOEDTextBox10.DmsDataControl = Nothing
        KOEDTextBox10.IsModified = False
        KOEDTextBox10.IsSage = False
        KOEDTextBox10.Location = New System.Drawing.Point(564, 70)
        KOEDTextBox10.MultiLine = False
        KOEDTextBox10.MultiLineSeperator = "ü"
        KOEDTextBox10.Name = "KOEDTextBox10"
        KOEDTextBox10.Password = False
        KOEDTextBox10.RecordName = "FordWarrData"
        KOEDTextBox10.SelectionStart = CObj(0)
        KOEDTextBox10.Size = New System.Drawing.Size(45, 24)
        KOEDTextBox10.Svmc = 0
        KOEDTextBox10.TabIndex = 11
        KOEDTextBox10.Type = DorleVo.DmsTextBox.DataType.String
        KOEDTextBox10.Vmc = 10
        '
        'KOEDTextBox9
        '
        KOEDTextBox9.Amc = 48
        KOEDTextBox9.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        KOEDTextBox9.Appearance.Options.UseFont = True
        KOEDTextBox9.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        KOEDTextBox9.DmsDataControl = Nothing
        KOEDTextBox9.IsModified = False
        KOEDTextBox9.IsSage = False
        KOEDTextBox9.Location = New System.Drawing.Point(513, 70)
        KOEDTextBox9.MultiLine = False
        KOEDTextBox9.MultiLineSeperator = "ü"
        KOEDTextBox9.Name = "KOEDTextBox9"
        KOEDTextBox9.Password = False
        KOEDTextBox9.RecordName = "FordWarrData"
        KOEDTextBox9.SelectionStart = CObj(0)
        KOEDTextBox9.Size = New System.Drawing.Size(45, 24)
        KOEDTextBox9.Svmc = 0
        KOEDTextBox9.TabIndex = 10
        KOEDTextBox9.Type = DorleVo.DmsTextBox.DataType.String
        KOEDTextBox9.Vmc = 9
        '
        'KOEDTextBox8
        '
        KOEDTextBox8.Amc = 48
        KOEDTextBox8.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        KOEDTextBox8.Appearance.Options.UseFont = True
        KOEDTextBox8.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        KOEDTextBox8.DmsDataControl = Nothing
        KOEDTextBox8.IsModified = False
        KOEDTextBox8.IsSage = False
        KOEDTextBox8.Location = New System.Drawing.Point(462, 70)
        KOEDTextBox8.MultiLine = False
        KOEDTextBox8.MultiLineSeperator = "ü"
        KOEDTextBox8.Name = "KOEDTextBox8"
        KOEDTextBox8.Password = False
        KOEDTextBox8.RecordName = "FordWarrData"
        KOEDTextBox8.SelectionStart = CObj(0)
        KOEDTextBox8.Size = New System.Drawing.Size(45, 24)
        KOEDTextBox8.Svmc = 0
        KOEDTextBox8.TabIndex = 9
        KOEDTextBox8.Type = DorleVo.DmsTextBox.DataType.String
        KOEDTextBox8.Vmc = 8
        '
        'KOEDTextBox7
        '
        KOEDTextBox7.Amc = 48
        KOEDTextBox7.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        KOEDTextBox7.Appearance.Options.UseFont = True
        KOEDTextBox7.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        KOEDTextBox7.DmsDataControl = Nothing
        KOEDTextBox7.IsModified = False
        KOEDTextBox7.IsSage = False
        KOEDTextBox7.Location = New System.Drawing.Point(411, 70)
        KOEDTextBox7.MultiLine = False
        KOEDTextBox7.MultiLineSeperator = "ü"
        KOEDTextBox7.Name = "KOEDTextBox7"
        KOEDTextBox7.Password = False
        KOEDTextBox7.RecordName = "FordWarrData"
        KOEDTextBox7.SelectionStart = CObj(0)
        KOEDTextBox7.Size = New System.Drawing.Size(45, 24)
        KOEDTextBox7.Svmc = 0
        KOEDTextBox7.TabIndex = 8
        KOEDTextBox7.Type = DorleVo.DmsTextBox.DataType.String
        KOEDTextBox7.Vmc = 7
        '
        'DmsTextBox9
        '
        DmsTextBox9.Amc = 44
        DmsTextBox9.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DmsTextBox9.Appearance.Options.UseFont = True
        DmsTextBox9.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        DmsTextBox9.DmsDataControl = Nothing
        DmsTextBox9.IsModified = False
        DmsTextBox9.IsSage = False
        DmsTextBox9.Location = New System.Drawing.Point(360, 251)
        DmsTextBox9.MultiLine = False
        DmsTextBox9.MultiLineSeperator = "ü"
        DmsTextBox9.Name = "DmsTextBox9"
        DmsTextBox9.Password = False
        DmsTextBox9.RecordName = "FordWarrData"
        DmsTextBox9.SelectionStart = CObj(0)
        DmsTextBox9.Size = New System.Drawing.Size(45, 24)
        DmsTextBox9.Svmc = 0
        DmsTextBox9.TabIndex = 68
        DmsTextBox9.Type = DorleVo.DmsTextBox.DataType.String
        DmsTextBox9.Vmc = 6
        '
        'DmsTextBox8
        '
        DmsTextBox8.Amc = 44
        DmsTextBox8.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DmsTextBox8.Appearance.Options.UseFont = True
        DmsTextBox8.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        DmsTextBox8.DmsDataControl = Nothing
        DmsTextBox8.IsModified = False
        DmsTextBox8.IsSage = False
        DmsTextBox8.Location = New System.Drawing.Point(309, 251)
        DmsTextBox8.MultiLine = False
        DmsTextBox8.MultiLineSeperator = "ü"
        DmsTextBox8.Name = "DmsTextBox8"
        DmsTextBox8.Password = False
        DmsTextBox8.RecordName = "FordWarrData"
        DmsTextBox8.SelectionStart = CObj(0)
        DmsTextBox8.Size = New System.Drawing.Size(45, 24)
        DmsTextBox8.Svmc = 0
        DmsTextBox8.TabIndex = 67
        DmsTextBox8.Type = DorleVo.DmsTextBox.DataType.String
        DmsTextBox8.Vmc = 5
        '
        'DmsTextBox7
        '
        DmsTextBox7.Amc = 44
        DmsTextBox7.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DmsTextBox7.Appearance.Options.UseFont = True
        DmsTextBox7.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        DmsTextBox7.DmsDataControl = Nothing
        DmsTextBox7.IsModified = False
        DmsTextBox7.IsSage = False
        DmsTextBox7.Location = New System.Drawing.Point(258, 251)
        DmsTextBox7.MultiLine = False
        DmsTextBox7.MultiLineSeperator = "ü"
        DmsTextBox7.Name = "DmsTextBox7"
        DmsTextBox7.Password = False
        DmsTextBox7.RecordName = "FordWarrData"
        DmsTextBox7.SelectionStart = CObj(0)
        DmsTextBox7.Size = New System.Drawing.Size(45, 24)
        DmsTextBox7.Svmc = 0
        DmsTextBox7.TabIndex = 66
        DmsTextBox7.Type = DorleVo.DmsTextBox.DataType.String
        DmsTextBox7.Vmc = 4
        '
        'DmsTextBox6
        '
        DmsTextBox6.Amc = 44
        DmsTextBox6.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DmsTextBox6.Appearance.Options.UseFont = True
        DmsTextBox6.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        DmsTextBox6.DmsDataControl = Nothing
        DmsTextBox6.IsModified = False
        DmsTextBox6.IsSage = False
        DmsTextBox6.Location = New System.Drawing.Point(207, 251)
        DmsTextBox6.MultiLine = False
        DmsTextBox6.MultiLineSeperator = "ü"
        DmsTextBox6.Name = "DmsTextBox6"
        DmsTextBox6.Password = False
        DmsTextBox6.RecordName = "FordWarrData"
        DmsTextBox6.SelectionStart = CObj(0)
        DmsTextBox6.Size = New System.Drawing.Size(45, 24)
        DmsTextBox6.Svmc = 0
        DmsTextBox6.TabIndex = 65
        DmsTextBox6.Type = DorleVo.DmsTextBox.DataType.String
        DmsTextBox6.Vmc = 3
        '
        'DmsTextBox5
        '
        DmsTextBox5.Amc = 44
        DmsTextBox5.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DmsTextBox5.Appearance.Options.UseFont = True
        DmsTextBox5.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        DmsTextBox5.DmsDataControl = Nothing
        DmsTextBox5.IsModified = False
        DmsTextBox5.IsSage = False
        DmsTextBox5.Location = New System.Drawing.Point(156, 251)
        DmsTextBox5.MultiLine = False
        DmsTextBox5.MultiLineSeperator = "ü"
        DmsTextBox5.Name = "DmsTextBox5"
        DmsTextBox5.Password = False
        DmsTextBox5.RecordName = "FordWarrData"
        DmsTextBox5.SelectionStart = CObj(0)
        DmsTextBox5.Size = New System.Drawing.Size(45, 24)
        DmsTextBox5.Svmc = 0
        DmsTextBox5.TabIndex = 64
        DmsTextBox5.Type = DorleVo.DmsTextBox.DataType.String
        DmsTextBox5.Vmc = 2
        '
        'DmsTextBox4
        '
        DmsTextBox4.Amc = 44
        DmsTextBox4.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DmsTextBox4.Appearance.Options.UseFont = True
        DmsTextBox4.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        DmsTextBox4.DmsDataControl = Nothing
        DmsTextBox4.IsModified = False
        DmsTextBox4.IsSage = False
        DmsTextBox4.Location = New System.Drawing.Point(105, 250)
        DmsTextBox4.MultiLine = False
        DmsTextBox4.MultiLineSeperator = "ü"
        DmsTextBox4.Name = "DmsTextBox4"
        DmsTextBox4.Password = False
        DmsTextBox4.RecordName = "FordWarrData"
        DmsTextBox4.SelectionStart = CObj(0)
        DmsTextBox4.Size = New System.Drawing.Size(45, 24)
        DmsTextBox4.Svmc = 0
        DmsTextBox4.TabIndex = 63
        DmsTextBox4.Type = DorleVo.DmsTextBox.DataType.String
        DmsTextBox4.Vmc = 1
        '
        'DmsLabel1
        '
        DmsLabel1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        DmsLabel1.ImageAlign = Nothing
        DmsLabel1.Location = New System.Drawing.Point(16, 251)
        DmsLabel1.Name = "DmsLabel1"
        DmsLabel1.Size = New System.Drawing.Size(83, 13)
        DmsLabel1.TabIndex = 56
        DmsLabel1.Text = "Other DTC (DOT)"
        DmsLabel1.TextAlign = Nothing
        '
        'BatteryTestTextBox2
        '
        BatteryTestTextBox2.Amc = 55
        BatteryTestTextBox2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        BatteryTestTextBox2.Appearance.Options.UseFont = True
        BatteryTestTextBox2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        BatteryTestTextBox2.DmsDataControl = Nothing
        BatteryTestTextBox2.IsModified = False
        BatteryTestTextBox2.IsSage = False
        BatteryTestTextBox2.Location = New System.Drawing.Point(191, 38)
        BatteryTestTextBox2.MultiLine = False
        BatteryTestTextBox2.MultiLineSeperator = "ü"
        BatteryTestTextBox2.Name = "BatteryTestTextBox2"
        BatteryTestTextBox2.Password = False
        BatteryTestTextBox2.RecordName = "FordWarrData"
        BatteryTestTextBox2.SelectionStart = CObj(0)
        BatteryTestTextBox2.Size = New System.Drawing.Size(80, 24)
        BatteryTestTextBox2.Svmc = 0
        BatteryTestTextBox2.TabIndex = 74
        BatteryTestTextBox2.Type = DorleVo.DmsTextBox.DataType.String
        BatteryTestTextBox2.Vmc = 2
        '
        'RVCTextBox2
        '
        RVCTextBox2.Amc = 54
        RVCTextBox2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        RVCTextBox2.Appearance.Options.UseFont = True
        RVCTextBox2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        RVCTextBox2.DmsDataControl = Nothing
        RVCTextBox2.IsModified = False
        RVCTextBox2.IsSage = False
        RVCTextBox2.Location = New System.Drawing.Point(87, 300)
        RVCTextBox2.MultiLine = False
        RVCTextBox2.MultiLineSeperator = "ü"
        RVCTextBox2.Name = "RVCTextBox2"
        RVCTextBox2.Password = False
        RVCTextBox2.RecordName = "FordWarrData"
        RVCTextBox2.SelectionStart = CObj(0)
        RVCTextBox2.Size = New System.Drawing.Size(65, 24)
        RVCTextBox2.Svmc = 0
        RVCTextBox2.TabIndex = 76
        RVCTextBox2.Type = DorleVo.DmsTextBox.DataType.String
        RVCTextBox2.Vmc = 2
        '
        'RVCTextBox3
        '
        RVCTextBox3.Amc = 54
        RVCTextBox3.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        RVCTextBox3.Appearance.Options.UseFont = True
        RVCTextBox3.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        RVCTextBox3.DmsDataControl = Nothing
        RVCTextBox3.IsModified = False
        RVCTextBox3.IsSage = False
        RVCTextBox3.Location = New System.Drawing.Point(158, 300)
        RVCTextBox3.MultiLine = False
        RVCTextBox3.MultiLineSeperator = "ü"
        RVCTextBox3.Name = "RVCTextBox3"
        RVCTextBox3.Password = False
        RVCTextBox3.RecordName = "FordWarrData"
        RVCTextBox3.SelectionStart = CObj(0)
        RVCTextBox3.Size = New System.Drawing.Size(65, 24)
        RVCTextBox3.Svmc = 0
        RVCTextBox3.TabIndex = 77
        RVCTextBox3.Type = DorleVo.DmsTextBox.DataType.String
        RVCTextBox3.Vmc = 3
        '
        'UndefDTCTextBox6
        '
        UndefDTCTextBox6.Amc = 53
        UndefDTCTextBox6.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        UndefDTCTextBox6.Appearance.Options.UseFont = True
        UndefDTCTextBox6.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        UndefDTCTextBox6.DmsDataControl = Nothing
        UndefDTCTextBox6.IsModified = False
        UndefDTCTextBox6.IsSage = False
        UndefDTCTextBox6.Location = New System.Drawing.Point(360, 220)
        UndefDTCTextBox6.MultiLine = False
        UndefDTCTextBox6.MultiLineSeperator = "ü"
        UndefDTCTextBox6.Name = "UndefDTCTextBox6"
        UndefDTCTextBox6.Password = False
        UndefDTCTextBox6.RecordName = "FordWarrData"
        UndefDTCTextBox6.SelectionStart = CObj(0)
        UndefDTCTextBox6.Size = New System.Drawing.Size(45, 24)
        UndefDTCTextBox6.Svmc = 0
        UndefDTCTextBox6.TabIndex = 58
        UndefDTCTextBox6.Type = DorleVo.DmsTextBox.DataType.String
        UndefDTCTextBox6.Vmc = 6
        '
        'UndefDTCTextBox5
        '
        UndefDTCTextBox5.Amc = 53
        UndefDTCTextBox5.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        UndefDTCTextBox5.Appearance.Options.UseFont = True
        UndefDTCTextBox5.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        UndefDTCTextBox5.DmsDataControl = Nothing
        UndefDTCTextBox5.IsModified = False
        UndefDTCTextBox5.IsSage = False
        UndefDTCTextBox5.Location = New System.Drawing.Point(309, 220)
        UndefDTCTextBox5.MultiLine = False
        UndefDTCTextBox5.MultiLineSeperator = "ü"
        UndefDTCTextBox5.Name = "UndefDTCTextBox5"
        UndefDTCTextBox5.Password = False
        UndefDTCTextBox5.RecordName = "FordWarrData"
        UndefDTCTextBox5.SelectionStart = CObj(0)
        UndefDTCTextBox5.Size = New System.Drawing.Size(45, 24)
        UndefDTCTextBox5.Svmc = 0
        UndefDTCTextBox5.TabIndex = 57
        UndefDTCTextBox5.Type = DorleVo.DmsTextBox.DataType.String
        UndefDTCTextBox5.Vmc = 5
        '
        'UndefDTCTextBox4
        '
        UndefDTCTextBox4.Amc = 53
        UndefDTCTextBox4.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        UndefDTCTextBox4.Appearance.Options.UseFont = True
        UndefDTCTextBox4.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        UndefDTCTextBox4.DmsDataControl = Nothing
        UndefDTCTextBox4.IsModified = False
        UndefDTCTextBox4.IsSage = False
        UndefDTCTextBox4.Location = New System.Drawing.Point(258, 220)
        UndefDTCTextBox4.MultiLine = False
        UndefDTCTextBox4.MultiLineSeperator = "ü"
        UndefDTCTextBox4.Name = "UndefDTCTextBox4"
        UndefDTCTextBox4.Password = False
        UndefDTCTextBox4.RecordName = "FordWarrData"
        UndefDTCTextBox4.SelectionStart = CObj(0)
        UndefDTCTextBox4.Size = New System.Drawing.Size(45, 24)
        UndefDTCTextBox4.Svmc = 0
        UndefDTCTextBox4.TabIndex = 56
        UndefDTCTextBox4.Type = DorleVo.DmsTextBox.DataType.String
        UndefDTCTextBox4.Vmc = 4
        '
        'UndefDTCTextBox2
        '
        UndefDTCTextBox2.Amc = 53
        UndefDTCTextBox2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        UndefDTCTextBox2.Appearance.Options.UseFont = True
        UndefDTCTextBox2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        UndefDTCTextBox2.DmsDataControl = Nothing
        UndefDTCTextBox2.IsModified = False
        UndefDTCTextBox2.IsSage = False
        UndefDTCTextBox2.Location = New System.Drawing.Point(156, 220)
        UndefDTCTextBox2.MultiLine = False
        UndefDTCTextBox2.MultiLineSeperator = "ü"
        UndefDTCTextBox2.Name = "UndefDTCTextBox2"
        UndefDTCTextBox2.Password = False
        UndefDTCTextBox2.RecordName = "FordWarrData"
        UndefDTCTextBox2.SelectionStart = CObj(0)
        UndefDTCTextBox2.Size = New System.Drawing.Size(45, 24)
        UndefDTCTextBox2.Svmc = 0
        UndefDTCTextBox2.TabIndex = 54
        UndefDTCTextBox2.Type = DorleVo.DmsTextBox.DataType.String
        UndefDTCTextBox2.Vmc = 2
        '
        'UndefDTCTextBox3
        '
        UndefDTCTextBox3.Amc = 53
        UndefDTCTextBox3.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        UndefDTCTextBox3.Appearance.Options.UseFont = True
        UndefDTCTextBox3.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        UndefDTCTextBox3.DmsDataControl = Nothing
        UndefDTCTextBox3.IsModified = False
        UndefDTCTextBox3.IsSage = False
        UndefDTCTextBox3.Location = New System.Drawing.Point(207, 220)
        UndefDTCTextBox3.MultiLine = False
        UndefDTCTextBox3.MultiLineSeperator = "ü"
        UndefDTCTextBox3.Name = "UndefDTCTextBox3"
        UndefDTCTextBox3.Password = False
        UndefDTCTextBox3.RecordName = "FordWarrData"
        UndefDTCTextBox3.SelectionStart = CObj(0)
        UndefDTCTextBox3.Size = New System.Drawing.Size(45, 24)
        UndefDTCTextBox3.Svmc = 0
        UndefDTCTextBox3.TabIndex = 55
        UndefDTCTextBox3.Type = DorleVo.DmsTextBox.DataType.String
        UndefDTCTextBox3.Vmc = 3
        '
        'ChassisDTCTextBox4
        '
        ChassisDTCTextBox4.Amc = 52
        ChassisDTCTextBox4.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ChassisDTCTextBox4.Appearance.Options.UseFont = True
        ChassisDTCTextBox4.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        ChassisDTCTextBox4.DmsDataControl = Nothing
        ChassisDTCTextBox4.IsModified = False
        ChassisDTCTextBox4.IsSage = False
        ChassisDTCTextBox4.Location = New System.Drawing.Point(258, 190)
        ChassisDTCTextBox4.MultiLine = False
        ChassisDTCTextBox4.MultiLineSeperator = "ü"
        ChassisDTCTextBox4.Name = "ChassisDTCTextBox4"
        ChassisDTCTextBox4.Password = False
        ChassisDTCTextBox4.RecordName = "FordWarrData"
        ChassisDTCTextBox4.SelectionStart = CObj(0)
        ChassisDTCTextBox4.Size = New System.Drawing.Size(45, 24)
        ChassisDTCTextBox4.Svmc = 0
        ChassisDTCTextBox4.TabIndex = 46
        ChassisDTCTextBox4.Type = DorleVo.DmsTextBox.DataType.String
        ChassisDTCTextBox4.Vmc = 4
        '
        'BodyDTCTextBox6
        '
        BodyDTCTextBox6.Amc = 51
        BodyDTCTextBox6.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        BodyDTCTextBox6.Appearance.Options.UseFont = True
        BodyDTCTextBox6.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        BodyDTCTextBox6.DmsDataControl = Nothing
        BodyDTCTextBox6.IsModified = False
        BodyDTCTextBox6.IsSage = False
        BodyDTCTextBox6.Location = New System.Drawing.Point(360, 160)
        BodyDTCTextBox6.MultiLine = False
        BodyDTCTextBox6.MultiLineSeperator = "ü"
        BodyDTCTextBox6.Name = "BodyDTCTextBox6"
        BodyDTCTextBox6.Password = False
        BodyDTCTextBox6.RecordName = "FordWarrData"
        BodyDTCTextBox6.SelectionStart = CObj(0)
        BodyDTCTextBox6.Size = New System.Drawing.Size(45, 24)
        BodyDTCTextBox6.Svmc = 0
        BodyDTCTextBox6.TabIndex = 37
        BodyDTCTextBox6.Type = DorleVo.DmsTextBox.DataType.String
        BodyDTCTextBox6.Vmc = 6
        '
        'BodyDTCTextBox5
        '
        BodyDTCTextBox5.Amc = 51
        BodyDTCTextBox5.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        BodyDTCTextBox5.Appearance.Options.UseFont = True
        BodyDTCTextBox5.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        BodyDTCTextBox5.DmsDataControl = Nothing
        BodyDTCTextBox5.IsModified = False
        BodyDTCTextBox5.IsSage = False
        BodyDTCTextBox5.Location = New System.Drawing.Point(309, 160)
        BodyDTCTextBox5.MultiLine = False
        BodyDTCTextBox5.MultiLineSeperator = "ü"
        BodyDTCTextBox5.Name = "BodyDTCTextBox5"
        BodyDTCTextBox5.Password = False
        BodyDTCTextBox5.RecordName = "FordWarrData"
        BodyDTCTextBox5.SelectionStart = CObj(0)
        BodyDTCTextBox5.Size = New System.Drawing.Size(45, 24)
        BodyDTCTextBox5.Svmc = 0
        BodyDTCTextBox5.TabIndex = 36
        BodyDTCTextBox5.Type = DorleVo.DmsTextBox.DataType.String
        BodyDTCTextBox5.Vmc = 5
        '
        'ChassisDTCTextBox6
        '
        ChassisDTCTextBox6.Amc = 52
        ChassisDTCTextBox6.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ChassisDTCTextBox6.Appearance.Options.UseFont = True
        ChassisDTCTextBox6.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        ChassisDTCTextBox6.DmsDataControl = Nothing
        ChassisDTCTextBox6.IsModified = False
        ChassisDTCTextBox6.IsSage = False
        ChassisDTCTextBox6.Location = New System.Drawing.Point(360, 190)
        ChassisDTCTextBox6.MultiLine = False
        ChassisDTCTextBox6.MultiLineSeperator = "ü"
        ChassisDTCTextBox6.Name = "ChassisDTCTextBox6"
        ChassisDTCTextBox6.Password = False
        ChassisDTCTextBox6.RecordName = "FordWarrData"
        ChassisDTCTextBox6.SelectionStart = CObj(0)
        ChassisDTCTextBox6.Size = New System.Drawing.Size(45, 24)
        ChassisDTCTextBox6.Svmc = 0
        ChassisDTCTextBox6.TabIndex = 48
        ChassisDTCTextBox6.Type = DorleVo.DmsTextBox.DataType.String
        ChassisDTCTextBox6.Vmc = 6
        '
        'ChassisDTCTextBox5
        '
        ChassisDTCTextBox5.Amc = 52
        ChassisDTCTextBox5.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ChassisDTCTextBox5.Appearance.Options.UseFont = True
        ChassisDTCTextBox5.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        ChassisDTCTextBox5.DmsDataControl = Nothing
        ChassisDTCTextBox5.IsModified = False
        ChassisDTCTextBox5.IsSage = False
        ChassisDTCTextBox5.Location = New System.Drawing.Point(309, 190)
        ChassisDTCTextBox5.MultiLine = False
        ChassisDTCTextBox5.MultiLineSeperator = "ü"
        ChassisDTCTextBox5.Name = "ChassisDTCTextBox5"
        ChassisDTCTextBox5.Password = False
        ChassisDTCTextBox5.RecordName = "FordWarrData"
        ChassisDTCTextBox5.SelectionStart = CObj(0)
        ChassisDTCTextBox5.Size = New System.Drawing.Size(45, 24)
        ChassisDTCTextBox5.Svmc = 0
        ChassisDTCTextBox5.TabIndex = 47
        ChassisDTCTextBox5.Type = DorleVo.DmsTextBox.DataType.String
        ChassisDTCTextBox5.Vmc = 5
        '
        'BodyDTCTextBox2
        '
        BodyDTCTextBox2.Amc = 51
        BodyDTCTextBox2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        BodyDTCTextBox2.Appearance.Options.UseFont = True
        BodyDTCTextBox2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        BodyDTCTextBox2.DmsDataControl = Nothing
        BodyDTCTextBox2.IsModified = False
        BodyDTCTextBox2.IsSage = False
        BodyDTCTextBox2.Location = New System.Drawing.Point(156, 160)
        BodyDTCTextBox2.MultiLine = False
        BodyDTCTextBox2.MultiLineSeperator = "ü"
        BodyDTCTextBox2.Name = "BodyDTCTextBox2"
        BodyDTCTextBox2.Password = False
        BodyDTCTextBox2.RecordName = "FordWarrData"
        BodyDTCTextBox2.SelectionStart = CObj(0)
        BodyDTCTextBox2.Size = New System.Drawing.Size(45, 24)
        BodyDTCTextBox2.Svmc = 0
        BodyDTCTextBox2.TabIndex = 33
        BodyDTCTextBox2.Type = DorleVo.DmsTextBox.DataType.String
        BodyDTCTextBox2.Vmc = 2
        '
        'ChassisDTCTextBox2
        '
        ChassisDTCTextBox2.Amc = 52
        ChassisDTCTextBox2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ChassisDTCTextBox2.Appearance.Options.UseFont = True
        ChassisDTCTextBox2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        ChassisDTCTextBox2.DmsDataControl = Nothing
        ChassisDTCTextBox2.IsModified = False
        ChassisDTCTextBox2.IsSage = False
        ChassisDTCTextBox2.Location = New System.Drawing.Point(156, 190)
        ChassisDTCTextBox2.MultiLine = False
        ChassisDTCTextBox2.MultiLineSeperator = "ü"
        ChassisDTCTextBox2.Name = "ChassisDTCTextBox2"
        ChassisDTCTextBox2.Password = False
        ChassisDTCTextBox2.RecordName = "FordWarrData"
        ChassisDTCTextBox2.SelectionStart = CObj(0)
        ChassisDTCTextBox2.Size = New System.Drawing.Size(45, 24)
        ChassisDTCTextBox2.Svmc = 0
        ChassisDTCTextBox2.TabIndex = 44
        ChassisDTCTextBox2.Type = DorleVo.DmsTextBox.DataType.String
        ChassisDTCTextBox2.Vmc = 2
        '
        'BodyDTCTextBox3
        '
        BodyDTCTextBox3.Amc = 51
        BodyDTCTextBox3.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        BodyDTCTextBox3.Appearance.Options.UseFont = True
    End Sub

End Class
