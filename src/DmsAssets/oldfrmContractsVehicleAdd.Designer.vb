<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class oldfrmContractsVehicleAdd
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

    Friend WithEvents Label1 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox1 As DorleVo.DmsTextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As DorleVo.DmsLabel
    Friend WithEvents Label3 As DorleVo.DmsLabel
    Friend WithEvents Label4 As DorleVo.DmsLabel
    Friend WithEvents btnSearch As DorleVo.DmsButton
    Friend WithEvents DmsTextBox2 As DorleVo.DmsTextBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents DmsTextBox3 As DorleVo.DmsTextBox
    Friend WithEvents Label5 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox4 As DorleVo.DmsTextBox
    Friend WithEvents Label6 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox5 As DorleVo.DmsTextBox
    Friend WithEvents Label7 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox6 As DorleVo.DmsTextBox
    Friend WithEvents Label8 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox7 As DorleVo.DmsTextBox
    Friend WithEvents Label9 As DorleVo.DmsLabel
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label10 As DorleVo.DmsLabel
    Friend WithEvents Label11 As DorleVo.DmsLabel
    Friend WithEvents Label12 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox8 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox9 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox10 As DorleVo.DmsTextBox
    Friend WithEvents btnSave As DorleVo.DmsButton
    Friend WithEvents btnCancel As DorleVo.DmsButton
    Friend WithEvents DmsTextBox11 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox12 As DorleVo.DmsTextBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label13 As DorleVo.DmsLabel
    Friend WithEvents DmsBranchList1 As DorleVo.DmsBranchList
    Friend WithEvents Label14 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox13 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox14 As DorleVo.DmsTextBox
    Friend WithEvents Label15 As DorleVo.DmsLabel

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(oldfrmContractsVehicleAdd))
        Me.Label1 = New DorleVo.DmsLabel
        Me.DmsTextBox1 = New DorleVo.DmsTextBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.DmsTextBox12 = New DorleVo.DmsTextBox
        Me.DmsTextBox11 = New DorleVo.DmsTextBox
        Me.DmsTextBox2 = New DorleVo.DmsTextBox
        Me.btnSearch = New DorleVo.DmsButton
        Me.Label4 = New DorleVo.DmsLabel
        Me.Label3 = New DorleVo.DmsLabel
        Me.Label2 = New DorleVo.DmsLabel
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.DmsTextBox13 = New DorleVo.DmsTextBox
        Me.Label14 = New DorleVo.DmsLabel
        Me.DmsTextBox6 = New DorleVo.DmsTextBox
        Me.Label8 = New DorleVo.DmsLabel
        Me.DmsTextBox7 = New DorleVo.DmsTextBox
        Me.Label9 = New DorleVo.DmsLabel
        Me.DmsTextBox5 = New DorleVo.DmsTextBox
        Me.Label7 = New DorleVo.DmsLabel
        Me.DmsTextBox4 = New DorleVo.DmsTextBox
        Me.Label6 = New DorleVo.DmsLabel
        Me.DmsTextBox3 = New DorleVo.DmsTextBox
        Me.Label5 = New DorleVo.DmsLabel
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.DmsTextBox10 = New DorleVo.DmsTextBox
        Me.DmsTextBox9 = New DorleVo.DmsTextBox
        Me.DmsTextBox8 = New DorleVo.DmsTextBox
        Me.Label12 = New DorleVo.DmsLabel
        Me.Label11 = New DorleVo.DmsLabel
        Me.Label10 = New DorleVo.DmsLabel
        Me.btnSave = New DorleVo.DmsButton
        Me.btnCancel = New DorleVo.DmsButton
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.DmsBranchList1 = New DorleVo.DmsBranchList
        Me.Label13 = New DorleVo.DmsLabel
        Me.DmsTextBox14 = New DorleVo.DmsTextBox
        Me.Label15 = New DorleVo.DmsLabel
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(24, 451)
        Me.StatusBar1.Name = "StatusBar1"
        Me.StatusBar1.Size = New System.Drawing.Size(696, 24)
        '
        'imgIcons
        '
        Me.imgIcons.ImageStream = CType(resources.GetObject("imgIcons.ImageStream"), System.Windows.Forms.ImageListStreamer)
        '
        'Label1
        '
        Me.Label1.ForeColor = Nothing
        Me.Label1.Location = New System.Drawing.Point(32, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Contract No"
        '
        'DmsTextBox1
        '
        Me.DmsTextBox1.Amc = 1
        Me.DmsTextBox1.Enabled = False
        Me.DmsTextBox1.Location = New System.Drawing.Point(136, 8)
        Me.DmsTextBox1.MultiLine = False
        Me.DmsTextBox1.MultiLineSeperator = "ü"
        Me.DmsTextBox1.Name = "DmsTextBox1"
        Me.DmsTextBox1.Password = False
        Me.DmsTextBox1.RecordName = "Vehicle"
        Me.DmsTextBox1.SelectionStart = 0
        Me.DmsTextBox1.Size = New System.Drawing.Size(120, 24)
        Me.DmsTextBox1.Svmc = 0
        Me.DmsTextBox1.TabIndex = 2
        Me.DmsTextBox1.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox1.Vmc = 0
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.DmsTextBox12)
        Me.GroupBox1.Controls.Add(Me.DmsTextBox11)
        Me.GroupBox1.Controls.Add(Me.DmsTextBox2)
        Me.GroupBox1.Controls.Add(Me.btnSearch)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Location = New System.Drawing.Point(16, 40)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(664, 112)
        Me.GroupBox1.TabIndex = 3
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Vehicle"
        '
        'DmsTextBox12
        '
        Me.DmsTextBox12.Amc = 4
        Me.DmsTextBox12.BackColor = System.Drawing.Color.FromArgb(226, 234, 252)
        Me.DmsTextBox12.Enabled = False
        Me.DmsTextBox12.Location = New System.Drawing.Point(120, 80)
        Me.DmsTextBox12.MultiLine = False
        Me.DmsTextBox12.MultiLineSeperator = "ü"
        Me.DmsTextBox12.Name = "DmsTextBox12"
        Me.DmsTextBox12.Password = False
        Me.DmsTextBox12.RecordName = "Vehicle"
        Me.DmsTextBox12.SelectionStart = 0
        Me.DmsTextBox12.Size = New System.Drawing.Size(408, 24)
        Me.DmsTextBox12.Svmc = 0
        Me.DmsTextBox12.TabIndex = 6
        Me.DmsTextBox12.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox12.Vmc = 0
        '
        'DmsTextBox11
        '
        Me.DmsTextBox11.Amc = 3
        Me.DmsTextBox11.BackColor = System.Drawing.Color.FromArgb(226, 234, 252)
        Me.DmsTextBox11.Enabled = False
        Me.DmsTextBox11.Location = New System.Drawing.Point(120, 56)
        Me.DmsTextBox11.MultiLine = False
        Me.DmsTextBox11.MultiLineSeperator = "ü"
        Me.DmsTextBox11.Name = "DmsTextBox11"
        Me.DmsTextBox11.Password = False
        Me.DmsTextBox11.RecordName = "Vehicle"
        Me.DmsTextBox11.SelectionStart = 0
        Me.DmsTextBox11.Size = New System.Drawing.Size(104, 24)
        Me.DmsTextBox11.Svmc = 0
        Me.DmsTextBox11.TabIndex = 5
        Me.DmsTextBox11.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox11.Vmc = 0
        '
        'DmsTextBox2
        '
        Me.DmsTextBox2.Amc = 2
        Me.DmsTextBox2.BackColor = System.Drawing.Color.FromArgb(226, 234, 252)
        Me.DmsTextBox2.Enabled = False
        Me.DmsTextBox2.Location = New System.Drawing.Point(120, 32)
        Me.DmsTextBox2.MultiLine = False
        Me.DmsTextBox2.MultiLineSeperator = "ü"
        Me.DmsTextBox2.Name = "DmsTextBox2"
        Me.DmsTextBox2.Password = False
        Me.DmsTextBox2.RecordName = "Vehicle"
        Me.DmsTextBox2.SelectionStart = 0
        Me.DmsTextBox2.Size = New System.Drawing.Size(104, 24)
        Me.DmsTextBox2.Svmc = 0
        Me.DmsTextBox2.TabIndex = 4
        Me.DmsTextBox2.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox2.Vmc = 0
        '
        'btnSearch
        '
        Me.btnSearch.BackColor = System.Drawing.Color.MediumBlue
        Me.btnSearch.DefaultButton = False
        Me.btnSearch.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSearch.ForeColor = System.Drawing.Color.White
        Me.btnSearch.Location = New System.Drawing.Point(576, 80)
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.TabIndex = 3
        Me.btnSearch.Text = "Search"
        '
        'Label4
        '
        Me.Label4.ForeColor = Nothing
        Me.Label4.Location = New System.Drawing.Point(16, 80)
        Me.Label4.Name = "Label4"
        Me.Label4.TabIndex = 2
        Me.Label4.Text = "Make/Model"
        '
        'Label3
        '
        Me.Label3.ForeColor = Nothing
        Me.Label3.Location = New System.Drawing.Point(16, 56)
        Me.Label3.Name = "Label3"
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "Reg No"
        '
        'Label2
        '
        Me.Label2.ForeColor = Nothing
        Me.Label2.Location = New System.Drawing.Point(16, 32)
        Me.Label2.Name = "Label2"
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Asset #"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.DmsTextBox14)
        Me.GroupBox2.Controls.Add(Me.Label15)
        Me.GroupBox2.Controls.Add(Me.DmsTextBox13)
        Me.GroupBox2.Controls.Add(Me.Label14)
        Me.GroupBox2.Controls.Add(Me.DmsTextBox6)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.DmsTextBox7)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.DmsTextBox5)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.DmsTextBox4)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.DmsTextBox3)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Location = New System.Drawing.Point(16, 160)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(664, 136)
        Me.GroupBox2.TabIndex = 4
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Contract Details"
        '
        'DmsTextBox13
        '
        Me.DmsTextBox13.Amc = 14
        Me.DmsTextBox13.BackColor = System.Drawing.Color.FromArgb(226, 234, 252)
        Me.DmsTextBox13.Location = New System.Drawing.Point(112, 96)
        Me.DmsTextBox13.MultiLine = False
        Me.DmsTextBox13.MultiLineSeperator = "ü"
        Me.DmsTextBox13.Name = "DmsTextBox13"
        Me.DmsTextBox13.Password = False
        Me.DmsTextBox13.RecordName = "Vehicle"
        Me.DmsTextBox13.SelectionStart = 0
        Me.DmsTextBox13.Size = New System.Drawing.Size(512, 24)
        Me.DmsTextBox13.Svmc = 0
        Me.DmsTextBox13.TabIndex = 16
        Me.DmsTextBox13.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox13.Vmc = 0
        '
        'Label14
        '
        Me.Label14.ForeColor = Nothing
        Me.Label14.Location = New System.Drawing.Point(8, 96)
        Me.Label14.Name = "Label14"
        Me.Label14.TabIndex = 15
        Me.Label14.Text = "Invoice Narrative"
        '
        'DmsTextBox6
        '
        Me.DmsTextBox6.Amc = 9
        Me.DmsTextBox6.BackColor = System.Drawing.Color.FromArgb(226, 234, 252)
        Me.DmsTextBox6.Location = New System.Drawing.Point(344, 64)
        Me.DmsTextBox6.MultiLine = False
        Me.DmsTextBox6.MultiLineSeperator = "ü"
        Me.DmsTextBox6.Name = "DmsTextBox6"
        Me.DmsTextBox6.Password = False
        Me.DmsTextBox6.RecordName = "Vehicle"
        Me.DmsTextBox6.SelectionStart = 0
        Me.DmsTextBox6.Size = New System.Drawing.Size(104, 24)
        Me.DmsTextBox6.Svmc = 0
        Me.DmsTextBox6.TabIndex = 14
        Me.DmsTextBox6.Type = DorleVo.DmsTextBox.DataType.Time
        Me.DmsTextBox6.Vmc = 0
        '
        'Label8
        '
        Me.Label8.ForeColor = Nothing
        Me.Label8.Location = New System.Drawing.Point(240, 64)
        Me.Label8.Name = "Label8"
        Me.Label8.TabIndex = 13
        Me.Label8.Text = "Exp Return Time"
        '
        'DmsTextBox7
        '
        Me.DmsTextBox7.Amc = 8
        Me.DmsTextBox7.BackColor = System.Drawing.Color.FromArgb(226, 234, 252)
        Me.DmsTextBox7.Location = New System.Drawing.Point(112, 64)
        Me.DmsTextBox7.MultiLine = False
        Me.DmsTextBox7.MultiLineSeperator = "ü"
        Me.DmsTextBox7.Name = "DmsTextBox7"
        Me.DmsTextBox7.Password = False
        Me.DmsTextBox7.RecordName = "Vehicle"
        Me.DmsTextBox7.SelectionStart = 0
        Me.DmsTextBox7.Size = New System.Drawing.Size(104, 24)
        Me.DmsTextBox7.Svmc = 0
        Me.DmsTextBox7.TabIndex = 12
        Me.DmsTextBox7.Type = DorleVo.DmsTextBox.DataType.[Date]
        Me.DmsTextBox7.Vmc = 0
        '
        'Label9
        '
        Me.Label9.ForeColor = Nothing
        Me.Label9.Location = New System.Drawing.Point(8, 64)
        Me.Label9.Name = "Label9"
        Me.Label9.TabIndex = 11
        Me.Label9.Text = "Exp Return Date"
        '
        'DmsTextBox5
        '
        Me.DmsTextBox5.Amc = 7
        Me.DmsTextBox5.BackColor = System.Drawing.Color.FromArgb(226, 234, 252)
        Me.DmsTextBox5.Location = New System.Drawing.Point(560, 24)
        Me.DmsTextBox5.MultiLine = False
        Me.DmsTextBox5.MultiLineSeperator = "ü"
        Me.DmsTextBox5.Name = "DmsTextBox5"
        Me.DmsTextBox5.Password = False
        Me.DmsTextBox5.RecordName = "Vehicle"
        Me.DmsTextBox5.SelectionStart = 0
        Me.DmsTextBox5.Size = New System.Drawing.Size(96, 24)
        Me.DmsTextBox5.Svmc = 0
        Me.DmsTextBox5.TabIndex = 10
        Me.DmsTextBox5.Type = DorleVo.DmsTextBox.DataType.Number
        Me.DmsTextBox5.Vmc = 0
        '
        'Label7
        '
        Me.Label7.ForeColor = Nothing
        Me.Label7.Location = New System.Drawing.Point(464, 24)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(72, 23)
        Me.Label7.TabIndex = 9
        Me.Label7.Text = "Start Mileage"
        '
        'DmsTextBox4
        '
        Me.DmsTextBox4.Amc = 6
        Me.DmsTextBox4.BackColor = System.Drawing.Color.FromArgb(226, 234, 252)
        Me.DmsTextBox4.Location = New System.Drawing.Point(344, 24)
        Me.DmsTextBox4.MultiLine = False
        Me.DmsTextBox4.MultiLineSeperator = "ü"
        Me.DmsTextBox4.Name = "DmsTextBox4"
        Me.DmsTextBox4.Password = False
        Me.DmsTextBox4.RecordName = "Vehicle"
        Me.DmsTextBox4.SelectionStart = 0
        Me.DmsTextBox4.Size = New System.Drawing.Size(104, 24)
        Me.DmsTextBox4.Svmc = 0
        Me.DmsTextBox4.TabIndex = 8
        Me.DmsTextBox4.Type = DorleVo.DmsTextBox.DataType.Time
        Me.DmsTextBox4.Vmc = 0
        '
        'Label6
        '
        Me.Label6.ForeColor = Nothing
        Me.Label6.Location = New System.Drawing.Point(240, 24)
        Me.Label6.Name = "Label6"
        Me.Label6.TabIndex = 7
        Me.Label6.Text = "Start Time"
        '
        'DmsTextBox3
        '
        Me.DmsTextBox3.Amc = 5
        Me.DmsTextBox3.BackColor = System.Drawing.Color.FromArgb(226, 234, 252)
        Me.DmsTextBox3.Location = New System.Drawing.Point(112, 24)
        Me.DmsTextBox3.MultiLine = False
        Me.DmsTextBox3.MultiLineSeperator = "ü"
        Me.DmsTextBox3.Name = "DmsTextBox3"
        Me.DmsTextBox3.Password = False
        Me.DmsTextBox3.RecordName = "Vehicle"
        Me.DmsTextBox3.SelectionStart = 0
        Me.DmsTextBox3.Size = New System.Drawing.Size(104, 24)
        Me.DmsTextBox3.Svmc = 0
        Me.DmsTextBox3.TabIndex = 6
        Me.DmsTextBox3.Type = DorleVo.DmsTextBox.DataType.[Date]
        Me.DmsTextBox3.Vmc = 0
        '
        'Label5
        '
        Me.Label5.ForeColor = Nothing
        Me.Label5.Location = New System.Drawing.Point(8, 24)
        Me.Label5.Name = "Label5"
        Me.Label5.TabIndex = 5
        Me.Label5.Text = "Start Date"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.DmsTextBox10)
        Me.GroupBox3.Controls.Add(Me.DmsTextBox9)
        Me.GroupBox3.Controls.Add(Me.DmsTextBox8)
        Me.GroupBox3.Controls.Add(Me.Label12)
        Me.GroupBox3.Controls.Add(Me.Label11)
        Me.GroupBox3.Controls.Add(Me.Label10)
        Me.GroupBox3.Location = New System.Drawing.Point(16, 304)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(664, 72)
        Me.GroupBox3.TabIndex = 5
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Payment Details"
        '
        'DmsTextBox10
        '
        Me.DmsTextBox10.Amc = 12
        Me.DmsTextBox10.BackColor = System.Drawing.Color.FromArgb(226, 234, 252)
        Me.DmsTextBox10.Location = New System.Drawing.Point(544, 24)
        Me.DmsTextBox10.MultiLine = False
        Me.DmsTextBox10.MultiLineSeperator = "ü"
        Me.DmsTextBox10.Name = "DmsTextBox10"
        Me.DmsTextBox10.Password = False
        Me.DmsTextBox10.RecordName = "Vehicle"
        Me.DmsTextBox10.SelectionStart = 0
        Me.DmsTextBox10.Size = New System.Drawing.Size(96, 24)
        Me.DmsTextBox10.Svmc = 0
        Me.DmsTextBox10.TabIndex = 13
        Me.DmsTextBox10.Type = DorleVo.DmsTextBox.DataType.Money
        Me.DmsTextBox10.Vmc = 0
        '
        'DmsTextBox9
        '
        Me.DmsTextBox9.Amc = 11
        Me.DmsTextBox9.BackColor = System.Drawing.Color.FromArgb(226, 234, 252)
        Me.DmsTextBox9.Location = New System.Drawing.Point(344, 24)
        Me.DmsTextBox9.MultiLine = False
        Me.DmsTextBox9.MultiLineSeperator = "ü"
        Me.DmsTextBox9.Name = "DmsTextBox9"
        Me.DmsTextBox9.Password = False
        Me.DmsTextBox9.RecordName = "Vehicle"
        Me.DmsTextBox9.SelectionStart = 0
        Me.DmsTextBox9.Size = New System.Drawing.Size(48, 24)
        Me.DmsTextBox9.Svmc = 0
        Me.DmsTextBox9.TabIndex = 12
        Me.DmsTextBox9.Type = DorleVo.DmsTextBox.DataType.Number
        Me.DmsTextBox9.Vmc = 0
        '
        'DmsTextBox8
        '
        Me.DmsTextBox8.Amc = 10
        Me.DmsTextBox8.BackColor = System.Drawing.Color.FromArgb(226, 234, 252)
        Me.DmsTextBox8.Location = New System.Drawing.Point(112, 24)
        Me.DmsTextBox8.MultiLine = False
        Me.DmsTextBox8.MultiLineSeperator = "ü"
        Me.DmsTextBox8.Name = "DmsTextBox8"
        Me.DmsTextBox8.Password = False
        Me.DmsTextBox8.RecordName = "Vehicle"
        Me.DmsTextBox8.SelectionStart = 0
        Me.DmsTextBox8.Size = New System.Drawing.Size(96, 24)
        Me.DmsTextBox8.Svmc = 0
        Me.DmsTextBox8.TabIndex = 11
        Me.DmsTextBox8.Type = DorleVo.DmsTextBox.DataType.Money
        Me.DmsTextBox8.Vmc = 0
        '
        'Label12
        '
        Me.Label12.ForeColor = Nothing
        Me.Label12.Location = New System.Drawing.Point(440, 24)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(100, 24)
        Me.Label12.TabIndex = 2
        Me.Label12.Text = "Subsequent Payment Amount"
        '
        'Label11
        '
        Me.Label11.ForeColor = Nothing
        Me.Label11.Location = New System.Drawing.Point(240, 24)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(100, 24)
        Me.Label11.TabIndex = 1
        Me.Label11.Text = "No of subsequent payments"
        '
        'Label10
        '
        Me.Label10.ForeColor = Nothing
        Me.Label10.Location = New System.Drawing.Point(8, 24)
        Me.Label10.Name = "Label10"
        Me.Label10.TabIndex = 0
        Me.Label10.Text = "First Payment"
        '
        'btnSave
        '
        Me.btnSave.BackColor = System.Drawing.Color.MediumBlue
        Me.btnSave.DefaultButton = False
        Me.btnSave.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSave.ForeColor = System.Drawing.Color.White
        Me.btnSave.Location = New System.Drawing.Point(600, 416)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.TabIndex = 6
        Me.btnSave.Text = "Save"
        '
        'btnCancel
        '
        Me.btnCancel.BackColor = System.Drawing.Color.MediumBlue
        Me.btnCancel.DefaultButton = False
        Me.btnCancel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCancel.ForeColor = System.Drawing.Color.White
        Me.btnCancel.Location = New System.Drawing.Point(512, 416)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.TabIndex = 7
        Me.btnCancel.Text = "Cancel"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.DmsBranchList1)
        Me.GroupBox4.Controls.Add(Me.Label13)
        Me.GroupBox4.Location = New System.Drawing.Point(16, 384)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(328, 56)
        Me.GroupBox4.TabIndex = 8
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Branch No"
        '
        'DmsBranchList1
        '
        Me.DmsBranchList1.Amc = 13
        Me.DmsBranchList1.DmsDataControl = Nothing
        Me.DmsBranchList1.Location = New System.Drawing.Point(88, 24)
        Me.DmsBranchList1.Name = "DmsBranchList1"
        Me.DmsBranchList1.RecordName = "Vehicle"
        Me.DmsBranchList1.Size = New System.Drawing.Size(224, 24)
        Me.DmsBranchList1.SungleBranch = True
        Me.DmsBranchList1.TabIndex = 1
        '
        'Label13
        '
        Me.Label13.ForeColor = Nothing
        Me.Label13.Location = New System.Drawing.Point(8, 24)
        Me.Label13.Name = "Label13"
        Me.Label13.TabIndex = 0
        Me.Label13.Text = "Branch"
        '
        'DmsTextBox14
        '
        Me.DmsTextBox14.Amc = 15
        Me.DmsTextBox14.BackColor = System.Drawing.Color.FromArgb(226, 234, 252)
        Me.DmsTextBox14.Location = New System.Drawing.Point(560, 64)
        Me.DmsTextBox14.MultiLine = False
        Me.DmsTextBox14.MultiLineSeperator = "ü"
        Me.DmsTextBox14.Name = "DmsTextBox14"
        Me.DmsTextBox14.Password = False
        Me.DmsTextBox14.RecordName = "Vehicle"
        Me.DmsTextBox14.SelectionStart = 0
        Me.DmsTextBox14.Size = New System.Drawing.Size(96, 24)
        Me.DmsTextBox14.Svmc = 0
        Me.DmsTextBox14.TabIndex = 18
        Me.DmsTextBox14.Type = DorleVo.DmsTextBox.DataType.Number
        Me.DmsTextBox14.Vmc = 0
        '
        'Label15
        '
        Me.Label15.ForeColor = Nothing
        Me.Label15.Location = New System.Drawing.Point(464, 64)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(96, 23)
        Me.Label15.TabIndex = 17
        Me.Label15.Text = "Contract Mileage"
        '
        'oldfrmContractsVehicleAdd
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(696, 475)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.DmsTextBox1)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "frmContractsVehicleAdd"
        Me.Text = "Add Vehicle to Contract"
        Me.Controls.SetChildIndex(Me.Label1, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox1, 0)
        Me.Controls.SetChildIndex(Me.GroupBox1, 0)
        Me.Controls.SetChildIndex(Me.GroupBox2, 0)
        Me.Controls.SetChildIndex(Me.GroupBox3, 0)
        Me.Controls.SetChildIndex(Me.btnSave, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.btnCancel, 0)
        Me.Controls.SetChildIndex(Me.GroupBox4, 0)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
