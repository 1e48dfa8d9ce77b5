Partial Class FordVista
    Inherits DmsControlBase

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.DmsTextBox53 = New DorleVo.DmsTextBox()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.DmsTextBox51 = New DorleVo.DmsTextBox()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.DmsTextBox52 = New DorleVo.DmsTextBox()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.DmsTextBox50 = New DorleVo.DmsTextBox()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.DmsTextBox49 = New DorleVo.DmsTextBox()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.DmsTextBox48 = New DorleVo.DmsTextBox()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.DmsTextBox46 = New DorleVo.DmsTextBox()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.DmsTextBox47 = New DorleVo.DmsTextBox()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.DmsTextBox45 = New DorleVo.DmsTextBox()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.DmsTextBox44 = New DorleVo.DmsTextBox()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.DmsTextBox43 = New DorleVo.DmsTextBox()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.DmsTextBox42 = New DorleVo.DmsTextBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.DmsTextBox41 = New DorleVo.DmsTextBox()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.DmsTextBox27 = New DorleVo.DmsTextBox()
        Me.DmsTextBox26 = New DorleVo.DmsTextBox()
        Me.DmsTextBox25 = New DorleVo.DmsTextBox()
        Me.DmsTextBox24 = New DorleVo.DmsTextBox()
        Me.DmsTextBox23 = New DorleVo.DmsTextBox()
        Me.DmsTextBox22 = New DorleVo.DmsTextBox()
        Me.DmsTextBox21 = New DorleVo.DmsTextBox()
        Me.DmsTextBox20 = New DorleVo.DmsTextBox()
        Me.DmsTextBox19 = New DorleVo.DmsTextBox()
        Me.DmsTextBox18 = New DorleVo.DmsTextBox()
        Me.DmsTextBox17 = New DorleVo.DmsTextBox()
        Me.DmsTextBox16 = New DorleVo.DmsTextBox()
        Me.DmsTextBox15 = New DorleVo.DmsTextBox()
        Me.DmsTextBox14 = New DorleVo.DmsTextBox()
        Me.DmsTextBox13 = New DorleVo.DmsTextBox()
        Me.DmsTextBox12 = New DorleVo.DmsTextBox()
        Me.DmsTextBox11 = New DorleVo.DmsTextBox()
        Me.DmsTextBox10 = New DorleVo.DmsTextBox()
        Me.DmsTextBox9 = New DorleVo.DmsTextBox()
        Me.DmsTextBox8 = New DorleVo.DmsTextBox()
        Me.DmsTextBox7 = New DorleVo.DmsTextBox()
        Me.DmsTextBox6 = New DorleVo.DmsTextBox()
        Me.DmsTextBox5 = New DorleVo.DmsTextBox()
        Me.DmsTextBox4 = New DorleVo.DmsTextBox()
        Me.DmsTextBox3 = New DorleVo.DmsTextBox()
        Me.DmsTextBox2 = New DorleVo.DmsTextBox()
        Me.DmsTextBox1 = New DorleVo.DmsTextBox()
        Me.dmsTbVistaOrbitNo = New DorleVo.DmsTextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.DmsTextBox30 = New DorleVo.DmsTextBox()
        Me.DmsTextBox29 = New DorleVo.DmsTextBox()
        Me.DmsTextBox28 = New DorleVo.DmsTextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.DmsTextBox40 = New DorleVo.DmsTextBox()
        Me.DmsTextBox39 = New DorleVo.DmsTextBox()
        Me.DmsTextBox38 = New DorleVo.DmsTextBox()
        Me.DmsTextBox37 = New DorleVo.DmsTextBox()
        Me.DmsTextBox36 = New DorleVo.DmsTextBox()
        Me.DmsTextBox35 = New DorleVo.DmsTextBox()
        Me.DmsTextBox34 = New DorleVo.DmsTextBox()
        Me.DmsTextBox33 = New DorleVo.DmsTextBox()
        Me.DmsTextBox32 = New DorleVo.DmsTextBox()
        Me.DmsTextBox31 = New DorleVo.DmsTextBox()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.DmsTextBox64 = New DorleVo.DmsTextBox()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.DmsTextBox65 = New DorleVo.DmsTextBox()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.DmsTextBox66 = New DorleVo.DmsTextBox()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.DmsTextBox67 = New DorleVo.DmsTextBox()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.DmsTextBox68 = New DorleVo.DmsTextBox()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.DmsTextBox69 = New DorleVo.DmsTextBox()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.DmsTextBox70 = New DorleVo.DmsTextBox()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.DmsTextBox71 = New DorleVo.DmsTextBox()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.DmsTextBox72 = New DorleVo.DmsTextBox()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.DmsTextBox73 = New DorleVo.DmsTextBox()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.DmsTextBox63 = New DorleVo.DmsTextBox()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.DmsTextBox62 = New DorleVo.DmsTextBox()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.DmsTextBox61 = New DorleVo.DmsTextBox()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.DmsTextBox60 = New DorleVo.DmsTextBox()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.DmsTextBox59 = New DorleVo.DmsTextBox()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.DmsTextBox58 = New DorleVo.DmsTextBox()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.DmsTextBox57 = New DorleVo.DmsTextBox()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.DmsTextBox56 = New DorleVo.DmsTextBox()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.DmsTextBox55 = New DorleVo.DmsTextBox()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.DmsTextBox54 = New DorleVo.DmsTextBox()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(322, 13)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(120, 16)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Vista OTD  Data"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Location = New System.Drawing.Point(3, 32)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(841, 590)
        Me.TabControl1.TabIndex = 1
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(833, 564)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Order Data"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.GroupBox1.Controls.Add(Me.DmsTextBox53)
        Me.GroupBox1.Controls.Add(Me.Label55)
        Me.GroupBox1.Controls.Add(Me.DmsTextBox51)
        Me.GroupBox1.Controls.Add(Me.Label53)
        Me.GroupBox1.Controls.Add(Me.DmsTextBox52)
        Me.GroupBox1.Controls.Add(Me.Label54)
        Me.GroupBox1.Controls.Add(Me.DmsTextBox50)
        Me.GroupBox1.Controls.Add(Me.Label52)
        Me.GroupBox1.Controls.Add(Me.DmsTextBox49)
        Me.GroupBox1.Controls.Add(Me.Label51)
        Me.GroupBox1.Controls.Add(Me.DmsTextBox48)
        Me.GroupBox1.Controls.Add(Me.Label50)
        Me.GroupBox1.Controls.Add(Me.DmsTextBox46)
        Me.GroupBox1.Controls.Add(Me.Label48)
        Me.GroupBox1.Controls.Add(Me.DmsTextBox47)
        Me.GroupBox1.Controls.Add(Me.Label49)
        Me.GroupBox1.Controls.Add(Me.DmsTextBox45)
        Me.GroupBox1.Controls.Add(Me.Label47)
        Me.GroupBox1.Controls.Add(Me.DmsTextBox44)
        Me.GroupBox1.Controls.Add(Me.Label46)
        Me.GroupBox1.Controls.Add(Me.DmsTextBox43)
        Me.GroupBox1.Controls.Add(Me.Label45)
        Me.GroupBox1.Controls.Add(Me.DmsTextBox42)
        Me.GroupBox1.Controls.Add(Me.Label44)
        Me.GroupBox1.Controls.Add(Me.DmsTextBox41)
        Me.GroupBox1.Controls.Add(Me.Label43)
        Me.GroupBox1.Controls.Add(Me.DmsTextBox27)
        Me.GroupBox1.Controls.Add(Me.DmsTextBox26)
        Me.GroupBox1.Controls.Add(Me.DmsTextBox25)
        Me.GroupBox1.Controls.Add(Me.DmsTextBox24)
        Me.GroupBox1.Controls.Add(Me.DmsTextBox23)
        Me.GroupBox1.Controls.Add(Me.DmsTextBox22)
        Me.GroupBox1.Controls.Add(Me.DmsTextBox21)
        Me.GroupBox1.Controls.Add(Me.DmsTextBox20)
        Me.GroupBox1.Controls.Add(Me.DmsTextBox19)
        Me.GroupBox1.Controls.Add(Me.DmsTextBox18)
        Me.GroupBox1.Controls.Add(Me.DmsTextBox17)
        Me.GroupBox1.Controls.Add(Me.DmsTextBox16)
        Me.GroupBox1.Controls.Add(Me.DmsTextBox15)
        Me.GroupBox1.Controls.Add(Me.DmsTextBox14)
        Me.GroupBox1.Controls.Add(Me.DmsTextBox13)
        Me.GroupBox1.Controls.Add(Me.DmsTextBox12)
        Me.GroupBox1.Controls.Add(Me.DmsTextBox11)
        Me.GroupBox1.Controls.Add(Me.DmsTextBox10)
        Me.GroupBox1.Controls.Add(Me.DmsTextBox9)
        Me.GroupBox1.Controls.Add(Me.DmsTextBox8)
        Me.GroupBox1.Controls.Add(Me.DmsTextBox7)
        Me.GroupBox1.Controls.Add(Me.DmsTextBox6)
        Me.GroupBox1.Controls.Add(Me.DmsTextBox5)
        Me.GroupBox1.Controls.Add(Me.DmsTextBox4)
        Me.GroupBox1.Controls.Add(Me.DmsTextBox3)
        Me.GroupBox1.Controls.Add(Me.DmsTextBox2)
        Me.GroupBox1.Controls.Add(Me.DmsTextBox1)
        Me.GroupBox1.Controls.Add(Me.dmsTbVistaOrbitNo)
        Me.GroupBox1.Controls.Add(Me.Label27)
        Me.GroupBox1.Controls.Add(Me.Label32)
        Me.GroupBox1.Controls.Add(Me.Label24)
        Me.GroupBox1.Controls.Add(Me.Label25)
        Me.GroupBox1.Controls.Add(Me.Label26)
        Me.GroupBox1.Controls.Add(Me.Label21)
        Me.GroupBox1.Controls.Add(Me.Label20)
        Me.GroupBox1.Controls.Add(Me.Label33)
        Me.GroupBox1.Controls.Add(Me.Label19)
        Me.GroupBox1.Controls.Add(Me.Label23)
        Me.GroupBox1.Controls.Add(Me.Label18)
        Me.GroupBox1.Controls.Add(Me.Label31)
        Me.GroupBox1.Controls.Add(Me.Label17)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label16)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label15)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.GroupBox1.Location = New System.Drawing.Point(20, 18)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(794, 527)
        Me.GroupBox1.TabIndex = 72
        Me.GroupBox1.TabStop = False
        '
        'DmsTextBox53
        '
        Me.DmsTextBox53.Amc = 54
        Me.DmsTextBox53.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox53.DmsDataControl = Nothing
        Me.DmsTextBox53.Enabled = False
        Me.DmsTextBox53.IsModified = False
        Me.DmsTextBox53.IsSage = False
        Me.DmsTextBox53.Location = New System.Drawing.Point(654, 485)
        Me.DmsTextBox53.MultiLine = False
        Me.DmsTextBox53.MultiLineSeperator = "ü"
        Me.DmsTextBox53.Name = "DmsTextBox53"
        Me.DmsTextBox53.Password = False
        Me.DmsTextBox53.RecordName = "FordVista"
        Me.DmsTextBox53.SelectionStart = CType(0, Object)
        Me.DmsTextBox53.Size = New System.Drawing.Size(122, 20)
        Me.DmsTextBox53.Svmc = 0
        Me.DmsTextBox53.TabIndex = 150
        Me.DmsTextBox53.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox53.Vmc = 0
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Location = New System.Drawing.Point(517, 487)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(61, 13)
        Me.Label55.TabIndex = 149
        Me.Label55.Text = "fleetOwner"
        '
        'DmsTextBox51
        '
        Me.DmsTextBox51.Amc = 53
        Me.DmsTextBox51.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox51.DmsDataControl = Nothing
        Me.DmsTextBox51.Enabled = False
        Me.DmsTextBox51.IsModified = False
        Me.DmsTextBox51.IsSage = False
        Me.DmsTextBox51.Location = New System.Drawing.Point(370, 451)
        Me.DmsTextBox51.MultiLine = False
        Me.DmsTextBox51.MultiLineSeperator = "ü"
        Me.DmsTextBox51.Name = "DmsTextBox51"
        Me.DmsTextBox51.Password = False
        Me.DmsTextBox51.RecordName = "FordVista"
        Me.DmsTextBox51.SelectionStart = CType(0, Object)
        Me.DmsTextBox51.Size = New System.Drawing.Size(122, 20)
        Me.DmsTextBox51.Svmc = 0
        Me.DmsTextBox51.TabIndex = 148
        Me.DmsTextBox51.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox51.Vmc = 0
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Location = New System.Drawing.Point(258, 451)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(71, 13)
        Me.Label53.TabIndex = 147
        Me.Label53.Text = "Dsr Category"
        '
        'DmsTextBox52
        '
        Me.DmsTextBox52.Amc = 52
        Me.DmsTextBox52.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox52.DmsDataControl = Nothing
        Me.DmsTextBox52.Enabled = False
        Me.DmsTextBox52.IsModified = False
        Me.DmsTextBox52.IsSage = False
        Me.DmsTextBox52.Location = New System.Drawing.Point(131, 449)
        Me.DmsTextBox52.MultiLine = False
        Me.DmsTextBox52.MultiLineSeperator = "ü"
        Me.DmsTextBox52.Name = "DmsTextBox52"
        Me.DmsTextBox52.Password = False
        Me.DmsTextBox52.RecordName = "FordVista"
        Me.DmsTextBox52.SelectionStart = CType(0, Object)
        Me.DmsTextBox52.Size = New System.Drawing.Size(103, 20)
        Me.DmsTextBox52.Svmc = 0
        Me.DmsTextBox52.TabIndex = 146
        Me.DmsTextBox52.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox52.Vmc = 0
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Location = New System.Drawing.Point(7, 449)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(97, 13)
        Me.Label54.TabIndex = 145
        Me.Label54.Text = "Global Sales Type  "
        '
        'DmsTextBox50
        '
        Me.DmsTextBox50.Amc = 51
        Me.DmsTextBox50.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox50.DmsDataControl = Nothing
        Me.DmsTextBox50.Enabled = False
        Me.DmsTextBox50.IsModified = False
        Me.DmsTextBox50.IsSage = False
        Me.DmsTextBox50.Location = New System.Drawing.Point(645, 45)
        Me.DmsTextBox50.MultiLine = False
        Me.DmsTextBox50.MultiLineSeperator = "ü"
        Me.DmsTextBox50.Name = "DmsTextBox50"
        Me.DmsTextBox50.Password = False
        Me.DmsTextBox50.RecordName = "FordVista"
        Me.DmsTextBox50.SelectionStart = CType(0, Object)
        Me.DmsTextBox50.Size = New System.Drawing.Size(122, 20)
        Me.DmsTextBox50.Svmc = 0
        Me.DmsTextBox50.TabIndex = 144
        Me.DmsTextBox50.Type = DorleVo.DmsTextBox.DataType.Date_
        Me.DmsTextBox50.Vmc = 0
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Location = New System.Drawing.Point(517, 50)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(103, 13)
        Me.Label52.TabIndex = 143
        Me.Label52.Text = "Contract Cret. Date"
        '
        'DmsTextBox49
        '
        Me.DmsTextBox49.Amc = 50
        Me.DmsTextBox49.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox49.DmsDataControl = Nothing
        Me.DmsTextBox49.Enabled = False
        Me.DmsTextBox49.IsModified = False
        Me.DmsTextBox49.IsSage = False
        Me.DmsTextBox49.Location = New System.Drawing.Point(112, 202)
        Me.DmsTextBox49.MultiLine = False
        Me.DmsTextBox49.MultiLineSeperator = "ü"
        Me.DmsTextBox49.Name = "DmsTextBox49"
        Me.DmsTextBox49.Password = False
        Me.DmsTextBox49.RecordName = "FordVista"
        Me.DmsTextBox49.SelectionStart = CType(0, Object)
        Me.DmsTextBox49.Size = New System.Drawing.Size(122, 20)
        Me.DmsTextBox49.Svmc = 0
        Me.DmsTextBox49.TabIndex = 142
        Me.DmsTextBox49.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox49.Vmc = 0
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(7, 202)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(104, 13)
        Me.Label51.TabIndex = 141
        Me.Label51.Text = "Vehicle Status Desc."
        '
        'DmsTextBox48
        '
        Me.DmsTextBox48.Amc = 49
        Me.DmsTextBox48.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox48.DmsDataControl = Nothing
        Me.DmsTextBox48.Enabled = False
        Me.DmsTextBox48.IsModified = False
        Me.DmsTextBox48.IsSage = False
        Me.DmsTextBox48.Location = New System.Drawing.Point(652, 455)
        Me.DmsTextBox48.MultiLine = False
        Me.DmsTextBox48.MultiLineSeperator = "ü"
        Me.DmsTextBox48.Name = "DmsTextBox48"
        Me.DmsTextBox48.Password = False
        Me.DmsTextBox48.RecordName = "FordVista"
        Me.DmsTextBox48.SelectionStart = CType(0, Object)
        Me.DmsTextBox48.Size = New System.Drawing.Size(122, 20)
        Me.DmsTextBox48.Svmc = 0
        Me.DmsTextBox48.TabIndex = 140
        Me.DmsTextBox48.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox48.Vmc = 0
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(517, 457)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(75, 13)
        Me.Label50.TabIndex = 139
        Me.Label50.Text = "Dealer Priority"
        '
        'DmsTextBox46
        '
        Me.DmsTextBox46.Amc = 48
        Me.DmsTextBox46.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox46.DmsDataControl = Nothing
        Me.DmsTextBox46.Enabled = False
        Me.DmsTextBox46.IsModified = False
        Me.DmsTextBox46.IsSage = False
        Me.DmsTextBox46.Location = New System.Drawing.Point(371, 485)
        Me.DmsTextBox46.MultiLine = False
        Me.DmsTextBox46.MultiLineSeperator = "ü"
        Me.DmsTextBox46.Name = "DmsTextBox46"
        Me.DmsTextBox46.Password = False
        Me.DmsTextBox46.RecordName = "FordVista"
        Me.DmsTextBox46.SelectionStart = CType(0, Object)
        Me.DmsTextBox46.Size = New System.Drawing.Size(122, 20)
        Me.DmsTextBox46.Svmc = 0
        Me.DmsTextBox46.TabIndex = 138
        Me.DmsTextBox46.Type = DorleVo.DmsTextBox.DataType.Date_
        Me.DmsTextBox46.Vmc = 0
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(260, 488)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(91, 13)
        Me.Label48.TabIndex = 137
        Me.Label48.Text = "Cancellation Date"
        '
        'DmsTextBox47
        '
        Me.DmsTextBox47.Amc = 47
        Me.DmsTextBox47.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox47.DmsDataControl = Nothing
        Me.DmsTextBox47.Enabled = False
        Me.DmsTextBox47.IsModified = False
        Me.DmsTextBox47.IsSage = False
        Me.DmsTextBox47.Location = New System.Drawing.Point(131, 485)
        Me.DmsTextBox47.MultiLine = False
        Me.DmsTextBox47.MultiLineSeperator = "ü"
        Me.DmsTextBox47.Name = "DmsTextBox47"
        Me.DmsTextBox47.Password = False
        Me.DmsTextBox47.RecordName = "FordVista"
        Me.DmsTextBox47.SelectionStart = CType(0, Object)
        Me.DmsTextBox47.Size = New System.Drawing.Size(103, 20)
        Me.DmsTextBox47.Svmc = 0
        Me.DmsTextBox47.TabIndex = 136
        Me.DmsTextBox47.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox47.Vmc = 0
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(7, 485)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(99, 13)
        Me.Label49.TabIndex = 135
        Me.Label49.Text = "Cancelled Indicator"
        '
        'DmsTextBox45
        '
        Me.DmsTextBox45.Amc = 46
        Me.DmsTextBox45.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox45.DmsDataControl = Nothing
        Me.DmsTextBox45.Enabled = False
        Me.DmsTextBox45.IsModified = False
        Me.DmsTextBox45.IsSage = False
        Me.DmsTextBox45.Location = New System.Drawing.Point(643, 11)
        Me.DmsTextBox45.MultiLine = False
        Me.DmsTextBox45.MultiLineSeperator = "ü"
        Me.DmsTextBox45.Name = "DmsTextBox45"
        Me.DmsTextBox45.Password = False
        Me.DmsTextBox45.RecordName = "FordVista"
        Me.DmsTextBox45.SelectionStart = CType(0, Object)
        Me.DmsTextBox45.Size = New System.Drawing.Size(122, 20)
        Me.DmsTextBox45.Svmc = 0
        Me.DmsTextBox45.TabIndex = 134
        Me.DmsTextBox45.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox45.Vmc = 0
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(517, 13)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(65, 13)
        Me.Label47.TabIndex = 133
        Me.Label47.Text = "Contract No"
        '
        'DmsTextBox44
        '
        Me.DmsTextBox44.Amc = 45
        Me.DmsTextBox44.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox44.DmsDataControl = Nothing
        Me.DmsTextBox44.Enabled = False
        Me.DmsTextBox44.IsModified = False
        Me.DmsTextBox44.IsSage = False
        Me.DmsTextBox44.Location = New System.Drawing.Point(370, 420)
        Me.DmsTextBox44.MultiLine = False
        Me.DmsTextBox44.MultiLineSeperator = "ü"
        Me.DmsTextBox44.Name = "DmsTextBox44"
        Me.DmsTextBox44.Password = False
        Me.DmsTextBox44.RecordName = "FordVista"
        Me.DmsTextBox44.SelectionStart = CType(0, Object)
        Me.DmsTextBox44.Size = New System.Drawing.Size(122, 20)
        Me.DmsTextBox44.Svmc = 0
        Me.DmsTextBox44.TabIndex = 132
        Me.DmsTextBox44.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox44.Vmc = 0
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(258, 420)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(80, 13)
        Me.Label46.TabIndex = 131
        Me.Label46.Text = "Salesman Code"
        '
        'DmsTextBox43
        '
        Me.DmsTextBox43.Amc = 44
        Me.DmsTextBox43.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox43.DmsDataControl = Nothing
        Me.DmsTextBox43.Enabled = False
        Me.DmsTextBox43.IsModified = False
        Me.DmsTextBox43.IsSage = False
        Me.DmsTextBox43.Location = New System.Drawing.Point(131, 418)
        Me.DmsTextBox43.MultiLine = False
        Me.DmsTextBox43.MultiLineSeperator = "ü"
        Me.DmsTextBox43.Name = "DmsTextBox43"
        Me.DmsTextBox43.Password = False
        Me.DmsTextBox43.RecordName = "FordVista"
        Me.DmsTextBox43.SelectionStart = CType(0, Object)
        Me.DmsTextBox43.Size = New System.Drawing.Size(103, 20)
        Me.DmsTextBox43.Svmc = 0
        Me.DmsTextBox43.TabIndex = 130
        Me.DmsTextBox43.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox43.Vmc = 0
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(7, 418)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(104, 13)
        Me.Label45.TabIndex = 129
        Me.Label45.Text = "Contract Sales Type"
        '
        'DmsTextBox42
        '
        Me.DmsTextBox42.Amc = 43
        Me.DmsTextBox42.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox42.DmsDataControl = Nothing
        Me.DmsTextBox42.Enabled = False
        Me.DmsTextBox42.IsModified = False
        Me.DmsTextBox42.IsSage = False
        Me.DmsTextBox42.Location = New System.Drawing.Point(652, 388)
        Me.DmsTextBox42.MultiLine = False
        Me.DmsTextBox42.MultiLineSeperator = "ü"
        Me.DmsTextBox42.Name = "DmsTextBox42"
        Me.DmsTextBox42.Password = False
        Me.DmsTextBox42.RecordName = "FordVista"
        Me.DmsTextBox42.SelectionStart = CType(0, Object)
        Me.DmsTextBox42.Size = New System.Drawing.Size(122, 20)
        Me.DmsTextBox42.Svmc = 0
        Me.DmsTextBox42.TabIndex = 128
        Me.DmsTextBox42.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox42.Vmc = 0
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(517, 389)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(35, 13)
        Me.Label44.TabIndex = 127
        Me.Label44.Text = "Event"
        '
        'DmsTextBox41
        '
        Me.DmsTextBox41.Amc = 42
        Me.DmsTextBox41.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox41.DmsDataControl = Nothing
        Me.DmsTextBox41.Enabled = False
        Me.DmsTextBox41.IsModified = False
        Me.DmsTextBox41.IsSage = False
        Me.DmsTextBox41.Location = New System.Drawing.Point(370, 94)
        Me.DmsTextBox41.MultiLine = False
        Me.DmsTextBox41.MultiLineSeperator = "ü"
        Me.DmsTextBox41.Name = "DmsTextBox41"
        Me.DmsTextBox41.Password = False
        Me.DmsTextBox41.RecordName = "FordVista"
        Me.DmsTextBox41.SelectionStart = CType(0, Object)
        Me.DmsTextBox41.Size = New System.Drawing.Size(122, 20)
        Me.DmsTextBox41.Svmc = 0
        Me.DmsTextBox41.TabIndex = 126
        Me.DmsTextBox41.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox41.Vmc = 0
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(260, 94)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(61, 13)
        Me.Label43.TabIndex = 125
        Me.Label43.Text = "Build Phase"
        '
        'DmsTextBox27
        '
        Me.DmsTextBox27.Amc = 27
        Me.DmsTextBox27.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox27.DmsDataControl = Nothing
        Me.DmsTextBox27.Enabled = False
        Me.DmsTextBox27.IsModified = False
        Me.DmsTextBox27.IsSage = False
        Me.DmsTextBox27.Location = New System.Drawing.Point(654, 318)
        Me.DmsTextBox27.MultiLine = False
        Me.DmsTextBox27.MultiLineSeperator = "ü"
        Me.DmsTextBox27.Name = "DmsTextBox27"
        Me.DmsTextBox27.Password = False
        Me.DmsTextBox27.RecordName = "FordVista"
        Me.DmsTextBox27.SelectionStart = CType(0, Object)
        Me.DmsTextBox27.Size = New System.Drawing.Size(122, 20)
        Me.DmsTextBox27.Svmc = 0
        Me.DmsTextBox27.TabIndex = 124
        Me.DmsTextBox27.Type = DorleVo.DmsTextBox.DataType.Date_
        Me.DmsTextBox27.Vmc = 0
        '
        'DmsTextBox26
        '
        Me.DmsTextBox26.Amc = 26
        Me.DmsTextBox26.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox26.DmsDataControl = Nothing
        Me.DmsTextBox26.Enabled = False
        Me.DmsTextBox26.IsModified = False
        Me.DmsTextBox26.IsSage = False
        Me.DmsTextBox26.Location = New System.Drawing.Point(654, 281)
        Me.DmsTextBox26.MultiLine = False
        Me.DmsTextBox26.MultiLineSeperator = "ü"
        Me.DmsTextBox26.Name = "DmsTextBox26"
        Me.DmsTextBox26.Password = False
        Me.DmsTextBox26.RecordName = "FordVista"
        Me.DmsTextBox26.SelectionStart = CType(0, Object)
        Me.DmsTextBox26.Size = New System.Drawing.Size(122, 20)
        Me.DmsTextBox26.Svmc = 0
        Me.DmsTextBox26.TabIndex = 123
        Me.DmsTextBox26.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox26.Vmc = 0
        '
        'DmsTextBox25
        '
        Me.DmsTextBox25.Amc = 25
        Me.DmsTextBox25.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox25.DmsDataControl = Nothing
        Me.DmsTextBox25.Enabled = False
        Me.DmsTextBox25.IsModified = False
        Me.DmsTextBox25.IsSage = False
        Me.DmsTextBox25.Location = New System.Drawing.Point(654, 244)
        Me.DmsTextBox25.MultiLine = False
        Me.DmsTextBox25.MultiLineSeperator = "ü"
        Me.DmsTextBox25.Name = "DmsTextBox25"
        Me.DmsTextBox25.Password = False
        Me.DmsTextBox25.RecordName = "FordVista"
        Me.DmsTextBox25.SelectionStart = CType(0, Object)
        Me.DmsTextBox25.Size = New System.Drawing.Size(122, 20)
        Me.DmsTextBox25.Svmc = 0
        Me.DmsTextBox25.TabIndex = 122
        Me.DmsTextBox25.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox25.Vmc = 0
        '
        'DmsTextBox24
        '
        Me.DmsTextBox24.Amc = 24
        Me.DmsTextBox24.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox24.DmsDataControl = Nothing
        Me.DmsTextBox24.Enabled = False
        Me.DmsTextBox24.IsModified = False
        Me.DmsTextBox24.IsSage = False
        Me.DmsTextBox24.Location = New System.Drawing.Point(654, 207)
        Me.DmsTextBox24.MultiLine = False
        Me.DmsTextBox24.MultiLineSeperator = "ü"
        Me.DmsTextBox24.Name = "DmsTextBox24"
        Me.DmsTextBox24.Password = False
        Me.DmsTextBox24.RecordName = "FordVista"
        Me.DmsTextBox24.SelectionStart = CType(0, Object)
        Me.DmsTextBox24.Size = New System.Drawing.Size(122, 20)
        Me.DmsTextBox24.Svmc = 0
        Me.DmsTextBox24.TabIndex = 121
        Me.DmsTextBox24.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox24.Vmc = 0
        '
        'DmsTextBox23
        '
        Me.DmsTextBox23.Amc = 20
        Me.DmsTextBox23.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox23.DmsDataControl = Nothing
        Me.DmsTextBox23.Enabled = False
        Me.DmsTextBox23.IsModified = False
        Me.DmsTextBox23.IsSage = False
        Me.DmsTextBox23.Location = New System.Drawing.Point(654, 170)
        Me.DmsTextBox23.MultiLine = False
        Me.DmsTextBox23.MultiLineSeperator = "ü"
        Me.DmsTextBox23.Name = "DmsTextBox23"
        Me.DmsTextBox23.Password = False
        Me.DmsTextBox23.RecordName = "FordVista"
        Me.DmsTextBox23.SelectionStart = CType(0, Object)
        Me.DmsTextBox23.Size = New System.Drawing.Size(122, 20)
        Me.DmsTextBox23.Svmc = 0
        Me.DmsTextBox23.TabIndex = 120
        Me.DmsTextBox23.Type = DorleVo.DmsTextBox.DataType.Date_
        Me.DmsTextBox23.Vmc = 0
        '
        'DmsTextBox22
        '
        Me.DmsTextBox22.Amc = 19
        Me.DmsTextBox22.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox22.DmsDataControl = Nothing
        Me.DmsTextBox22.Enabled = False
        Me.DmsTextBox22.IsModified = False
        Me.DmsTextBox22.IsSage = False
        Me.DmsTextBox22.Location = New System.Drawing.Point(654, 133)
        Me.DmsTextBox22.MultiLine = False
        Me.DmsTextBox22.MultiLineSeperator = "ü"
        Me.DmsTextBox22.Name = "DmsTextBox22"
        Me.DmsTextBox22.Password = False
        Me.DmsTextBox22.RecordName = "FordVista"
        Me.DmsTextBox22.SelectionStart = CType(0, Object)
        Me.DmsTextBox22.Size = New System.Drawing.Size(122, 20)
        Me.DmsTextBox22.Svmc = 0
        Me.DmsTextBox22.TabIndex = 119
        Me.DmsTextBox22.Type = DorleVo.DmsTextBox.DataType.Date_
        Me.DmsTextBox22.Vmc = 0
        '
        'DmsTextBox21
        '
        Me.DmsTextBox21.Amc = 18
        Me.DmsTextBox21.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox21.DmsDataControl = Nothing
        Me.DmsTextBox21.Enabled = False
        Me.DmsTextBox21.IsModified = False
        Me.DmsTextBox21.IsSage = False
        Me.DmsTextBox21.Location = New System.Drawing.Point(654, 96)
        Me.DmsTextBox21.MultiLine = False
        Me.DmsTextBox21.MultiLineSeperator = "ü"
        Me.DmsTextBox21.Name = "DmsTextBox21"
        Me.DmsTextBox21.Password = False
        Me.DmsTextBox21.RecordName = "FordVista"
        Me.DmsTextBox21.SelectionStart = CType(0, Object)
        Me.DmsTextBox21.Size = New System.Drawing.Size(122, 20)
        Me.DmsTextBox21.Svmc = 0
        Me.DmsTextBox21.TabIndex = 118
        Me.DmsTextBox21.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox21.Vmc = 0
        '
        'DmsTextBox20
        '
        Me.DmsTextBox20.Amc = 32
        Me.DmsTextBox20.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox20.DmsDataControl = Nothing
        Me.DmsTextBox20.Enabled = False
        Me.DmsTextBox20.IsModified = False
        Me.DmsTextBox20.IsSage = False
        Me.DmsTextBox20.Location = New System.Drawing.Point(652, 425)
        Me.DmsTextBox20.MultiLine = False
        Me.DmsTextBox20.MultiLineSeperator = "ü"
        Me.DmsTextBox20.Name = "DmsTextBox20"
        Me.DmsTextBox20.Password = False
        Me.DmsTextBox20.RecordName = "FordVista"
        Me.DmsTextBox20.SelectionStart = CType(0, Object)
        Me.DmsTextBox20.Size = New System.Drawing.Size(122, 20)
        Me.DmsTextBox20.Svmc = 0
        Me.DmsTextBox20.TabIndex = 117
        Me.DmsTextBox20.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox20.Vmc = 0
        '
        'DmsTextBox19
        '
        Me.DmsTextBox19.Amc = 17
        Me.DmsTextBox19.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox19.DmsDataControl = Nothing
        Me.DmsTextBox19.Enabled = False
        Me.DmsTextBox19.IsModified = False
        Me.DmsTextBox19.IsSage = False
        Me.DmsTextBox19.Location = New System.Drawing.Point(370, 389)
        Me.DmsTextBox19.MultiLine = False
        Me.DmsTextBox19.MultiLineSeperator = "ü"
        Me.DmsTextBox19.Name = "DmsTextBox19"
        Me.DmsTextBox19.Password = False
        Me.DmsTextBox19.RecordName = "FordVista"
        Me.DmsTextBox19.SelectionStart = CType(0, Object)
        Me.DmsTextBox19.Size = New System.Drawing.Size(122, 20)
        Me.DmsTextBox19.Svmc = 0
        Me.DmsTextBox19.TabIndex = 116
        Me.DmsTextBox19.Type = DorleVo.DmsTextBox.DataType.Date_
        Me.DmsTextBox19.Vmc = 0
        '
        'DmsTextBox18
        '
        Me.DmsTextBox18.Amc = 16
        Me.DmsTextBox18.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox18.DmsDataControl = Nothing
        Me.DmsTextBox18.Enabled = False
        Me.DmsTextBox18.IsModified = False
        Me.DmsTextBox18.IsSage = False
        Me.DmsTextBox18.Location = New System.Drawing.Point(370, 351)
        Me.DmsTextBox18.MultiLine = False
        Me.DmsTextBox18.MultiLineSeperator = "ü"
        Me.DmsTextBox18.Name = "DmsTextBox18"
        Me.DmsTextBox18.Password = False
        Me.DmsTextBox18.RecordName = "FordVista"
        Me.DmsTextBox18.SelectionStart = CType(0, Object)
        Me.DmsTextBox18.Size = New System.Drawing.Size(122, 20)
        Me.DmsTextBox18.Svmc = 0
        Me.DmsTextBox18.TabIndex = 115
        Me.DmsTextBox18.Type = DorleVo.DmsTextBox.DataType.Date_
        Me.DmsTextBox18.Vmc = 0
        '
        'DmsTextBox17
        '
        Me.DmsTextBox17.Amc = 15
        Me.DmsTextBox17.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox17.DmsDataControl = Nothing
        Me.DmsTextBox17.Enabled = False
        Me.DmsTextBox17.IsModified = False
        Me.DmsTextBox17.IsSage = False
        Me.DmsTextBox17.Location = New System.Drawing.Point(370, 313)
        Me.DmsTextBox17.MultiLine = False
        Me.DmsTextBox17.MultiLineSeperator = "ü"
        Me.DmsTextBox17.Name = "DmsTextBox17"
        Me.DmsTextBox17.Password = False
        Me.DmsTextBox17.RecordName = "FordVista"
        Me.DmsTextBox17.SelectionStart = CType(0, Object)
        Me.DmsTextBox17.Size = New System.Drawing.Size(122, 20)
        Me.DmsTextBox17.Svmc = 0
        Me.DmsTextBox17.TabIndex = 114
        Me.DmsTextBox17.Type = DorleVo.DmsTextBox.DataType.Date_
        Me.DmsTextBox17.Vmc = 0
        '
        'DmsTextBox16
        '
        Me.DmsTextBox16.Amc = 14
        Me.DmsTextBox16.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox16.DmsDataControl = Nothing
        Me.DmsTextBox16.Enabled = False
        Me.DmsTextBox16.IsModified = False
        Me.DmsTextBox16.IsSage = False
        Me.DmsTextBox16.Location = New System.Drawing.Point(370, 277)
        Me.DmsTextBox16.MultiLine = False
        Me.DmsTextBox16.MultiLineSeperator = "ü"
        Me.DmsTextBox16.Name = "DmsTextBox16"
        Me.DmsTextBox16.Password = False
        Me.DmsTextBox16.RecordName = "FordVista"
        Me.DmsTextBox16.SelectionStart = CType(0, Object)
        Me.DmsTextBox16.Size = New System.Drawing.Size(122, 20)
        Me.DmsTextBox16.Svmc = 0
        Me.DmsTextBox16.TabIndex = 113
        Me.DmsTextBox16.Type = DorleVo.DmsTextBox.DataType.Date_
        Me.DmsTextBox16.Vmc = 0
        '
        'DmsTextBox15
        '
        Me.DmsTextBox15.Amc = 13
        Me.DmsTextBox15.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox15.DmsDataControl = Nothing
        Me.DmsTextBox15.Enabled = False
        Me.DmsTextBox15.IsModified = False
        Me.DmsTextBox15.IsSage = False
        Me.DmsTextBox15.Location = New System.Drawing.Point(370, 240)
        Me.DmsTextBox15.MultiLine = False
        Me.DmsTextBox15.MultiLineSeperator = "ü"
        Me.DmsTextBox15.Name = "DmsTextBox15"
        Me.DmsTextBox15.Password = False
        Me.DmsTextBox15.RecordName = "FordVista"
        Me.DmsTextBox15.SelectionStart = CType(0, Object)
        Me.DmsTextBox15.Size = New System.Drawing.Size(122, 20)
        Me.DmsTextBox15.Svmc = 0
        Me.DmsTextBox15.TabIndex = 112
        Me.DmsTextBox15.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox15.Vmc = 0
        '
        'DmsTextBox14
        '
        Me.DmsTextBox14.Amc = 12
        Me.DmsTextBox14.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox14.DmsDataControl = Nothing
        Me.DmsTextBox14.Enabled = False
        Me.DmsTextBox14.IsModified = False
        Me.DmsTextBox14.IsSage = False
        Me.DmsTextBox14.Location = New System.Drawing.Point(370, 203)
        Me.DmsTextBox14.MultiLine = False
        Me.DmsTextBox14.MultiLineSeperator = "ü"
        Me.DmsTextBox14.Name = "DmsTextBox14"
        Me.DmsTextBox14.Password = False
        Me.DmsTextBox14.RecordName = "FordVista"
        Me.DmsTextBox14.SelectionStart = CType(0, Object)
        Me.DmsTextBox14.Size = New System.Drawing.Size(122, 20)
        Me.DmsTextBox14.Svmc = 0
        Me.DmsTextBox14.TabIndex = 111
        Me.DmsTextBox14.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox14.Vmc = 0
        '
        'DmsTextBox13
        '
        Me.DmsTextBox13.Amc = 11
        Me.DmsTextBox13.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox13.DmsDataControl = Nothing
        Me.DmsTextBox13.Enabled = False
        Me.DmsTextBox13.IsModified = False
        Me.DmsTextBox13.IsSage = False
        Me.DmsTextBox13.Location = New System.Drawing.Point(370, 166)
        Me.DmsTextBox13.MultiLine = False
        Me.DmsTextBox13.MultiLineSeperator = "ü"
        Me.DmsTextBox13.Name = "DmsTextBox13"
        Me.DmsTextBox13.Password = False
        Me.DmsTextBox13.RecordName = "FordVista"
        Me.DmsTextBox13.SelectionStart = CType(0, Object)
        Me.DmsTextBox13.Size = New System.Drawing.Size(122, 20)
        Me.DmsTextBox13.Svmc = 0
        Me.DmsTextBox13.TabIndex = 110
        Me.DmsTextBox13.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox13.Vmc = 0
        '
        'DmsTextBox12
        '
        Me.DmsTextBox12.Amc = 10
        Me.DmsTextBox12.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox12.DmsDataControl = Nothing
        Me.DmsTextBox12.Enabled = False
        Me.DmsTextBox12.IsModified = False
        Me.DmsTextBox12.IsSage = False
        Me.DmsTextBox12.Location = New System.Drawing.Point(370, 129)
        Me.DmsTextBox12.MultiLine = False
        Me.DmsTextBox12.MultiLineSeperator = "ü"
        Me.DmsTextBox12.Name = "DmsTextBox12"
        Me.DmsTextBox12.Password = False
        Me.DmsTextBox12.RecordName = "FordVista"
        Me.DmsTextBox12.SelectionStart = CType(0, Object)
        Me.DmsTextBox12.Size = New System.Drawing.Size(122, 20)
        Me.DmsTextBox12.Svmc = 0
        Me.DmsTextBox12.TabIndex = 109
        Me.DmsTextBox12.Type = DorleVo.DmsTextBox.DataType.Date_
        Me.DmsTextBox12.Vmc = 0
        '
        'DmsTextBox11
        '
        Me.DmsTextBox11.Amc = 9
        Me.DmsTextBox11.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox11.DmsDataControl = Nothing
        Me.DmsTextBox11.Enabled = False
        Me.DmsTextBox11.IsModified = False
        Me.DmsTextBox11.IsSage = False
        Me.DmsTextBox11.Location = New System.Drawing.Point(654, 355)
        Me.DmsTextBox11.MultiLine = False
        Me.DmsTextBox11.MultiLineSeperator = "ü"
        Me.DmsTextBox11.Name = "DmsTextBox11"
        Me.DmsTextBox11.Password = False
        Me.DmsTextBox11.RecordName = "FordVista"
        Me.DmsTextBox11.SelectionStart = CType(0, Object)
        Me.DmsTextBox11.Size = New System.Drawing.Size(122, 20)
        Me.DmsTextBox11.Svmc = 0
        Me.DmsTextBox11.TabIndex = 108
        Me.DmsTextBox11.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox11.Vmc = 0
        '
        'DmsTextBox10
        '
        Me.DmsTextBox10.Amc = 31
        Me.DmsTextBox10.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox10.DmsDataControl = Nothing
        Me.DmsTextBox10.Enabled = False
        Me.DmsTextBox10.IsModified = False
        Me.DmsTextBox10.IsSage = False
        Me.DmsTextBox10.Location = New System.Drawing.Point(338, 13)
        Me.DmsTextBox10.MultiLine = False
        Me.DmsTextBox10.MultiLineSeperator = "ü"
        Me.DmsTextBox10.Name = "DmsTextBox10"
        Me.DmsTextBox10.Password = False
        Me.DmsTextBox10.RecordName = "FordVista"
        Me.DmsTextBox10.SelectionStart = CType(0, Object)
        Me.DmsTextBox10.Size = New System.Drawing.Size(154, 56)
        Me.DmsTextBox10.Svmc = 0
        Me.DmsTextBox10.TabIndex = 107
        Me.DmsTextBox10.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox10.Vmc = 0
        '
        'DmsTextBox9
        '
        Me.DmsTextBox9.Amc = 8
        Me.DmsTextBox9.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox9.DmsDataControl = Nothing
        Me.DmsTextBox9.Enabled = False
        Me.DmsTextBox9.IsModified = False
        Me.DmsTextBox9.IsSage = False
        Me.DmsTextBox9.Location = New System.Drawing.Point(112, 387)
        Me.DmsTextBox9.MultiLine = False
        Me.DmsTextBox9.MultiLineSeperator = "ü"
        Me.DmsTextBox9.Name = "DmsTextBox9"
        Me.DmsTextBox9.Password = False
        Me.DmsTextBox9.RecordName = "FordVista"
        Me.DmsTextBox9.SelectionStart = CType(0, Object)
        Me.DmsTextBox9.Size = New System.Drawing.Size(122, 20)
        Me.DmsTextBox9.Svmc = 0
        Me.DmsTextBox9.TabIndex = 106
        Me.DmsTextBox9.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox9.Vmc = 0
        '
        'DmsTextBox8
        '
        Me.DmsTextBox8.Amc = 7
        Me.DmsTextBox8.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox8.DmsDataControl = Nothing
        Me.DmsTextBox8.Enabled = False
        Me.DmsTextBox8.IsModified = False
        Me.DmsTextBox8.IsSage = False
        Me.DmsTextBox8.Location = New System.Drawing.Point(131, 349)
        Me.DmsTextBox8.MultiLine = False
        Me.DmsTextBox8.MultiLineSeperator = "ü"
        Me.DmsTextBox8.Name = "DmsTextBox8"
        Me.DmsTextBox8.Password = False
        Me.DmsTextBox8.RecordName = "FordVista"
        Me.DmsTextBox8.SelectionStart = CType(0, Object)
        Me.DmsTextBox8.Size = New System.Drawing.Size(103, 20)
        Me.DmsTextBox8.Svmc = 0
        Me.DmsTextBox8.TabIndex = 105
        Me.DmsTextBox8.Type = DorleVo.DmsTextBox.DataType.Date_
        Me.DmsTextBox8.Vmc = 0
        '
        'DmsTextBox7
        '
        Me.DmsTextBox7.Amc = 6
        Me.DmsTextBox7.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox7.DmsDataControl = Nothing
        Me.DmsTextBox7.Enabled = False
        Me.DmsTextBox7.IsModified = False
        Me.DmsTextBox7.IsSage = False
        Me.DmsTextBox7.Location = New System.Drawing.Point(112, 312)
        Me.DmsTextBox7.MultiLine = False
        Me.DmsTextBox7.MultiLineSeperator = "ü"
        Me.DmsTextBox7.Name = "DmsTextBox7"
        Me.DmsTextBox7.Password = False
        Me.DmsTextBox7.RecordName = "FordVista"
        Me.DmsTextBox7.SelectionStart = CType(0, Object)
        Me.DmsTextBox7.Size = New System.Drawing.Size(122, 20)
        Me.DmsTextBox7.Svmc = 0
        Me.DmsTextBox7.TabIndex = 104
        Me.DmsTextBox7.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox7.Vmc = 0
        '
        'DmsTextBox6
        '
        Me.DmsTextBox6.Amc = 5
        Me.DmsTextBox6.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox6.DmsDataControl = Nothing
        Me.DmsTextBox6.Enabled = False
        Me.DmsTextBox6.IsModified = False
        Me.DmsTextBox6.IsSage = False
        Me.DmsTextBox6.Location = New System.Drawing.Point(112, 275)
        Me.DmsTextBox6.MultiLine = False
        Me.DmsTextBox6.MultiLineSeperator = "ü"
        Me.DmsTextBox6.Name = "DmsTextBox6"
        Me.DmsTextBox6.Password = False
        Me.DmsTextBox6.RecordName = "FordVista"
        Me.DmsTextBox6.SelectionStart = CType(0, Object)
        Me.DmsTextBox6.Size = New System.Drawing.Size(122, 20)
        Me.DmsTextBox6.Svmc = 0
        Me.DmsTextBox6.TabIndex = 103
        Me.DmsTextBox6.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox6.Vmc = 0
        '
        'DmsTextBox5
        '
        Me.DmsTextBox5.Amc = 4
        Me.DmsTextBox5.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox5.DmsDataControl = Nothing
        Me.DmsTextBox5.Enabled = False
        Me.DmsTextBox5.IsModified = False
        Me.DmsTextBox5.IsSage = False
        Me.DmsTextBox5.Location = New System.Drawing.Point(131, 237)
        Me.DmsTextBox5.MultiLine = False
        Me.DmsTextBox5.MultiLineSeperator = "ü"
        Me.DmsTextBox5.Name = "DmsTextBox5"
        Me.DmsTextBox5.Password = False
        Me.DmsTextBox5.RecordName = "FordVista"
        Me.DmsTextBox5.SelectionStart = CType(0, Object)
        Me.DmsTextBox5.Size = New System.Drawing.Size(103, 20)
        Me.DmsTextBox5.Svmc = 0
        Me.DmsTextBox5.TabIndex = 102
        Me.DmsTextBox5.Type = DorleVo.DmsTextBox.DataType.Date_
        Me.DmsTextBox5.Vmc = 0
        '
        'DmsTextBox4
        '
        Me.DmsTextBox4.Amc = 3
        Me.DmsTextBox4.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox4.DmsDataControl = Nothing
        Me.DmsTextBox4.Enabled = False
        Me.DmsTextBox4.IsModified = False
        Me.DmsTextBox4.IsSage = False
        Me.DmsTextBox4.Location = New System.Drawing.Point(112, 166)
        Me.DmsTextBox4.MultiLine = False
        Me.DmsTextBox4.MultiLineSeperator = "ü"
        Me.DmsTextBox4.Name = "DmsTextBox4"
        Me.DmsTextBox4.Password = False
        Me.DmsTextBox4.RecordName = "FordVista"
        Me.DmsTextBox4.SelectionStart = CType(0, Object)
        Me.DmsTextBox4.Size = New System.Drawing.Size(122, 20)
        Me.DmsTextBox4.Svmc = 0
        Me.DmsTextBox4.TabIndex = 101
        Me.DmsTextBox4.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox4.Vmc = 0
        '
        'DmsTextBox3
        '
        Me.DmsTextBox3.Amc = 2
        Me.DmsTextBox3.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox3.DmsDataControl = Nothing
        Me.DmsTextBox3.Enabled = False
        Me.DmsTextBox3.IsModified = False
        Me.DmsTextBox3.IsSage = False
        Me.DmsTextBox3.Location = New System.Drawing.Point(112, 129)
        Me.DmsTextBox3.MultiLine = False
        Me.DmsTextBox3.MultiLineSeperator = "ü"
        Me.DmsTextBox3.Name = "DmsTextBox3"
        Me.DmsTextBox3.Password = False
        Me.DmsTextBox3.RecordName = "FordVista"
        Me.DmsTextBox3.SelectionStart = CType(0, Object)
        Me.DmsTextBox3.Size = New System.Drawing.Size(122, 20)
        Me.DmsTextBox3.Svmc = 0
        Me.DmsTextBox3.TabIndex = 100
        Me.DmsTextBox3.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox3.Vmc = 0
        '
        'DmsTextBox2
        '
        Me.DmsTextBox2.Amc = 1
        Me.DmsTextBox2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox2.DmsDataControl = Nothing
        Me.DmsTextBox2.Enabled = False
        Me.DmsTextBox2.IsModified = False
        Me.DmsTextBox2.IsSage = False
        Me.DmsTextBox2.Location = New System.Drawing.Point(112, 92)
        Me.DmsTextBox2.MultiLine = False
        Me.DmsTextBox2.MultiLineSeperator = "ü"
        Me.DmsTextBox2.Name = "DmsTextBox2"
        Me.DmsTextBox2.Password = False
        Me.DmsTextBox2.RecordName = "FordVista"
        Me.DmsTextBox2.SelectionStart = CType(0, Object)
        Me.DmsTextBox2.Size = New System.Drawing.Size(122, 20)
        Me.DmsTextBox2.Svmc = 0
        Me.DmsTextBox2.TabIndex = 99
        Me.DmsTextBox2.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox2.Vmc = 0
        '
        'DmsTextBox1
        '
        Me.DmsTextBox1.Amc = 30
        Me.DmsTextBox1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox1.DmsDataControl = Nothing
        Me.DmsTextBox1.Enabled = False
        Me.DmsTextBox1.IsModified = False
        Me.DmsTextBox1.IsSage = False
        Me.DmsTextBox1.Location = New System.Drawing.Point(112, 55)
        Me.DmsTextBox1.MultiLine = False
        Me.DmsTextBox1.MultiLineSeperator = "ü"
        Me.DmsTextBox1.Name = "DmsTextBox1"
        Me.DmsTextBox1.Password = False
        Me.DmsTextBox1.RecordName = "FordVista"
        Me.DmsTextBox1.SelectionStart = CType(0, Object)
        Me.DmsTextBox1.Size = New System.Drawing.Size(122, 20)
        Me.DmsTextBox1.Svmc = 0
        Me.DmsTextBox1.TabIndex = 98
        Me.DmsTextBox1.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox1.Vmc = 0
        '
        'dmsTbVistaOrbitNo
        '
        Me.dmsTbVistaOrbitNo.Amc = 29
        Me.dmsTbVistaOrbitNo.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.dmsTbVistaOrbitNo.DmsDataControl = Nothing
        Me.dmsTbVistaOrbitNo.Enabled = False
        Me.dmsTbVistaOrbitNo.IsModified = False
        Me.dmsTbVistaOrbitNo.IsSage = False
        Me.dmsTbVistaOrbitNo.Location = New System.Drawing.Point(112, 16)
        Me.dmsTbVistaOrbitNo.MultiLine = False
        Me.dmsTbVistaOrbitNo.MultiLineSeperator = "ü"
        Me.dmsTbVistaOrbitNo.Name = "dmsTbVistaOrbitNo"
        Me.dmsTbVistaOrbitNo.Password = False
        Me.dmsTbVistaOrbitNo.RecordName = "FordVista"
        Me.dmsTbVistaOrbitNo.SelectionStart = CType(0, Object)
        Me.dmsTbVistaOrbitNo.Size = New System.Drawing.Size(122, 20)
        Me.dmsTbVistaOrbitNo.Svmc = 0
        Me.dmsTbVistaOrbitNo.TabIndex = 97
        Me.dmsTbVistaOrbitNo.Type = DorleVo.DmsTextBox.DataType.Text
        Me.dmsTbVistaOrbitNo.Vmc = 0
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(517, 245)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(68, 13)
        Me.Label27.TabIndex = 95
        Me.Label27.Text = "Deliver Place"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(517, 426)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(25, 13)
        Me.Label32.TabIndex = 62
        Me.Label32.Text = "Ptvl"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(517, 319)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(68, 13)
        Me.Label24.TabIndex = 52
        Me.Label24.Text = "Deregn Date"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(517, 282)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(58, 13)
        Me.Label25.TabIndex = 50
        Me.Label25.Text = "Compound"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(517, 209)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(88, 13)
        Me.Label26.TabIndex = 47
        Me.Label26.Text = "Delivered Market"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(517, 172)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(116, 13)
        Me.Label21.TabIndex = 38
        Me.Label21.Text = "Vmacs Retail Sold Date"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(517, 135)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(99, 13)
        Me.Label20.TabIndex = 36
        Me.Label20.Text = "Segmentation Date"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(258, 21)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(69, 13)
        Me.Label33.TabIndex = 60
        Me.Label33.Text = "Catalogue Id"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(517, 98)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(117, 13)
        Me.Label19.TabIndex = 34
        Me.Label19.Text = "Category Of Veh. in LS"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(7, 18)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(51, 13)
        Me.Label23.TabIndex = 56
        Me.Label23.Text = "Orbit No."
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(259, 349)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(71, 13)
        Me.Label18.TabIndex = 32
        Me.Label18.Text = "Off Line Date"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(7, 55)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(68, 13)
        Me.Label31.TabIndex = 58
        Me.Label31.Text = "Timing Event"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(257, 389)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(100, 13)
        Me.Label17.TabIndex = 30
        Me.Label17.Text = "Retail Process Date"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(7, 238)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(113, 13)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "Demo Reg. Start Date"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(259, 237)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(60, 13)
        Me.Label16.TabIndex = 28
        Me.Label16.Text = "Retail Date"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(7, 92)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(62, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Delay Code"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(260, 313)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(64, 13)
        Me.Label15.TabIndex = 28
        Me.Label15.Text = "Status Date"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(7, 129)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(74, 13)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Delivery Place"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(259, 279)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(79, 13)
        Me.Label14.TabIndex = 26
        Me.Label14.Text = "Compound Exit"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(7, 166)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(74, 13)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Vehicle Status"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(258, 203)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(87, 13)
        Me.Label13.TabIndex = 24
        Me.Label13.Text = "Compound Entry"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(258, 166)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(100, 13)
        Me.Label12.TabIndex = 22
        Me.Label12.Text = "Retailed Order Ind."
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(7, 275)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(59, 13)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "Sales Type"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(7, 312)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(78, 13)
        Me.Label7.TabIndex = 12
        Me.Label7.Text = "Sales Type Loc"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(7, 349)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(97, 13)
        Me.Label8.TabIndex = 14
        Me.Label8.Text = "Gate Release Date"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(7, 387)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(89, 13)
        Me.Label9.TabIndex = 16
        Me.Label9.Text = "Destination Code"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(517, 357)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(71, 13)
        Me.Label10.TabIndex = 18
        Me.Label10.Text = "Vmacs Status"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(258, 129)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(93, 13)
        Me.Label11.TabIndex = 20
        Me.Label11.Text = "Prev. Status Date"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.GroupBox2)
        Me.TabPage2.Controls.Add(Me.GroupBox3)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(833, 564)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Vehicle Data"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Silver
        Me.GroupBox2.Controls.Add(Me.DmsTextBox30)
        Me.GroupBox2.Controls.Add(Me.DmsTextBox29)
        Me.GroupBox2.Controls.Add(Me.DmsTextBox28)
        Me.GroupBox2.Controls.Add(Me.Label28)
        Me.GroupBox2.Controls.Add(Me.Label30)
        Me.GroupBox2.Controls.Add(Me.Label29)
        Me.GroupBox2.ForeColor = System.Drawing.Color.Black
        Me.GroupBox2.Location = New System.Drawing.Point(479, 18)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(339, 154)
        Me.GroupBox2.TabIndex = 76
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "VHC Data"
        '
        'DmsTextBox30
        '
        Me.DmsTextBox30.Amc = 23
        Me.DmsTextBox30.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox30.DmsDataControl = Nothing
        Me.DmsTextBox30.Enabled = False
        Me.DmsTextBox30.IsModified = False
        Me.DmsTextBox30.IsSage = False
        Me.DmsTextBox30.Location = New System.Drawing.Point(132, 112)
        Me.DmsTextBox30.MultiLine = False
        Me.DmsTextBox30.MultiLineSeperator = "ü"
        Me.DmsTextBox30.Name = "DmsTextBox30"
        Me.DmsTextBox30.Password = False
        Me.DmsTextBox30.RecordName = "FordVista"
        Me.DmsTextBox30.SelectionStart = CType(0, Object)
        Me.DmsTextBox30.Size = New System.Drawing.Size(185, 20)
        Me.DmsTextBox30.Svmc = 0
        Me.DmsTextBox30.TabIndex = 127
        Me.DmsTextBox30.Type = DorleVo.DmsTextBox.DataType.Date_
        Me.DmsTextBox30.Vmc = 0
        '
        'DmsTextBox29
        '
        Me.DmsTextBox29.Amc = 22
        Me.DmsTextBox29.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox29.DmsDataControl = Nothing
        Me.DmsTextBox29.Enabled = False
        Me.DmsTextBox29.IsModified = False
        Me.DmsTextBox29.IsSage = False
        Me.DmsTextBox29.Location = New System.Drawing.Point(132, 75)
        Me.DmsTextBox29.MultiLine = False
        Me.DmsTextBox29.MultiLineSeperator = "ü"
        Me.DmsTextBox29.Name = "DmsTextBox29"
        Me.DmsTextBox29.Password = False
        Me.DmsTextBox29.RecordName = "FordVista"
        Me.DmsTextBox29.SelectionStart = CType(0, Object)
        Me.DmsTextBox29.Size = New System.Drawing.Size(185, 20)
        Me.DmsTextBox29.Svmc = 0
        Me.DmsTextBox29.TabIndex = 126
        Me.DmsTextBox29.Type = DorleVo.DmsTextBox.DataType.Date_
        Me.DmsTextBox29.Vmc = 0
        '
        'DmsTextBox28
        '
        Me.DmsTextBox28.Amc = 21
        Me.DmsTextBox28.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox28.DmsDataControl = Nothing
        Me.DmsTextBox28.Enabled = False
        Me.DmsTextBox28.IsModified = False
        Me.DmsTextBox28.IsSage = False
        Me.DmsTextBox28.Location = New System.Drawing.Point(132, 38)
        Me.DmsTextBox28.MultiLine = False
        Me.DmsTextBox28.MultiLineSeperator = "ü"
        Me.DmsTextBox28.Name = "DmsTextBox28"
        Me.DmsTextBox28.Password = False
        Me.DmsTextBox28.RecordName = "FordVista"
        Me.DmsTextBox28.SelectionStart = CType(0, Object)
        Me.DmsTextBox28.Size = New System.Drawing.Size(185, 20)
        Me.DmsTextBox28.Svmc = 0
        Me.DmsTextBox28.TabIndex = 125
        Me.DmsTextBox28.Type = DorleVo.DmsTextBox.DataType.Date_
        Me.DmsTextBox28.Vmc = 0
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(6, 109)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(90, 13)
        Me.Label28.TabIndex = 44
        Me.Label28.Text = "VHC Call off Date"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(6, 35)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(82, 13)
        Me.Label30.TabIndex = 40
        Me.Label30.Text = "VHC Entry Date"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(6, 72)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(74, 13)
        Me.Label29.TabIndex = 42
        Me.Label29.Text = "VHC Exit Date"
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.GroupBox3.Controls.Add(Me.DmsTextBox40)
        Me.GroupBox3.Controls.Add(Me.DmsTextBox39)
        Me.GroupBox3.Controls.Add(Me.DmsTextBox38)
        Me.GroupBox3.Controls.Add(Me.DmsTextBox37)
        Me.GroupBox3.Controls.Add(Me.DmsTextBox36)
        Me.GroupBox3.Controls.Add(Me.DmsTextBox35)
        Me.GroupBox3.Controls.Add(Me.DmsTextBox34)
        Me.GroupBox3.Controls.Add(Me.DmsTextBox33)
        Me.GroupBox3.Controls.Add(Me.DmsTextBox32)
        Me.GroupBox3.Controls.Add(Me.DmsTextBox31)
        Me.GroupBox3.Controls.Add(Me.Label42)
        Me.GroupBox3.Controls.Add(Me.Label41)
        Me.GroupBox3.Controls.Add(Me.Label40)
        Me.GroupBox3.Controls.Add(Me.Label39)
        Me.GroupBox3.Controls.Add(Me.Label38)
        Me.GroupBox3.Controls.Add(Me.Label37)
        Me.GroupBox3.Controls.Add(Me.Label36)
        Me.GroupBox3.Controls.Add(Me.Label34)
        Me.GroupBox3.Controls.Add(Me.Label22)
        Me.GroupBox3.Controls.Add(Me.Label35)
        Me.GroupBox3.Location = New System.Drawing.Point(17, 18)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(456, 455)
        Me.GroupBox3.TabIndex = 75
        Me.GroupBox3.TabStop = False
        '
        'DmsTextBox40
        '
        Me.DmsTextBox40.Amc = 28
        Me.DmsTextBox40.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox40.DmsDataControl = Nothing
        Me.DmsTextBox40.Enabled = False
        Me.DmsTextBox40.IsModified = False
        Me.DmsTextBox40.IsSage = False
        Me.DmsTextBox40.Location = New System.Drawing.Point(132, 419)
        Me.DmsTextBox40.MultiLine = False
        Me.DmsTextBox40.MultiLineSeperator = "ü"
        Me.DmsTextBox40.Name = "DmsTextBox40"
        Me.DmsTextBox40.Password = False
        Me.DmsTextBox40.RecordName = "FordVista"
        Me.DmsTextBox40.SelectionStart = CType(0, Object)
        Me.DmsTextBox40.Size = New System.Drawing.Size(314, 20)
        Me.DmsTextBox40.Svmc = 0
        Me.DmsTextBox40.TabIndex = 137
        Me.DmsTextBox40.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox40.Vmc = 0
        '
        'DmsTextBox39
        '
        Me.DmsTextBox39.Amc = 38
        Me.DmsTextBox39.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox39.DmsDataControl = Nothing
        Me.DmsTextBox39.Enabled = False
        Me.DmsTextBox39.IsModified = False
        Me.DmsTextBox39.IsSage = False
        Me.DmsTextBox39.Location = New System.Drawing.Point(132, 381)
        Me.DmsTextBox39.MultiLine = False
        Me.DmsTextBox39.MultiLineSeperator = "ü"
        Me.DmsTextBox39.Name = "DmsTextBox39"
        Me.DmsTextBox39.Password = False
        Me.DmsTextBox39.RecordName = "FordVista"
        Me.DmsTextBox39.SelectionStart = CType(0, Object)
        Me.DmsTextBox39.Size = New System.Drawing.Size(314, 20)
        Me.DmsTextBox39.Svmc = 0
        Me.DmsTextBox39.TabIndex = 136
        Me.DmsTextBox39.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox39.Vmc = 0
        '
        'DmsTextBox38
        '
        Me.DmsTextBox38.Amc = 37
        Me.DmsTextBox38.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox38.DmsDataControl = Nothing
        Me.DmsTextBox38.Enabled = False
        Me.DmsTextBox38.IsModified = False
        Me.DmsTextBox38.IsSage = False
        Me.DmsTextBox38.Location = New System.Drawing.Point(132, 344)
        Me.DmsTextBox38.MultiLine = False
        Me.DmsTextBox38.MultiLineSeperator = "ü"
        Me.DmsTextBox38.Name = "DmsTextBox38"
        Me.DmsTextBox38.Password = False
        Me.DmsTextBox38.RecordName = "FordVista"
        Me.DmsTextBox38.SelectionStart = CType(0, Object)
        Me.DmsTextBox38.Size = New System.Drawing.Size(314, 20)
        Me.DmsTextBox38.Svmc = 0
        Me.DmsTextBox38.TabIndex = 135
        Me.DmsTextBox38.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox38.Vmc = 0
        '
        'DmsTextBox37
        '
        Me.DmsTextBox37.Amc = 36
        Me.DmsTextBox37.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox37.DmsDataControl = Nothing
        Me.DmsTextBox37.Enabled = False
        Me.DmsTextBox37.IsModified = False
        Me.DmsTextBox37.IsSage = False
        Me.DmsTextBox37.Location = New System.Drawing.Point(132, 307)
        Me.DmsTextBox37.MultiLine = False
        Me.DmsTextBox37.MultiLineSeperator = "ü"
        Me.DmsTextBox37.Name = "DmsTextBox37"
        Me.DmsTextBox37.Password = False
        Me.DmsTextBox37.RecordName = "FordVista"
        Me.DmsTextBox37.SelectionStart = CType(0, Object)
        Me.DmsTextBox37.Size = New System.Drawing.Size(314, 20)
        Me.DmsTextBox37.Svmc = 0
        Me.DmsTextBox37.TabIndex = 134
        Me.DmsTextBox37.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox37.Vmc = 0
        '
        'DmsTextBox36
        '
        Me.DmsTextBox36.Amc = 40
        Me.DmsTextBox36.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox36.DmsDataControl = Nothing
        Me.DmsTextBox36.Enabled = False
        Me.DmsTextBox36.IsModified = False
        Me.DmsTextBox36.IsSage = False
        Me.DmsTextBox36.Location = New System.Drawing.Point(132, 270)
        Me.DmsTextBox36.MultiLine = False
        Me.DmsTextBox36.MultiLineSeperator = "ü"
        Me.DmsTextBox36.Name = "DmsTextBox36"
        Me.DmsTextBox36.Password = False
        Me.DmsTextBox36.RecordName = "FordVista"
        Me.DmsTextBox36.SelectionStart = CType(0, Object)
        Me.DmsTextBox36.Size = New System.Drawing.Size(314, 20)
        Me.DmsTextBox36.Svmc = 0
        Me.DmsTextBox36.TabIndex = 133
        Me.DmsTextBox36.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox36.Vmc = 0
        '
        'DmsTextBox35
        '
        Me.DmsTextBox35.Amc = 39
        Me.DmsTextBox35.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox35.DmsDataControl = Nothing
        Me.DmsTextBox35.Enabled = False
        Me.DmsTextBox35.IsModified = False
        Me.DmsTextBox35.IsSage = False
        Me.DmsTextBox35.Location = New System.Drawing.Point(132, 165)
        Me.DmsTextBox35.MultiLine = False
        Me.DmsTextBox35.MultiLineSeperator = "ü"
        Me.DmsTextBox35.Name = "DmsTextBox35"
        Me.DmsTextBox35.Password = False
        Me.DmsTextBox35.RecordName = "FordVista"
        Me.DmsTextBox35.SelectionStart = CType(0, Object)
        Me.DmsTextBox35.Size = New System.Drawing.Size(314, 70)
        Me.DmsTextBox35.Svmc = 0
        Me.DmsTextBox35.TabIndex = 132
        Me.DmsTextBox35.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox35.Vmc = 0
        '
        'DmsTextBox34
        '
        Me.DmsTextBox34.Amc = 35
        Me.DmsTextBox34.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox34.DmsDataControl = Nothing
        Me.DmsTextBox34.Enabled = False
        Me.DmsTextBox34.IsModified = False
        Me.DmsTextBox34.IsSage = False
        Me.DmsTextBox34.Location = New System.Drawing.Point(132, 139)
        Me.DmsTextBox34.MultiLine = False
        Me.DmsTextBox34.MultiLineSeperator = "ü"
        Me.DmsTextBox34.Name = "DmsTextBox34"
        Me.DmsTextBox34.Password = False
        Me.DmsTextBox34.RecordName = "FordVista"
        Me.DmsTextBox34.SelectionStart = CType(0, Object)
        Me.DmsTextBox34.Size = New System.Drawing.Size(314, 20)
        Me.DmsTextBox34.Svmc = 0
        Me.DmsTextBox34.TabIndex = 131
        Me.DmsTextBox34.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox34.Vmc = 0
        '
        'DmsTextBox33
        '
        Me.DmsTextBox33.Amc = 41
        Me.DmsTextBox33.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox33.DmsDataControl = Nothing
        Me.DmsTextBox33.Enabled = False
        Me.DmsTextBox33.IsModified = False
        Me.DmsTextBox33.IsSage = False
        Me.DmsTextBox33.Location = New System.Drawing.Point(132, 102)
        Me.DmsTextBox33.MultiLine = False
        Me.DmsTextBox33.MultiLineSeperator = "ü"
        Me.DmsTextBox33.Name = "DmsTextBox33"
        Me.DmsTextBox33.Password = False
        Me.DmsTextBox33.RecordName = "FordVista"
        Me.DmsTextBox33.SelectionStart = CType(0, Object)
        Me.DmsTextBox33.Size = New System.Drawing.Size(314, 20)
        Me.DmsTextBox33.Svmc = 0
        Me.DmsTextBox33.TabIndex = 130
        Me.DmsTextBox33.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox33.Vmc = 0
        '
        'DmsTextBox32
        '
        Me.DmsTextBox32.Amc = 34
        Me.DmsTextBox32.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox32.DmsDataControl = Nothing
        Me.DmsTextBox32.Enabled = False
        Me.DmsTextBox32.IsModified = False
        Me.DmsTextBox32.IsSage = False
        Me.DmsTextBox32.Location = New System.Drawing.Point(132, 67)
        Me.DmsTextBox32.MultiLine = False
        Me.DmsTextBox32.MultiLineSeperator = "ü"
        Me.DmsTextBox32.Name = "DmsTextBox32"
        Me.DmsTextBox32.Password = False
        Me.DmsTextBox32.RecordName = "FordVista"
        Me.DmsTextBox32.SelectionStart = CType(0, Object)
        Me.DmsTextBox32.Size = New System.Drawing.Size(314, 20)
        Me.DmsTextBox32.Svmc = 0
        Me.DmsTextBox32.TabIndex = 129
        Me.DmsTextBox32.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox32.Vmc = 0
        '
        'DmsTextBox31
        '
        Me.DmsTextBox31.Amc = 33
        Me.DmsTextBox31.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox31.DmsDataControl = Nothing
        Me.DmsTextBox31.Enabled = False
        Me.DmsTextBox31.IsModified = False
        Me.DmsTextBox31.IsSage = False
        Me.DmsTextBox31.Location = New System.Drawing.Point(132, 24)
        Me.DmsTextBox31.MultiLine = False
        Me.DmsTextBox31.MultiLineSeperator = "ü"
        Me.DmsTextBox31.Name = "DmsTextBox31"
        Me.DmsTextBox31.Password = False
        Me.DmsTextBox31.RecordName = "FordVista"
        Me.DmsTextBox31.SelectionStart = CType(0, Object)
        Me.DmsTextBox31.Size = New System.Drawing.Size(314, 20)
        Me.DmsTextBox31.Svmc = 0
        Me.DmsTextBox31.TabIndex = 128
        Me.DmsTextBox31.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox31.Vmc = 0
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(6, 381)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(96, 13)
        Me.Label42.TabIndex = 73
        Me.Label42.Text = "Market Description"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(7, 344)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(108, 13)
        Me.Label41.TabIndex = 72
        Me.Label41.Text = "Emissions Description"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(6, 307)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(88, 13)
        Me.Label40.TabIndex = 71
        Me.Label40.Text = "Drive Description"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(6, 141)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(109, 13)
        Me.Label39.TabIndex = 70
        Me.Label39.Text = "Subseries Description"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(6, 102)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(92, 13)
        Me.Label38.TabIndex = 69
        Me.Label38.Text = "Series Description"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(6, 272)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(114, 13)
        Me.Label37.TabIndex = 68
        Me.Label37.Text = "Body Style Description"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(7, 190)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(119, 13)
        Me.Label36.TabIndex = 67
        Me.Label36.Text = "Wers Entity Description"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(6, 66)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(118, 13)
        Me.Label34.TabIndex = 66
        Me.Label34.Text = "Vehicle Line Description"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(6, 419)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(62, 13)
        Me.Label22.TabIndex = 54
        Me.Label22.Text = "Physical Vin"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(6, 30)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(90, 13)
        Me.Label35.TabIndex = 64
        Me.Label35.Text = "Vehicle Line Code"
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.Panel1)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(833, 564)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "WVTA Data"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel1.Controls.Add(Me.Label66)
        Me.Panel1.Controls.Add(Me.DmsTextBox64)
        Me.Panel1.Controls.Add(Me.Label67)
        Me.Panel1.Controls.Add(Me.DmsTextBox65)
        Me.Panel1.Controls.Add(Me.Label68)
        Me.Panel1.Controls.Add(Me.DmsTextBox66)
        Me.Panel1.Controls.Add(Me.Label69)
        Me.Panel1.Controls.Add(Me.DmsTextBox67)
        Me.Panel1.Controls.Add(Me.Label70)
        Me.Panel1.Controls.Add(Me.DmsTextBox68)
        Me.Panel1.Controls.Add(Me.Label71)
        Me.Panel1.Controls.Add(Me.DmsTextBox69)
        Me.Panel1.Controls.Add(Me.Label72)
        Me.Panel1.Controls.Add(Me.DmsTextBox70)
        Me.Panel1.Controls.Add(Me.Label73)
        Me.Panel1.Controls.Add(Me.DmsTextBox71)
        Me.Panel1.Controls.Add(Me.Label74)
        Me.Panel1.Controls.Add(Me.DmsTextBox72)
        Me.Panel1.Controls.Add(Me.Label75)
        Me.Panel1.Controls.Add(Me.DmsTextBox73)
        Me.Panel1.Controls.Add(Me.Label65)
        Me.Panel1.Controls.Add(Me.DmsTextBox63)
        Me.Panel1.Controls.Add(Me.Label64)
        Me.Panel1.Controls.Add(Me.DmsTextBox62)
        Me.Panel1.Controls.Add(Me.Label63)
        Me.Panel1.Controls.Add(Me.DmsTextBox61)
        Me.Panel1.Controls.Add(Me.Label62)
        Me.Panel1.Controls.Add(Me.DmsTextBox60)
        Me.Panel1.Controls.Add(Me.Label61)
        Me.Panel1.Controls.Add(Me.DmsTextBox59)
        Me.Panel1.Controls.Add(Me.Label60)
        Me.Panel1.Controls.Add(Me.DmsTextBox58)
        Me.Panel1.Controls.Add(Me.Label59)
        Me.Panel1.Controls.Add(Me.DmsTextBox57)
        Me.Panel1.Controls.Add(Me.Label58)
        Me.Panel1.Controls.Add(Me.DmsTextBox56)
        Me.Panel1.Controls.Add(Me.Label57)
        Me.Panel1.Controls.Add(Me.DmsTextBox55)
        Me.Panel1.Controls.Add(Me.Label56)
        Me.Panel1.Controls.Add(Me.DmsTextBox54)
        Me.Panel1.Location = New System.Drawing.Point(22, 33)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(594, 411)
        Me.Panel1.TabIndex = 101
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Location = New System.Drawing.Point(266, 367)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(68, 13)
        Me.Label66.TabIndex = 137
        Me.Label66.Text = "options Rear"
        '
        'DmsTextBox64
        '
        Me.DmsTextBox64.Amc = 74
        Me.DmsTextBox64.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox64.DmsDataControl = Nothing
        Me.DmsTextBox64.Enabled = False
        Me.DmsTextBox64.IsModified = False
        Me.DmsTextBox64.IsSage = False
        Me.DmsTextBox64.Location = New System.Drawing.Point(402, 367)
        Me.DmsTextBox64.MultiLine = False
        Me.DmsTextBox64.MultiLineSeperator = "ü"
        Me.DmsTextBox64.Name = "DmsTextBox64"
        Me.DmsTextBox64.Password = False
        Me.DmsTextBox64.RecordName = "FordVista"
        Me.DmsTextBox64.SelectionStart = CType(0, Object)
        Me.DmsTextBox64.Size = New System.Drawing.Size(122, 20)
        Me.DmsTextBox64.Svmc = 0
        Me.DmsTextBox64.TabIndex = 138
        Me.DmsTextBox64.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox64.Vmc = 0
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Location = New System.Drawing.Point(266, 328)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(71, 13)
        Me.Label67.TabIndex = 135
        Me.Label67.Text = "options Front"
        '
        'DmsTextBox65
        '
        Me.DmsTextBox65.Amc = 73
        Me.DmsTextBox65.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox65.DmsDataControl = Nothing
        Me.DmsTextBox65.Enabled = False
        Me.DmsTextBox65.IsModified = False
        Me.DmsTextBox65.IsSage = False
        Me.DmsTextBox65.Location = New System.Drawing.Point(402, 328)
        Me.DmsTextBox65.MultiLine = False
        Me.DmsTextBox65.MultiLineSeperator = "ü"
        Me.DmsTextBox65.Name = "DmsTextBox65"
        Me.DmsTextBox65.Password = False
        Me.DmsTextBox65.RecordName = "FordVista"
        Me.DmsTextBox65.SelectionStart = CType(0, Object)
        Me.DmsTextBox65.Size = New System.Drawing.Size(122, 20)
        Me.DmsTextBox65.Svmc = 0
        Me.DmsTextBox65.TabIndex = 136
        Me.DmsTextBox65.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox65.Vmc = 0
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Location = New System.Drawing.Point(266, 289)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(81, 13)
        Me.Label68.TabIndex = 133
        Me.Label68.Text = "base Kerb Rear"
        '
        'DmsTextBox66
        '
        Me.DmsTextBox66.Amc = 72
        Me.DmsTextBox66.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox66.DmsDataControl = Nothing
        Me.DmsTextBox66.Enabled = False
        Me.DmsTextBox66.IsModified = False
        Me.DmsTextBox66.IsSage = False
        Me.DmsTextBox66.Location = New System.Drawing.Point(402, 289)
        Me.DmsTextBox66.MultiLine = False
        Me.DmsTextBox66.MultiLineSeperator = "ü"
        Me.DmsTextBox66.Name = "DmsTextBox66"
        Me.DmsTextBox66.Password = False
        Me.DmsTextBox66.RecordName = "FordVista"
        Me.DmsTextBox66.SelectionStart = CType(0, Object)
        Me.DmsTextBox66.Size = New System.Drawing.Size(122, 20)
        Me.DmsTextBox66.Svmc = 0
        Me.DmsTextBox66.TabIndex = 134
        Me.DmsTextBox66.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox66.Vmc = 0
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Location = New System.Drawing.Point(266, 250)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(84, 13)
        Me.Label69.TabIndex = 131
        Me.Label69.Text = "base Kerb Front"
        '
        'DmsTextBox67
        '
        Me.DmsTextBox67.Amc = 71
        Me.DmsTextBox67.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox67.DmsDataControl = Nothing
        Me.DmsTextBox67.Enabled = False
        Me.DmsTextBox67.IsModified = False
        Me.DmsTextBox67.IsSage = False
        Me.DmsTextBox67.Location = New System.Drawing.Point(402, 250)
        Me.DmsTextBox67.MultiLine = False
        Me.DmsTextBox67.MultiLineSeperator = "ü"
        Me.DmsTextBox67.Name = "DmsTextBox67"
        Me.DmsTextBox67.Password = False
        Me.DmsTextBox67.RecordName = "FordVista"
        Me.DmsTextBox67.SelectionStart = CType(0, Object)
        Me.DmsTextBox67.Size = New System.Drawing.Size(122, 20)
        Me.DmsTextBox67.Svmc = 0
        Me.DmsTextBox67.TabIndex = 132
        Me.DmsTextBox67.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox67.Vmc = 0
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Location = New System.Drawing.Point(266, 211)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(135, 13)
        Me.Label70.TabIndex = 129
        Me.Label70.Text = "source Of Co2 Information"
        '
        'DmsTextBox68
        '
        Me.DmsTextBox68.Amc = 70
        Me.DmsTextBox68.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox68.DmsDataControl = Nothing
        Me.DmsTextBox68.Enabled = False
        Me.DmsTextBox68.IsModified = False
        Me.DmsTextBox68.IsSage = False
        Me.DmsTextBox68.Location = New System.Drawing.Point(402, 211)
        Me.DmsTextBox68.MultiLine = False
        Me.DmsTextBox68.MultiLineSeperator = "ü"
        Me.DmsTextBox68.Name = "DmsTextBox68"
        Me.DmsTextBox68.Password = False
        Me.DmsTextBox68.RecordName = "FordVista"
        Me.DmsTextBox68.SelectionStart = CType(0, Object)
        Me.DmsTextBox68.Size = New System.Drawing.Size(122, 20)
        Me.DmsTextBox68.Svmc = 0
        Me.DmsTextBox68.TabIndex = 130
        Me.DmsTextBox68.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox68.Vmc = 0
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Location = New System.Drawing.Point(266, 172)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(87, 13)
        Me.Label71.TabIndex = 127
        Me.Label71.Text = "wltp Actual Mass"
        '
        'DmsTextBox69
        '
        Me.DmsTextBox69.Amc = 69
        Me.DmsTextBox69.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox69.DmsDataControl = Nothing
        Me.DmsTextBox69.Enabled = False
        Me.DmsTextBox69.IsModified = False
        Me.DmsTextBox69.IsSage = False
        Me.DmsTextBox69.Location = New System.Drawing.Point(402, 172)
        Me.DmsTextBox69.MultiLine = False
        Me.DmsTextBox69.MultiLineSeperator = "ü"
        Me.DmsTextBox69.Name = "DmsTextBox69"
        Me.DmsTextBox69.Password = False
        Me.DmsTextBox69.RecordName = "FordVista"
        Me.DmsTextBox69.SelectionStart = CType(0, Object)
        Me.DmsTextBox69.Size = New System.Drawing.Size(122, 20)
        Me.DmsTextBox69.Svmc = 0
        Me.DmsTextBox69.TabIndex = 128
        Me.DmsTextBox69.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox69.Vmc = 0
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Location = New System.Drawing.Point(266, 133)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(78, 13)
        Me.Label72.TabIndex = 125
        Me.Label72.Text = "wltpFc ExtHigh"
        '
        'DmsTextBox70
        '
        Me.DmsTextBox70.Amc = 68
        Me.DmsTextBox70.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox70.DmsDataControl = Nothing
        Me.DmsTextBox70.Enabled = False
        Me.DmsTextBox70.IsModified = False
        Me.DmsTextBox70.IsSage = False
        Me.DmsTextBox70.Location = New System.Drawing.Point(402, 133)
        Me.DmsTextBox70.MultiLine = False
        Me.DmsTextBox70.MultiLineSeperator = "ü"
        Me.DmsTextBox70.Name = "DmsTextBox70"
        Me.DmsTextBox70.Password = False
        Me.DmsTextBox70.RecordName = "FordVista"
        Me.DmsTextBox70.SelectionStart = CType(0, Object)
        Me.DmsTextBox70.Size = New System.Drawing.Size(122, 20)
        Me.DmsTextBox70.Svmc = 0
        Me.DmsTextBox70.TabIndex = 126
        Me.DmsTextBox70.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox70.Vmc = 0
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Location = New System.Drawing.Point(266, 94)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(62, 13)
        Me.Label73.TabIndex = 123
        Me.Label73.Text = "wltpFc High"
        '
        'DmsTextBox71
        '
        Me.DmsTextBox71.Amc = 67
        Me.DmsTextBox71.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox71.DmsDataControl = Nothing
        Me.DmsTextBox71.Enabled = False
        Me.DmsTextBox71.IsModified = False
        Me.DmsTextBox71.IsSage = False
        Me.DmsTextBox71.Location = New System.Drawing.Point(402, 94)
        Me.DmsTextBox71.MultiLine = False
        Me.DmsTextBox71.MultiLineSeperator = "ü"
        Me.DmsTextBox71.Name = "DmsTextBox71"
        Me.DmsTextBox71.Password = False
        Me.DmsTextBox71.RecordName = "FordVista"
        Me.DmsTextBox71.SelectionStart = CType(0, Object)
        Me.DmsTextBox71.Size = New System.Drawing.Size(122, 20)
        Me.DmsTextBox71.Svmc = 0
        Me.DmsTextBox71.TabIndex = 124
        Me.DmsTextBox71.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox71.Vmc = 0
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Location = New System.Drawing.Point(266, 55)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(77, 13)
        Me.Label74.TabIndex = 121
        Me.Label74.Text = "wltpFc Medium"
        '
        'DmsTextBox72
        '
        Me.DmsTextBox72.Amc = 66
        Me.DmsTextBox72.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox72.DmsDataControl = Nothing
        Me.DmsTextBox72.Enabled = False
        Me.DmsTextBox72.IsModified = False
        Me.DmsTextBox72.IsSage = False
        Me.DmsTextBox72.Location = New System.Drawing.Point(402, 55)
        Me.DmsTextBox72.MultiLine = False
        Me.DmsTextBox72.MultiLineSeperator = "ü"
        Me.DmsTextBox72.Name = "DmsTextBox72"
        Me.DmsTextBox72.Password = False
        Me.DmsTextBox72.RecordName = "FordVista"
        Me.DmsTextBox72.SelectionStart = CType(0, Object)
        Me.DmsTextBox72.Size = New System.Drawing.Size(122, 20)
        Me.DmsTextBox72.Svmc = 0
        Me.DmsTextBox72.TabIndex = 122
        Me.DmsTextBox72.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox72.Vmc = 0
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Location = New System.Drawing.Point(266, 16)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(60, 13)
        Me.Label75.TabIndex = 119
        Me.Label75.Text = "wltpFc Low"
        '
        'DmsTextBox73
        '
        Me.DmsTextBox73.Amc = 65
        Me.DmsTextBox73.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox73.DmsDataControl = Nothing
        Me.DmsTextBox73.Enabled = False
        Me.DmsTextBox73.IsModified = False
        Me.DmsTextBox73.IsSage = False
        Me.DmsTextBox73.Location = New System.Drawing.Point(402, 16)
        Me.DmsTextBox73.MultiLine = False
        Me.DmsTextBox73.MultiLineSeperator = "ü"
        Me.DmsTextBox73.Name = "DmsTextBox73"
        Me.DmsTextBox73.Password = False
        Me.DmsTextBox73.RecordName = "FordVista"
        Me.DmsTextBox73.SelectionStart = CType(0, Object)
        Me.DmsTextBox73.Size = New System.Drawing.Size(122, 20)
        Me.DmsTextBox73.Svmc = 0
        Me.DmsTextBox73.TabIndex = 120
        Me.DmsTextBox73.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox73.Vmc = 0
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Location = New System.Drawing.Point(3, 367)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(75, 13)
        Me.Label65.TabIndex = 117
        Me.Label65.Text = "wltpFc Overall"
        '
        'DmsTextBox63
        '
        Me.DmsTextBox63.Amc = 64
        Me.DmsTextBox63.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox63.DmsDataControl = Nothing
        Me.DmsTextBox63.Enabled = False
        Me.DmsTextBox63.IsModified = False
        Me.DmsTextBox63.IsSage = False
        Me.DmsTextBox63.Location = New System.Drawing.Point(108, 367)
        Me.DmsTextBox63.MultiLine = False
        Me.DmsTextBox63.MultiLineSeperator = "ü"
        Me.DmsTextBox63.Name = "DmsTextBox63"
        Me.DmsTextBox63.Password = False
        Me.DmsTextBox63.RecordName = "FordVista"
        Me.DmsTextBox63.SelectionStart = CType(0, Object)
        Me.DmsTextBox63.Size = New System.Drawing.Size(122, 20)
        Me.DmsTextBox63.Svmc = 0
        Me.DmsTextBox63.TabIndex = 118
        Me.DmsTextBox63.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox63.Vmc = 0
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Location = New System.Drawing.Point(3, 328)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(97, 13)
        Me.Label64.TabIndex = 115
        Me.Label64.Text = "nedcCo2 ExtUrban"
        '
        'DmsTextBox62
        '
        Me.DmsTextBox62.Amc = 63
        Me.DmsTextBox62.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox62.DmsDataControl = Nothing
        Me.DmsTextBox62.Enabled = False
        Me.DmsTextBox62.IsModified = False
        Me.DmsTextBox62.IsSage = False
        Me.DmsTextBox62.Location = New System.Drawing.Point(108, 328)
        Me.DmsTextBox62.MultiLine = False
        Me.DmsTextBox62.MultiLineSeperator = "ü"
        Me.DmsTextBox62.Name = "DmsTextBox62"
        Me.DmsTextBox62.Password = False
        Me.DmsTextBox62.RecordName = "FordVista"
        Me.DmsTextBox62.SelectionStart = CType(0, Object)
        Me.DmsTextBox62.Size = New System.Drawing.Size(122, 20)
        Me.DmsTextBox62.Svmc = 0
        Me.DmsTextBox62.TabIndex = 116
        Me.DmsTextBox62.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox62.Vmc = 0
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Location = New System.Drawing.Point(3, 289)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(81, 13)
        Me.Label63.TabIndex = 113
        Me.Label63.Text = "nedcCo2 Urban"
        '
        'DmsTextBox61
        '
        Me.DmsTextBox61.Amc = 62
        Me.DmsTextBox61.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox61.DmsDataControl = Nothing
        Me.DmsTextBox61.Enabled = False
        Me.DmsTextBox61.IsModified = False
        Me.DmsTextBox61.IsSage = False
        Me.DmsTextBox61.Location = New System.Drawing.Point(108, 289)
        Me.DmsTextBox61.MultiLine = False
        Me.DmsTextBox61.MultiLineSeperator = "ü"
        Me.DmsTextBox61.Name = "DmsTextBox61"
        Me.DmsTextBox61.Password = False
        Me.DmsTextBox61.RecordName = "FordVista"
        Me.DmsTextBox61.SelectionStart = CType(0, Object)
        Me.DmsTextBox61.Size = New System.Drawing.Size(122, 20)
        Me.DmsTextBox61.Svmc = 0
        Me.DmsTextBox61.TabIndex = 114
        Me.DmsTextBox61.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox61.Vmc = 0
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Location = New System.Drawing.Point(3, 250)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(95, 13)
        Me.Label62.TabIndex = 111
        Me.Label62.Text = "nedcCo2 Compass"
        '
        'DmsTextBox60
        '
        Me.DmsTextBox60.Amc = 61
        Me.DmsTextBox60.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox60.DmsDataControl = Nothing
        Me.DmsTextBox60.Enabled = False
        Me.DmsTextBox60.IsModified = False
        Me.DmsTextBox60.IsSage = False
        Me.DmsTextBox60.Location = New System.Drawing.Point(108, 250)
        Me.DmsTextBox60.MultiLine = False
        Me.DmsTextBox60.MultiLineSeperator = "ü"
        Me.DmsTextBox60.Name = "DmsTextBox60"
        Me.DmsTextBox60.Password = False
        Me.DmsTextBox60.RecordName = "FordVista"
        Me.DmsTextBox60.SelectionStart = CType(0, Object)
        Me.DmsTextBox60.Size = New System.Drawing.Size(122, 20)
        Me.DmsTextBox60.Svmc = 0
        Me.DmsTextBox60.TabIndex = 112
        Me.DmsTextBox60.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox60.Vmc = 0
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Location = New System.Drawing.Point(3, 211)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(86, 13)
        Me.Label61.TabIndex = 109
        Me.Label61.Text = "wltpCo2 ExtHigh"
        '
        'DmsTextBox59
        '
        Me.DmsTextBox59.Amc = 60
        Me.DmsTextBox59.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox59.DmsDataControl = Nothing
        Me.DmsTextBox59.Enabled = False
        Me.DmsTextBox59.IsModified = False
        Me.DmsTextBox59.IsSage = False
        Me.DmsTextBox59.Location = New System.Drawing.Point(108, 211)
        Me.DmsTextBox59.MultiLine = False
        Me.DmsTextBox59.MultiLineSeperator = "ü"
        Me.DmsTextBox59.Name = "DmsTextBox59"
        Me.DmsTextBox59.Password = False
        Me.DmsTextBox59.RecordName = "FordVista"
        Me.DmsTextBox59.SelectionStart = CType(0, Object)
        Me.DmsTextBox59.Size = New System.Drawing.Size(122, 20)
        Me.DmsTextBox59.Svmc = 0
        Me.DmsTextBox59.TabIndex = 110
        Me.DmsTextBox59.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox59.Vmc = 0
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Location = New System.Drawing.Point(3, 172)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(70, 13)
        Me.Label60.TabIndex = 107
        Me.Label60.Text = "wltpCo2 High"
        '
        'DmsTextBox58
        '
        Me.DmsTextBox58.Amc = 59
        Me.DmsTextBox58.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox58.DmsDataControl = Nothing
        Me.DmsTextBox58.Enabled = False
        Me.DmsTextBox58.IsModified = False
        Me.DmsTextBox58.IsSage = False
        Me.DmsTextBox58.Location = New System.Drawing.Point(108, 172)
        Me.DmsTextBox58.MultiLine = False
        Me.DmsTextBox58.MultiLineSeperator = "ü"
        Me.DmsTextBox58.Name = "DmsTextBox58"
        Me.DmsTextBox58.Password = False
        Me.DmsTextBox58.RecordName = "FordVista"
        Me.DmsTextBox58.SelectionStart = CType(0, Object)
        Me.DmsTextBox58.Size = New System.Drawing.Size(122, 20)
        Me.DmsTextBox58.Svmc = 0
        Me.DmsTextBox58.TabIndex = 108
        Me.DmsTextBox58.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox58.Vmc = 0
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Location = New System.Drawing.Point(3, 133)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(69, 13)
        Me.Label59.TabIndex = 105
        Me.Label59.Text = "wltpCo2 Med"
        '
        'DmsTextBox57
        '
        Me.DmsTextBox57.Amc = 58
        Me.DmsTextBox57.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox57.DmsDataControl = Nothing
        Me.DmsTextBox57.Enabled = False
        Me.DmsTextBox57.IsModified = False
        Me.DmsTextBox57.IsSage = False
        Me.DmsTextBox57.Location = New System.Drawing.Point(108, 133)
        Me.DmsTextBox57.MultiLine = False
        Me.DmsTextBox57.MultiLineSeperator = "ü"
        Me.DmsTextBox57.Name = "DmsTextBox57"
        Me.DmsTextBox57.Password = False
        Me.DmsTextBox57.RecordName = "FordVista"
        Me.DmsTextBox57.SelectionStart = CType(0, Object)
        Me.DmsTextBox57.Size = New System.Drawing.Size(122, 20)
        Me.DmsTextBox57.Svmc = 0
        Me.DmsTextBox57.TabIndex = 106
        Me.DmsTextBox57.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox57.Vmc = 0
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Location = New System.Drawing.Point(3, 94)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(68, 13)
        Me.Label58.TabIndex = 103
        Me.Label58.Text = "wltpCo2 Low"
        '
        'DmsTextBox56
        '
        Me.DmsTextBox56.Amc = 57
        Me.DmsTextBox56.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox56.DmsDataControl = Nothing
        Me.DmsTextBox56.Enabled = False
        Me.DmsTextBox56.IsModified = False
        Me.DmsTextBox56.IsSage = False
        Me.DmsTextBox56.Location = New System.Drawing.Point(108, 94)
        Me.DmsTextBox56.MultiLine = False
        Me.DmsTextBox56.MultiLineSeperator = "ü"
        Me.DmsTextBox56.Name = "DmsTextBox56"
        Me.DmsTextBox56.Password = False
        Me.DmsTextBox56.RecordName = "FordVista"
        Me.DmsTextBox56.SelectionStart = CType(0, Object)
        Me.DmsTextBox56.Size = New System.Drawing.Size(122, 20)
        Me.DmsTextBox56.Svmc = 0
        Me.DmsTextBox56.TabIndex = 104
        Me.DmsTextBox56.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox56.Vmc = 0
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Location = New System.Drawing.Point(3, 55)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(83, 13)
        Me.Label57.TabIndex = 101
        Me.Label57.Text = "wltpCo2 Overall"
        '
        'DmsTextBox55
        '
        Me.DmsTextBox55.Amc = 56
        Me.DmsTextBox55.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox55.DmsDataControl = Nothing
        Me.DmsTextBox55.Enabled = False
        Me.DmsTextBox55.IsModified = False
        Me.DmsTextBox55.IsSage = False
        Me.DmsTextBox55.Location = New System.Drawing.Point(108, 55)
        Me.DmsTextBox55.MultiLine = False
        Me.DmsTextBox55.MultiLineSeperator = "ü"
        Me.DmsTextBox55.Name = "DmsTextBox55"
        Me.DmsTextBox55.Password = False
        Me.DmsTextBox55.RecordName = "FordVista"
        Me.DmsTextBox55.SelectionStart = CType(0, Object)
        Me.DmsTextBox55.Size = New System.Drawing.Size(122, 20)
        Me.DmsTextBox55.Svmc = 0
        Me.DmsTextBox55.TabIndex = 102
        Me.DmsTextBox55.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox55.Vmc = 0
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Location = New System.Drawing.Point(3, 16)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(99, 13)
        Me.Label56.TabIndex = 99
        Me.Label56.Text = "nedcCo2 Combined"
        '
        'DmsTextBox54
        '
        Me.DmsTextBox54.Amc = 55
        Me.DmsTextBox54.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox54.DmsDataControl = Nothing
        Me.DmsTextBox54.Enabled = False
        Me.DmsTextBox54.IsModified = False
        Me.DmsTextBox54.IsSage = False
        Me.DmsTextBox54.Location = New System.Drawing.Point(108, 16)
        Me.DmsTextBox54.MultiLine = False
        Me.DmsTextBox54.MultiLineSeperator = "ü"
        Me.DmsTextBox54.Name = "DmsTextBox54"
        Me.DmsTextBox54.Password = False
        Me.DmsTextBox54.RecordName = "FordVista"
        Me.DmsTextBox54.SelectionStart = CType(0, Object)
        Me.DmsTextBox54.Size = New System.Drawing.Size(122, 20)
        Me.DmsTextBox54.Svmc = 0
        Me.DmsTextBox54.TabIndex = 100
        Me.DmsTextBox54.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox54.Vmc = 0
        '
        'FordVista
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Label1)
        Me.Name = "FordVista"
        Me.Size = New System.Drawing.Size(849, 625)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
