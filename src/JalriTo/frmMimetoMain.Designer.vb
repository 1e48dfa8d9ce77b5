Partial Class frmMimetoMain
    Inherits TalvoTia.frmDmsBase

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox1 As DorleVo.DmsTextBox
    Friend WithEvents Label2 As DorleVo.DmsLabel
    Friend WithEvents Label3 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox2 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox3 As DorleVo.DmsTextBox
    Friend WithEvents Label4 As DorleVo.DmsLabel
    Friend WithEvents Label5 As DorleVo.DmsLabel
    Friend WithEvents Label6 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox4 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox5 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox6 As DorleVo.DmsTextBox
    Friend WithEvents Label7 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox7 As DorleVo.DmsTextBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label8 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox8 As DorleVo.DmsTextBox
    Friend WithEvents Label9 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox9 As DorleVo.DmsTextBox
    Friend WithEvents Label10 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox10 As DorleVo.DmsTextBox
    Friend WithEvents Label11 As DorleVo.DmsLabel
    Friend WithEvents DmsLookup1 As DorleVo.DmsLookup
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents DmsLookup2 As DorleVo.DmsLookup
    Friend WithEvents Label12 As DorleVo.DmsLabel
    Friend WithEvents DmsButton1 As DorleVo.DmsButton
    Friend WithEvents txtInfo As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Label13 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox11 As DorleVo.DmsTextBox
    Friend WithEvents DmsButton2 As DorleVo.DmsButton
    Friend WithEvents DmsButton3 As DorleVo.DmsButton
    Friend WithEvents btnInvestigate As DorleVo.DmsButton

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMimetoMain))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.DmsTextBox7 = New DorleVo.DmsTextBox()
        Me.Label7 = New DorleVo.DmsLabel()
        Me.DmsTextBox6 = New DorleVo.DmsTextBox()
        Me.DmsTextBox5 = New DorleVo.DmsTextBox()
        Me.DmsTextBox4 = New DorleVo.DmsTextBox()
        Me.Label6 = New DorleVo.DmsLabel()
        Me.Label5 = New DorleVo.DmsLabel()
        Me.Label4 = New DorleVo.DmsLabel()
        Me.DmsTextBox3 = New DorleVo.DmsTextBox()
        Me.DmsTextBox2 = New DorleVo.DmsTextBox()
        Me.Label3 = New DorleVo.DmsLabel()
        Me.Label2 = New DorleVo.DmsLabel()
        Me.DmsTextBox1 = New DorleVo.DmsTextBox()
        Me.Label1 = New DorleVo.DmsLabel()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.DmsTextBox11 = New DorleVo.DmsTextBox()
        Me.Label13 = New DorleVo.DmsLabel()
        Me.DmsLookup1 = New DorleVo.DmsLookup()
        Me.Label11 = New DorleVo.DmsLabel()
        Me.DmsTextBox10 = New DorleVo.DmsTextBox()
        Me.Label10 = New DorleVo.DmsLabel()
        Me.DmsTextBox9 = New DorleVo.DmsTextBox()
        Me.Label9 = New DorleVo.DmsLabel()
        Me.DmsTextBox8 = New DorleVo.DmsTextBox()
        Me.Label8 = New DorleVo.DmsLabel()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.txtInfo = New System.Windows.Forms.TextBox()
        Me.DmsButton1 = New DorleVo.DmsButton()
        Me.Label12 = New DorleVo.DmsLabel()
        Me.DmsLookup2 = New DorleVo.DmsLookup()
        Me.DmsButton2 = New DorleVo.DmsButton()
        Me.DmsButton3 = New DorleVo.DmsButton()
        Me.btnInvestigate = New DorleVo.DmsButton()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(24, 658)
        Me.StatusBar1.Size = New System.Drawing.Size(1008, 24)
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
        Me.imgIcons.Images.SetKeyName(23, "")
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.DmsTextBox7)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.DmsTextBox6)
        Me.GroupBox1.Controls.Add(Me.DmsTextBox5)
        Me.GroupBox1.Controls.Add(Me.DmsTextBox4)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.DmsTextBox3)
        Me.GroupBox1.Controls.Add(Me.DmsTextBox2)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.DmsTextBox1)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Location = New System.Drawing.Point(16, 8)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(984, 168)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Test Customer Details"
        '
        'DmsTextBox7
        '
        Me.DmsTextBox7.Amc = 7
        Me.DmsTextBox7.BackColor = System.Drawing.Color.FromArgb(CType(CType(207, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.DmsTextBox7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox7.IsSage = False
        Me.DmsTextBox7.Location = New System.Drawing.Point(80, 64)
        Me.DmsTextBox7.MultiLine = True
        Me.DmsTextBox7.MultiLineSeperator = "ý"
        Me.DmsTextBox7.Name = "DmsTextBox7"
        Me.DmsTextBox7.Password = False
        Me.DmsTextBox7.RecordName = "customer"
        Me.DmsTextBox7.SelectionStart = CType(0, Object)
        Me.DmsTextBox7.Size = New System.Drawing.Size(240, 88)
        Me.DmsTextBox7.Svmc = 0
        Me.DmsTextBox7.TabIndex = 4
        Me.DmsTextBox7.Type = DorleVo.DmsTextBox.DataType.A
        Me.DmsTextBox7.Vmc = 0
        '
        'Label7
        '
        Me.Label7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label7.ImageAlign = Nothing
        Me.Label7.Location = New System.Drawing.Point(16, 64)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(39, 13)
        Me.Label7.TabIndex = 12
        Me.Label7.Text = "Address"
        Me.Label7.TextAlign = Nothing
        '
        'DmsTextBox6
        '
        Me.DmsTextBox6.Amc = 6
        Me.DmsTextBox6.BackColor = System.Drawing.Color.FromArgb(CType(CType(207, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.DmsTextBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox6.IsSage = False
        Me.DmsTextBox6.Location = New System.Drawing.Point(392, 128)
        Me.DmsTextBox6.MultiLine = False
        Me.DmsTextBox6.MultiLineSeperator = "ü"
        Me.DmsTextBox6.Name = "DmsTextBox6"
        Me.DmsTextBox6.Password = False
        Me.DmsTextBox6.RecordName = "customer"
        Me.DmsTextBox6.SelectionStart = CType(0, Object)
        Me.DmsTextBox6.Size = New System.Drawing.Size(216, 24)
        Me.DmsTextBox6.Svmc = 0
        Me.DmsTextBox6.TabIndex = 7
        Me.DmsTextBox6.Type = DorleVo.DmsTextBox.DataType.A
        Me.DmsTextBox6.Vmc = 0
        '
        'DmsTextBox5
        '
        Me.DmsTextBox5.Amc = 5
        Me.DmsTextBox5.BackColor = System.Drawing.Color.FromArgb(CType(CType(207, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.DmsTextBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox5.IsSage = False
        Me.DmsTextBox5.Location = New System.Drawing.Point(392, 96)
        Me.DmsTextBox5.MultiLine = False
        Me.DmsTextBox5.MultiLineSeperator = "ü"
        Me.DmsTextBox5.Name = "DmsTextBox5"
        Me.DmsTextBox5.Password = False
        Me.DmsTextBox5.RecordName = "customer"
        Me.DmsTextBox5.SelectionStart = CType(0, Object)
        Me.DmsTextBox5.Size = New System.Drawing.Size(216, 24)
        Me.DmsTextBox5.Svmc = 0
        Me.DmsTextBox5.TabIndex = 6
        Me.DmsTextBox5.Type = DorleVo.DmsTextBox.DataType.A
        Me.DmsTextBox5.Vmc = 0
        '
        'DmsTextBox4
        '
        Me.DmsTextBox4.Amc = 4
        Me.DmsTextBox4.BackColor = System.Drawing.Color.FromArgb(CType(CType(207, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.DmsTextBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox4.IsSage = False
        Me.DmsTextBox4.Location = New System.Drawing.Point(392, 64)
        Me.DmsTextBox4.MultiLine = False
        Me.DmsTextBox4.MultiLineSeperator = "ü"
        Me.DmsTextBox4.Name = "DmsTextBox4"
        Me.DmsTextBox4.Password = False
        Me.DmsTextBox4.RecordName = "customer"
        Me.DmsTextBox4.SelectionStart = CType(0, Object)
        Me.DmsTextBox4.Size = New System.Drawing.Size(216, 24)
        Me.DmsTextBox4.Svmc = 0
        Me.DmsTextBox4.TabIndex = 5
        Me.DmsTextBox4.Type = DorleVo.DmsTextBox.DataType.A
        Me.DmsTextBox4.Vmc = 0
        '
        'Label6
        '
        Me.Label6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label6.ImageAlign = Nothing
        Me.Label6.Location = New System.Drawing.Point(328, 128)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(24, 13)
        Me.Label6.TabIndex = 8
        Me.Label6.Text = "Email"
        Me.Label6.TextAlign = Nothing
        '
        'Label5
        '
        Me.Label5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label5.ImageAlign = Nothing
        Me.Label5.Location = New System.Drawing.Point(328, 96)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(30, 13)
        Me.Label5.TabIndex = 7
        Me.Label5.Text = "Mobile"
        Me.Label5.TextAlign = Nothing
        '
        'Label4
        '
        Me.Label4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label4.ImageAlign = Nothing
        Me.Label4.Location = New System.Drawing.Point(328, 64)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(44, 13)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Home Tel"
        Me.Label4.TextAlign = Nothing
        '
        'DmsTextBox3
        '
        Me.DmsTextBox3.Amc = 3
        Me.DmsTextBox3.BackColor = System.Drawing.Color.FromArgb(CType(CType(207, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.DmsTextBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox3.IsSage = False
        Me.DmsTextBox3.Location = New System.Drawing.Point(392, 32)
        Me.DmsTextBox3.MultiLine = False
        Me.DmsTextBox3.MultiLineSeperator = "ü"
        Me.DmsTextBox3.Name = "DmsTextBox3"
        Me.DmsTextBox3.Password = False
        Me.DmsTextBox3.RecordName = "customer"
        Me.DmsTextBox3.SelectionStart = CType(0, Object)
        Me.DmsTextBox3.Size = New System.Drawing.Size(216, 24)
        Me.DmsTextBox3.Svmc = 0
        Me.DmsTextBox3.TabIndex = 3
        Me.DmsTextBox3.Type = DorleVo.DmsTextBox.DataType.A
        Me.DmsTextBox3.Vmc = 0
        '
        'DmsTextBox2
        '
        Me.DmsTextBox2.Amc = 2
        Me.DmsTextBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(207, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.DmsTextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox2.IsSage = False
        Me.DmsTextBox2.Location = New System.Drawing.Point(208, 32)
        Me.DmsTextBox2.MultiLine = False
        Me.DmsTextBox2.MultiLineSeperator = "ü"
        Me.DmsTextBox2.Name = "DmsTextBox2"
        Me.DmsTextBox2.Password = False
        Me.DmsTextBox2.RecordName = "customer"
        Me.DmsTextBox2.SelectionStart = CType(0, Object)
        Me.DmsTextBox2.Size = New System.Drawing.Size(112, 24)
        Me.DmsTextBox2.Svmc = 0
        Me.DmsTextBox2.TabIndex = 2
        Me.DmsTextBox2.Type = DorleVo.DmsTextBox.DataType.A
        Me.DmsTextBox2.Vmc = 0
        '
        'Label3
        '
        Me.Label3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label3.ImageAlign = Nothing
        Me.Label3.Location = New System.Drawing.Point(328, 32)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(42, 13)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "Surname"
        Me.Label3.TextAlign = Nothing
        '
        'Label2
        '
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label2.ImageAlign = Nothing
        Me.Label2.Location = New System.Drawing.Point(152, 32)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(47, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Firstname"
        Me.Label2.TextAlign = Nothing
        '
        'DmsTextBox1
        '
        Me.DmsTextBox1.Amc = 1
        Me.DmsTextBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(207, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.DmsTextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox1.IsSage = False
        Me.DmsTextBox1.Location = New System.Drawing.Point(80, 32)
        Me.DmsTextBox1.MultiLine = False
        Me.DmsTextBox1.MultiLineSeperator = "ü"
        Me.DmsTextBox1.Name = "DmsTextBox1"
        Me.DmsTextBox1.Password = False
        Me.DmsTextBox1.RecordName = "customer"
        Me.DmsTextBox1.SelectionStart = CType(0, Object)
        Me.DmsTextBox1.Size = New System.Drawing.Size(64, 24)
        Me.DmsTextBox1.Svmc = 0
        Me.DmsTextBox1.TabIndex = 1
        Me.DmsTextBox1.Type = DorleVo.DmsTextBox.DataType.A
        Me.DmsTextBox1.Vmc = 0
        '
        'Label1
        '
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.ImageAlign = Nothing
        Me.Label1.Location = New System.Drawing.Point(16, 32)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(20, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Title"
        Me.Label1.TextAlign = Nothing
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.Controls.Add(Me.DmsTextBox11)
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Controls.Add(Me.DmsLookup1)
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Controls.Add(Me.DmsTextBox10)
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Controls.Add(Me.DmsTextBox9)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.DmsTextBox8)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Location = New System.Drawing.Point(16, 184)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(984, 96)
        Me.GroupBox2.TabIndex = 14
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Test Vehicle Details"
        '
        'DmsTextBox11
        '
        Me.DmsTextBox11.Amc = 5
        Me.DmsTextBox11.BackColor = System.Drawing.Color.FromArgb(CType(CType(207, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.DmsTextBox11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox11.IsSage = False
        Me.DmsTextBox11.Location = New System.Drawing.Point(512, 64)
        Me.DmsTextBox11.MultiLine = False
        Me.DmsTextBox11.MultiLineSeperator = "ü"
        Me.DmsTextBox11.Name = "DmsTextBox11"
        Me.DmsTextBox11.Password = False
        Me.DmsTextBox11.RecordName = "vehicle"
        Me.DmsTextBox11.SelectionStart = CType(0, Object)
        Me.DmsTextBox11.Size = New System.Drawing.Size(96, 24)
        Me.DmsTextBox11.Svmc = 0
        Me.DmsTextBox11.TabIndex = 12
        Me.DmsTextBox11.Type = DorleVo.DmsTextBox.DataType.A
        Me.DmsTextBox11.Vmc = 0
        '
        'Label13
        '
        Me.Label13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label13.ImageAlign = Nothing
        Me.Label13.Location = New System.Drawing.Point(456, 64)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(31, 13)
        Me.Label13.TabIndex = 9
        Me.Label13.Text = "Colour"
        Me.Label13.TextAlign = Nothing
        '
        'DmsLookup1
        '
        Me.DmsLookup1.AllowCreate = False
        Me.DmsLookup1.Amc = 4
        Me.DmsLookup1.DefaultValue = Nothing
        Me.DmsLookup1.Description = New String() {"Service", "MOT", "VHC", "PMI", "VOSA"}
        Me.DmsLookup1.DmsRecordName = "vehicle"
        Me.DmsLookup1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup1.Location = New System.Drawing.Point(512, 32)
        Me.DmsLookup1.LookupAmc = "0"
        Me.DmsLookup1.LookupFileName = "PROFILE.TABLES"
        Me.DmsLookup1.LookupItemName = Nothing
        Me.DmsLookup1.Name = "DmsLookup1"
        Me.DmsLookup1.Size = New System.Drawing.Size(96, 24)
        Me.DmsLookup1.Svmc = 0
        Me.DmsLookup1.TabIndex = 11
        Me.DmsLookup1.Value = New String() {"1", "2", "3", "4", "5"}
        Me.DmsLookup1.Vmc = 0
        '
        'Label11
        '
        Me.Label11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label11.ImageAlign = Nothing
        Me.Label11.Location = New System.Drawing.Point(456, 32)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(46, 13)
        Me.Label11.TabIndex = 7
        Me.Label11.Text = "Follow Up"
        Me.Label11.TextAlign = Nothing
        '
        'DmsTextBox10
        '
        Me.DmsTextBox10.Amc = 3
        Me.DmsTextBox10.BackColor = System.Drawing.Color.FromArgb(CType(CType(207, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.DmsTextBox10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox10.IsSage = False
        Me.DmsTextBox10.Location = New System.Drawing.Point(80, 64)
        Me.DmsTextBox10.MultiLine = False
        Me.DmsTextBox10.MultiLineSeperator = "ü"
        Me.DmsTextBox10.Name = "DmsTextBox10"
        Me.DmsTextBox10.Password = False
        Me.DmsTextBox10.RecordName = "vehicle"
        Me.DmsTextBox10.SelectionStart = CType(0, Object)
        Me.DmsTextBox10.Size = New System.Drawing.Size(368, 24)
        Me.DmsTextBox10.Svmc = 0
        Me.DmsTextBox10.TabIndex = 10
        Me.DmsTextBox10.Type = DorleVo.DmsTextBox.DataType.A
        Me.DmsTextBox10.Vmc = 0
        '
        'Label10
        '
        Me.Label10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label10.ImageAlign = Nothing
        Me.Label10.Location = New System.Drawing.Point(16, 64)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(28, 13)
        Me.Label10.TabIndex = 5
        Me.Label10.Text = "Model"
        Me.Label10.TextAlign = Nothing
        '
        'DmsTextBox9
        '
        Me.DmsTextBox9.Amc = 2
        Me.DmsTextBox9.BackColor = System.Drawing.Color.FromArgb(CType(CType(207, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.DmsTextBox9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox9.IsSage = False
        Me.DmsTextBox9.Location = New System.Drawing.Point(224, 32)
        Me.DmsTextBox9.MultiLine = False
        Me.DmsTextBox9.MultiLineSeperator = "ü"
        Me.DmsTextBox9.Name = "DmsTextBox9"
        Me.DmsTextBox9.Password = False
        Me.DmsTextBox9.RecordName = "vehicle"
        Me.DmsTextBox9.SelectionStart = CType(0, Object)
        Me.DmsTextBox9.Size = New System.Drawing.Size(224, 24)
        Me.DmsTextBox9.Svmc = 0
        Me.DmsTextBox9.TabIndex = 9
        Me.DmsTextBox9.Type = DorleVo.DmsTextBox.DataType.A
        Me.DmsTextBox9.Vmc = 0
        '
        'Label9
        '
        Me.Label9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label9.ImageAlign = Nothing
        Me.Label9.Location = New System.Drawing.Point(184, 32)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(25, 13)
        Me.Label9.TabIndex = 3
        Me.Label9.Text = "Make"
        Me.Label9.TextAlign = Nothing
        '
        'DmsTextBox8
        '
        Me.DmsTextBox8.Amc = 1
        Me.DmsTextBox8.BackColor = System.Drawing.Color.FromArgb(CType(CType(207, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.DmsTextBox8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox8.IsSage = False
        Me.DmsTextBox8.Location = New System.Drawing.Point(80, 32)
        Me.DmsTextBox8.MultiLine = False
        Me.DmsTextBox8.MultiLineSeperator = "ü"
        Me.DmsTextBox8.Name = "DmsTextBox8"
        Me.DmsTextBox8.Password = False
        Me.DmsTextBox8.RecordName = "vehicle"
        Me.DmsTextBox8.SelectionStart = CType(0, Object)
        Me.DmsTextBox8.Size = New System.Drawing.Size(96, 24)
        Me.DmsTextBox8.Svmc = 0
        Me.DmsTextBox8.TabIndex = 8
        Me.DmsTextBox8.Type = DorleVo.DmsTextBox.DataType.A
        Me.DmsTextBox8.Vmc = 0
        '
        'Label8
        '
        Me.Label8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label8.ImageAlign = Nothing
        Me.Label8.Location = New System.Drawing.Point(16, 32)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(21, 13)
        Me.Label8.TabIndex = 1
        Me.Label8.Text = "VRM"
        Me.Label8.TextAlign = Nothing
        '
        'GroupBox3
        '
        Me.GroupBox3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox3.Controls.Add(Me.CheckBox1)
        Me.GroupBox3.Controls.Add(Me.txtInfo)
        Me.GroupBox3.Controls.Add(Me.DmsButton1)
        Me.GroupBox3.Controls.Add(Me.Label12)
        Me.GroupBox3.Controls.Add(Me.DmsLookup2)
        Me.GroupBox3.Location = New System.Drawing.Point(16, 288)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(984, 328)
        Me.GroupBox3.TabIndex = 15
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Test Procedures"
        '
        'CheckBox1
        '
        Me.CheckBox1.Enabled = False
        Me.CheckBox1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBox1.Location = New System.Drawing.Point(448, 32)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CheckBox1.Size = New System.Drawing.Size(152, 24)
        Me.CheckBox1.TabIndex = 15
        Me.CheckBox1.Text = "Do not use Click-2-Mail"
        '
        'txtInfo
        '
        Me.txtInfo.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtInfo.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtInfo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtInfo.Font = New System.Drawing.Font("Consolas", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtInfo.ForeColor = System.Drawing.Color.DimGray
        Me.txtInfo.Location = New System.Drawing.Point(16, 72)
        Me.txtInfo.Multiline = True
        Me.txtInfo.Name = "txtInfo"
        Me.txtInfo.ReadOnly = True
        Me.txtInfo.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txtInfo.Size = New System.Drawing.Size(952, 240)
        Me.txtInfo.TabIndex = 12
        Me.txtInfo.Text = "txtInfo"
        '
        'DmsButton1
        '
        Me.DmsButton1.DefaultButton = False
        Me.DmsButton1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsButton1.Location = New System.Drawing.Point(248, 32)
        Me.DmsButton1.Name = "DmsButton1"
        Me.DmsButton1.Size = New System.Drawing.Size(112, 24)
        Me.DmsButton1.TabIndex = 14
        Me.DmsButton1.Text = "Perform Test"
        Me.DmsButton1.UseVisualStyleBackColor = False
        '
        'Label12
        '
        Me.Label12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label12.ImageAlign = Nothing
        Me.Label12.Location = New System.Drawing.Point(16, 32)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(77, 13)
        Me.Label12.TabIndex = 10
        Me.Label12.Text = "Contact Method"
        Me.Label12.TextAlign = Nothing
        '
        'DmsLookup2
        '
        Me.DmsLookup2.AllowCreate = False
        Me.DmsLookup2.Amc = 1
        Me.DmsLookup2.DefaultValue = Nothing
        Me.DmsLookup2.Description = New String() {"SMS", "Email", "Letter", "Telephone"}
        Me.DmsLookup2.DmsRecordName = "procedure"
        Me.DmsLookup2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup2.Location = New System.Drawing.Point(112, 32)
        Me.DmsLookup2.LookupAmc = "0"
        Me.DmsLookup2.LookupFileName = "PROFILE.TABLES"
        Me.DmsLookup2.LookupItemName = Nothing
        Me.DmsLookup2.Name = "DmsLookup2"
        Me.DmsLookup2.Size = New System.Drawing.Size(120, 24)
        Me.DmsLookup2.Svmc = 0
        Me.DmsLookup2.TabIndex = 13
        Me.DmsLookup2.Value = New String() {"1", "2", "3", "4"}
        Me.DmsLookup2.Vmc = 0
        '
        'DmsButton2
        '
        Me.DmsButton2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DmsButton2.DefaultButton = False
        Me.DmsButton2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsButton2.Location = New System.Drawing.Point(912, 624)
        Me.DmsButton2.Name = "DmsButton2"
        Me.DmsButton2.Size = New System.Drawing.Size(88, 24)
        Me.DmsButton2.TabIndex = 16
        Me.DmsButton2.Text = "Close"
        Me.DmsButton2.UseVisualStyleBackColor = False
        '
        'DmsButton3
        '
        Me.DmsButton3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DmsButton3.DefaultButton = False
        Me.DmsButton3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsButton3.Location = New System.Drawing.Point(808, 624)
        Me.DmsButton3.Name = "DmsButton3"
        Me.DmsButton3.Size = New System.Drawing.Size(88, 24)
        Me.DmsButton3.TabIndex = 17
        Me.DmsButton3.Text = "Jangomail"
        Me.DmsButton3.UseVisualStyleBackColor = False
        '
        'btnInvestigate
        '
        Me.btnInvestigate.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnInvestigate.DefaultButton = False
        Me.btnInvestigate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnInvestigate.Location = New System.Drawing.Point(704, 624)
        Me.btnInvestigate.Name = "btnInvestigate"
        Me.btnInvestigate.Size = New System.Drawing.Size(88, 24)
        Me.btnInvestigate.TabIndex = 18
        Me.btnInvestigate.Text = "Vehicle Search"
        Me.btnInvestigate.UseVisualStyleBackColor = False
        '
        'frmMimetoMain
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(1008, 682)
        Me.Controls.Add(Me.btnInvestigate)
        Me.Controls.Add(Me.DmsButton3)
        Me.Controls.Add(Me.DmsButton2)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmMimetoMain"
        Me.Text = "Aftersales Contact Manager - Test Interface"
        Me.Controls.SetChildIndex(Me.GroupBox2, 0)
        Me.Controls.SetChildIndex(Me.GroupBox1, 0)
        Me.Controls.SetChildIndex(Me.GroupBox3, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.DmsButton2, 0)
        Me.Controls.SetChildIndex(Me.DmsButton3, 0)
        Me.Controls.SetChildIndex(Me.btnInvestigate, 0)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
