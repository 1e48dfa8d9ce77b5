Partial Class frmEbaySetup
    Inherits TalvoTia.frmDmsBase

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart6()
        '
        'DmsTextBox79
        '
        Me.DmsTextBox79.Vmc = 0
        '
        'DmsTextBox80
        '
        Me.DmsTextBox80.Amc = 166
        Me.DmsTextBox80.BackColor = System.Drawing.Color.Transparent
        Me.DmsTextBox80.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox80.IsSage = False
        Me.DmsTextBox80.Location = New System.Drawing.Point(366, 468)
        Me.DmsTextBox80.MultiLine = False
        Me.DmsTextBox80.MultiLineSeperator = "ü"
        Me.DmsTextBox80.Name = "DmsTextBox80"
        Me.DmsTextBox80.Password = False
        Me.DmsTextBox80.RecordName = "ebay"
        Me.DmsTextBox80.SelectionStart = 0
        Me.DmsTextBox80.Size = New System.Drawing.Size(124, 24)
        Me.DmsTextBox80.Svmc = 0
        Me.DmsTextBox80.TabIndex = 163
        Me.DmsTextBox80.Type = DorleVo.DmsTextBox.DataType.Str
        Me.DmsTextBox80.Vmc = 0
        '
        'DmsTextBox81
        '
        Me.DmsTextBox81.Amc = 165
        Me.DmsTextBox81.BackColor = System.Drawing.Color.Transparent
        Me.DmsTextBox81.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox81.IsSage = False
        Me.DmsTextBox81.Location = New System.Drawing.Point(366, 438)
        Me.DmsTextBox81.MultiLine = False
        Me.DmsTextBox81.MultiLineSeperator = "ü"
        Me.DmsTextBox81.Name = "DmsTextBox81"
        Me.DmsTextBox81.Password = False
        Me.DmsTextBox81.RecordName = "ebay"
        Me.DmsTextBox81.SelectionStart = 0
        Me.DmsTextBox81.Size = New System.Drawing.Size(124, 24)
        Me.DmsTextBox81.Svmc = 0
        Me.DmsTextBox81.TabIndex = 162
        Me.DmsTextBox81.Type = DorleVo.DmsTextBox.DataType.Str
        Me.DmsTextBox81.Vmc = 0
        '
        'DmsTextBox82
        '
        Me.DmsTextBox82.Amc = 151
        Me.DmsTextBox82.BackColor = System.Drawing.Color.Transparent
        Me.DmsTextBox82.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox82.IsSage = False
        Me.DmsTextBox82.Location = New System.Drawing.Point(475, 20)
        Me.DmsTextBox82.MultiLine = False
        Me.DmsTextBox82.MultiLineSeperator = "ü"
        Me.DmsTextBox82.Name = "DmsTextBox82"
        Me.DmsTextBox82.Password = False
        Me.DmsTextBox82.RecordName = "ebay"
        Me.DmsTextBox82.SelectionStart = 0
        Me.DmsTextBox82.Size = New System.Drawing.Size(18, 24)
        Me.DmsTextBox82.Svmc = 0
        Me.DmsTextBox82.TabIndex = 147
        Me.DmsTextBox82.Type = DorleVo.DmsTextBox.DataType.Str
        Me.DmsTextBox82.Visible = False
        Me.DmsTextBox82.Vmc = 0
        '
        'DmsTextBox83
        '
        Me.DmsTextBox83.Amc = 149
        Me.DmsTextBox83.BackColor = System.Drawing.Color.Transparent
        Me.DmsTextBox83.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox83.IsSage = False
        Me.DmsTextBox83.Location = New System.Drawing.Point(129, 560)
        Me.DmsTextBox83.MultiLine = False
        Me.DmsTextBox83.MultiLineSeperator = "ü"
        Me.DmsTextBox83.Name = "DmsTextBox83"
        Me.DmsTextBox83.Password = False
        Me.DmsTextBox83.RecordName = "ebay"
        Me.DmsTextBox83.SelectionStart = 0
        Me.DmsTextBox83.Size = New System.Drawing.Size(124, 24)
        Me.DmsTextBox83.Svmc = 0
        Me.DmsTextBox83.TabIndex = 144
        Me.DmsTextBox83.Type = DorleVo.DmsTextBox.DataType.Str
        Me.DmsTextBox83.Vmc = 0
        '
        'DmsTextBox84
        '
        Me.DmsTextBox84.Amc = 147
        Me.DmsTextBox84.BackColor = System.Drawing.Color.Transparent
        Me.DmsTextBox84.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox84.IsSage = False
        Me.DmsTextBox84.Location = New System.Drawing.Point(127, 500)
        Me.DmsTextBox84.MultiLine = False
        Me.DmsTextBox84.MultiLineSeperator = "ü"
        Me.DmsTextBox84.Name = "DmsTextBox84"
        Me.DmsTextBox84.Password = False
        Me.DmsTextBox84.RecordName = "ebay"
        Me.DmsTextBox84.SelectionStart = 0
        Me.DmsTextBox84.Size = New System.Drawing.Size(124, 24)
        Me.DmsTextBox84.Svmc = 0
        Me.DmsTextBox84.TabIndex = 142
        Me.DmsTextBox84.Type = DorleVo.DmsTextBox.DataType.Int
        Me.DmsTextBox84.Vmc = 0
        '
        'DmsTextBox85
        '
        Me.DmsTextBox85.Amc = 145
        Me.DmsTextBox85.BackColor = System.Drawing.Color.Transparent
        Me.DmsTextBox85.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox85.IsSage = False
        Me.DmsTextBox85.Location = New System.Drawing.Point(127, 440)
        Me.DmsTextBox85.MultiLine = False
        Me.DmsTextBox85.MultiLineSeperator = "ü"
        Me.DmsTextBox85.Name = "DmsTextBox85"
        Me.DmsTextBox85.Password = False
        Me.DmsTextBox85.RecordName = "ebay"
        Me.DmsTextBox85.SelectionStart = 0
        Me.DmsTextBox85.Size = New System.Drawing.Size(124, 24)
        Me.DmsTextBox85.Svmc = 0
        Me.DmsTextBox85.TabIndex = 140
        Me.DmsTextBox85.Type = DorleVo.DmsTextBox.DataType.Flt
        Me.DmsTextBox85.Vmc = 0
        '
        'DmsTextBox86
        '
        Me.DmsTextBox86.Amc = 138
        Me.DmsTextBox86.BackColor = System.Drawing.Color.Transparent
        Me.DmsTextBox86.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox86.IsSage = False
        Me.DmsTextBox86.Location = New System.Drawing.Point(124, 230)
        Me.DmsTextBox86.MultiLine = False
        Me.DmsTextBox86.MultiLineSeperator = "ü"
        Me.DmsTextBox86.Name = "DmsTextBox86"
        Me.DmsTextBox86.Password = False
        Me.DmsTextBox86.RecordName = "ebay"
        Me.DmsTextBox86.SelectionStart = 0
        Me.DmsTextBox86.Size = New System.Drawing.Size(124, 24)
        Me.DmsTextBox86.Svmc = 0
        Me.DmsTextBox86.TabIndex = 133
        Me.DmsTextBox86.Type = DorleVo.DmsTextBox.DataType.Str
        Me.DmsTextBox86.Vmc = 0
        '
        'DmsTextBox87
        '
        Me.DmsTextBox87.Amc = 136
        Me.DmsTextBox87.BackColor = System.Drawing.Color.Transparent
        Me.DmsTextBox87.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox87.IsSage = False
        Me.DmsTextBox87.Location = New System.Drawing.Point(125, 170)
        Me.DmsTextBox87.MultiLine = False
        Me.DmsTextBox87.MultiLineSeperator = "ü"
        Me.DmsTextBox87.Name = "DmsTextBox87"
        Me.DmsTextBox87.Password = False
        Me.DmsTextBox87.RecordName = "ebay"
        Me.DmsTextBox87.SelectionStart = 0
        Me.DmsTextBox87.Size = New System.Drawing.Size(124, 24)
        Me.DmsTextBox87.Svmc = 0
        Me.DmsTextBox87.TabIndex = 131
        Me.DmsTextBox87.Type = DorleVo.DmsTextBox.DataType.Str
        Me.DmsTextBox87.Vmc = 0
        '
        'DmsTextBox90
        '
        Me.DmsTextBox90.Amc = 140
        Me.DmsTextBox90.BackColor = System.Drawing.Color.Transparent
        Me.DmsTextBox90.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox90.IsSage = False
        Me.DmsTextBox90.Location = New System.Drawing.Point(125, 290)
        Me.DmsTextBox90.MultiLine = False
        Me.DmsTextBox90.MultiLineSeperator = "ü"
        Me.DmsTextBox90.Name = "DmsTextBox90"
        Me.DmsTextBox90.Password = False
        Me.DmsTextBox90.RecordName = "ebay"
        Me.DmsTextBox90.SelectionStart = 0
        Me.DmsTextBox90.Size = New System.Drawing.Size(124, 24)
        Me.DmsTextBox90.Svmc = 0
        Me.DmsTextBox90.TabIndex = 135
        Me.DmsTextBox90.Type = DorleVo.DmsTextBox.DataType.Str
        Me.DmsTextBox90.Vmc = 0
        '
        'DmsTextBox91
        '
        Me.DmsTextBox91.Amc = 139
        Me.DmsTextBox91.BackColor = System.Drawing.Color.Transparent
        Me.DmsTextBox91.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox91.IsSage = False
        Me.DmsTextBox91.Location = New System.Drawing.Point(125, 260)
        Me.DmsTextBox91.MultiLine = False
        Me.DmsTextBox91.MultiLineSeperator = "ü"
        Me.DmsTextBox91.Name = "DmsTextBox91"
        Me.DmsTextBox91.Password = False
        Me.DmsTextBox91.RecordName = "ebay"
        Me.DmsTextBox91.SelectionStart = 0
        Me.DmsTextBox91.Size = New System.Drawing.Size(124, 24)
        Me.DmsTextBox91.Svmc = 0
        Me.DmsTextBox91.TabIndex = 134
        Me.DmsTextBox91.Type = DorleVo.DmsTextBox.DataType.Str
        Me.DmsTextBox91.Vmc = 0
        '
        'DmsTextBox92
        '
        Me.DmsTextBox92.Amc = 137
        Me.DmsTextBox92.BackColor = System.Drawing.Color.Transparent
        Me.DmsTextBox92.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox92.IsSage = False
        Me.DmsTextBox92.Location = New System.Drawing.Point(125, 200)
        Me.DmsTextBox92.MultiLine = False
        Me.DmsTextBox92.MultiLineSeperator = "ü"
        Me.DmsTextBox92.Name = "DmsTextBox92"
        Me.DmsTextBox92.Password = False
        Me.DmsTextBox92.RecordName = "ebay"
        Me.DmsTextBox92.SelectionStart = 0
        Me.DmsTextBox92.Size = New System.Drawing.Size(124, 24)
        Me.DmsTextBox92.Svmc = 0
        Me.DmsTextBox92.TabIndex = 132
        Me.DmsTextBox92.Type = DorleVo.DmsTextBox.DataType.Flt
        Me.DmsTextBox92.Vmc = 0
        '
        'DmsTextBox93
        '
        Me.DmsTextBox93.Amc = 132
        Me.DmsTextBox93.BackColor = System.Drawing.Color.Transparent
        Me.DmsTextBox93.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox93.IsSage = False
        Me.DmsTextBox93.Location = New System.Drawing.Point(124, 50)
        Me.DmsTextBox93.MultiLine = False
        Me.DmsTextBox93.MultiLineSeperator = "ü"
        Me.DmsTextBox93.Name = "DmsTextBox93"
        Me.DmsTextBox93.Password = False
        Me.DmsTextBox93.RecordName = "ebay"
        Me.DmsTextBox93.SelectionStart = 0
        Me.DmsTextBox93.Size = New System.Drawing.Size(124, 24)
        Me.DmsTextBox93.Svmc = 0
        Me.DmsTextBox93.TabIndex = 127
        Me.DmsTextBox93.Type = DorleVo.DmsTextBox.DataType.Str
        Me.DmsTextBox93.Vmc = 0
        '
        'DmsTextBox94
        '
        Me.DmsTextBox94.Amc = 131
        Me.DmsTextBox94.BackColor = System.Drawing.Color.Transparent
        Me.DmsTextBox94.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox94.IsSage = False
        Me.DmsTextBox94.Location = New System.Drawing.Point(124, 20)
        Me.DmsTextBox94.MultiLine = False
        Me.DmsTextBox94.MultiLineSeperator = "ü"
        Me.DmsTextBox94.Name = "DmsTextBox94"
        Me.DmsTextBox94.Password = False
        Me.DmsTextBox94.RecordName = "ebay"
        Me.DmsTextBox94.SelectionStart = 0
        Me.DmsTextBox94.Size = New System.Drawing.Size(124, 24)
        Me.DmsTextBox94.Svmc = 0
        Me.DmsTextBox94.TabIndex = 126
        Me.DmsTextBox94.Type = DorleVo.DmsTextBox.DataType.Str
        Me.DmsTextBox94.Vmc = 0
        '
        'DmsTextBox1
        '
        Me.DmsTextBox1.Amc = 1
        Me.DmsTextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox1.IsSage = False
        Me.DmsTextBox1.Location = New System.Drawing.Point(93, 141)
        Me.DmsTextBox1.MultiLine = False
        Me.DmsTextBox1.MultiLineSeperator = "ü"
        Me.DmsTextBox1.Name = "DmsTextBox1"
        Me.DmsTextBox1.Password = False
        Me.DmsTextBox1.RecordName = "ebay"
        Me.DmsTextBox1.SelectionStart = 0
        Me.DmsTextBox1.Size = New System.Drawing.Size(208, 24)
        Me.DmsTextBox1.Svmc = 0
        Me.DmsTextBox1.TabIndex = 5
        Me.DmsTextBox1.Type = DorleVo.DmsTextBox.DataType.Str
        Me.DmsTextBox1.Vmc = 0
        '
        'DmsTextBox2
        '
        Me.DmsTextBox2.Amc = 2
        Me.DmsTextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox2.IsSage = False
        Me.DmsTextBox2.Location = New System.Drawing.Point(93, 171)
        Me.DmsTextBox2.MultiLine = False
        Me.DmsTextBox2.MultiLineSeperator = "ü"
        Me.DmsTextBox2.Name = "DmsTextBox2"
        Me.DmsTextBox2.Password = False
        Me.DmsTextBox2.RecordName = "ebay"
        Me.DmsTextBox2.SelectionStart = 0
        Me.DmsTextBox2.Size = New System.Drawing.Size(208, 24)
        Me.DmsTextBox2.Svmc = 0
        Me.DmsTextBox2.TabIndex = 6
        Me.DmsTextBox2.Type = DorleVo.DmsTextBox.DataType.Str
        Me.DmsTextBox2.Vmc = 0
        '
        'DmsTextBox3
        '
        Me.DmsTextBox3.Amc = 3
        Me.DmsTextBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox3.IsSage = False
        Me.DmsTextBox3.Location = New System.Drawing.Point(92, 201)
        Me.DmsTextBox3.MultiLine = False
        Me.DmsTextBox3.MultiLineSeperator = "ü"
        Me.DmsTextBox3.Name = "DmsTextBox3"
        Me.DmsTextBox3.Password = False
        Me.DmsTextBox3.RecordName = "ebay"
        Me.DmsTextBox3.SelectionStart = 0
        Me.DmsTextBox3.Size = New System.Drawing.Size(208, 24)
        Me.DmsTextBox3.Svmc = 0
        Me.DmsTextBox3.TabIndex = 7
        Me.DmsTextBox3.Type = DorleVo.DmsTextBox.DataType.Str
        Me.DmsTextBox3.Vmc = 0
        '
        'DmsTextBox4
        '
        Me.DmsTextBox4.Amc = 4
        Me.DmsTextBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox4.IsSage = False
        Me.DmsTextBox4.Location = New System.Drawing.Point(93, 231)
        Me.DmsTextBox4.MultiLine = True
        Me.DmsTextBox4.MultiLineSeperator = "ü"
        Me.DmsTextBox4.Name = "DmsTextBox4"
        Me.DmsTextBox4.Password = False
        Me.DmsTextBox4.RecordName = "ebay"
        Me.DmsTextBox4.SelectionStart = 0
        Me.DmsTextBox4.Size = New System.Drawing.Size(208, 45)
        Me.DmsTextBox4.Svmc = 0
        Me.DmsTextBox4.TabIndex = 8
        Me.DmsTextBox4.Type = DorleVo.DmsTextBox.DataType.Str
        Me.DmsTextBox4.Vmc = 0
        '
        'DmsTextBox5
        '
        Me.DmsTextBox5.Amc = 5
        Me.DmsTextBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox5.IsSage = False
        Me.DmsTextBox5.Location = New System.Drawing.Point(93, 287)
        Me.DmsTextBox5.MultiLine = True
        Me.DmsTextBox5.MultiLineSeperator = "ü"
        Me.DmsTextBox5.Name = "DmsTextBox5"
        Me.DmsTextBox5.Password = False
        Me.DmsTextBox5.RecordName = "ebay"
        Me.DmsTextBox5.SelectionStart = 0
        Me.DmsTextBox5.Size = New System.Drawing.Size(208, 48)
        Me.DmsTextBox5.Svmc = 0
        Me.DmsTextBox5.TabIndex = 9
        Me.DmsTextBox5.Type = DorleVo.DmsTextBox.DataType.Str
        Me.DmsTextBox5.Vmc = 0
        '
        'DmsTextBox11
        '
        Me.DmsTextBox11.Amc = 13
        Me.DmsTextBox11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox11.IsSage = False
        Me.DmsTextBox11.Location = New System.Drawing.Point(92, 347)
        Me.DmsTextBox11.MultiLine = False
        Me.DmsTextBox11.MultiLineSeperator = "ü"
        Me.DmsTextBox11.Name = "DmsTextBox11"
        Me.DmsTextBox11.Password = False
        Me.DmsTextBox11.RecordName = "ebay"
        Me.DmsTextBox11.SelectionStart = 0
        Me.DmsTextBox11.Size = New System.Drawing.Size(204, 24)
        Me.DmsTextBox11.Svmc = 0
        Me.DmsTextBox11.TabIndex = 10
        Me.DmsTextBox11.Type = DorleVo.DmsTextBox.DataType.Str
        Me.DmsTextBox11.Vmc = 0
        '
        'DmsTextBox12
        '
        Me.DmsTextBox12.Amc = 14
        Me.DmsTextBox12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox12.IsSage = False
        Me.DmsTextBox12.Location = New System.Drawing.Point(92, 377)
        Me.DmsTextBox12.MultiLine = False
        Me.DmsTextBox12.MultiLineSeperator = "ü"
        Me.DmsTextBox12.Name = "DmsTextBox12"
        Me.DmsTextBox12.Password = False
        Me.DmsTextBox12.RecordName = "ebay"
        Me.DmsTextBox12.SelectionStart = 0
        Me.DmsTextBox12.Size = New System.Drawing.Size(204, 24)
        Me.DmsTextBox12.Svmc = 0
        Me.DmsTextBox12.TabIndex = 11
        Me.DmsTextBox12.Type = DorleVo.DmsTextBox.DataType.Str
        Me.DmsTextBox12.Vmc = 0
        '
        'DmsTextBox13
        '
        Me.DmsTextBox13.Amc = 15
        Me.DmsTextBox13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox13.IsSage = False
        Me.DmsTextBox13.Location = New System.Drawing.Point(301, 525)
        Me.DmsTextBox13.MultiLine = False
        Me.DmsTextBox13.MultiLineSeperator = "ü"
        Me.DmsTextBox13.Name = "DmsTextBox13"
        Me.DmsTextBox13.Password = False
        Me.DmsTextBox13.RecordName = "ebay"
        Me.DmsTextBox13.SelectionStart = 0
        Me.DmsTextBox13.Size = New System.Drawing.Size(15, 30)
        Me.DmsTextBox13.Svmc = 0
        Me.DmsTextBox13.TabIndex = 17
        Me.DmsTextBox13.Type = DorleVo.DmsTextBox.DataType.Str
        Me.DmsTextBox13.Visible = False
        Me.DmsTextBox13.Vmc = 0
        '
        'DmsTextBox14
        '
        Me.DmsTextBox14.Amc = 16
        Me.DmsTextBox14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox14.IsSage = False
        Me.DmsTextBox14.Location = New System.Drawing.Point(301, 555)
        Me.DmsTextBox14.MultiLine = False
        Me.DmsTextBox14.MultiLineSeperator = "ü"
        Me.DmsTextBox14.Name = "DmsTextBox14"
        Me.DmsTextBox14.Password = False
        Me.DmsTextBox14.RecordName = "ebay"
        Me.DmsTextBox14.SelectionStart = 0
        Me.DmsTextBox14.Size = New System.Drawing.Size(15, 30)
        Me.DmsTextBox14.Svmc = 0
        Me.DmsTextBox14.TabIndex = 18
        Me.DmsTextBox14.Type = DorleVo.DmsTextBox.DataType.Str
        Me.DmsTextBox14.Visible = False
        Me.DmsTextBox14.Vmc = 0
        '
        'Label10
        '
        Me.Label10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label10.ImageAlign = Nothing
        Me.Label10.Location = New System.Drawing.Point(23, 135)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(93, 13)
        Me.Label10.TabIndex = 26
        Me.Label10.Text = "Location Reference"
        Me.Label10.TextAlign = "MiddleRight"
        '
        'Label11
        '
        Me.Label11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label11.ImageAlign = Nothing
        Me.Label11.Location = New System.Drawing.Point(232, 525)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(91, 13)
        Me.Label11.TabIndex = 7777
        Me.Label11.Text = "Self Hosted Picture"
        Me.Label11.TextAlign = "MiddleRight"
        Me.Label11.Visible = False
        '
        'Label12
        '
        Me.Label12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label12.ImageAlign = Nothing
        Me.Label12.Location = New System.Drawing.Point(17, 377)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(60, 13)
        Me.Label12.TabIndex = 28
        Me.Label12.Text = "Website Link"
        Me.Label12.TextAlign = "MiddleRight"
        '
        'Label13
        '
        Me.Label13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label13.ImageAlign = Nothing
        Me.Label13.Location = New System.Drawing.Point(27, 347)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(48, 13)
        Me.Label13.TabIndex = 29
        Me.Label13.Text = "Video URL"
        Me.Label13.TextAlign = "MiddleRight"
        '
        'Label14
        '
        Me.Label14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label14.ImageAlign = Nothing
        Me.Label14.Location = New System.Drawing.Point(29, 225)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(89, 13)
        Me.Label14.TabIndex = 30
        Me.Label14.Text = "Vehicle Description"
        Me.Label14.TextAlign = "MiddleRight"
        '
        'Label20
        '
        Me.Label20.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label20.ImageAlign = Nothing
        Me.Label20.Location = New System.Drawing.Point(30, 281)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(83, 13)
        Me.Label20.TabIndex = 36
        Me.Label20.Text = "Custom Template"
        Me.Label20.TextAlign = "MiddleRight"
        '
        'Label21
        '
        Me.Label21.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label21.ImageAlign = Nothing
        Me.Label21.Location = New System.Drawing.Point(44, 201)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(36, 13)
        Me.Label21.TabIndex = 37
        Me.Label21.Text = "Subtitle"
        Me.Label21.TextAlign = "MiddleRight"
        '
        'Label22
        '
        Me.Label22.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label22.ImageAlign = Nothing
        Me.Label22.Location = New System.Drawing.Point(53, 171)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(29, 13)
        Me.Label22.TabIndex = 38
        Me.Label22.Text = "Title *"
        Me.Label22.TextAlign = Nothing
        '
        'Label23
        '
        Me.Label23.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label23.ImageAlign = Nothing
        Me.Label23.Location = New System.Drawing.Point(245, 543)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(44, 13)
        Me.Label23.TabIndex = 777
        Me.Label23.Text = "Image ID"
        Me.Label23.TextAlign = "MiddleRight"
        Me.Label23.Visible = False
        '
        'btnUpdateMakeModel
        '
        Me.btnUpdateMakeModel.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnUpdateMakeModel.Appearance.Options.UseFont = True
        Me.btnUpdateMakeModel.DefaultButton = False
        Me.btnUpdateMakeModel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnUpdateMakeModel.Location = New System.Drawing.Point(92, 104)
        Me.btnUpdateMakeModel.Name = "btnUpdateMakeModel"
        Me.btnUpdateMakeModel.Size = New System.Drawing.Size(116, 23)
        Me.btnUpdateMakeModel.TabIndex = 4
        Me.btnUpdateMakeModel.Text = "Update Make/Model"
        Me.btnUpdateMakeModel.UseVisualStyleBackColor = False
        '
        'DmsCheckBox1
        '
        Me.DmsCheckBox1.Amc = 8
        Me.DmsCheckBox1.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.DmsCheckBox1.enabled = True
        Me.DmsCheckBox1.FlatStyle = "Flat"
        Me.DmsCheckBox1.Location = New System.Drawing.Point(92, 407)
        Me.DmsCheckBox1.Name = "DmsCheckBox1"
        Me.DmsCheckBox1.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox1.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox1.Properties.Caption = "Export to Gumtree"
        Me.DmsCheckBox1.RecordName = "ebay"
        Me.DmsCheckBox1.Size = New System.Drawing.Size(108, 19)
        Me.DmsCheckBox1.Svmc = 0
        Me.DmsCheckBox1.TabIndex = 12
        Me.DmsCheckBox1.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox1.TextImageRelation = Nothing
        Me.DmsCheckBox1.UseVisualStyleBackColor = True
        Me.DmsCheckBox1.Vmc = 0
        '
        'DmsCheckBox2
        '
        Me.DmsCheckBox2.Amc = 9
        Me.DmsCheckBox2.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.DmsCheckBox2.enabled = True
        Me.DmsCheckBox2.FlatStyle = "Flat"
        Me.DmsCheckBox2.Location = New System.Drawing.Point(91, 430)
        Me.DmsCheckBox2.Name = "DmsCheckBox2"
        Me.DmsCheckBox2.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox2.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox2.Properties.Caption = "Show About Us"
        Me.DmsCheckBox2.RecordName = "ebay"
        Me.DmsCheckBox2.Size = New System.Drawing.Size(97, 19)
        Me.DmsCheckBox2.Svmc = 0
        Me.DmsCheckBox2.TabIndex = 13
        Me.DmsCheckBox2.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox2.TextImageRelation = Nothing
        Me.DmsCheckBox2.UseVisualStyleBackColor = True
        Me.DmsCheckBox2.Vmc = 0
        '
        'DmsCheckBox3
        '
        Me.DmsCheckBox3.Amc = 10
        Me.DmsCheckBox3.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.DmsCheckBox3.enabled = True
        Me.DmsCheckBox3.FlatStyle = "Flat"
        Me.DmsCheckBox3.Location = New System.Drawing.Point(91, 453)
        Me.DmsCheckBox3.Name = "DmsCheckBox3"
        Me.DmsCheckBox3.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox3.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox3.Properties.Caption = "Show Terms and Conditions"
        Me.DmsCheckBox3.RecordName = "ebay"
        Me.DmsCheckBox3.Size = New System.Drawing.Size(155, 19)
        Me.DmsCheckBox3.Svmc = 0
        Me.DmsCheckBox3.TabIndex = 14
        Me.DmsCheckBox3.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox3.TextImageRelation = Nothing
        Me.DmsCheckBox3.UseVisualStyleBackColor = True
        Me.DmsCheckBox3.Vmc = 0
        '
        'DmsCheckBox4
        '
        Me.DmsCheckBox4.Amc = 11
        Me.DmsCheckBox4.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.DmsCheckBox4.enabled = True
        Me.DmsCheckBox4.FlatStyle = "Flat"
        Me.DmsCheckBox4.Location = New System.Drawing.Point(91, 476)
        Me.DmsCheckBox4.Name = "DmsCheckBox4"
        Me.DmsCheckBox4.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox4.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox4.Properties.Caption = "Show Warranty"
        Me.DmsCheckBox4.RecordName = "ebay"
        Me.DmsCheckBox4.Size = New System.Drawing.Size(96, 19)
        Me.DmsCheckBox4.Svmc = 0
        Me.DmsCheckBox4.TabIndex = 15
        Me.DmsCheckBox4.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox4.TextImageRelation = Nothing
        Me.DmsCheckBox4.UseVisualStyleBackColor = True
        Me.DmsCheckBox4.Vmc = 0
        '
        'DmsCheckBox5
        '
        Me.DmsCheckBox5.Amc = 12
        Me.DmsCheckBox5.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.DmsCheckBox5.enabled = True
        Me.DmsCheckBox5.FlatStyle = "Flat"
        Me.DmsCheckBox5.Location = New System.Drawing.Point(91, 499)
        Me.DmsCheckBox5.Name = "DmsCheckBox5"
        Me.DmsCheckBox5.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox5.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox5.Properties.Caption = "Show Reasons to Buy From Us"
        Me.DmsCheckBox5.RecordName = "ebay"
        Me.DmsCheckBox5.Size = New System.Drawing.Size(170, 19)
        Me.DmsCheckBox5.Svmc = 0
        Me.DmsCheckBox5.TabIndex = 16
        Me.DmsCheckBox5.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox5.TextImageRelation = Nothing
        Me.DmsCheckBox5.UseVisualStyleBackColor = True
        Me.DmsCheckBox5.Vmc = 0
        '
        'DmsTextBox51
        '
        Me.DmsTextBox51.Amc = 0
        Me.DmsTextBox51.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox51.IsSage = False
        Me.DmsTextBox51.Location = New System.Drawing.Point(0, 0)
        Me.DmsTextBox51.MultiLine = False
        Me.DmsTextBox51.MultiLineSeperator = "ü"
        Me.DmsTextBox51.Name = "DmsTextBox51"
        Me.DmsTextBox51.Password = False
        Me.DmsTextBox51.RecordName = Nothing
        Me.DmsTextBox51.SelectionStart = 0
        Me.DmsTextBox51.Size = New System.Drawing.Size(312, 24)
        Me.DmsTextBox51.Svmc = 0
        Me.DmsTextBox51.TabIndex = 0
        Me.DmsTextBox51.Type = DorleVo.DmsTextBox.DataType.Str
        Me.DmsTextBox51.Vmc = 0
        '
        'btnSave
        '
        Me.btnSave.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSave.Appearance.Options.UseFont = True
        Me.btnSave.DefaultButton = False
        Me.btnSave.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSave.Location = New System.Drawing.Point(91, 535)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(75, 23)
        Me.btnSave.TabIndex = 46
        Me.btnSave.Text = "Save"
        Me.btnSave.UseVisualStyleBackColor = False
        '
        'Dmws1
        '
        Me.Dmws1.Credentials = Nothing
        Me.Dmws1.Url = "https://www.cfhdocmail.com/LiveAPI2/DMWS.asmx"
        Me.Dmws1.UseDefaultCredentials = False
        '
        'frmEbaySetup
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(840, 704)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.DmsCheckBox5)
        Me.Controls.Add(Me.DmsCheckBox4)
        Me.Controls.Add(Me.DmsCheckBox3)
        Me.Controls.Add(Me.DmsCheckBox2)
        Me.Controls.Add(Me.DmsCheckBox1)
        Me.Controls.Add(Me.btnUpdateMakeModel)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.DmsTextBox14)
        Me.Controls.Add(Me.DmsTextBox13)
        Me.Controls.Add(Me.DmsTextBox12)
        Me.Controls.Add(Me.DmsTextBox11)
        Me.Controls.Add(Me.DmsTextBox5)
        Me.Controls.Add(Me.DmsTextBox4)
        Me.Controls.Add(Me.DmsTextBox3)
        Me.Controls.Add(Me.DmsTextBox2)
        Me.Controls.Add(Me.DmsTextBox1)
        Me.Controls.Add(Me.tabControl1)
        Me.Controls.Add(Me.DmsLookup3)
        Me.Controls.Add(Me.DmsLookup2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.DmsLookup1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmEbaySetup"
        Me.Text = "Ebay Setup"
        Me.Controls.SetChildIndex(Me.DmsLookup1, 0)
        Me.Controls.SetChildIndex(Me.Label1, 0)
        Me.Controls.SetChildIndex(Me.Label2, 0)
        Me.Controls.SetChildIndex(Me.Label3, 0)
        Me.Controls.SetChildIndex(Me.DmsLookup2, 0)
        Me.Controls.SetChildIndex(Me.DmsLookup3, 0)
        Me.Controls.SetChildIndex(Me.tabControl1, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox1, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox2, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox3, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox4, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox5, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox11, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox12, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox13, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox14, 0)
        Me.Controls.SetChildIndex(Me.Label10, 0)
        Me.Controls.SetChildIndex(Me.Label11, 0)
        Me.Controls.SetChildIndex(Me.Label12, 0)
        Me.Controls.SetChildIndex(Me.Label13, 0)
        Me.Controls.SetChildIndex(Me.Label14, 0)
        Me.Controls.SetChildIndex(Me.Label20, 0)
        Me.Controls.SetChildIndex(Me.Label21, 0)
        Me.Controls.SetChildIndex(Me.Label22, 0)
        Me.Controls.SetChildIndex(Me.Label23, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.btnUpdateMakeModel, 0)
        Me.Controls.SetChildIndex(Me.DmsCheckBox1, 0)
        Me.Controls.SetChildIndex(Me.DmsCheckBox2, 0)
        Me.Controls.SetChildIndex(Me.DmsCheckBox3, 0)
        Me.Controls.SetChildIndex(Me.DmsCheckBox4, 0)
        Me.Controls.SetChildIndex(Me.DmsCheckBox5, 0)
        Me.Controls.SetChildIndex(Me.btnSave, 0)
        Me.tabCommercial.ResumeLayout(False)
        Me.tabCommercial.PerformLayout()
        CType(Me.DmsCheckBox12.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox7.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabCar.ResumeLayout(False)
        Me.tabCar.PerformLayout()
        CType(Me.DmsCheckBox11.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabControl1.ResumeLayout(False)
        Me.tabMotorcycle.ResumeLayout(False)
        Me.tabMotorcycle.PerformLayout()
        CType(Me.DmsCheckBox13.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox9.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox8.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabMotorhome.ResumeLayout(False)
        Me.tabMotorhome.PerformLayout()
        CType(Me.DmsCheckBox14.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox10.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
