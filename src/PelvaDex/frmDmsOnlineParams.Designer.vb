<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDmsOnlineParams
    Inherits TalvoTia.frmDmsBase

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDmsOnlineParams))
        Me.pnlBaseTop = New System.Windows.Forms.Panel()
        Me.dmsBtnOK = New DorleVo.DmsButton()
        Me.dmsTxtEdit = New DorleVo.DmsTextBox()
        Me.btnDelete = New DorleVo.DmsButton()
        Me.btnAdd = New DorleVo.DmsButton()
        Me.Label2 = New DorleVo.DmsLabel()
        Me.lvwJobs = New System.Windows.Forms.ListView()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.DmsTextBox1 = New DorleVo.DmsTextBox()
        Me.Label1 = New DorleVo.DmsLabel()
        Me.Panel1 = New System.Windows.Forms.Panel()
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
        Me.Label12 = New DorleVo.DmsLabel()
        Me.Label11 = New DorleVo.DmsLabel()
        Me.Label10 = New DorleVo.DmsLabel()
        Me.Label9 = New DorleVo.DmsLabel()
        Me.Label8 = New DorleVo.DmsLabel()
        Me.Label7 = New DorleVo.DmsLabel()
        Me.Label6 = New DorleVo.DmsLabel()
        Me.Label5 = New DorleVo.DmsLabel()
        Me.Label4 = New DorleVo.DmsLabel()
        Me.Label3 = New DorleVo.DmsLabel()
        Me.pnlBaseTop.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(35, 1002)
        Me.StatusBar1.Size = New System.Drawing.Size(1018, 33)
        Me.StatusBar1.Visible = False
        '
        'imgIcons
        '
        Me.imgIcons.ImageStream = CType(resources.GetObject("imgIcons.ImageStream"), System.Windows.Forms.ImageListStreamer)
        '
        'pnlBaseTop
        '
        Me.pnlBaseTop.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlBaseTop.BackColor = System.Drawing.SystemColors.Info
        Me.pnlBaseTop.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlBaseTop.Controls.Add(Me.dmsBtnOK)
        Me.pnlBaseTop.Controls.Add(Me.dmsTxtEdit)
        Me.pnlBaseTop.Controls.Add(Me.btnDelete)
        Me.pnlBaseTop.Controls.Add(Me.btnAdd)
        Me.pnlBaseTop.Controls.Add(Me.Label2)
        Me.pnlBaseTop.Controls.Add(Me.lvwJobs)
        Me.pnlBaseTop.Controls.Add(Me.DmsTextBox1)
        Me.pnlBaseTop.Controls.Add(Me.Label1)
        Me.pnlBaseTop.Location = New System.Drawing.Point(12, 10)
        Me.pnlBaseTop.Name = "pnlBaseTop"
        Me.pnlBaseTop.Size = New System.Drawing.Size(476, 374)
        Me.pnlBaseTop.TabIndex = 1
        '
        'dmsBtnOK
        '
        Me.dmsBtnOK.BackColor = System.Drawing.Color.MediumBlue
        Me.dmsBtnOK.DefaultButton = False
        Me.dmsBtnOK.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.dmsBtnOK.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dmsBtnOK.ForeColor = System.Drawing.Color.White
        Me.dmsBtnOK.Location = New System.Drawing.Point(384, 320)
        Me.dmsBtnOK.Name = "dmsBtnOK"
        Me.dmsBtnOK.Size = New System.Drawing.Size(56, 24)
        Me.dmsBtnOK.TabIndex = 6
        Me.dmsBtnOK.Text = "OK"
        Me.dmsBtnOK.UseVisualStyleBackColor = False
        Me.dmsBtnOK.Visible = False
        '
        'dmsTxtEdit
        '
        Me.dmsTxtEdit.Amc = 0
        Me.dmsTxtEdit.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dmsTxtEdit.IsSage = False
        Me.dmsTxtEdit.Location = New System.Drawing.Point(8, 328)
        Me.dmsTxtEdit.MultiLine = False
        Me.dmsTxtEdit.MultiLineSeperator = "ü"
        Me.dmsTxtEdit.Name = "dmsTxtEdit"
        Me.dmsTxtEdit.Password = False
        Me.dmsTxtEdit.RecordName = Nothing
        Me.dmsTxtEdit.SelectionStart = 0
        Me.dmsTxtEdit.Size = New System.Drawing.Size(368, 28)
        Me.dmsTxtEdit.Svmc = 0
        Me.dmsTxtEdit.TabIndex = 5
        Me.dmsTxtEdit.Type = CType(0, DorleVo.DmsTextBox.DataType)
        Me.dmsTxtEdit.Visible = False
        Me.dmsTxtEdit.Vmc = 0
        '
        'btnDelete
        '
        Me.btnDelete.BackColor = System.Drawing.Color.MediumBlue
        Me.btnDelete.DefaultButton = False
        Me.btnDelete.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDelete.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDelete.ForeColor = System.Drawing.Color.White
        Me.btnDelete.Location = New System.Drawing.Point(392, 152)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(56, 24)
        Me.btnDelete.TabIndex = 4
        Me.btnDelete.Text = "-"
        Me.btnDelete.UseVisualStyleBackColor = False
        '
        'btnAdd
        '
        Me.btnAdd.BackColor = System.Drawing.Color.MediumBlue
        Me.btnAdd.DefaultButton = False
        Me.btnAdd.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAdd.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAdd.ForeColor = System.Drawing.Color.White
        Me.btnAdd.Location = New System.Drawing.Point(392, 104)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(56, 24)
        Me.btnAdd.TabIndex = 3
        Me.btnAdd.Text = "+"
        Me.btnAdd.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.ForeColor = System.Drawing.Color.Empty
        Me.Label2.Location = New System.Drawing.Point(12, 53)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(53, 32)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Jobs"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lvwJobs
        '
        Me.lvwJobs.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lvwJobs.LargeImageList = Me.ImageList1
        Me.lvwJobs.Location = New System.Drawing.Point(12, 85)
        Me.lvwJobs.MultiSelect = False
        Me.lvwJobs.Name = "lvwJobs"
        Me.lvwJobs.Size = New System.Drawing.Size(364, 235)
        Me.lvwJobs.SmallImageList = Me.ImageList1
        Me.lvwJobs.TabIndex = 2
        Me.lvwJobs.UseCompatibleStateImageBehavior = False
        Me.lvwJobs.View = System.Windows.Forms.View.List
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "")
        '
        'DmsTextBox1
        '
        Me.DmsTextBox1.Amc = 1
        Me.DmsTextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox1.IsSage = False
        Me.DmsTextBox1.Location = New System.Drawing.Point(253, 21)
        Me.DmsTextBox1.MultiLine = False
        Me.DmsTextBox1.MultiLineSeperator = "ü"
        Me.DmsTextBox1.Name = "DmsTextBox1"
        Me.DmsTextBox1.Password = False
        Me.DmsTextBox1.RecordName = "params"
        Me.DmsTextBox1.SelectionStart = 0
        Me.DmsTextBox1.Size = New System.Drawing.Size(123, 42)
        Me.DmsTextBox1.Svmc = 0
        Me.DmsTextBox1.TabIndex = 1
        Me.DmsTextBox1.Type = CType(5, DorleVo.DmsTextBox.DataType)
        Me.DmsTextBox1.Vmc = 0
        '
        'Label1
        '
        Me.Label1.ForeColor = System.Drawing.Color.Empty
        Me.Label1.Location = New System.Drawing.Point(12, 21)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(264, 22)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Booking Lead Time (Days)"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.DmsTextBox11)
        Me.Panel1.Controls.Add(Me.DmsTextBox10)
        Me.Panel1.Controls.Add(Me.DmsTextBox9)
        Me.Panel1.Controls.Add(Me.DmsTextBox8)
        Me.Panel1.Controls.Add(Me.DmsTextBox7)
        Me.Panel1.Controls.Add(Me.DmsTextBox6)
        Me.Panel1.Controls.Add(Me.DmsTextBox5)
        Me.Panel1.Controls.Add(Me.DmsTextBox4)
        Me.Panel1.Controls.Add(Me.DmsTextBox3)
        Me.Panel1.Controls.Add(Me.DmsTextBox2)
        Me.Panel1.Controls.Add(Me.Label12)
        Me.Panel1.Controls.Add(Me.Label11)
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Location = New System.Drawing.Point(496, 8)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(512, 376)
        Me.Panel1.TabIndex = 2
        '
        'DmsTextBox11
        '
        Me.DmsTextBox11.Amc = 16
        Me.DmsTextBox11.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.DmsTextBox11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox11.IsSage = False
        Me.DmsTextBox11.Location = New System.Drawing.Point(144, 320)
        Me.DmsTextBox11.MultiLine = False
        Me.DmsTextBox11.MultiLineSeperator = "ü"
        Me.DmsTextBox11.Name = "DmsTextBox11"
        Me.DmsTextBox11.Password = False
        Me.DmsTextBox11.RecordName = "params"
        Me.DmsTextBox11.SelectionStart = 0
        Me.DmsTextBox11.Size = New System.Drawing.Size(168, 24)
        Me.DmsTextBox11.Svmc = 0
        Me.DmsTextBox11.TabIndex = 10
        Me.DmsTextBox11.Type = CType(0, DorleVo.DmsTextBox.DataType)
        Me.DmsTextBox11.Vmc = 0
        '
        'DmsTextBox10
        '
        Me.DmsTextBox10.Amc = 15
        Me.DmsTextBox10.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.DmsTextBox10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox10.IsSage = False
        Me.DmsTextBox10.Location = New System.Drawing.Point(144, 288)
        Me.DmsTextBox10.MultiLine = False
        Me.DmsTextBox10.MultiLineSeperator = "ü"
        Me.DmsTextBox10.Name = "DmsTextBox10"
        Me.DmsTextBox10.Password = False
        Me.DmsTextBox10.RecordName = "params"
        Me.DmsTextBox10.SelectionStart = 0
        Me.DmsTextBox10.Size = New System.Drawing.Size(120, 24)
        Me.DmsTextBox10.Svmc = 0
        Me.DmsTextBox10.TabIndex = 9
        Me.DmsTextBox10.Type = CType(0, DorleVo.DmsTextBox.DataType)
        Me.DmsTextBox10.Vmc = 0
        '
        'DmsTextBox9
        '
        Me.DmsTextBox9.Amc = 14
        Me.DmsTextBox9.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.DmsTextBox9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox9.IsSage = False
        Me.DmsTextBox9.Location = New System.Drawing.Point(144, 256)
        Me.DmsTextBox9.MultiLine = False
        Me.DmsTextBox9.MultiLineSeperator = "ü"
        Me.DmsTextBox9.Name = "DmsTextBox9"
        Me.DmsTextBox9.Password = False
        Me.DmsTextBox9.RecordName = "params"
        Me.DmsTextBox9.SelectionStart = 0
        Me.DmsTextBox9.Size = New System.Drawing.Size(120, 24)
        Me.DmsTextBox9.Svmc = 0
        Me.DmsTextBox9.TabIndex = 8
        Me.DmsTextBox9.Type = CType(0, DorleVo.DmsTextBox.DataType)
        Me.DmsTextBox9.Vmc = 0
        '
        'DmsTextBox8
        '
        Me.DmsTextBox8.Amc = 13
        Me.DmsTextBox8.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.DmsTextBox8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox8.IsSage = False
        Me.DmsTextBox8.Location = New System.Drawing.Point(144, 224)
        Me.DmsTextBox8.MultiLine = False
        Me.DmsTextBox8.MultiLineSeperator = "ü"
        Me.DmsTextBox8.Name = "DmsTextBox8"
        Me.DmsTextBox8.Password = False
        Me.DmsTextBox8.RecordName = "params"
        Me.DmsTextBox8.SelectionStart = 0
        Me.DmsTextBox8.Size = New System.Drawing.Size(120, 24)
        Me.DmsTextBox8.Svmc = 0
        Me.DmsTextBox8.TabIndex = 7
        Me.DmsTextBox8.Type = CType(0, DorleVo.DmsTextBox.DataType)
        Me.DmsTextBox8.Vmc = 0
        '
        'DmsTextBox7
        '
        Me.DmsTextBox7.Amc = 12
        Me.DmsTextBox7.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.DmsTextBox7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox7.IsSage = False
        Me.DmsTextBox7.Location = New System.Drawing.Point(144, 192)
        Me.DmsTextBox7.MultiLine = False
        Me.DmsTextBox7.MultiLineSeperator = "ü"
        Me.DmsTextBox7.Name = "DmsTextBox7"
        Me.DmsTextBox7.Password = False
        Me.DmsTextBox7.RecordName = "params"
        Me.DmsTextBox7.SelectionStart = 0
        Me.DmsTextBox7.Size = New System.Drawing.Size(120, 24)
        Me.DmsTextBox7.Svmc = 0
        Me.DmsTextBox7.TabIndex = 6
        Me.DmsTextBox7.Type = CType(0, DorleVo.DmsTextBox.DataType)
        Me.DmsTextBox7.Vmc = 0
        '
        'DmsTextBox6
        '
        Me.DmsTextBox6.Amc = 11
        Me.DmsTextBox6.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.DmsTextBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox6.IsSage = False
        Me.DmsTextBox6.Location = New System.Drawing.Point(144, 160)
        Me.DmsTextBox6.MultiLine = False
        Me.DmsTextBox6.MultiLineSeperator = "ü"
        Me.DmsTextBox6.Name = "DmsTextBox6"
        Me.DmsTextBox6.Password = False
        Me.DmsTextBox6.RecordName = "params"
        Me.DmsTextBox6.SelectionStart = 0
        Me.DmsTextBox6.Size = New System.Drawing.Size(120, 24)
        Me.DmsTextBox6.Svmc = 0
        Me.DmsTextBox6.TabIndex = 5
        Me.DmsTextBox6.Type = CType(0, DorleVo.DmsTextBox.DataType)
        Me.DmsTextBox6.Vmc = 0
        '
        'DmsTextBox5
        '
        Me.DmsTextBox5.Amc = 10
        Me.DmsTextBox5.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.DmsTextBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox5.IsSage = False
        Me.DmsTextBox5.Location = New System.Drawing.Point(144, 128)
        Me.DmsTextBox5.MultiLine = False
        Me.DmsTextBox5.MultiLineSeperator = "ü"
        Me.DmsTextBox5.Name = "DmsTextBox5"
        Me.DmsTextBox5.Password = False
        Me.DmsTextBox5.RecordName = "params"
        Me.DmsTextBox5.SelectionStart = 0
        Me.DmsTextBox5.Size = New System.Drawing.Size(120, 24)
        Me.DmsTextBox5.Svmc = 0
        Me.DmsTextBox5.TabIndex = 4
        Me.DmsTextBox5.Type = CType(0, DorleVo.DmsTextBox.DataType)
        Me.DmsTextBox5.Vmc = 0
        '
        'DmsTextBox4
        '
        Me.DmsTextBox4.Amc = 9
        Me.DmsTextBox4.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.DmsTextBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox4.IsSage = False
        Me.DmsTextBox4.Location = New System.Drawing.Point(144, 96)
        Me.DmsTextBox4.MultiLine = False
        Me.DmsTextBox4.MultiLineSeperator = "ü"
        Me.DmsTextBox4.Name = "DmsTextBox4"
        Me.DmsTextBox4.Password = False
        Me.DmsTextBox4.RecordName = "params"
        Me.DmsTextBox4.SelectionStart = 0
        Me.DmsTextBox4.Size = New System.Drawing.Size(120, 24)
        Me.DmsTextBox4.Svmc = 0
        Me.DmsTextBox4.TabIndex = 3
        Me.DmsTextBox4.Type = CType(0, DorleVo.DmsTextBox.DataType)
        Me.DmsTextBox4.Vmc = 0
        '
        'DmsTextBox3
        '
        Me.DmsTextBox3.Amc = 8
        Me.DmsTextBox3.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.DmsTextBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox3.IsSage = False
        Me.DmsTextBox3.Location = New System.Drawing.Point(144, 64)
        Me.DmsTextBox3.MultiLine = False
        Me.DmsTextBox3.MultiLineSeperator = "ü"
        Me.DmsTextBox3.Name = "DmsTextBox3"
        Me.DmsTextBox3.Password = False
        Me.DmsTextBox3.RecordName = "params"
        Me.DmsTextBox3.SelectionStart = 0
        Me.DmsTextBox3.Size = New System.Drawing.Size(168, 24)
        Me.DmsTextBox3.Svmc = 0
        Me.DmsTextBox3.TabIndex = 2
        Me.DmsTextBox3.Type = CType(0, DorleVo.DmsTextBox.DataType)
        Me.DmsTextBox3.Vmc = 0
        '
        'DmsTextBox2
        '
        Me.DmsTextBox2.Amc = 7
        Me.DmsTextBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.DmsTextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox2.IsSage = False
        Me.DmsTextBox2.Location = New System.Drawing.Point(144, 32)
        Me.DmsTextBox2.MultiLine = False
        Me.DmsTextBox2.MultiLineSeperator = "ü"
        Me.DmsTextBox2.Name = "DmsTextBox2"
        Me.DmsTextBox2.Password = False
        Me.DmsTextBox2.RecordName = "params"
        Me.DmsTextBox2.SelectionStart = 0
        Me.DmsTextBox2.Size = New System.Drawing.Size(168, 24)
        Me.DmsTextBox2.Svmc = 0
        Me.DmsTextBox2.TabIndex = 1
        Me.DmsTextBox2.Type = CType(0, DorleVo.DmsTextBox.DataType)
        Me.DmsTextBox2.Vmc = 0
        '
        'Label12
        '
        Me.Label12.ForeColor = System.Drawing.Color.Empty
        Me.Label12.Location = New System.Drawing.Point(32, 320)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(104, 23)
        Me.Label12.TabIndex = 19
        Me.Label12.Text = "Subject"
        '
        'Label11
        '
        Me.Label11.ForeColor = System.Drawing.Color.Empty
        Me.Label11.Location = New System.Drawing.Point(32, 288)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(104, 23)
        Me.Label11.TabIndex = 18
        Me.Label11.Text = "Password"
        '
        'Label10
        '
        Me.Label10.ForeColor = System.Drawing.Color.Empty
        Me.Label10.Location = New System.Drawing.Point(32, 256)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(104, 23)
        Me.Label10.TabIndex = 17
        Me.Label10.Text = "Username"
        '
        'Label9
        '
        Me.Label9.ForeColor = System.Drawing.Color.Empty
        Me.Label9.Location = New System.Drawing.Point(32, 224)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(104, 23)
        Me.Label9.TabIndex = 16
        Me.Label9.Text = "Port"
        '
        'Label8
        '
        Me.Label8.ForeColor = System.Drawing.Color.Empty
        Me.Label8.Location = New System.Drawing.Point(32, 192)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(104, 23)
        Me.Label8.TabIndex = 15
        Me.Label8.Text = "Host"
        '
        'Label7
        '
        Me.Label7.ForeColor = System.Drawing.Color.Empty
        Me.Label7.Location = New System.Drawing.Point(32, 160)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(104, 23)
        Me.Label7.TabIndex = 14
        Me.Label7.Text = "Priority"
        '
        'Label6
        '
        Me.Label6.ForeColor = System.Drawing.Color.Empty
        Me.Label6.Location = New System.Drawing.Point(32, 128)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(104, 23)
        Me.Label6.TabIndex = 13
        Me.Label6.Text = "Email From Appear"
        '
        'Label5
        '
        Me.Label5.ForeColor = System.Drawing.Color.Empty
        Me.Label5.Location = New System.Drawing.Point(32, 96)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(104, 23)
        Me.Label5.TabIndex = 12
        Me.Label5.Text = "Email To Appear"
        '
        'Label4
        '
        Me.Label4.ForeColor = System.Drawing.Color.Empty
        Me.Label4.Location = New System.Drawing.Point(32, 64)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(104, 23)
        Me.Label4.TabIndex = 11
        Me.Label4.Text = "Email From"
        '
        'Label3
        '
        Me.Label3.ForeColor = System.Drawing.Color.Empty
        Me.Label3.Location = New System.Drawing.Point(32, 32)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(104, 23)
        Me.Label3.TabIndex = 10
        Me.Label3.Text = "Email To"
        '
        'frmDmsOnlineParams
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(1018, 739)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.pnlBaseTop)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "frmDmsOnlineParams"
        Me.Text = "Navigator Online - Workshop Jobs Settings"
        Me.Controls.SetChildIndex(Me.pnlBaseTop, 0)
        Me.Controls.SetChildIndex(Me.Panel1, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.pnlBaseTop.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents pnlBaseTop As System.Windows.Forms.Panel
    Friend WithEvents Label1 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox1 As DorleVo.DmsTextBox
    Friend WithEvents lvwJobs As System.Windows.Forms.ListView
    Friend WithEvents Label2 As DorleVo.DmsLabel
    Friend WithEvents btnAdd As DorleVo.DmsButton
    Friend WithEvents btnDelete As DorleVo.DmsButton
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents dmsTxtEdit As DorleVo.DmsTextBox
    Friend WithEvents dmsBtnOK As DorleVo.DmsButton
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label3 As DorleVo.DmsLabel
    Friend WithEvents Label4 As DorleVo.DmsLabel
    Friend WithEvents Label5 As DorleVo.DmsLabel
    Friend WithEvents Label6 As DorleVo.DmsLabel
    Friend WithEvents Label7 As DorleVo.DmsLabel
    Friend WithEvents Label8 As DorleVo.DmsLabel
    Friend WithEvents Label9 As DorleVo.DmsLabel
    Friend WithEvents Label10 As DorleVo.DmsLabel
    Friend WithEvents Label11 As DorleVo.DmsLabel
    Friend WithEvents Label12 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox2 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox3 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox4 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox5 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox6 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox7 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox8 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox9 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox10 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox11 As DorleVo.DmsTextBox
End Class
