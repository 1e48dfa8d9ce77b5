Partial Class frmDealOptimiser
    Inherits TalvoTia.frmDmsBase

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As DorleVo.DmsLabel
    Friend WithEvents Label2 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox1 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox2 As DorleVo.DmsTextBox
    Friend WithEvents Label14 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox29 As DorleVo.DmsTextBox
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents DmsTextBox55 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox54 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox53 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox52 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox51 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox50 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox49 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox48 As DorleVo.DmsTextBox
    Friend WithEvents Label66 As DorleVo.DmsLabel
    Friend WithEvents Label65 As DorleVo.DmsLabel
    Friend WithEvents Label64 As DorleVo.DmsLabel
    Friend WithEvents Label63 As DorleVo.DmsLabel
    Friend WithEvents Label62 As DorleVo.DmsLabel
    Friend WithEvents Label61 As DorleVo.DmsLabel
    Friend WithEvents Label60 As DorleVo.DmsLabel
    Friend WithEvents Label59 As DorleVo.DmsLabel
    Friend WithEvents Label58 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox47 As DorleVo.DmsTextBox
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents DmsTextBox46 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox45 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox44 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox43 As DorleVo.DmsTextBox
    Friend WithEvents Label57 As DorleVo.DmsLabel
    Friend WithEvents Label56 As DorleVo.DmsLabel
    Friend WithEvents Label55 As DorleVo.DmsLabel
    Friend WithEvents Label54 As DorleVo.DmsLabel
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents Label25 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox4 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox5 As DorleVo.DmsTextBox
    Friend WithEvents Label24 As DorleVo.DmsLabel
    Friend WithEvents Label71 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox58 As DorleVo.DmsTextBox
    Friend WithEvents Label70 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox57 As DorleVo.DmsTextBox
    Friend WithEvents Label69 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox56 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox42 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox41 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox40 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox39 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox38 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox37 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox36 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox35 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox34 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox33 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox32 As DorleVo.DmsTextBox
    Friend WithEvents Label68 As DorleVo.DmsLabel
    Friend WithEvents Label67 As DorleVo.DmsLabel
    Friend WithEvents Label53 As DorleVo.DmsLabel
    Friend WithEvents Label52 As DorleVo.DmsLabel
    Friend WithEvents Label51 As DorleVo.DmsLabel
    Friend WithEvents Label50 As DorleVo.DmsLabel
    Friend WithEvents Label49 As DorleVo.DmsLabel
    Friend WithEvents Label48 As DorleVo.DmsLabel
    Friend WithEvents Label47 As DorleVo.DmsLabel
    Friend WithEvents Label45 As DorleVo.DmsLabel
    Friend WithEvents Label44 As DorleVo.DmsLabel

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDealOptimiser))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label14 = New DorleVo.DmsLabel()
        Me.DmsTextBox29 = New DorleVo.DmsTextBox()
        Me.Label1 = New DorleVo.DmsLabel()
        Me.Label2 = New DorleVo.DmsLabel()
        Me.DmsTextBox1 = New DorleVo.DmsTextBox()
        Me.DmsTextBox2 = New DorleVo.DmsTextBox()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.DmsTextBox55 = New DorleVo.DmsTextBox()
        Me.DmsTextBox54 = New DorleVo.DmsTextBox()
        Me.DmsTextBox53 = New DorleVo.DmsTextBox()
        Me.DmsTextBox52 = New DorleVo.DmsTextBox()
        Me.DmsTextBox51 = New DorleVo.DmsTextBox()
        Me.DmsTextBox50 = New DorleVo.DmsTextBox()
        Me.DmsTextBox49 = New DorleVo.DmsTextBox()
        Me.DmsTextBox48 = New DorleVo.DmsTextBox()
        Me.Label66 = New DorleVo.DmsLabel()
        Me.Label65 = New DorleVo.DmsLabel()
        Me.Label64 = New DorleVo.DmsLabel()
        Me.Label63 = New DorleVo.DmsLabel()
        Me.Label62 = New DorleVo.DmsLabel()
        Me.Label61 = New DorleVo.DmsLabel()
        Me.Label60 = New DorleVo.DmsLabel()
        Me.Label59 = New DorleVo.DmsLabel()
        Me.Label58 = New DorleVo.DmsLabel()
        Me.DmsTextBox47 = New DorleVo.DmsTextBox()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.DmsTextBox46 = New DorleVo.DmsTextBox()
        Me.DmsTextBox45 = New DorleVo.DmsTextBox()
        Me.DmsTextBox44 = New DorleVo.DmsTextBox()
        Me.DmsTextBox43 = New DorleVo.DmsTextBox()
        Me.Label57 = New DorleVo.DmsLabel()
        Me.Label56 = New DorleVo.DmsLabel()
        Me.Label55 = New DorleVo.DmsLabel()
        Me.Label54 = New DorleVo.DmsLabel()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.Label25 = New DorleVo.DmsLabel()
        Me.DmsTextBox4 = New DorleVo.DmsTextBox()
        Me.DmsTextBox5 = New DorleVo.DmsTextBox()
        Me.Label24 = New DorleVo.DmsLabel()
        Me.Label71 = New DorleVo.DmsLabel()
        Me.DmsTextBox58 = New DorleVo.DmsTextBox()
        Me.Label70 = New DorleVo.DmsLabel()
        Me.DmsTextBox57 = New DorleVo.DmsTextBox()
        Me.Label69 = New DorleVo.DmsLabel()
        Me.DmsTextBox56 = New DorleVo.DmsTextBox()
        Me.DmsTextBox42 = New DorleVo.DmsTextBox()
        Me.DmsTextBox41 = New DorleVo.DmsTextBox()
        Me.DmsTextBox40 = New DorleVo.DmsTextBox()
        Me.DmsTextBox39 = New DorleVo.DmsTextBox()
        Me.DmsTextBox38 = New DorleVo.DmsTextBox()
        Me.DmsTextBox37 = New DorleVo.DmsTextBox()
        Me.DmsTextBox36 = New DorleVo.DmsTextBox()
        Me.DmsTextBox35 = New DorleVo.DmsTextBox()
        Me.DmsTextBox34 = New DorleVo.DmsTextBox()
        Me.DmsTextBox33 = New DorleVo.DmsTextBox()
        Me.DmsTextBox32 = New DorleVo.DmsTextBox()
        Me.Label68 = New DorleVo.DmsLabel()
        Me.Label67 = New DorleVo.DmsLabel()
        Me.Label53 = New DorleVo.DmsLabel()
        Me.Label52 = New DorleVo.DmsLabel()
        Me.Label51 = New DorleVo.DmsLabel()
        Me.Label50 = New DorleVo.DmsLabel()
        Me.Label49 = New DorleVo.DmsLabel()
        Me.Label48 = New DorleVo.DmsLabel()
        Me.Label47 = New DorleVo.DmsLabel()
        Me.Label45 = New DorleVo.DmsLabel()
        Me.Label44 = New DorleVo.DmsLabel()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(0, 584)
        Me.StatusBar1.Size = New System.Drawing.Size(584, 24)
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
        'GroupBox1
        '
        Me.GroupBox1.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.DmsTextBox29)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.DmsTextBox1)
        Me.GroupBox1.Controls.Add(Me.DmsTextBox2)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(560, 88)
        Me.GroupBox1.TabIndex = 54
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Customer and Vehicle"
        '
        'Label14
        '
        Me.Label14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label14.ImageAlign = Nothing
        Me.Label14.Location = New System.Drawing.Point(344, 56)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(78, 13)
        Me.Label14.TabIndex = 16
        Me.Label14.Text = "Quote/Order No"
        Me.Label14.TextAlign = Nothing
        '
        'DmsTextBox29
        '
        Me.DmsTextBox29.Amc = 20
        Me.DmsTextBox29.BackColor = System.Drawing.Color.FromArgb(207, 221, 238)
        Me.DmsTextBox29.Enabled = False
        Me.DmsTextBox29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox29.IsSage = False
        Me.DmsTextBox29.Location = New System.Drawing.Point(448, 56)
        Me.DmsTextBox29.MultiLine = False
        Me.DmsTextBox29.MultiLineSeperator = "ü"
        Me.DmsTextBox29.Name = "DmsTextBox29"
        Me.DmsTextBox29.Password = False
        Me.DmsTextBox29.RecordName = "Deal"
        Me.DmsTextBox29.SelectionStart = 0
        Me.DmsTextBox29.Size = New System.Drawing.Size(88, 24)
        Me.DmsTextBox29.Svmc = 0
        Me.DmsTextBox29.TabIndex = 3
        Me.DmsTextBox29.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox29.Vmc = 0
        '
        'Label1
        '
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.ImageAlign = Nothing
        Me.Label1.Location = New System.Drawing.Point(16, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(76, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Customer Name"
        Me.Label1.TextAlign = Nothing
        '
        'Label2
        '
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label2.ImageAlign = Nothing
        Me.Label2.Location = New System.Drawing.Point(16, 56)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(42, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Stock No"
        Me.Label2.TextAlign = Nothing
        '
        'DmsTextBox1
        '
        Me.DmsTextBox1.Amc = 1
        Me.DmsTextBox1.BackColor = System.Drawing.Color.FromArgb(207, 221, 238)
        Me.DmsTextBox1.Enabled = False
        Me.DmsTextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox1.IsSage = False
        Me.DmsTextBox1.Location = New System.Drawing.Point(224, 24)
        Me.DmsTextBox1.MultiLine = False
        Me.DmsTextBox1.MultiLineSeperator = "ü"
        Me.DmsTextBox1.Name = "DmsTextBox1"
        Me.DmsTextBox1.Password = False
        Me.DmsTextBox1.RecordName = "Deal"
        Me.DmsTextBox1.SelectionStart = 0
        Me.DmsTextBox1.Size = New System.Drawing.Size(312, 24)
        Me.DmsTextBox1.Svmc = 0
        Me.DmsTextBox1.TabIndex = 1
        Me.DmsTextBox1.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox1.Vmc = 0
        '
        'DmsTextBox2
        '
        Me.DmsTextBox2.Amc = 2
        Me.DmsTextBox2.BackColor = System.Drawing.Color.FromArgb(207, 221, 238)
        Me.DmsTextBox2.Enabled = False
        Me.DmsTextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox2.IsSage = False
        Me.DmsTextBox2.Location = New System.Drawing.Point(224, 56)
        Me.DmsTextBox2.MultiLine = False
        Me.DmsTextBox2.MultiLineSeperator = "ü"
        Me.DmsTextBox2.Name = "DmsTextBox2"
        Me.DmsTextBox2.Password = False
        Me.DmsTextBox2.RecordName = "Deal"
        Me.DmsTextBox2.SelectionStart = 0
        Me.DmsTextBox2.Size = New System.Drawing.Size(88, 24)
        Me.DmsTextBox2.Svmc = 0
        Me.DmsTextBox2.TabIndex = 2
        Me.DmsTextBox2.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox2.Vmc = 0
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.DmsTextBox55)
        Me.GroupBox8.Controls.Add(Me.DmsTextBox54)
        Me.GroupBox8.Controls.Add(Me.DmsTextBox53)
        Me.GroupBox8.Controls.Add(Me.DmsTextBox52)
        Me.GroupBox8.Controls.Add(Me.DmsTextBox51)
        Me.GroupBox8.Controls.Add(Me.DmsTextBox50)
        Me.GroupBox8.Controls.Add(Me.DmsTextBox49)
        Me.GroupBox8.Controls.Add(Me.DmsTextBox48)
        Me.GroupBox8.Controls.Add(Me.Label66)
        Me.GroupBox8.Controls.Add(Me.Label65)
        Me.GroupBox8.Controls.Add(Me.Label64)
        Me.GroupBox8.Controls.Add(Me.Label63)
        Me.GroupBox8.Controls.Add(Me.Label62)
        Me.GroupBox8.Controls.Add(Me.Label61)
        Me.GroupBox8.Controls.Add(Me.Label60)
        Me.GroupBox8.Controls.Add(Me.Label59)
        Me.GroupBox8.Controls.Add(Me.Label58)
        Me.GroupBox8.Controls.Add(Me.DmsTextBox47)
        Me.GroupBox8.Location = New System.Drawing.Point(304, 248)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(264, 336)
        Me.GroupBox8.TabIndex = 57
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Part Exchange Sale Evaluation"
        '
        'DmsTextBox55
        '
        Me.DmsTextBox55.Amc = 8
        Me.DmsTextBox55.BackColor = System.Drawing.Color.FromArgb(207, 221, 238)
        Me.DmsTextBox55.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox55.IsSage = False
        Me.DmsTextBox55.Location = New System.Drawing.Point(112, 168)
        Me.DmsTextBox55.MultiLine = False
        Me.DmsTextBox55.MultiLineSeperator = "ü"
        Me.DmsTextBox55.Name = "DmsTextBox55"
        Me.DmsTextBox55.Password = False
        Me.DmsTextBox55.RecordName = "Deal"
        Me.DmsTextBox55.SelectionStart = 0
        Me.DmsTextBox55.Size = New System.Drawing.Size(80, 24)
        Me.DmsTextBox55.Svmc = 0
        Me.DmsTextBox55.TabIndex = 26
        Me.DmsTextBox55.Type = DorleVo.DmsTextBox.DataType.Numeric
        Me.DmsTextBox55.Vmc = 6
        '
        'DmsTextBox54
        '
        Me.DmsTextBox54.Amc = 8
        Me.DmsTextBox54.BackColor = System.Drawing.Color.FromArgb(207, 221, 238)
        Me.DmsTextBox54.Enabled = False
        Me.DmsTextBox54.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox54.IsSage = False
        Me.DmsTextBox54.Location = New System.Drawing.Point(112, 272)
        Me.DmsTextBox54.MultiLine = False
        Me.DmsTextBox54.MultiLineSeperator = "ü"
        Me.DmsTextBox54.Name = "DmsTextBox54"
        Me.DmsTextBox54.Password = False
        Me.DmsTextBox54.RecordName = "Deal"
        Me.DmsTextBox54.SelectionStart = 0
        Me.DmsTextBox54.Size = New System.Drawing.Size(80, 24)
        Me.DmsTextBox54.Svmc = 0
        Me.DmsTextBox54.TabIndex = 28
        Me.DmsTextBox54.Type = DorleVo.DmsTextBox.DataType.Numeric
        Me.DmsTextBox54.Vmc = 13
        '
        'DmsTextBox53
        '
        Me.DmsTextBox53.Amc = 8
        Me.DmsTextBox53.BackColor = System.Drawing.Color.FromArgb(207, 221, 238)
        Me.DmsTextBox53.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox53.IsSage = False
        Me.DmsTextBox53.Location = New System.Drawing.Point(112, 192)
        Me.DmsTextBox53.MultiLine = False
        Me.DmsTextBox53.MultiLineSeperator = "ü"
        Me.DmsTextBox53.Name = "DmsTextBox53"
        Me.DmsTextBox53.Password = False
        Me.DmsTextBox53.RecordName = "Deal"
        Me.DmsTextBox53.SelectionStart = 0
        Me.DmsTextBox53.Size = New System.Drawing.Size(80, 24)
        Me.DmsTextBox53.Svmc = 0
        Me.DmsTextBox53.TabIndex = 27
        Me.DmsTextBox53.Type = DorleVo.DmsTextBox.DataType.Numeric
        Me.DmsTextBox53.Vmc = 6
        '
        'DmsTextBox52
        '
        Me.DmsTextBox52.Amc = 8
        Me.DmsTextBox52.BackColor = System.Drawing.Color.FromArgb(207, 221, 238)
        Me.DmsTextBox52.Enabled = False
        Me.DmsTextBox52.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox52.IsSage = False
        Me.DmsTextBox52.Location = New System.Drawing.Point(112, 144)
        Me.DmsTextBox52.MultiLine = False
        Me.DmsTextBox52.MultiLineSeperator = "ü"
        Me.DmsTextBox52.Name = "DmsTextBox52"
        Me.DmsTextBox52.Password = False
        Me.DmsTextBox52.RecordName = "Deal"
        Me.DmsTextBox52.SelectionStart = 0
        Me.DmsTextBox52.Size = New System.Drawing.Size(80, 24)
        Me.DmsTextBox52.Svmc = 0
        Me.DmsTextBox52.TabIndex = 25
        Me.DmsTextBox52.Type = DorleVo.DmsTextBox.DataType.Numeric
        Me.DmsTextBox52.Vmc = 11
        '
        'DmsTextBox51
        '
        Me.DmsTextBox51.Amc = 8
        Me.DmsTextBox51.BackColor = System.Drawing.Color.FromArgb(207, 221, 238)
        Me.DmsTextBox51.Enabled = False
        Me.DmsTextBox51.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox51.IsSage = False
        Me.DmsTextBox51.Location = New System.Drawing.Point(112, 120)
        Me.DmsTextBox51.MultiLine = False
        Me.DmsTextBox51.MultiLineSeperator = "ü"
        Me.DmsTextBox51.Name = "DmsTextBox51"
        Me.DmsTextBox51.Password = False
        Me.DmsTextBox51.RecordName = "Deal"
        Me.DmsTextBox51.SelectionStart = 0
        Me.DmsTextBox51.Size = New System.Drawing.Size(80, 24)
        Me.DmsTextBox51.Svmc = 0
        Me.DmsTextBox51.TabIndex = 24
        Me.DmsTextBox51.Type = DorleVo.DmsTextBox.DataType.Numeric
        Me.DmsTextBox51.Vmc = 10
        '
        'DmsTextBox50
        '
        Me.DmsTextBox50.Amc = 8
        Me.DmsTextBox50.BackColor = System.Drawing.Color.FromArgb(207, 221, 238)
        Me.DmsTextBox50.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox50.IsSage = False
        Me.DmsTextBox50.Location = New System.Drawing.Point(112, 72)
        Me.DmsTextBox50.MultiLine = False
        Me.DmsTextBox50.MultiLineSeperator = "ü"
        Me.DmsTextBox50.Name = "DmsTextBox50"
        Me.DmsTextBox50.Password = False
        Me.DmsTextBox50.RecordName = "Deal"
        Me.DmsTextBox50.SelectionStart = 0
        Me.DmsTextBox50.Size = New System.Drawing.Size(80, 24)
        Me.DmsTextBox50.Svmc = 0
        Me.DmsTextBox50.TabIndex = 22
        Me.DmsTextBox50.Type = DorleVo.DmsTextBox.DataType.Numeric
        Me.DmsTextBox50.Vmc = 9
        '
        'DmsTextBox49
        '
        Me.DmsTextBox49.Amc = 8
        Me.DmsTextBox49.BackColor = System.Drawing.Color.FromArgb(207, 221, 238)
        Me.DmsTextBox49.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox49.IsSage = False
        Me.DmsTextBox49.Location = New System.Drawing.Point(112, 48)
        Me.DmsTextBox49.MultiLine = False
        Me.DmsTextBox49.MultiLineSeperator = "ü"
        Me.DmsTextBox49.Name = "DmsTextBox49"
        Me.DmsTextBox49.Password = False
        Me.DmsTextBox49.RecordName = "Deal"
        Me.DmsTextBox49.SelectionStart = 0
        Me.DmsTextBox49.Size = New System.Drawing.Size(80, 24)
        Me.DmsTextBox49.Svmc = 0
        Me.DmsTextBox49.TabIndex = 21
        Me.DmsTextBox49.Type = DorleVo.DmsTextBox.DataType.Numeric
        Me.DmsTextBox49.Vmc = 8
        '
        'DmsTextBox48
        '
        Me.DmsTextBox48.Amc = 8
        Me.DmsTextBox48.BackColor = System.Drawing.Color.FromArgb(207, 221, 238)
        Me.DmsTextBox48.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox48.IsSage = False
        Me.DmsTextBox48.Location = New System.Drawing.Point(112, 96)
        Me.DmsTextBox48.MultiLine = False
        Me.DmsTextBox48.MultiLineSeperator = "ü"
        Me.DmsTextBox48.Name = "DmsTextBox48"
        Me.DmsTextBox48.Password = False
        Me.DmsTextBox48.RecordName = "Deal"
        Me.DmsTextBox48.SelectionStart = 0
        Me.DmsTextBox48.Size = New System.Drawing.Size(80, 24)
        Me.DmsTextBox48.Svmc = 0
        Me.DmsTextBox48.TabIndex = 23
        Me.DmsTextBox48.Type = DorleVo.DmsTextBox.DataType.Numeric
        Me.DmsTextBox48.Vmc = 5
        '
        'Label66
        '
        Me.Label66.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.Appearance.Options.UseFont = True
        Me.Label66.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label66.ImageAlign = Nothing
        Me.Label66.Location = New System.Drawing.Point(8, 272)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(93, 13)
        Me.Label66.TabIndex = 10
        Me.Label66.Text = "Retained Margin"
        Me.Label66.TextAlign = "TopRight"
        '
        'Label65
        '
        Me.Label65.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label65.ImageAlign = Nothing
        Me.Label65.Location = New System.Drawing.Point(8, 192)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(70, 13)
        Me.Label65.TabIndex = 9
        Me.Label65.Text = "Reconditioning"
        Me.Label65.TextAlign = "TopRight"
        '
        'Label64
        '
        Me.Label64.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label64.ImageAlign = Nothing
        Me.Label64.Location = New System.Drawing.Point(8, 168)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(17, 13)
        Me.Label64.TabIndex = 8
        Me.Label64.Text = "PDI"
        Me.Label64.TextAlign = "TopRight"
        '
        'Label63
        '
        Me.Label63.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label63.ImageAlign = Nothing
        Me.Label63.Location = New System.Drawing.Point(8, 144)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(43, 13)
        Me.Label63.TabIndex = 7
        Me.Label63.Text = "Less VAT"
        Me.Label63.TextAlign = "TopRight"
        '
        'Label62
        '
        Me.Label62.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label62.ImageAlign = Nothing
        Me.Label62.Location = New System.Drawing.Point(8, 120)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(32, 13)
        Me.Label62.TabIndex = 6
        Me.Label62.Text = "Margin"
        Me.Label62.TextAlign = "TopRight"
        '
        'Label61
        '
        Me.Label61.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label61.ImageAlign = Nothing
        Me.Label61.Location = New System.Drawing.Point(8, 96)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(28, 13)
        Me.Label61.TabIndex = 5
        Me.Label61.Text = "S.I.V."
        Me.Label61.TextAlign = "TopRight"
        '
        'Label60
        '
        Me.Label60.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label60.ImageAlign = Nothing
        Me.Label60.Location = New System.Drawing.Point(8, 72)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(46, 13)
        Me.Label60.TabIndex = 4
        Me.Label60.Text = "Sale Price"
        Me.Label60.TextAlign = "TopRight"
        '
        'Label59
        '
        Me.Label59.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label59.ImageAlign = Nothing
        Me.Label59.Location = New System.Drawing.Point(8, 48)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(41, 13)
        Me.Label59.TabIndex = 3
        Me.Label59.Text = "Discount"
        Me.Label59.TextAlign = "TopRight"
        '
        'Label58
        '
        Me.Label58.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label58.ImageAlign = Nothing
        Me.Label58.Location = New System.Drawing.Point(8, 24)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(42, 13)
        Me.Label58.TabIndex = 2
        Me.Label58.Text = "List Price"
        Me.Label58.TextAlign = "TopRight"
        '
        'DmsTextBox47
        '
        Me.DmsTextBox47.Amc = 8
        Me.DmsTextBox47.BackColor = System.Drawing.Color.FromArgb(207, 221, 238)
        Me.DmsTextBox47.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox47.IsSage = False
        Me.DmsTextBox47.Location = New System.Drawing.Point(112, 24)
        Me.DmsTextBox47.MultiLine = False
        Me.DmsTextBox47.MultiLineSeperator = "ü"
        Me.DmsTextBox47.Name = "DmsTextBox47"
        Me.DmsTextBox47.Password = False
        Me.DmsTextBox47.RecordName = "Deal"
        Me.DmsTextBox47.SelectionStart = 0
        Me.DmsTextBox47.Size = New System.Drawing.Size(80, 24)
        Me.DmsTextBox47.Svmc = 0
        Me.DmsTextBox47.TabIndex = 20
        Me.DmsTextBox47.Type = DorleVo.DmsTextBox.DataType.Numeric
        Me.DmsTextBox47.Vmc = 7
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.DmsTextBox46)
        Me.GroupBox7.Controls.Add(Me.DmsTextBox45)
        Me.GroupBox7.Controls.Add(Me.DmsTextBox44)
        Me.GroupBox7.Controls.Add(Me.DmsTextBox43)
        Me.GroupBox7.Controls.Add(Me.Label57)
        Me.GroupBox7.Controls.Add(Me.Label56)
        Me.GroupBox7.Controls.Add(Me.Label55)
        Me.GroupBox7.Controls.Add(Me.Label54)
        Me.GroupBox7.Location = New System.Drawing.Point(304, 104)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(264, 136)
        Me.GroupBox7.TabIndex = 56
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Part Exchange"
        '
        'DmsTextBox46
        '
        Me.DmsTextBox46.Amc = 8
        Me.DmsTextBox46.BackColor = System.Drawing.Color.FromArgb(207, 221, 238)
        Me.DmsTextBox46.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox46.IsSage = False
        Me.DmsTextBox46.Location = New System.Drawing.Point(112, 72)
        Me.DmsTextBox46.MultiLine = False
        Me.DmsTextBox46.MultiLineSeperator = "ü"
        Me.DmsTextBox46.Name = "DmsTextBox46"
        Me.DmsTextBox46.Password = False
        Me.DmsTextBox46.RecordName = "Deal"
        Me.DmsTextBox46.SelectionStart = 0
        Me.DmsTextBox46.Size = New System.Drawing.Size(80, 24)
        Me.DmsTextBox46.Svmc = 0
        Me.DmsTextBox46.TabIndex = 18
        Me.DmsTextBox46.Type = DorleVo.DmsTextBox.DataType.Numeric
        Me.DmsTextBox46.Vmc = 5
        '
        'DmsTextBox45
        '
        Me.DmsTextBox45.Amc = 8
        Me.DmsTextBox45.BackColor = System.Drawing.Color.FromArgb(207, 221, 238)
        Me.DmsTextBox45.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox45.IsSage = False
        Me.DmsTextBox45.Location = New System.Drawing.Point(112, 96)
        Me.DmsTextBox45.MultiLine = False
        Me.DmsTextBox45.MultiLineSeperator = "ü"
        Me.DmsTextBox45.Name = "DmsTextBox45"
        Me.DmsTextBox45.Password = False
        Me.DmsTextBox45.RecordName = "Deal"
        Me.DmsTextBox45.SelectionStart = 0
        Me.DmsTextBox45.Size = New System.Drawing.Size(80, 24)
        Me.DmsTextBox45.Svmc = 0
        Me.DmsTextBox45.TabIndex = 19
        Me.DmsTextBox45.Type = DorleVo.DmsTextBox.DataType.Numeric
        Me.DmsTextBox45.Vmc = 6
        '
        'DmsTextBox44
        '
        Me.DmsTextBox44.Amc = 8
        Me.DmsTextBox44.BackColor = System.Drawing.Color.FromArgb(207, 221, 238)
        Me.DmsTextBox44.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox44.IsSage = False
        Me.DmsTextBox44.Location = New System.Drawing.Point(112, 48)
        Me.DmsTextBox44.MultiLine = False
        Me.DmsTextBox44.MultiLineSeperator = "ü"
        Me.DmsTextBox44.Name = "DmsTextBox44"
        Me.DmsTextBox44.Password = False
        Me.DmsTextBox44.RecordName = "Deal"
        Me.DmsTextBox44.SelectionStart = 0
        Me.DmsTextBox44.Size = New System.Drawing.Size(80, 24)
        Me.DmsTextBox44.Svmc = 0
        Me.DmsTextBox44.TabIndex = 17
        Me.DmsTextBox44.Type = DorleVo.DmsTextBox.DataType.Numeric
        Me.DmsTextBox44.Vmc = 4
        '
        'DmsTextBox43
        '
        Me.DmsTextBox43.Amc = 8
        Me.DmsTextBox43.BackColor = System.Drawing.Color.FromArgb(207, 221, 238)
        Me.DmsTextBox43.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox43.IsSage = False
        Me.DmsTextBox43.Location = New System.Drawing.Point(112, 24)
        Me.DmsTextBox43.MultiLine = False
        Me.DmsTextBox43.MultiLineSeperator = "ü"
        Me.DmsTextBox43.Name = "DmsTextBox43"
        Me.DmsTextBox43.Password = False
        Me.DmsTextBox43.RecordName = "Deal"
        Me.DmsTextBox43.SelectionStart = 0
        Me.DmsTextBox43.Size = New System.Drawing.Size(80, 24)
        Me.DmsTextBox43.Svmc = 0
        Me.DmsTextBox43.TabIndex = 16
        Me.DmsTextBox43.Type = DorleVo.DmsTextBox.DataType.Numeric
        Me.DmsTextBox43.Vmc = 3
        '
        'Label57
        '
        Me.Label57.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label57.ImageAlign = Nothing
        Me.Label57.Location = New System.Drawing.Point(8, 96)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(86, 13)
        Me.Label57.TabIndex = 4
        Me.Label57.Text = "Recondition Costs"
        Me.Label57.TextAlign = "TopRight"
        '
        'Label56
        '
        Me.Label56.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label56.ImageAlign = Nothing
        Me.Label56.Location = New System.Drawing.Point(8, 72)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(24, 13)
        Me.Label56.TabIndex = 3
        Me.Label56.Text = "S.I.V"
        Me.Label56.TextAlign = "TopRight"
        '
        'Label55
        '
        Me.Label55.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label55.ImageAlign = Nothing
        Me.Label55.Location = New System.Drawing.Point(8, 48)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(71, 13)
        Me.Label55.TabIndex = 2
        Me.Label55.Text = "Overallowance"
        Me.Label55.TextAlign = "TopRight"
        '
        'Label54
        '
        Me.Label54.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label54.ImageAlign = Nothing
        Me.Label54.Location = New System.Drawing.Point(8, 24)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(63, 13)
        Me.Label54.TabIndex = 1
        Me.Label54.Text = "PX Allowance"
        Me.Label54.TextAlign = "TopRight"
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Label25)
        Me.GroupBox6.Controls.Add(Me.DmsTextBox4)
        Me.GroupBox6.Controls.Add(Me.DmsTextBox5)
        Me.GroupBox6.Controls.Add(Me.Label24)
        Me.GroupBox6.Controls.Add(Me.Label71)
        Me.GroupBox6.Controls.Add(Me.DmsTextBox58)
        Me.GroupBox6.Controls.Add(Me.Label70)
        Me.GroupBox6.Controls.Add(Me.DmsTextBox57)
        Me.GroupBox6.Controls.Add(Me.Label69)
        Me.GroupBox6.Controls.Add(Me.DmsTextBox56)
        Me.GroupBox6.Controls.Add(Me.DmsTextBox42)
        Me.GroupBox6.Controls.Add(Me.DmsTextBox41)
        Me.GroupBox6.Controls.Add(Me.DmsTextBox40)
        Me.GroupBox6.Controls.Add(Me.DmsTextBox39)
        Me.GroupBox6.Controls.Add(Me.DmsTextBox38)
        Me.GroupBox6.Controls.Add(Me.DmsTextBox37)
        Me.GroupBox6.Controls.Add(Me.DmsTextBox36)
        Me.GroupBox6.Controls.Add(Me.DmsTextBox35)
        Me.GroupBox6.Controls.Add(Me.DmsTextBox34)
        Me.GroupBox6.Controls.Add(Me.DmsTextBox33)
        Me.GroupBox6.Controls.Add(Me.DmsTextBox32)
        Me.GroupBox6.Controls.Add(Me.Label68)
        Me.GroupBox6.Controls.Add(Me.Label67)
        Me.GroupBox6.Controls.Add(Me.Label53)
        Me.GroupBox6.Controls.Add(Me.Label52)
        Me.GroupBox6.Controls.Add(Me.Label51)
        Me.GroupBox6.Controls.Add(Me.Label50)
        Me.GroupBox6.Controls.Add(Me.Label49)
        Me.GroupBox6.Controls.Add(Me.Label48)
        Me.GroupBox6.Controls.Add(Me.Label47)
        Me.GroupBox6.Controls.Add(Me.Label45)
        Me.GroupBox6.Controls.Add(Me.Label44)
        Me.GroupBox6.Location = New System.Drawing.Point(8, 104)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(288, 480)
        Me.GroupBox6.TabIndex = 55
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Main Deal"
        '
        'Label25
        '
        Me.Label25.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label25.ImageAlign = Nothing
        Me.Label25.Location = New System.Drawing.Point(252, 312)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(11, 13)
        Me.Label25.TabIndex = 66
        Me.Label25.Text = "%"
        Me.Label25.TextAlign = "TopRight"
        '
        'DmsTextBox4
        '
        Me.DmsTextBox4.Amc = 18
        Me.DmsTextBox4.BackColor = System.Drawing.Color.FromArgb(207, 221, 238)
        Me.DmsTextBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox4.IsSage = False
        Me.DmsTextBox4.Location = New System.Drawing.Point(212, 312)
        Me.DmsTextBox4.MultiLine = False
        Me.DmsTextBox4.MultiLineSeperator = "ü"
        Me.DmsTextBox4.Name = "DmsTextBox4"
        Me.DmsTextBox4.Password = False
        Me.DmsTextBox4.RecordName = "Deal"
        Me.DmsTextBox4.SelectionStart = 0
        Me.DmsTextBox4.Size = New System.Drawing.Size(40, 24)
        Me.DmsTextBox4.Svmc = 0
        Me.DmsTextBox4.TabIndex = 65
        Me.DmsTextBox4.Type = DorleVo.DmsTextBox.DataType.Numeric
        Me.DmsTextBox4.Vmc = 4
        '
        'DmsTextBox5
        '
        Me.DmsTextBox5.Amc = 13
        Me.DmsTextBox5.BackColor = System.Drawing.Color.FromArgb(207, 221, 238)
        Me.DmsTextBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox5.IsSage = False
        Me.DmsTextBox5.Location = New System.Drawing.Point(124, 312)
        Me.DmsTextBox5.MultiLine = False
        Me.DmsTextBox5.MultiLineSeperator = "ü"
        Me.DmsTextBox5.Name = "DmsTextBox5"
        Me.DmsTextBox5.Password = False
        Me.DmsTextBox5.RecordName = "Deal"
        Me.DmsTextBox5.SelectionStart = 0
        Me.DmsTextBox5.Size = New System.Drawing.Size(80, 24)
        Me.DmsTextBox5.Svmc = 0
        Me.DmsTextBox5.TabIndex = 13
        Me.DmsTextBox5.Type = DorleVo.DmsTextBox.DataType.Numeric
        Me.DmsTextBox5.Vmc = 8
        '
        'Label24
        '
        Me.Label24.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Appearance.Options.UseFont = True
        Me.Label24.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label24.ImageAlign = Nothing
        Me.Label24.Location = New System.Drawing.Point(12, 312)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(93, 13)
        Me.Label24.TabIndex = 63
        Me.Label24.Text = "Margin before F&I"
        Me.Label24.TextAlign = "TopRight"
        '
        'Label71
        '
        Me.Label71.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label71.ImageAlign = Nothing
        Me.Label71.Location = New System.Drawing.Point(260, 416)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(11, 13)
        Me.Label71.TabIndex = 61
        Me.Label71.Text = "%"
        Me.Label71.TextAlign = "TopRight"
        '
        'DmsTextBox58
        '
        Me.DmsTextBox58.Amc = 18
        Me.DmsTextBox58.BackColor = System.Drawing.Color.FromArgb(207, 221, 238)
        Me.DmsTextBox58.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox58.IsSage = False
        Me.DmsTextBox58.Location = New System.Drawing.Point(220, 416)
        Me.DmsTextBox58.MultiLine = False
        Me.DmsTextBox58.MultiLineSeperator = "ü"
        Me.DmsTextBox58.Name = "DmsTextBox58"
        Me.DmsTextBox58.Password = False
        Me.DmsTextBox58.RecordName = "Deal"
        Me.DmsTextBox58.SelectionStart = 0
        Me.DmsTextBox58.Size = New System.Drawing.Size(40, 24)
        Me.DmsTextBox58.Svmc = 0
        Me.DmsTextBox58.TabIndex = 60
        Me.DmsTextBox58.Type = DorleVo.DmsTextBox.DataType.Numeric
        Me.DmsTextBox58.Vmc = 3
        '
        'Label70
        '
        Me.Label70.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label70.ImageAlign = Nothing
        Me.Label70.Location = New System.Drawing.Point(252, 240)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(11, 13)
        Me.Label70.TabIndex = 59
        Me.Label70.Text = "%"
        Me.Label70.TextAlign = "TopRight"
        '
        'DmsTextBox57
        '
        Me.DmsTextBox57.Amc = 18
        Me.DmsTextBox57.BackColor = System.Drawing.Color.FromArgb(207, 221, 238)
        Me.DmsTextBox57.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox57.IsSage = False
        Me.DmsTextBox57.Location = New System.Drawing.Point(212, 240)
        Me.DmsTextBox57.MultiLine = False
        Me.DmsTextBox57.MultiLineSeperator = "ü"
        Me.DmsTextBox57.Name = "DmsTextBox57"
        Me.DmsTextBox57.Password = False
        Me.DmsTextBox57.RecordName = "Deal"
        Me.DmsTextBox57.SelectionStart = 0
        Me.DmsTextBox57.Size = New System.Drawing.Size(40, 24)
        Me.DmsTextBox57.Svmc = 0
        Me.DmsTextBox57.TabIndex = 58
        Me.DmsTextBox57.Type = DorleVo.DmsTextBox.DataType.Numeric
        Me.DmsTextBox57.Vmc = 2
        '
        'Label69
        '
        Me.Label69.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label69.ImageAlign = Nothing
        Me.Label69.Location = New System.Drawing.Point(252, 216)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(11, 13)
        Me.Label69.TabIndex = 57
        Me.Label69.Text = "%"
        Me.Label69.TextAlign = "TopRight"
        '
        'DmsTextBox56
        '
        Me.DmsTextBox56.Amc = 18
        Me.DmsTextBox56.BackColor = System.Drawing.Color.FromArgb(207, 221, 238)
        Me.DmsTextBox56.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox56.IsSage = False
        Me.DmsTextBox56.Location = New System.Drawing.Point(212, 216)
        Me.DmsTextBox56.MultiLine = False
        Me.DmsTextBox56.MultiLineSeperator = "ü"
        Me.DmsTextBox56.Name = "DmsTextBox56"
        Me.DmsTextBox56.Password = False
        Me.DmsTextBox56.RecordName = "Deal"
        Me.DmsTextBox56.SelectionStart = 0
        Me.DmsTextBox56.Size = New System.Drawing.Size(40, 24)
        Me.DmsTextBox56.Svmc = 0
        Me.DmsTextBox56.TabIndex = 56
        Me.DmsTextBox56.Type = DorleVo.DmsTextBox.DataType.Numeric
        Me.DmsTextBox56.Vmc = 1
        '
        'DmsTextBox42
        '
        Me.DmsTextBox42.Amc = 13
        Me.DmsTextBox42.BackColor = System.Drawing.Color.FromArgb(207, 221, 238)
        Me.DmsTextBox42.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox42.IsSage = False
        Me.DmsTextBox42.Location = New System.Drawing.Point(124, 240)
        Me.DmsTextBox42.MultiLine = False
        Me.DmsTextBox42.MultiLineSeperator = "ü"
        Me.DmsTextBox42.Name = "DmsTextBox42"
        Me.DmsTextBox42.Password = False
        Me.DmsTextBox42.RecordName = "Deal"
        Me.DmsTextBox42.SelectionStart = 0
        Me.DmsTextBox42.Size = New System.Drawing.Size(80, 24)
        Me.DmsTextBox42.Svmc = 0
        Me.DmsTextBox42.TabIndex = 11
        Me.DmsTextBox42.Type = DorleVo.DmsTextBox.DataType.Numeric
        Me.DmsTextBox42.Vmc = 7
        '
        'DmsTextBox41
        '
        Me.DmsTextBox41.Amc = 13
        Me.DmsTextBox41.BackColor = System.Drawing.Color.FromArgb(207, 221, 238)
        Me.DmsTextBox41.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox41.IsSage = False
        Me.DmsTextBox41.Location = New System.Drawing.Point(124, 216)
        Me.DmsTextBox41.MultiLine = False
        Me.DmsTextBox41.MultiLineSeperator = "ü"
        Me.DmsTextBox41.Name = "DmsTextBox41"
        Me.DmsTextBox41.Password = False
        Me.DmsTextBox41.RecordName = "Deal"
        Me.DmsTextBox41.SelectionStart = 0
        Me.DmsTextBox41.Size = New System.Drawing.Size(80, 24)
        Me.DmsTextBox41.Svmc = 0
        Me.DmsTextBox41.TabIndex = 10
        Me.DmsTextBox41.Type = DorleVo.DmsTextBox.DataType.Numeric
        Me.DmsTextBox41.Vmc = 6
        '
        'DmsTextBox40
        '
        Me.DmsTextBox40.Amc = 13
        Me.DmsTextBox40.BackColor = System.Drawing.Color.FromArgb(207, 221, 238)
        Me.DmsTextBox40.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox40.IsSage = False
        Me.DmsTextBox40.Location = New System.Drawing.Point(124, 416)
        Me.DmsTextBox40.MultiLine = False
        Me.DmsTextBox40.MultiLineSeperator = "ü"
        Me.DmsTextBox40.Name = "DmsTextBox40"
        Me.DmsTextBox40.Password = False
        Me.DmsTextBox40.RecordName = "Deal"
        Me.DmsTextBox40.SelectionStart = 0
        Me.DmsTextBox40.Size = New System.Drawing.Size(80, 24)
        Me.DmsTextBox40.Svmc = 0
        Me.DmsTextBox40.TabIndex = 15
        Me.DmsTextBox40.Type = DorleVo.DmsTextBox.DataType.Numeric
        Me.DmsTextBox40.Vmc = 3
        '
        'DmsTextBox39
        '
        Me.DmsTextBox39.Amc = 16
        Me.DmsTextBox39.BackColor = System.Drawing.Color.FromArgb(207, 221, 238)
        Me.DmsTextBox39.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox39.IsSage = False
        Me.DmsTextBox39.Location = New System.Drawing.Point(124, 376)
        Me.DmsTextBox39.MultiLine = False
        Me.DmsTextBox39.MultiLineSeperator = "ü"
        Me.DmsTextBox39.Name = "DmsTextBox39"
        Me.DmsTextBox39.Password = False
        Me.DmsTextBox39.RecordName = "Deal"
        Me.DmsTextBox39.SelectionStart = 0
        Me.DmsTextBox39.Size = New System.Drawing.Size(80, 24)
        Me.DmsTextBox39.Svmc = 0
        Me.DmsTextBox39.TabIndex = 14
        Me.DmsTextBox39.Type = DorleVo.DmsTextBox.DataType.Numeric
        Me.DmsTextBox39.Vmc = 1
        '
        'DmsTextBox38
        '
        Me.DmsTextBox38.Amc = 12
        Me.DmsTextBox38.BackColor = System.Drawing.Color.FromArgb(207, 221, 238)
        Me.DmsTextBox38.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox38.IsSage = False
        Me.DmsTextBox38.Location = New System.Drawing.Point(124, 184)
        Me.DmsTextBox38.MultiLine = False
        Me.DmsTextBox38.MultiLineSeperator = "ü"
        Me.DmsTextBox38.Name = "DmsTextBox38"
        Me.DmsTextBox38.Password = False
        Me.DmsTextBox38.RecordName = "Deal"
        Me.DmsTextBox38.SelectionStart = 0
        Me.DmsTextBox38.Size = New System.Drawing.Size(80, 24)
        Me.DmsTextBox38.Svmc = 0
        Me.DmsTextBox38.TabIndex = 9
        Me.DmsTextBox38.Type = DorleVo.DmsTextBox.DataType.Numeric
        Me.DmsTextBox38.Vmc = 3
        '
        'DmsTextBox37
        '
        Me.DmsTextBox37.Amc = 11
        Me.DmsTextBox37.BackColor = System.Drawing.Color.FromArgb(207, 221, 238)
        Me.DmsTextBox37.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox37.IsSage = False
        Me.DmsTextBox37.Location = New System.Drawing.Point(124, 160)
        Me.DmsTextBox37.MultiLine = False
        Me.DmsTextBox37.MultiLineSeperator = "ü"
        Me.DmsTextBox37.Name = "DmsTextBox37"
        Me.DmsTextBox37.Password = False
        Me.DmsTextBox37.RecordName = "Deal"
        Me.DmsTextBox37.SelectionStart = 0
        Me.DmsTextBox37.Size = New System.Drawing.Size(80, 24)
        Me.DmsTextBox37.Svmc = 0
        Me.DmsTextBox37.TabIndex = 8
        Me.DmsTextBox37.Type = DorleVo.DmsTextBox.DataType.Numeric
        Me.DmsTextBox37.Vmc = 3
        '
        'DmsTextBox36
        '
        Me.DmsTextBox36.Amc = 8
        Me.DmsTextBox36.BackColor = System.Drawing.Color.FromArgb(207, 221, 238)
        Me.DmsTextBox36.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox36.IsSage = False
        Me.DmsTextBox36.Location = New System.Drawing.Point(124, 280)
        Me.DmsTextBox36.MultiLine = False
        Me.DmsTextBox36.MultiLineSeperator = "ü"
        Me.DmsTextBox36.Name = "DmsTextBox36"
        Me.DmsTextBox36.Password = False
        Me.DmsTextBox36.RecordName = "Deal"
        Me.DmsTextBox36.SelectionStart = 0
        Me.DmsTextBox36.Size = New System.Drawing.Size(80, 24)
        Me.DmsTextBox36.Svmc = 0
        Me.DmsTextBox36.TabIndex = 12
        Me.DmsTextBox36.Type = DorleVo.DmsTextBox.DataType.Numeric
        Me.DmsTextBox36.Vmc = 4
        '
        'DmsTextBox35
        '
        Me.DmsTextBox35.Amc = 15
        Me.DmsTextBox35.BackColor = System.Drawing.Color.FromArgb(207, 221, 238)
        Me.DmsTextBox35.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox35.IsSage = False
        Me.DmsTextBox35.Location = New System.Drawing.Point(124, 128)
        Me.DmsTextBox35.MultiLine = False
        Me.DmsTextBox35.MultiLineSeperator = "ü"
        Me.DmsTextBox35.Name = "DmsTextBox35"
        Me.DmsTextBox35.Password = False
        Me.DmsTextBox35.RecordName = "Deal"
        Me.DmsTextBox35.SelectionStart = 0
        Me.DmsTextBox35.Size = New System.Drawing.Size(80, 24)
        Me.DmsTextBox35.Svmc = 0
        Me.DmsTextBox35.TabIndex = 7
        Me.DmsTextBox35.Type = DorleVo.DmsTextBox.DataType.Numeric
        Me.DmsTextBox35.Vmc = 3
        '
        'DmsTextBox34
        '
        Me.DmsTextBox34.Amc = 9
        Me.DmsTextBox34.BackColor = System.Drawing.Color.FromArgb(207, 221, 238)
        Me.DmsTextBox34.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox34.IsSage = False
        Me.DmsTextBox34.Location = New System.Drawing.Point(124, 96)
        Me.DmsTextBox34.MultiLine = False
        Me.DmsTextBox34.MultiLineSeperator = "ü"
        Me.DmsTextBox34.Name = "DmsTextBox34"
        Me.DmsTextBox34.Password = False
        Me.DmsTextBox34.RecordName = "Deal"
        Me.DmsTextBox34.SelectionStart = 0
        Me.DmsTextBox34.Size = New System.Drawing.Size(80, 24)
        Me.DmsTextBox34.Svmc = 0
        Me.DmsTextBox34.TabIndex = 6
        Me.DmsTextBox34.Type = DorleVo.DmsTextBox.DataType.Numeric
        Me.DmsTextBox34.Vmc = 3
        '
        'DmsTextBox33
        '
        Me.DmsTextBox33.Amc = 7
        Me.DmsTextBox33.BackColor = System.Drawing.Color.FromArgb(207, 221, 238)
        Me.DmsTextBox33.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox33.IsSage = False
        Me.DmsTextBox33.Location = New System.Drawing.Point(124, 64)
        Me.DmsTextBox33.MultiLine = False
        Me.DmsTextBox33.MultiLineSeperator = "ü"
        Me.DmsTextBox33.Name = "DmsTextBox33"
        Me.DmsTextBox33.Password = False
        Me.DmsTextBox33.RecordName = "Deal"
        Me.DmsTextBox33.SelectionStart = 0
        Me.DmsTextBox33.Size = New System.Drawing.Size(80, 24)
        Me.DmsTextBox33.Svmc = 0
        Me.DmsTextBox33.TabIndex = 5
        Me.DmsTextBox33.Type = DorleVo.DmsTextBox.DataType.Numeric
        Me.DmsTextBox33.Vmc = 3
        '
        'DmsTextBox32
        '
        Me.DmsTextBox32.Amc = 6
        Me.DmsTextBox32.BackColor = System.Drawing.Color.FromArgb(207, 221, 238)
        Me.DmsTextBox32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox32.IsSage = False
        Me.DmsTextBox32.Location = New System.Drawing.Point(124, 40)
        Me.DmsTextBox32.MultiLine = False
        Me.DmsTextBox32.MultiLineSeperator = "ü"
        Me.DmsTextBox32.Name = "DmsTextBox32"
        Me.DmsTextBox32.Password = False
        Me.DmsTextBox32.RecordName = "Deal"
        Me.DmsTextBox32.SelectionStart = 0
        Me.DmsTextBox32.Size = New System.Drawing.Size(80, 24)
        Me.DmsTextBox32.Svmc = 0
        Me.DmsTextBox32.TabIndex = 4
        Me.DmsTextBox32.Type = DorleVo.DmsTextBox.DataType.Numeric
        Me.DmsTextBox32.Vmc = 3
        '
        'Label68
        '
        Me.Label68.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.Appearance.Options.UseFont = True
        Me.Label68.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label68.ImageAlign = Nothing
        Me.Label68.Location = New System.Drawing.Point(12, 240)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(110, 13)
        Me.Label68.TabIndex = 44
        Me.Label68.Text = "Accessories Margin"
        Me.Label68.TextAlign = "TopRight"
        '
        'Label67
        '
        Me.Label67.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label67.ImageAlign = Nothing
        Me.Label67.Location = New System.Drawing.Point(36, 64)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(56, 13)
        Me.Label67.TabIndex = 43
        Me.Label67.Text = "Accessories"
        Me.Label67.TextAlign = "TopRight"
        '
        'Label53
        '
        Me.Label53.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label53.ImageAlign = Nothing
        Me.Label53.Location = New System.Drawing.Point(20, 376)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(68, 13)
        Me.Label53.TabIndex = 42
        Me.Label53.Text = "F&I Commission"
        Me.Label53.TextAlign = "TopRight"
        '
        'Label52
        '
        Me.Label52.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.Appearance.Options.UseFont = True
        Me.Label52.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label52.ImageAlign = Nothing
        Me.Label52.Location = New System.Drawing.Point(20, 416)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(93, 13)
        Me.Label52.TabIndex = 41
        Me.Label52.Text = "Retained Margin"
        Me.Label52.TextAlign = "TopRight"
        '
        'Label51
        '
        Me.Label51.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label51.ImageAlign = Nothing
        Me.Label51.Location = New System.Drawing.Point(20, 184)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(47, 13)
        Me.Label51.TabIndex = 40
        Me.Label51.Text = "Transport"
        Me.Label51.TextAlign = "TopRight"
        '
        'Label50
        '
        Me.Label50.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label50.ImageAlign = Nothing
        Me.Label50.Location = New System.Drawing.Point(20, 280)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(86, 13)
        Me.Label50.TabIndex = 39
        Me.Label50.Text = "Px Overallowance"
        Me.Label50.TextAlign = "TopRight"
        '
        'Label49
        '
        Me.Label49.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label49.ImageAlign = Nothing
        Me.Label49.Location = New System.Drawing.Point(28, 160)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(78, 13)
        Me.Label49.TabIndex = 38
        Me.Label49.Text = "Workshop Costs"
        Me.Label49.TextAlign = "TopRight"
        '
        'Label48
        '
        Me.Label48.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label48.ImageAlign = Nothing
        Me.Label48.Location = New System.Drawing.Point(20, 128)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(40, 13)
        Me.Label48.TabIndex = 37
        Me.Label48.Text = "Less Vat"
        Me.Label48.TextAlign = "TopRight"
        '
        'Label47
        '
        Me.Label47.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.Appearance.Options.UseFont = True
        Me.Label47.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label47.ImageAlign = Nothing
        Me.Label47.Location = New System.Drawing.Point(20, 96)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(58, 13)
        Me.Label47.TabIndex = 36
        Me.Label47.Text = "Sale Price"
        Me.Label47.TextAlign = "TopRight"
        '
        'Label45
        '
        Me.Label45.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.Appearance.Options.UseFont = True
        Me.Label45.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label45.ImageAlign = Nothing
        Me.Label45.Location = New System.Drawing.Point(20, 216)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(84, 13)
        Me.Label45.TabIndex = 35
        Me.Label45.Text = "Vehicle Margin"
        Me.Label45.TextAlign = "TopRight"
        '
        'Label44
        '
        Me.Label44.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label44.ImageAlign = Nothing
        Me.Label44.Location = New System.Drawing.Point(20, 40)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(53, 13)
        Me.Label44.TabIndex = 34
        Me.Label44.Text = "Retail Price"
        Me.Label44.TextAlign = "TopRight"
        '
        'frmDealOptimiser
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(584, 609)
        Me.Controls.Add(Me.GroupBox8)
        Me.Controls.Add(Me.GroupBox7)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmDealOptimiser"
        Me.Text = "Deal Approval"
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.GroupBox1, 0)
        Me.Controls.SetChildIndex(Me.GroupBox6, 0)
        Me.Controls.SetChildIndex(Me.GroupBox7, 0)
        Me.Controls.SetChildIndex(Me.GroupBox8, 0)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
