Partial Class frmTechniciansClockOffJob
    Inherits TalvoTia.frmDmsBase

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmTechniciansClockOffJob))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.btnServHistory = New DorleVo.DmsButton
        Me.DmsTextBox3 = New DorleVo.DmsTextBox
        Me.Label4 = New DorleVo.DmsLabel
        Me.DmsTextBox4 = New DorleVo.DmsTextBox
        Me.Label5 = New DorleVo.DmsLabel
        Me.DmsTextBox5 = New DorleVo.DmsTextBox
        Me.Label6 = New DorleVo.DmsLabel
        Me.DmsTextBox6 = New DorleVo.DmsTextBox
        Me.Label7 = New DorleVo.DmsLabel
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.DmsCheckBox7 = New DorleVo.DmsCheckBox
        Me.DmsTextBox10 = New DorleVo.DmsTextBox
        Me.Label13 = New DorleVo.DmsLabel
        Me.DmsCheckBox6 = New DorleVo.DmsCheckBox
        Me.DmsCheckBox5 = New DorleVo.DmsCheckBox
        Me.DmsCheckBox4 = New DorleVo.DmsCheckBox
        Me.DmsCheckBox3 = New DorleVo.DmsCheckBox
        Me.DmsTextBox8 = New DorleVo.DmsTextBox
        Me.Label8 = New DorleVo.DmsLabel
        Me.DmsTextBox9 = New DorleVo.DmsTextBox
        Me.Label9 = New DorleVo.DmsLabel
        Me.DmsTextBox7 = New DorleVo.DmsTextBox
        Me.Label10 = New DorleVo.DmsLabel
        Me.DmsTextBox11 = New DorleVo.DmsTextBox
        Me.Label11 = New DorleVo.DmsLabel
        Me.DmsTextBox12 = New DorleVo.DmsTextBox
        Me.Label12 = New DorleVo.DmsLabel
        Me.TabControl1 = New DorleVo.NavTabControl
        Me.tabTyres = New DevExpress.XtraTab.XtraTabPage
        Me.btnTyreNext = New DorleVo.DmsButton
        Me.lblSpare8 = New DorleVo.DmsLabel
        Me.lblSPARE7 = New DorleVo.DmsLabel
        Me.lblSPARE6 = New DorleVo.DmsLabel
        Me.lblSPARE5 = New DorleVo.DmsLabel
        Me.lblSPARE4 = New DorleVo.DmsLabel
        Me.lblSPARE3 = New DorleVo.DmsLabel
        Me.lblSPARE2 = New DorleVo.DmsLabel
        Me.lblSPARE1 = New DorleVo.DmsLabel
        Me.lblSPARE0 = New DorleVo.DmsLabel
        Me.lblOSR8 = New DorleVo.DmsLabel
        Me.lblOSR7 = New DorleVo.DmsLabel
        Me.lblOSR6 = New DorleVo.DmsLabel
        Me.lblOSR5 = New DorleVo.DmsLabel
        Me.lblOSR4 = New DorleVo.DmsLabel
        Me.lblOSR3 = New DorleVo.DmsLabel
        Me.lblOSR2 = New DorleVo.DmsLabel
        Me.lblOSR1 = New DorleVo.DmsLabel
        Me.lblOSR0 = New DorleVo.DmsLabel
        Me.lblNSR8 = New DorleVo.DmsLabel
        Me.lblNSR7 = New DorleVo.DmsLabel
        Me.lblNSR6 = New DorleVo.DmsLabel
        Me.lblNSR5 = New DorleVo.DmsLabel
        Me.lblNSR4 = New DorleVo.DmsLabel
        Me.lblNSR3 = New DorleVo.DmsLabel
        Me.lblNSR2 = New DorleVo.DmsLabel
        Me.lblNSR1 = New DorleVo.DmsLabel
        Me.lblNSR0 = New DorleVo.DmsLabel
        Me.lblOSF8 = New DorleVo.DmsLabel
        Me.lblOSF7 = New DorleVo.DmsLabel
        Me.lblOSF6 = New DorleVo.DmsLabel
        Me.lblOSF5 = New DorleVo.DmsLabel
        Me.lblOSF4 = New DorleVo.DmsLabel
        Me.lblOSF3 = New DorleVo.DmsLabel
        Me.lblOSF2 = New DorleVo.DmsLabel
        Me.lblOSF1 = New DorleVo.DmsLabel
        Me.lblOSF0 = New DorleVo.DmsLabel
        Me.lblNSF8 = New DorleVo.DmsLabel
        Me.lblNSF7 = New DorleVo.DmsLabel
        Me.lblNSF6 = New DorleVo.DmsLabel
        Me.lblNSF5 = New DorleVo.DmsLabel
        Me.lblNSF4 = New DorleVo.DmsLabel
        Me.lblNSF3 = New DorleVo.DmsLabel
        Me.lblNSF2 = New DorleVo.DmsLabel
        Me.lblNSF1 = New DorleVo.DmsLabel
        Me.lblNsf0 = New DorleVo.DmsLabel
        Me.Label15 = New DorleVo.DmsLabel
        Me.Label14 = New DorleVo.DmsLabel
        Me.Label3 = New DorleVo.DmsLabel
        Me.Label2 = New DorleVo.DmsLabel
        Me.Label1 = New DorleVo.DmsLabel
        Me.tabMileage = New DevExpress.XtraTab.XtraTabPage
        Me.DmsButton1 = New DorleVo.DmsButton
        Me.DmsTextBox1 = New DorleVo.DmsTextBox
        Me.DmsTouchPad1 = New DorleVo.DmsTouchPad
        Me.tabStatus = New DevExpress.XtraTab.XtraTabPage
        Me.lblStatus5 = New DorleVo.DmsLabel
        Me.lblStatus4 = New DorleVo.DmsLabel
        Me.lblStatus3 = New DorleVo.DmsLabel
        Me.lblStatus2 = New DorleVo.DmsLabel
        Me.lblStatus1 = New DorleVo.DmsLabel
        Me.tabNonProductive = New DevExpress.XtraTab.XtraTabPage
        Me.txtNp10 = New DorleVo.DmsLabel
        Me.txtNp9 = New DorleVo.DmsLabel
        Me.txtNp8 = New DorleVo.DmsLabel
        Me.txtNp7 = New DorleVo.DmsLabel
        Me.txtNp6 = New DorleVo.DmsLabel
        Me.txtNp5 = New DorleVo.DmsLabel
        Me.txtNp4 = New DorleVo.DmsLabel
        Me.txtNp3 = New DorleVo.DmsLabel
        Me.txtNp2 = New DorleVo.DmsLabel
        Me.txtNp1 = New DorleVo.DmsLabel
        Me.btnSwitchJobs = New DorleVo.DmsButton
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.DmsCheckBox7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.tabTyres.SuspendLayout()
        Me.tabMileage.SuspendLayout()
        Me.tabStatus.SuspendLayout()
        Me.tabNonProductive.SuspendLayout()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(24, 710)
        Me.StatusBar1.Size = New System.Drawing.Size(1016, 24)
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
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.btnServHistory)
        Me.GroupBox1.Controls.Add(Me.DmsTextBox3)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.DmsTextBox4)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.DmsTextBox5)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.DmsTextBox6)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(1000, 82)
        Me.GroupBox1.TabIndex = 11
        Me.GroupBox1.TabStop = False
        '
        'btnServHistory
        '
        Me.btnServHistory.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnServHistory.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnServHistory.Appearance.Options.UseFont = True
        Me.btnServHistory.DefaultButton = False
        Me.btnServHistory.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnServHistory.Location = New System.Drawing.Point(755, 50)
        Me.btnServHistory.Name = "btnServHistory"
        Me.btnServHistory.Size = New System.Drawing.Size(88, 23)
        Me.btnServHistory.TabIndex = 10
        Me.btnServHistory.Text = "Service History"
        Me.btnServHistory.UseVisualStyleBackColor = False
        '
        'DmsTextBox3
        '
        Me.DmsTextBox3.Amc = 46
        Me.DmsTextBox3.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.DmsTextBox3.Enabled = False
        Me.DmsTextBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox3.IsSage = False
        Me.DmsTextBox3.Location = New System.Drawing.Point(291, 50)
        Me.DmsTextBox3.MultiLine = False
        Me.DmsTextBox3.MultiLineSeperator = "ü"
        Me.DmsTextBox3.Name = "DmsTextBox3"
        Me.DmsTextBox3.Password = False
        Me.DmsTextBox3.RecordName = "Jobcard"
        Me.DmsTextBox3.SelectionStart = 0
        Me.DmsTextBox3.Size = New System.Drawing.Size(424, 24)
        Me.DmsTextBox3.Svmc = 0
        Me.DmsTextBox3.TabIndex = 4
        Me.DmsTextBox3.Type = DorleVo.DmsTextBox.DataType.STR
        Me.DmsTextBox3.Vmc = 0
        '
        'Label4
        '
        Me.Label4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label4.ImageAlign = Nothing
        Me.Label4.Location = New System.Drawing.Point(211, 50)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(33, 13)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Vehicle"
        Me.Label4.TextAlign = Nothing
        '
        'DmsTextBox4
        '
        Me.DmsTextBox4.Amc = 2
        Me.DmsTextBox4.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.DmsTextBox4.Enabled = False
        Me.DmsTextBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox4.IsSage = False
        Me.DmsTextBox4.Location = New System.Drawing.Point(72, 50)
        Me.DmsTextBox4.MultiLine = False
        Me.DmsTextBox4.MultiLineSeperator = "ü"
        Me.DmsTextBox4.Name = "DmsTextBox4"
        Me.DmsTextBox4.Password = False
        Me.DmsTextBox4.RecordName = "Jobcard"
        Me.DmsTextBox4.SelectionStart = 0
        Me.DmsTextBox4.Size = New System.Drawing.Size(96, 24)
        Me.DmsTextBox4.Svmc = 0
        Me.DmsTextBox4.TabIndex = 3
        Me.DmsTextBox4.Type = DorleVo.DmsTextBox.DataType.STR
        Me.DmsTextBox4.Vmc = 0
        '
        'Label5
        '
        Me.Label5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label5.ImageAlign = Nothing
        Me.Label5.Location = New System.Drawing.Point(8, 50)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(35, 13)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "Reg No"
        Me.Label5.TextAlign = Nothing
        '
        'DmsTextBox5
        '
        Me.DmsTextBox5.Amc = 45
        Me.DmsTextBox5.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.DmsTextBox5.Enabled = False
        Me.DmsTextBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox5.IsSage = False
        Me.DmsTextBox5.Location = New System.Drawing.Point(291, 24)
        Me.DmsTextBox5.MultiLine = False
        Me.DmsTextBox5.MultiLineSeperator = "ü"
        Me.DmsTextBox5.Name = "DmsTextBox5"
        Me.DmsTextBox5.Password = False
        Me.DmsTextBox5.RecordName = "Jobcard"
        Me.DmsTextBox5.SelectionStart = 0
        Me.DmsTextBox5.Size = New System.Drawing.Size(280, 24)
        Me.DmsTextBox5.Svmc = 0
        Me.DmsTextBox5.TabIndex = 2
        Me.DmsTextBox5.Type = DorleVo.DmsTextBox.DataType.STR
        Me.DmsTextBox5.Vmc = 0
        '
        'Label6
        '
        Me.Label6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label6.ImageAlign = Nothing
        Me.Label6.Location = New System.Drawing.Point(211, 24)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(46, 13)
        Me.Label6.TabIndex = 2
        Me.Label6.Text = "Customer"
        Me.Label6.TextAlign = Nothing
        '
        'DmsTextBox6
        '
        Me.DmsTextBox6.Amc = 47
        Me.DmsTextBox6.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.DmsTextBox6.Enabled = False
        Me.DmsTextBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox6.IsSage = False
        Me.DmsTextBox6.Location = New System.Drawing.Point(72, 24)
        Me.DmsTextBox6.MultiLine = False
        Me.DmsTextBox6.MultiLineSeperator = "ü"
        Me.DmsTextBox6.Name = "DmsTextBox6"
        Me.DmsTextBox6.Password = False
        Me.DmsTextBox6.RecordName = "Jobcard"
        Me.DmsTextBox6.SelectionStart = 0
        Me.DmsTextBox6.Size = New System.Drawing.Size(96, 24)
        Me.DmsTextBox6.Svmc = 0
        Me.DmsTextBox6.TabIndex = 1
        Me.DmsTextBox6.Type = DorleVo.DmsTextBox.DataType.STR
        Me.DmsTextBox6.Vmc = 0
        '
        'Label7
        '
        Me.Label7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label7.ImageAlign = Nothing
        Me.Label7.Location = New System.Drawing.Point(8, 24)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(33, 13)
        Me.Label7.TabIndex = 0
        Me.Label7.Text = "Job No"
        Me.Label7.TextAlign = Nothing
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.Controls.Add(Me.DmsCheckBox7)
        Me.GroupBox2.Controls.Add(Me.DmsTextBox10)
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Controls.Add(Me.DmsCheckBox6)
        Me.GroupBox2.Controls.Add(Me.DmsCheckBox5)
        Me.GroupBox2.Controls.Add(Me.DmsCheckBox4)
        Me.GroupBox2.Controls.Add(Me.DmsCheckBox3)
        Me.GroupBox2.Controls.Add(Me.DmsTextBox8)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.DmsTextBox9)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.DmsTextBox7)
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Controls.Add(Me.DmsTextBox11)
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Controls.Add(Me.DmsTextBox12)
        Me.GroupBox2.Controls.Add(Me.Label12)
        Me.GroupBox2.Location = New System.Drawing.Point(0, 624)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(1000, 80)
        Me.GroupBox2.TabIndex = 16
        Me.GroupBox2.TabStop = False
        '
        'DmsCheckBox7
        '
        Me.DmsCheckBox7.Amc = 99
        Me.DmsCheckBox7.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.DmsCheckBox7.enabled = False
        Me.DmsCheckBox7.FlatStyle = "Flat"
        Me.DmsCheckBox7.Location = New System.Drawing.Point(888, 22)
        Me.DmsCheckBox7.Name = "DmsCheckBox7"
        Me.DmsCheckBox7.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox7.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox7.Properties.Caption = "Lease"
        Me.DmsCheckBox7.RecordName = "Jobcard"
        Me.DmsCheckBox7.Size = New System.Drawing.Size(104, 19)
        Me.DmsCheckBox7.Svmc = 0
        Me.DmsCheckBox7.TabIndex = 16
        Me.DmsCheckBox7.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox7.TextImageRelation = Nothing
        Me.DmsCheckBox7.UseVisualStyleBackColor = False
        Me.DmsCheckBox7.Vmc = 3
        '
        'DmsTextBox10
        '
        Me.DmsTextBox10.Amc = 66
        Me.DmsTextBox10.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.DmsTextBox10.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.DmsTextBox10.Enabled = False
        Me.DmsTextBox10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox10.IsSage = False
        Me.DmsTextBox10.Location = New System.Drawing.Point(64, 47)
        Me.DmsTextBox10.MultiLine = False
        Me.DmsTextBox10.MultiLineSeperator = "ü"
        Me.DmsTextBox10.Name = "DmsTextBox10"
        Me.DmsTextBox10.Password = False
        Me.DmsTextBox10.RecordName = "Jobcard"
        Me.DmsTextBox10.SelectionStart = 0
        Me.DmsTextBox10.Size = New System.Drawing.Size(208, 24)
        Me.DmsTextBox10.Svmc = 0
        Me.DmsTextBox10.TabIndex = 15
        Me.DmsTextBox10.Type = DorleVo.DmsTextBox.DataType.STR
        Me.DmsTextBox10.Vmc = 1
        '
        'Label13
        '
        Me.Label13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label13.ImageAlign = Nothing
        Me.Label13.Location = New System.Drawing.Point(16, 49)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(27, 13)
        Me.Label13.TabIndex = 14
        Me.Label13.Text = "Tech."
        Me.Label13.TextAlign = Nothing
        '
        'DmsCheckBox6
        '
        Me.DmsCheckBox6.Amc = 15
        Me.DmsCheckBox6.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.DmsCheckBox6.enabled = False
        Me.DmsCheckBox6.FlatStyle = "Flat"
        Me.DmsCheckBox6.Location = New System.Drawing.Point(768, 46)
        Me.DmsCheckBox6.Name = "DmsCheckBox6"
        Me.DmsCheckBox6.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox6.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox6.Properties.Caption = "Waiting"
        Me.DmsCheckBox6.RecordName = "Jobcard"
        Me.DmsCheckBox6.Size = New System.Drawing.Size(88, 19)
        Me.DmsCheckBox6.Svmc = 0
        Me.DmsCheckBox6.TabIndex = 13
        Me.DmsCheckBox6.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox6.TextImageRelation = Nothing
        Me.DmsCheckBox6.UseVisualStyleBackColor = False
        Me.DmsCheckBox6.Vmc = 0
        '
        'DmsCheckBox5
        '
        Me.DmsCheckBox5.Amc = 14
        Me.DmsCheckBox5.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.DmsCheckBox5.enabled = False
        Me.DmsCheckBox5.FlatStyle = "Flat"
        Me.DmsCheckBox5.Location = New System.Drawing.Point(768, 22)
        Me.DmsCheckBox5.Name = "DmsCheckBox5"
        Me.DmsCheckBox5.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox5.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox5.Properties.Caption = "Courtesy Car"
        Me.DmsCheckBox5.RecordName = "Jobcard"
        Me.DmsCheckBox5.Size = New System.Drawing.Size(104, 19)
        Me.DmsCheckBox5.Svmc = 0
        Me.DmsCheckBox5.TabIndex = 12
        Me.DmsCheckBox5.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox5.TextImageRelation = Nothing
        Me.DmsCheckBox5.UseVisualStyleBackColor = False
        Me.DmsCheckBox5.Vmc = 0
        '
        'DmsCheckBox4
        '
        Me.DmsCheckBox4.Amc = 63
        Me.DmsCheckBox4.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.DmsCheckBox4.enabled = False
        Me.DmsCheckBox4.FlatStyle = "Flat"
        Me.DmsCheckBox4.Location = New System.Drawing.Point(696, 46)
        Me.DmsCheckBox4.Name = "DmsCheckBox4"
        Me.DmsCheckBox4.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox4.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox4.Properties.Caption = "Return"
        Me.DmsCheckBox4.RecordName = "Jobcard"
        Me.DmsCheckBox4.Size = New System.Drawing.Size(64, 19)
        Me.DmsCheckBox4.Svmc = 0
        Me.DmsCheckBox4.TabIndex = 11
        Me.DmsCheckBox4.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox4.TextImageRelation = Nothing
        Me.DmsCheckBox4.UseVisualStyleBackColor = False
        Me.DmsCheckBox4.Vmc = 0
        '
        'DmsCheckBox3
        '
        Me.DmsCheckBox3.Amc = 20
        Me.DmsCheckBox3.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.DmsCheckBox3.enabled = False
        Me.DmsCheckBox3.FlatStyle = "Flat"
        Me.DmsCheckBox3.Location = New System.Drawing.Point(696, 22)
        Me.DmsCheckBox3.Name = "DmsCheckBox3"
        Me.DmsCheckBox3.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox3.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox3.Properties.Caption = "Collect"
        Me.DmsCheckBox3.RecordName = "Jobcard"
        Me.DmsCheckBox3.Size = New System.Drawing.Size(64, 19)
        Me.DmsCheckBox3.Svmc = 0
        Me.DmsCheckBox3.TabIndex = 10
        Me.DmsCheckBox3.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox3.TextImageRelation = Nothing
        Me.DmsCheckBox3.UseVisualStyleBackColor = False
        Me.DmsCheckBox3.Vmc = 0
        '
        'DmsTextBox8
        '
        Me.DmsTextBox8.Amc = 19
        Me.DmsTextBox8.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.DmsTextBox8.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.DmsTextBox8.Enabled = False
        Me.DmsTextBox8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox8.IsSage = False
        Me.DmsTextBox8.Location = New System.Drawing.Point(560, 47)
        Me.DmsTextBox8.MultiLine = False
        Me.DmsTextBox8.MultiLineSeperator = "ü"
        Me.DmsTextBox8.Name = "DmsTextBox8"
        Me.DmsTextBox8.Password = False
        Me.DmsTextBox8.RecordName = "Jobcard"
        Me.DmsTextBox8.SelectionStart = 0
        Me.DmsTextBox8.Size = New System.Drawing.Size(88, 24)
        Me.DmsTextBox8.Svmc = 0
        Me.DmsTextBox8.TabIndex = 9
        Me.DmsTextBox8.Type = DorleVo.DmsTextBox.DataType.DATETIME
        Me.DmsTextBox8.Vmc = 1
        '
        'Label8
        '
        Me.Label8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label8.ImageAlign = Nothing
        Me.Label8.Location = New System.Drawing.Point(493, 50)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(43, 13)
        Me.Label8.TabIndex = 8
        Me.Label8.Text = "Time Out"
        Me.Label8.TextAlign = Nothing
        '
        'DmsTextBox9
        '
        Me.DmsTextBox9.Amc = 17
        Me.DmsTextBox9.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.DmsTextBox9.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.DmsTextBox9.Enabled = False
        Me.DmsTextBox9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox9.IsSage = False
        Me.DmsTextBox9.Location = New System.Drawing.Point(360, 47)
        Me.DmsTextBox9.MultiLine = False
        Me.DmsTextBox9.MultiLineSeperator = "ü"
        Me.DmsTextBox9.Name = "DmsTextBox9"
        Me.DmsTextBox9.Password = False
        Me.DmsTextBox9.RecordName = "Jobcard"
        Me.DmsTextBox9.SelectionStart = 0
        Me.DmsTextBox9.Size = New System.Drawing.Size(88, 24)
        Me.DmsTextBox9.Svmc = 0
        Me.DmsTextBox9.TabIndex = 7
        Me.DmsTextBox9.Type = DorleVo.DmsTextBox.DataType.DATETIME
        Me.DmsTextBox9.Vmc = 1
        '
        'Label9
        '
        Me.Label9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label9.ImageAlign = Nothing
        Me.Label9.Location = New System.Drawing.Point(296, 50)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(35, 13)
        Me.Label9.TabIndex = 6
        Me.Label9.Text = "Time In"
        Me.Label9.TextAlign = Nothing
        '
        'DmsTextBox7
        '
        Me.DmsTextBox7.Amc = 18
        Me.DmsTextBox7.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.DmsTextBox7.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.DmsTextBox7.Enabled = False
        Me.DmsTextBox7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox7.IsSage = False
        Me.DmsTextBox7.Location = New System.Drawing.Point(560, 23)
        Me.DmsTextBox7.MultiLine = False
        Me.DmsTextBox7.MultiLineSeperator = "ü"
        Me.DmsTextBox7.Name = "DmsTextBox7"
        Me.DmsTextBox7.Password = False
        Me.DmsTextBox7.RecordName = "Jobcard"
        Me.DmsTextBox7.SelectionStart = 0
        Me.DmsTextBox7.Size = New System.Drawing.Size(88, 24)
        Me.DmsTextBox7.Svmc = 0
        Me.DmsTextBox7.TabIndex = 5
        Me.DmsTextBox7.Type = DorleVo.DmsTextBox.DataType.DATE
        Me.DmsTextBox7.Vmc = 1
        '
        'Label10
        '
        Me.Label10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label10.ImageAlign = Nothing
        Me.Label10.Location = New System.Drawing.Point(493, 28)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(44, 13)
        Me.Label10.TabIndex = 4
        Me.Label10.Text = "Date Out"
        Me.Label10.TextAlign = Nothing
        '
        'DmsTextBox11
        '
        Me.DmsTextBox11.Amc = 16
        Me.DmsTextBox11.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.DmsTextBox11.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.DmsTextBox11.Enabled = False
        Me.DmsTextBox11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox11.IsSage = False
        Me.DmsTextBox11.Location = New System.Drawing.Point(360, 23)
        Me.DmsTextBox11.MultiLine = False
        Me.DmsTextBox11.MultiLineSeperator = "ü"
        Me.DmsTextBox11.Name = "DmsTextBox11"
        Me.DmsTextBox11.Password = False
        Me.DmsTextBox11.RecordName = "Jobcard"
        Me.DmsTextBox11.SelectionStart = 0
        Me.DmsTextBox11.Size = New System.Drawing.Size(88, 24)
        Me.DmsTextBox11.Svmc = 0
        Me.DmsTextBox11.TabIndex = 3
        Me.DmsTextBox11.Type = DorleVo.DmsTextBox.DataType.DATE
        Me.DmsTextBox11.Vmc = 1
        '
        'Label11
        '
        Me.Label11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label11.ImageAlign = Nothing
        Me.Label11.Location = New System.Drawing.Point(296, 28)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(36, 13)
        Me.Label11.TabIndex = 2
        Me.Label11.Text = "Date In"
        Me.Label11.TextAlign = Nothing
        '
        'DmsTextBox12
        '
        Me.DmsTextBox12.Amc = 51
        Me.DmsTextBox12.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.DmsTextBox12.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.DmsTextBox12.Enabled = False
        Me.DmsTextBox12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox12.IsSage = False
        Me.DmsTextBox12.Location = New System.Drawing.Point(64, 23)
        Me.DmsTextBox12.MultiLine = False
        Me.DmsTextBox12.MultiLineSeperator = "ü"
        Me.DmsTextBox12.Name = "DmsTextBox12"
        Me.DmsTextBox12.Password = False
        Me.DmsTextBox12.RecordName = "Jobcard"
        Me.DmsTextBox12.SelectionStart = 0
        Me.DmsTextBox12.Size = New System.Drawing.Size(208, 24)
        Me.DmsTextBox12.Svmc = 0
        Me.DmsTextBox12.TabIndex = 1
        Me.DmsTextBox12.Type = DorleVo.DmsTextBox.DataType.STR
        Me.DmsTextBox12.Vmc = 1
        '
        'Label12
        '
        Me.Label12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label12.ImageAlign = Nothing
        Me.Label12.Location = New System.Drawing.Point(16, 25)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(31, 13)
        Me.Label12.TabIndex = 0
        Me.Label12.Text = "Status"
        Me.Label12.TextAlign = Nothing
        '
        'TabControl1
        '
        Me.TabControl1.Location = New System.Drawing.Point(696, 88)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedTabPage = Me.tabTyres
        Me.TabControl1.Size = New System.Drawing.Size(304, 464)
        Me.TabControl1.TabIndex = 23
        Me.TabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tabTyres, Me.tabMileage, Me.tabStatus, Me.tabNonProductive})
        '
        'tabTyres
        '
        Me.tabTyres.Controls.Add(Me.btnTyreNext)
        Me.tabTyres.Controls.Add(Me.lblSpare8)
        Me.tabTyres.Controls.Add(Me.lblSPARE7)
        Me.tabTyres.Controls.Add(Me.lblSPARE6)
        Me.tabTyres.Controls.Add(Me.lblSPARE5)
        Me.tabTyres.Controls.Add(Me.lblSPARE4)
        Me.tabTyres.Controls.Add(Me.lblSPARE3)
        Me.tabTyres.Controls.Add(Me.lblSPARE2)
        Me.tabTyres.Controls.Add(Me.lblSPARE1)
        Me.tabTyres.Controls.Add(Me.lblSPARE0)
        Me.tabTyres.Controls.Add(Me.lblOSR8)
        Me.tabTyres.Controls.Add(Me.lblOSR7)
        Me.tabTyres.Controls.Add(Me.lblOSR6)
        Me.tabTyres.Controls.Add(Me.lblOSR5)
        Me.tabTyres.Controls.Add(Me.lblOSR4)
        Me.tabTyres.Controls.Add(Me.lblOSR3)
        Me.tabTyres.Controls.Add(Me.lblOSR2)
        Me.tabTyres.Controls.Add(Me.lblOSR1)
        Me.tabTyres.Controls.Add(Me.lblOSR0)
        Me.tabTyres.Controls.Add(Me.lblNSR8)
        Me.tabTyres.Controls.Add(Me.lblNSR7)
        Me.tabTyres.Controls.Add(Me.lblNSR6)
        Me.tabTyres.Controls.Add(Me.lblNSR5)
        Me.tabTyres.Controls.Add(Me.lblNSR4)
        Me.tabTyres.Controls.Add(Me.lblNSR3)
        Me.tabTyres.Controls.Add(Me.lblNSR2)
        Me.tabTyres.Controls.Add(Me.lblNSR1)
        Me.tabTyres.Controls.Add(Me.lblNSR0)
        Me.tabTyres.Controls.Add(Me.lblOSF8)
        Me.tabTyres.Controls.Add(Me.lblOSF7)
        Me.tabTyres.Controls.Add(Me.lblOSF6)
        Me.tabTyres.Controls.Add(Me.lblOSF5)
        Me.tabTyres.Controls.Add(Me.lblOSF4)
        Me.tabTyres.Controls.Add(Me.lblOSF3)
        Me.tabTyres.Controls.Add(Me.lblOSF2)
        Me.tabTyres.Controls.Add(Me.lblOSF1)
        Me.tabTyres.Controls.Add(Me.lblOSF0)
        Me.tabTyres.Controls.Add(Me.lblNSF8)
        Me.tabTyres.Controls.Add(Me.lblNSF7)
        Me.tabTyres.Controls.Add(Me.lblNSF6)
        Me.tabTyres.Controls.Add(Me.lblNSF5)
        Me.tabTyres.Controls.Add(Me.lblNSF4)
        Me.tabTyres.Controls.Add(Me.lblNSF3)
        Me.tabTyres.Controls.Add(Me.lblNSF2)
        Me.tabTyres.Controls.Add(Me.lblNSF1)
        Me.tabTyres.Controls.Add(Me.lblNsf0)
        Me.tabTyres.Controls.Add(Me.Label15)
        Me.tabTyres.Controls.Add(Me.Label14)
        Me.tabTyres.Controls.Add(Me.Label3)
        Me.tabTyres.Controls.Add(Me.Label2)
        Me.tabTyres.Controls.Add(Me.Label1)
        Me.tabTyres.Name = "tabTyres"
        Me.tabTyres.Size = New System.Drawing.Size(298, 436)
        Me.tabTyres.Text = "Tyre Depths"
        '
        'btnTyreNext
        '
        Me.btnTyreNext.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTyreNext.Appearance.Options.UseFont = True
        Me.btnTyreNext.DefaultButton = True
        Me.btnTyreNext.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnTyreNext.Location = New System.Drawing.Point(208, 384)
        Me.btnTyreNext.Name = "btnTyreNext"
        Me.btnTyreNext.Size = New System.Drawing.Size(75, 40)
        Me.btnTyreNext.TabIndex = 100
        Me.btnTyreNext.Text = "Next"
        Me.btnTyreNext.UseVisualStyleBackColor = False
        '
        'lblSpare8
        '
        Me.lblSpare8.Appearance.Options.UseTextOptions = True
        Me.lblSpare8.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblSpare8.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblSpare8.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblSpare8.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblSpare8.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.lblSpare8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSpare8.ImageAlign = Nothing
        Me.lblSpare8.Location = New System.Drawing.Point(261, 336)
        Me.lblSpare8.Name = "lblSpare8"
        Me.lblSpare8.Size = New System.Drawing.Size(30, 30)
        Me.lblSpare8.TabIndex = 99
        Me.lblSpare8.Text = "8"
        Me.lblSpare8.TextAlign = "MiddleCenter"
        '
        'lblSPARE7
        '
        Me.lblSPARE7.Appearance.Options.UseTextOptions = True
        Me.lblSPARE7.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblSPARE7.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblSPARE7.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblSPARE7.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblSPARE7.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.lblSPARE7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSPARE7.ImageAlign = Nothing
        Me.lblSPARE7.Location = New System.Drawing.Point(229, 336)
        Me.lblSPARE7.Name = "lblSPARE7"
        Me.lblSPARE7.Size = New System.Drawing.Size(30, 30)
        Me.lblSPARE7.TabIndex = 98
        Me.lblSPARE7.Text = "7"
        Me.lblSPARE7.TextAlign = "MiddleCenter"
        '
        'lblSPARE6
        '
        Me.lblSPARE6.Appearance.Options.UseTextOptions = True
        Me.lblSPARE6.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblSPARE6.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblSPARE6.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblSPARE6.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblSPARE6.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.lblSPARE6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSPARE6.ImageAlign = Nothing
        Me.lblSPARE6.Location = New System.Drawing.Point(197, 336)
        Me.lblSPARE6.Name = "lblSPARE6"
        Me.lblSPARE6.Size = New System.Drawing.Size(30, 30)
        Me.lblSPARE6.TabIndex = 97
        Me.lblSPARE6.Text = "6"
        Me.lblSPARE6.TextAlign = "MiddleCenter"
        '
        'lblSPARE5
        '
        Me.lblSPARE5.Appearance.Options.UseTextOptions = True
        Me.lblSPARE5.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblSPARE5.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblSPARE5.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblSPARE5.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblSPARE5.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.lblSPARE5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSPARE5.ImageAlign = Nothing
        Me.lblSPARE5.Location = New System.Drawing.Point(165, 336)
        Me.lblSPARE5.Name = "lblSPARE5"
        Me.lblSPARE5.Size = New System.Drawing.Size(30, 30)
        Me.lblSPARE5.TabIndex = 96
        Me.lblSPARE5.Text = "5"
        Me.lblSPARE5.TextAlign = "MiddleCenter"
        '
        'lblSPARE4
        '
        Me.lblSPARE4.Appearance.Options.UseTextOptions = True
        Me.lblSPARE4.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblSPARE4.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblSPARE4.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblSPARE4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblSPARE4.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.lblSPARE4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSPARE4.ImageAlign = Nothing
        Me.lblSPARE4.Location = New System.Drawing.Point(133, 336)
        Me.lblSPARE4.Name = "lblSPARE4"
        Me.lblSPARE4.Size = New System.Drawing.Size(30, 30)
        Me.lblSPARE4.TabIndex = 95
        Me.lblSPARE4.Text = "4"
        Me.lblSPARE4.TextAlign = "MiddleCenter"
        '
        'lblSPARE3
        '
        Me.lblSPARE3.Appearance.Options.UseTextOptions = True
        Me.lblSPARE3.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblSPARE3.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblSPARE3.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblSPARE3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblSPARE3.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.lblSPARE3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSPARE3.ImageAlign = Nothing
        Me.lblSPARE3.Location = New System.Drawing.Point(101, 336)
        Me.lblSPARE3.Name = "lblSPARE3"
        Me.lblSPARE3.Size = New System.Drawing.Size(30, 30)
        Me.lblSPARE3.TabIndex = 94
        Me.lblSPARE3.Text = "3"
        Me.lblSPARE3.TextAlign = "MiddleCenter"
        '
        'lblSPARE2
        '
        Me.lblSPARE2.Appearance.Options.UseTextOptions = True
        Me.lblSPARE2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblSPARE2.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblSPARE2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblSPARE2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblSPARE2.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.lblSPARE2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSPARE2.ImageAlign = Nothing
        Me.lblSPARE2.Location = New System.Drawing.Point(69, 336)
        Me.lblSPARE2.Name = "lblSPARE2"
        Me.lblSPARE2.Size = New System.Drawing.Size(30, 30)
        Me.lblSPARE2.TabIndex = 93
        Me.lblSPARE2.Text = "2"
        Me.lblSPARE2.TextAlign = "MiddleCenter"
        '
        'lblSPARE1
        '
        Me.lblSPARE1.Appearance.Options.UseTextOptions = True
        Me.lblSPARE1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblSPARE1.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblSPARE1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblSPARE1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblSPARE1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.lblSPARE1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSPARE1.ImageAlign = Nothing
        Me.lblSPARE1.Location = New System.Drawing.Point(37, 336)
        Me.lblSPARE1.Name = "lblSPARE1"
        Me.lblSPARE1.Size = New System.Drawing.Size(30, 30)
        Me.lblSPARE1.TabIndex = 92
        Me.lblSPARE1.Text = "1"
        Me.lblSPARE1.TextAlign = "MiddleCenter"
        '
        'lblSPARE0
        '
        Me.lblSPARE0.Appearance.Options.UseTextOptions = True
        Me.lblSPARE0.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblSPARE0.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblSPARE0.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblSPARE0.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblSPARE0.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.lblSPARE0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSPARE0.ImageAlign = Nothing
        Me.lblSPARE0.Location = New System.Drawing.Point(5, 336)
        Me.lblSPARE0.Name = "lblSPARE0"
        Me.lblSPARE0.Size = New System.Drawing.Size(30, 30)
        Me.lblSPARE0.TabIndex = 91
        Me.lblSPARE0.Text = "0"
        Me.lblSPARE0.TextAlign = "MiddleCenter"
        '
        'lblOSR8
        '
        Me.lblOSR8.Appearance.Options.UseTextOptions = True
        Me.lblOSR8.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblOSR8.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblOSR8.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblOSR8.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblOSR8.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.lblOSR8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblOSR8.ImageAlign = Nothing
        Me.lblOSR8.Location = New System.Drawing.Point(261, 256)
        Me.lblOSR8.Name = "lblOSR8"
        Me.lblOSR8.Size = New System.Drawing.Size(30, 30)
        Me.lblOSR8.TabIndex = 90
        Me.lblOSR8.Text = "8"
        Me.lblOSR8.TextAlign = "MiddleCenter"
        '
        'lblOSR7
        '
        Me.lblOSR7.Appearance.Options.UseTextOptions = True
        Me.lblOSR7.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblOSR7.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblOSR7.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblOSR7.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblOSR7.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.lblOSR7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblOSR7.ImageAlign = Nothing
        Me.lblOSR7.Location = New System.Drawing.Point(229, 256)
        Me.lblOSR7.Name = "lblOSR7"
        Me.lblOSR7.Size = New System.Drawing.Size(30, 30)
        Me.lblOSR7.TabIndex = 89
        Me.lblOSR7.Text = "7"
        Me.lblOSR7.TextAlign = "MiddleCenter"
        '
        'lblOSR6
        '
        Me.lblOSR6.Appearance.Options.UseTextOptions = True
        Me.lblOSR6.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblOSR6.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblOSR6.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblOSR6.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblOSR6.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.lblOSR6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblOSR6.ImageAlign = Nothing
        Me.lblOSR6.Location = New System.Drawing.Point(197, 256)
        Me.lblOSR6.Name = "lblOSR6"
        Me.lblOSR6.Size = New System.Drawing.Size(30, 30)
        Me.lblOSR6.TabIndex = 88
        Me.lblOSR6.Text = "6"
        Me.lblOSR6.TextAlign = "MiddleCenter"
        '
        'lblOSR5
        '
        Me.lblOSR5.Appearance.Options.UseTextOptions = True
        Me.lblOSR5.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblOSR5.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblOSR5.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblOSR5.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblOSR5.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.lblOSR5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblOSR5.ImageAlign = Nothing
        Me.lblOSR5.Location = New System.Drawing.Point(165, 256)
        Me.lblOSR5.Name = "lblOSR5"
        Me.lblOSR5.Size = New System.Drawing.Size(30, 30)
        Me.lblOSR5.TabIndex = 87
        Me.lblOSR5.Text = "5"
        Me.lblOSR5.TextAlign = "MiddleCenter"
        '
        'lblOSR4
        '
        Me.lblOSR4.Appearance.Options.UseTextOptions = True
        Me.lblOSR4.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblOSR4.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblOSR4.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblOSR4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblOSR4.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.lblOSR4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblOSR4.ImageAlign = Nothing
        Me.lblOSR4.Location = New System.Drawing.Point(133, 256)
        Me.lblOSR4.Name = "lblOSR4"
        Me.lblOSR4.Size = New System.Drawing.Size(30, 30)
        Me.lblOSR4.TabIndex = 86
        Me.lblOSR4.Text = "4"
        Me.lblOSR4.TextAlign = "MiddleCenter"
        '
        'lblOSR3
        '
        Me.lblOSR3.Appearance.Options.UseTextOptions = True
        Me.lblOSR3.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblOSR3.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblOSR3.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblOSR3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblOSR3.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.lblOSR3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblOSR3.ImageAlign = Nothing
        Me.lblOSR3.Location = New System.Drawing.Point(101, 256)
        Me.lblOSR3.Name = "lblOSR3"
        Me.lblOSR3.Size = New System.Drawing.Size(30, 30)
        Me.lblOSR3.TabIndex = 85
        Me.lblOSR3.Text = "3"
        Me.lblOSR3.TextAlign = "MiddleCenter"
        '
        'lblOSR2
        '
        Me.lblOSR2.Appearance.Options.UseTextOptions = True
        Me.lblOSR2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblOSR2.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblOSR2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblOSR2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblOSR2.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.lblOSR2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblOSR2.ImageAlign = Nothing
        Me.lblOSR2.Location = New System.Drawing.Point(69, 256)
        Me.lblOSR2.Name = "lblOSR2"
        Me.lblOSR2.Size = New System.Drawing.Size(30, 30)
        Me.lblOSR2.TabIndex = 84
        Me.lblOSR2.Text = "2"
        Me.lblOSR2.TextAlign = "MiddleCenter"
        '
        'lblOSR1
        '
        Me.lblOSR1.Appearance.Options.UseTextOptions = True
        Me.lblOSR1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblOSR1.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblOSR1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblOSR1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblOSR1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.lblOSR1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblOSR1.ImageAlign = Nothing
        Me.lblOSR1.Location = New System.Drawing.Point(37, 256)
        Me.lblOSR1.Name = "lblOSR1"
        Me.lblOSR1.Size = New System.Drawing.Size(30, 30)
        Me.lblOSR1.TabIndex = 83
        Me.lblOSR1.Text = "1"
        Me.lblOSR1.TextAlign = "MiddleCenter"
        '
        'lblOSR0
        '
        Me.lblOSR0.Appearance.Options.UseTextOptions = True
        Me.lblOSR0.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblOSR0.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblOSR0.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblOSR0.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblOSR0.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.lblOSR0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblOSR0.ImageAlign = Nothing
        Me.lblOSR0.Location = New System.Drawing.Point(5, 256)
        Me.lblOSR0.Name = "lblOSR0"
        Me.lblOSR0.Size = New System.Drawing.Size(30, 30)
        Me.lblOSR0.TabIndex = 82
        Me.lblOSR0.Text = "0"
        Me.lblOSR0.TextAlign = "MiddleCenter"
        '
        'lblNSR8
        '
        Me.lblNSR8.Appearance.Options.UseTextOptions = True
        Me.lblNSR8.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblNSR8.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblNSR8.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblNSR8.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblNSR8.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.lblNSR8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblNSR8.ImageAlign = Nothing
        Me.lblNSR8.Location = New System.Drawing.Point(261, 184)
        Me.lblNSR8.Name = "lblNSR8"
        Me.lblNSR8.Size = New System.Drawing.Size(30, 30)
        Me.lblNSR8.TabIndex = 81
        Me.lblNSR8.Text = "8"
        Me.lblNSR8.TextAlign = "MiddleCenter"
        '
        'lblNSR7
        '
        Me.lblNSR7.Appearance.Options.UseTextOptions = True
        Me.lblNSR7.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblNSR7.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblNSR7.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblNSR7.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblNSR7.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.lblNSR7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblNSR7.ImageAlign = Nothing
        Me.lblNSR7.Location = New System.Drawing.Point(229, 184)
        Me.lblNSR7.Name = "lblNSR7"
        Me.lblNSR7.Size = New System.Drawing.Size(30, 30)
        Me.lblNSR7.TabIndex = 80
        Me.lblNSR7.Text = "7"
        Me.lblNSR7.TextAlign = "MiddleCenter"
        '
        'lblNSR6
        '
        Me.lblNSR6.Appearance.Options.UseTextOptions = True
        Me.lblNSR6.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblNSR6.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblNSR6.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblNSR6.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblNSR6.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.lblNSR6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblNSR6.ImageAlign = Nothing
        Me.lblNSR6.Location = New System.Drawing.Point(197, 184)
        Me.lblNSR6.Name = "lblNSR6"
        Me.lblNSR6.Size = New System.Drawing.Size(30, 30)
        Me.lblNSR6.TabIndex = 79
        Me.lblNSR6.Text = "6"
        Me.lblNSR6.TextAlign = "MiddleCenter"
        '
        'lblNSR5
        '
        Me.lblNSR5.Appearance.Options.UseTextOptions = True
        Me.lblNSR5.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblNSR5.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblNSR5.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblNSR5.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblNSR5.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.lblNSR5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblNSR5.ImageAlign = Nothing
        Me.lblNSR5.Location = New System.Drawing.Point(165, 184)
        Me.lblNSR5.Name = "lblNSR5"
        Me.lblNSR5.Size = New System.Drawing.Size(30, 30)
        Me.lblNSR5.TabIndex = 78
        Me.lblNSR5.Text = "5"
        Me.lblNSR5.TextAlign = "MiddleCenter"
        '
        'lblNSR4
        '
        Me.lblNSR4.Appearance.Options.UseTextOptions = True
        Me.lblNSR4.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblNSR4.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblNSR4.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblNSR4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblNSR4.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.lblNSR4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblNSR4.ImageAlign = Nothing
        Me.lblNSR4.Location = New System.Drawing.Point(133, 184)
        Me.lblNSR4.Name = "lblNSR4"
        Me.lblNSR4.Size = New System.Drawing.Size(30, 30)
        Me.lblNSR4.TabIndex = 77
        Me.lblNSR4.Text = "4"
        Me.lblNSR4.TextAlign = "MiddleCenter"
        '
        'lblNSR3
        '
        Me.lblNSR3.Appearance.Options.UseTextOptions = True
        Me.lblNSR3.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblNSR3.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblNSR3.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblNSR3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblNSR3.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.lblNSR3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblNSR3.ImageAlign = Nothing
        Me.lblNSR3.Location = New System.Drawing.Point(101, 184)
        Me.lblNSR3.Name = "lblNSR3"
        Me.lblNSR3.Size = New System.Drawing.Size(30, 30)
        Me.lblNSR3.TabIndex = 76
        Me.lblNSR3.Text = "3"
        Me.lblNSR3.TextAlign = "MiddleCenter"
        '
        'lblNSR2
        '
        Me.lblNSR2.Appearance.Options.UseTextOptions = True
        Me.lblNSR2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblNSR2.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblNSR2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblNSR2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblNSR2.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.lblNSR2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblNSR2.ImageAlign = Nothing
        Me.lblNSR2.Location = New System.Drawing.Point(69, 184)
        Me.lblNSR2.Name = "lblNSR2"
        Me.lblNSR2.Size = New System.Drawing.Size(30, 30)
        Me.lblNSR2.TabIndex = 75
        Me.lblNSR2.Text = "2"
        Me.lblNSR2.TextAlign = "MiddleCenter"
        '
        'lblNSR1
        '
        Me.lblNSR1.Appearance.Options.UseTextOptions = True
        Me.lblNSR1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblNSR1.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblNSR1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblNSR1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblNSR1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.lblNSR1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblNSR1.ImageAlign = Nothing
        Me.lblNSR1.Location = New System.Drawing.Point(37, 184)
        Me.lblNSR1.Name = "lblNSR1"
        Me.lblNSR1.Size = New System.Drawing.Size(30, 30)
        Me.lblNSR1.TabIndex = 74
        Me.lblNSR1.Text = "1"
        Me.lblNSR1.TextAlign = "MiddleCenter"
        '
        'lblNSR0
        '
        Me.lblNSR0.Appearance.Options.UseTextOptions = True
        Me.lblNSR0.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblNSR0.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblNSR0.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblNSR0.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblNSR0.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.lblNSR0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblNSR0.ImageAlign = Nothing
        Me.lblNSR0.Location = New System.Drawing.Point(5, 184)
        Me.lblNSR0.Name = "lblNSR0"
        Me.lblNSR0.Size = New System.Drawing.Size(30, 30)
        Me.lblNSR0.TabIndex = 73
        Me.lblNSR0.Text = "0"
        Me.lblNSR0.TextAlign = "MiddleCenter"
        '
        'lblOSF8
        '
        Me.lblOSF8.Appearance.Options.UseTextOptions = True
        Me.lblOSF8.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblOSF8.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblOSF8.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblOSF8.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblOSF8.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.lblOSF8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblOSF8.ImageAlign = Nothing
        Me.lblOSF8.Location = New System.Drawing.Point(261, 104)
        Me.lblOSF8.Name = "lblOSF8"
        Me.lblOSF8.Size = New System.Drawing.Size(30, 30)
        Me.lblOSF8.TabIndex = 72
        Me.lblOSF8.Text = "8"
        Me.lblOSF8.TextAlign = "MiddleCenter"
        '
        'lblOSF7
        '
        Me.lblOSF7.Appearance.Options.UseTextOptions = True
        Me.lblOSF7.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblOSF7.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblOSF7.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblOSF7.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblOSF7.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.lblOSF7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblOSF7.ImageAlign = Nothing
        Me.lblOSF7.Location = New System.Drawing.Point(229, 104)
        Me.lblOSF7.Name = "lblOSF7"
        Me.lblOSF7.Size = New System.Drawing.Size(30, 30)
        Me.lblOSF7.TabIndex = 71
        Me.lblOSF7.Text = "7"
        Me.lblOSF7.TextAlign = "MiddleCenter"
        '
        'lblOSF6
        '
        Me.lblOSF6.Appearance.Options.UseTextOptions = True
        Me.lblOSF6.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblOSF6.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblOSF6.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblOSF6.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblOSF6.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.lblOSF6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblOSF6.ImageAlign = Nothing
        Me.lblOSF6.Location = New System.Drawing.Point(197, 104)
        Me.lblOSF6.Name = "lblOSF6"
        Me.lblOSF6.Size = New System.Drawing.Size(30, 30)
        Me.lblOSF6.TabIndex = 70
        Me.lblOSF6.Text = "6"
        Me.lblOSF6.TextAlign = "MiddleCenter"
        '
        'lblOSF5
        '
        Me.lblOSF5.Appearance.Options.UseTextOptions = True
        Me.lblOSF5.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblOSF5.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblOSF5.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblOSF5.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblOSF5.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.lblOSF5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblOSF5.ImageAlign = Nothing
        Me.lblOSF5.Location = New System.Drawing.Point(165, 104)
        Me.lblOSF5.Name = "lblOSF5"
        Me.lblOSF5.Size = New System.Drawing.Size(30, 30)
        Me.lblOSF5.TabIndex = 69
        Me.lblOSF5.Text = "5"
        Me.lblOSF5.TextAlign = "MiddleCenter"
        '
        'lblOSF4
        '
        Me.lblOSF4.Appearance.Options.UseTextOptions = True
        Me.lblOSF4.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblOSF4.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblOSF4.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblOSF4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblOSF4.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.lblOSF4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblOSF4.ImageAlign = Nothing
        Me.lblOSF4.Location = New System.Drawing.Point(133, 104)
        Me.lblOSF4.Name = "lblOSF4"
        Me.lblOSF4.Size = New System.Drawing.Size(30, 30)
        Me.lblOSF4.TabIndex = 68
        Me.lblOSF4.Text = "4"
        Me.lblOSF4.TextAlign = "MiddleCenter"
        '
        'lblOSF3
        '
        Me.lblOSF3.Appearance.Options.UseTextOptions = True
        Me.lblOSF3.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblOSF3.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblOSF3.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblOSF3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblOSF3.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.lblOSF3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblOSF3.ImageAlign = Nothing
        Me.lblOSF3.Location = New System.Drawing.Point(101, 104)
        Me.lblOSF3.Name = "lblOSF3"
        Me.lblOSF3.Size = New System.Drawing.Size(30, 30)
        Me.lblOSF3.TabIndex = 67
        Me.lblOSF3.Text = "3"
        Me.lblOSF3.TextAlign = "MiddleCenter"
        '
        'lblOSF2
        '
        Me.lblOSF2.Appearance.Options.UseTextOptions = True
        Me.lblOSF2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblOSF2.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblOSF2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblOSF2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblOSF2.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.lblOSF2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblOSF2.ImageAlign = Nothing
        Me.lblOSF2.Location = New System.Drawing.Point(69, 104)
        Me.lblOSF2.Name = "lblOSF2"
        Me.lblOSF2.Size = New System.Drawing.Size(30, 30)
        Me.lblOSF2.TabIndex = 66
        Me.lblOSF2.Text = "2"
        Me.lblOSF2.TextAlign = "MiddleCenter"
        '
        'lblOSF1
        '
        Me.lblOSF1.Appearance.Options.UseTextOptions = True
        Me.lblOSF1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblOSF1.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblOSF1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblOSF1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblOSF1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.lblOSF1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblOSF1.ImageAlign = Nothing
        Me.lblOSF1.Location = New System.Drawing.Point(37, 104)
        Me.lblOSF1.Name = "lblOSF1"
        Me.lblOSF1.Size = New System.Drawing.Size(30, 30)
        Me.lblOSF1.TabIndex = 65
        Me.lblOSF1.Text = "1"
        Me.lblOSF1.TextAlign = "MiddleCenter"
        '
        'lblOSF0
        '
        Me.lblOSF0.Appearance.Options.UseTextOptions = True
        Me.lblOSF0.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblOSF0.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblOSF0.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblOSF0.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblOSF0.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.lblOSF0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblOSF0.ImageAlign = Nothing
        Me.lblOSF0.Location = New System.Drawing.Point(5, 104)
        Me.lblOSF0.Name = "lblOSF0"
        Me.lblOSF0.Size = New System.Drawing.Size(30, 30)
        Me.lblOSF0.TabIndex = 64
        Me.lblOSF0.Text = "0"
        Me.lblOSF0.TextAlign = "MiddleCenter"
        '
        'lblNSF8
        '
        Me.lblNSF8.Appearance.Options.UseTextOptions = True
        Me.lblNSF8.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblNSF8.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblNSF8.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblNSF8.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblNSF8.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.lblNSF8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblNSF8.ImageAlign = Nothing
        Me.lblNSF8.Location = New System.Drawing.Point(261, 32)
        Me.lblNSF8.Name = "lblNSF8"
        Me.lblNSF8.Size = New System.Drawing.Size(30, 30)
        Me.lblNSF8.TabIndex = 63
        Me.lblNSF8.Text = "8"
        Me.lblNSF8.TextAlign = "MiddleCenter"
        '
        'lblNSF7
        '
        Me.lblNSF7.Appearance.Options.UseTextOptions = True
        Me.lblNSF7.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblNSF7.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblNSF7.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblNSF7.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblNSF7.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.lblNSF7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblNSF7.ImageAlign = Nothing
        Me.lblNSF7.Location = New System.Drawing.Point(229, 32)
        Me.lblNSF7.Name = "lblNSF7"
        Me.lblNSF7.Size = New System.Drawing.Size(30, 30)
        Me.lblNSF7.TabIndex = 62
        Me.lblNSF7.Text = "7"
        Me.lblNSF7.TextAlign = "MiddleCenter"
        '
        'lblNSF6
        '
        Me.lblNSF6.Appearance.Options.UseTextOptions = True
        Me.lblNSF6.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblNSF6.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblNSF6.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblNSF6.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblNSF6.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.lblNSF6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblNSF6.ImageAlign = Nothing
        Me.lblNSF6.Location = New System.Drawing.Point(197, 32)
        Me.lblNSF6.Name = "lblNSF6"
        Me.lblNSF6.Size = New System.Drawing.Size(30, 30)
        Me.lblNSF6.TabIndex = 61
        Me.lblNSF6.Text = "6"
        Me.lblNSF6.TextAlign = "MiddleCenter"
        '
        'lblNSF5
        '
        Me.lblNSF5.Appearance.Options.UseTextOptions = True
        Me.lblNSF5.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblNSF5.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblNSF5.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblNSF5.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblNSF5.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.lblNSF5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblNSF5.ImageAlign = Nothing
        Me.lblNSF5.Location = New System.Drawing.Point(165, 32)
        Me.lblNSF5.Name = "lblNSF5"
        Me.lblNSF5.Size = New System.Drawing.Size(30, 30)
        Me.lblNSF5.TabIndex = 60
        Me.lblNSF5.Text = "5"
        Me.lblNSF5.TextAlign = "MiddleCenter"
        '
        'lblNSF4
        '
        Me.lblNSF4.Appearance.Options.UseTextOptions = True
        Me.lblNSF4.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblNSF4.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblNSF4.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblNSF4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblNSF4.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.lblNSF4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblNSF4.ImageAlign = Nothing
        Me.lblNSF4.Location = New System.Drawing.Point(133, 32)
        Me.lblNSF4.Name = "lblNSF4"
        Me.lblNSF4.Size = New System.Drawing.Size(30, 30)
        Me.lblNSF4.TabIndex = 59
        Me.lblNSF4.Text = "4"
        Me.lblNSF4.TextAlign = "MiddleCenter"
        '
        'lblNSF3
        '
        Me.lblNSF3.Appearance.Options.UseTextOptions = True
        Me.lblNSF3.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblNSF3.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblNSF3.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblNSF3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblNSF3.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.lblNSF3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblNSF3.ImageAlign = Nothing
        Me.lblNSF3.Location = New System.Drawing.Point(101, 32)
        Me.lblNSF3.Name = "lblNSF3"
        Me.lblNSF3.Size = New System.Drawing.Size(30, 30)
        Me.lblNSF3.TabIndex = 58
        Me.lblNSF3.Text = "3"
        Me.lblNSF3.TextAlign = "MiddleCenter"
        '
        'lblNSF2
        '
        Me.lblNSF2.Appearance.Options.UseTextOptions = True
        Me.lblNSF2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblNSF2.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblNSF2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblNSF2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblNSF2.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.lblNSF2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblNSF2.ImageAlign = Nothing
        Me.lblNSF2.Location = New System.Drawing.Point(69, 32)
        Me.lblNSF2.Name = "lblNSF2"
        Me.lblNSF2.Size = New System.Drawing.Size(30, 30)
        Me.lblNSF2.TabIndex = 57
        Me.lblNSF2.Text = "2"
        Me.lblNSF2.TextAlign = "MiddleCenter"
        '
        'lblNSF1
        '
        Me.lblNSF1.Appearance.Options.UseTextOptions = True
        Me.lblNSF1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblNSF1.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblNSF1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblNSF1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblNSF1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.lblNSF1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblNSF1.ImageAlign = Nothing
        Me.lblNSF1.Location = New System.Drawing.Point(37, 32)
        Me.lblNSF1.Name = "lblNSF1"
        Me.lblNSF1.Size = New System.Drawing.Size(30, 30)
        Me.lblNSF1.TabIndex = 56
        Me.lblNSF1.Text = "1"
        Me.lblNSF1.TextAlign = "MiddleCenter"
        '
        'lblNsf0
        '
        Me.lblNsf0.Appearance.Options.UseTextOptions = True
        Me.lblNsf0.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblNsf0.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblNsf0.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblNsf0.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblNsf0.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.lblNsf0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblNsf0.ImageAlign = Nothing
        Me.lblNsf0.Location = New System.Drawing.Point(5, 32)
        Me.lblNsf0.Name = "lblNsf0"
        Me.lblNsf0.Size = New System.Drawing.Size(30, 30)
        Me.lblNsf0.TabIndex = 55
        Me.lblNsf0.Text = "0"
        Me.lblNsf0.TextAlign = "MiddleCenter"
        '
        'Label15
        '
        Me.Label15.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Appearance.Options.UseFont = True
        Me.Label15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label15.ImageAlign = Nothing
        Me.Label15.Location = New System.Drawing.Point(8, 80)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(25, 13)
        Me.Label15.TabIndex = 54
        Me.Label15.Text = "OSF"
        Me.Label15.TextAlign = Nothing
        '
        'Label14
        '
        Me.Label14.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Appearance.Options.UseFont = True
        Me.Label14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label14.ImageAlign = Nothing
        Me.Label14.Location = New System.Drawing.Point(8, 240)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(20, 13)
        Me.Label14.TabIndex = 53
        Me.Label14.Text = "Osr"
        Me.Label14.TextAlign = Nothing
        '
        'Label3
        '
        Me.Label3.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Appearance.Options.UseFont = True
        Me.Label3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label3.ImageAlign = Nothing
        Me.Label3.Location = New System.Drawing.Point(8, 312)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(42, 13)
        Me.Label3.TabIndex = 52
        Me.Label3.Text = "SPARE"
        Me.Label3.TextAlign = Nothing
        '
        'Label2
        '
        Me.Label2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Appearance.Options.UseFont = True
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label2.ImageAlign = Nothing
        Me.Label2.Location = New System.Drawing.Point(8, 160)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(26, 13)
        Me.Label2.TabIndex = 51
        Me.Label2.Text = "NSR"
        Me.Label2.TextAlign = Nothing
        '
        'Label1
        '
        Me.Label1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Appearance.Options.UseFont = True
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.ImageAlign = Nothing
        Me.Label1.Location = New System.Drawing.Point(8, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(25, 13)
        Me.Label1.TabIndex = 50
        Me.Label1.Text = "NSF"
        Me.Label1.TextAlign = Nothing
        '
        'tabMileage
        '
        Me.tabMileage.Controls.Add(Me.DmsButton1)
        Me.tabMileage.Controls.Add(Me.DmsTextBox1)
        Me.tabMileage.Controls.Add(Me.DmsTouchPad1)
        Me.tabMileage.Name = "tabMileage"
        Me.tabMileage.Size = New System.Drawing.Size(298, 436)
        Me.tabMileage.Text = "Mileage"
        '
        'DmsButton1
        '
        Me.DmsButton1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsButton1.Appearance.Options.UseFont = True
        Me.DmsButton1.DefaultButton = False
        Me.DmsButton1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsButton1.Location = New System.Drawing.Point(208, 384)
        Me.DmsButton1.Name = "DmsButton1"
        Me.DmsButton1.Size = New System.Drawing.Size(75, 40)
        Me.DmsButton1.TabIndex = 101
        Me.DmsButton1.Text = "Next"
        Me.DmsButton1.UseVisualStyleBackColor = False
        '
        'DmsTextBox1
        '
        Me.DmsTextBox1.Amc = 11
        Me.DmsTextBox1.BackColor = System.Drawing.Color.Transparent
        Me.DmsTextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox1.IsSage = False
        Me.DmsTextBox1.Location = New System.Drawing.Point(48, 32)
        Me.DmsTextBox1.MultiLine = False
        Me.DmsTextBox1.MultiLineSeperator = "ü"
        Me.DmsTextBox1.Name = "DmsTextBox1"
        Me.DmsTextBox1.Password = False
        Me.DmsTextBox1.RecordName = "ClockOff"
        Me.DmsTextBox1.SelectionStart = 0
        Me.DmsTextBox1.Size = New System.Drawing.Size(120, 40)
        Me.DmsTextBox1.Svmc = 0
        Me.DmsTextBox1.TabIndex = 23
        Me.DmsTextBox1.Type = DorleVo.DmsTextBox.DataType.INTEGER
        Me.DmsTextBox1.Vmc = 0
        '
        'DmsTouchPad1
        '
        Me.DmsTouchPad1.Amc = 11
        Me.DmsTouchPad1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTouchPad1.Appearance.Options.UseFont = True
        Me.DmsTouchPad1.Location = New System.Drawing.Point(40, 80)
        Me.DmsTouchPad1.Name = "DmsTouchPad1"
        Me.DmsTouchPad1.RecordName = "ClockOff"
        Me.DmsTouchPad1.Size = New System.Drawing.Size(184, 240)
        Me.DmsTouchPad1.TabIndex = 22
        Me.DmsTouchPad1.Vmc = 0
        '
        'tabStatus
        '
        Me.tabStatus.Controls.Add(Me.lblStatus5)
        Me.tabStatus.Controls.Add(Me.lblStatus4)
        Me.tabStatus.Controls.Add(Me.lblStatus3)
        Me.tabStatus.Controls.Add(Me.lblStatus2)
        Me.tabStatus.Controls.Add(Me.lblStatus1)
        Me.tabStatus.Name = "tabStatus"
        Me.tabStatus.Size = New System.Drawing.Size(298, 436)
        Me.tabStatus.Text = "Job Status"
        '
        'lblStatus5
        '
        Me.lblStatus5.Appearance.BackColor = System.Drawing.SystemColors.Control
        Me.lblStatus5.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatus5.Appearance.ForeColor = System.Drawing.Color.DarkBlue
        Me.lblStatus5.Appearance.Options.UseBackColor = True
        Me.lblStatus5.Appearance.Options.UseFont = True
        Me.lblStatus5.Appearance.Options.UseForeColor = True
        Me.lblStatus5.Appearance.Options.UseTextOptions = True
        Me.lblStatus5.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblStatus5.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblStatus5.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblStatus5.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblStatus5.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.lblStatus5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblStatus5.ImageAlign = Nothing
        Me.lblStatus5.Location = New System.Drawing.Point(27, 349)
        Me.lblStatus5.Name = "lblStatus5"
        Me.lblStatus5.Size = New System.Drawing.Size(245, 80)
        Me.lblStatus5.TabIndex = 9
        Me.lblStatus5.Tag = "5.05"
        Me.lblStatus5.Text = "Awaiting   Test"
        Me.lblStatus5.TextAlign = "MiddleCenter"
        '
        'lblStatus4
        '
        Me.lblStatus4.Appearance.BackColor = System.Drawing.SystemColors.Control
        Me.lblStatus4.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatus4.Appearance.ForeColor = System.Drawing.Color.DarkBlue
        Me.lblStatus4.Appearance.Options.UseBackColor = True
        Me.lblStatus4.Appearance.Options.UseFont = True
        Me.lblStatus4.Appearance.Options.UseForeColor = True
        Me.lblStatus4.Appearance.Options.UseTextOptions = True
        Me.lblStatus4.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblStatus4.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblStatus4.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblStatus4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblStatus4.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.lblStatus4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblStatus4.ImageAlign = Nothing
        Me.lblStatus4.Location = New System.Drawing.Point(27, 263)
        Me.lblStatus4.Name = "lblStatus4"
        Me.lblStatus4.Size = New System.Drawing.Size(245, 80)
        Me.lblStatus4.TabIndex = 8
        Me.lblStatus4.Tag = "5.03"
        Me.lblStatus4.Text = "Awaiting Authorisation"
        Me.lblStatus4.TextAlign = "MiddleCenter"
        '
        'lblStatus3
        '
        Me.lblStatus3.Appearance.BackColor = System.Drawing.SystemColors.Control
        Me.lblStatus3.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatus3.Appearance.ForeColor = System.Drawing.Color.DarkBlue
        Me.lblStatus3.Appearance.Options.UseBackColor = True
        Me.lblStatus3.Appearance.Options.UseFont = True
        Me.lblStatus3.Appearance.Options.UseForeColor = True
        Me.lblStatus3.Appearance.Options.UseTextOptions = True
        Me.lblStatus3.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblStatus3.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblStatus3.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblStatus3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblStatus3.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.lblStatus3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblStatus3.ImageAlign = Nothing
        Me.lblStatus3.Location = New System.Drawing.Point(27, 179)
        Me.lblStatus3.Name = "lblStatus3"
        Me.lblStatus3.Size = New System.Drawing.Size(245, 80)
        Me.lblStatus3.TabIndex = 7
        Me.lblStatus3.Tag = "5.02"
        Me.lblStatus3.Text = "Awaiting Parts"
        Me.lblStatus3.TextAlign = "MiddleCenter"
        '
        'lblStatus2
        '
        Me.lblStatus2.Appearance.BackColor = System.Drawing.SystemColors.Control
        Me.lblStatus2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatus2.Appearance.ForeColor = System.Drawing.Color.DarkBlue
        Me.lblStatus2.Appearance.Options.UseBackColor = True
        Me.lblStatus2.Appearance.Options.UseFont = True
        Me.lblStatus2.Appearance.Options.UseForeColor = True
        Me.lblStatus2.Appearance.Options.UseTextOptions = True
        Me.lblStatus2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblStatus2.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblStatus2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblStatus2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblStatus2.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.lblStatus2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblStatus2.ImageAlign = Nothing
        Me.lblStatus2.Location = New System.Drawing.Point(27, 93)
        Me.lblStatus2.Name = "lblStatus2"
        Me.lblStatus2.Size = New System.Drawing.Size(245, 80)
        Me.lblStatus2.TabIndex = 6
        Me.lblStatus2.Tag = "5.01"
        Me.lblStatus2.Text = "Awaiting Restart"
        Me.lblStatus2.TextAlign = "MiddleCenter"
        '
        'lblStatus1
        '
        Me.lblStatus1.Appearance.BackColor = System.Drawing.Color.PaleGreen
        Me.lblStatus1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatus1.Appearance.ForeColor = System.Drawing.Color.DarkBlue
        Me.lblStatus1.Appearance.Options.UseBackColor = True
        Me.lblStatus1.Appearance.Options.UseFont = True
        Me.lblStatus1.Appearance.Options.UseForeColor = True
        Me.lblStatus1.Appearance.Options.UseTextOptions = True
        Me.lblStatus1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblStatus1.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblStatus1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblStatus1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblStatus1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.lblStatus1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblStatus1.ImageAlign = Nothing
        Me.lblStatus1.Location = New System.Drawing.Point(27, 7)
        Me.lblStatus1.Name = "lblStatus1"
        Me.lblStatus1.Size = New System.Drawing.Size(245, 80)
        Me.lblStatus1.TabIndex = 5
        Me.lblStatus1.Tag = "6"
        Me.lblStatus1.Text = "Complete"
        Me.lblStatus1.TextAlign = "MiddleCenter"
        '
        'tabNonProductive
        '
        Me.tabNonProductive.Controls.Add(Me.txtNp10)
        Me.tabNonProductive.Controls.Add(Me.txtNp9)
        Me.tabNonProductive.Controls.Add(Me.txtNp8)
        Me.tabNonProductive.Controls.Add(Me.txtNp7)
        Me.tabNonProductive.Controls.Add(Me.txtNp6)
        Me.tabNonProductive.Controls.Add(Me.txtNp5)
        Me.tabNonProductive.Controls.Add(Me.txtNp4)
        Me.tabNonProductive.Controls.Add(Me.txtNp3)
        Me.tabNonProductive.Controls.Add(Me.txtNp2)
        Me.tabNonProductive.Controls.Add(Me.txtNp1)
        Me.tabNonProductive.Name = "tabNonProductive"
        Me.tabNonProductive.Size = New System.Drawing.Size(298, 436)
        Me.tabNonProductive.Text = "Non Productive"
        '
        'txtNp10
        '
        Me.txtNp10.Appearance.BackColor = System.Drawing.SystemColors.Control
        Me.txtNp10.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNp10.Appearance.Options.UseBackColor = True
        Me.txtNp10.Appearance.Options.UseFont = True
        Me.txtNp10.Appearance.Options.UseTextOptions = True
        Me.txtNp10.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtNp10.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtNp10.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.txtNp10.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.txtNp10.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtNp10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.txtNp10.ImageAlign = Nothing
        Me.txtNp10.Location = New System.Drawing.Point(175, 328)
        Me.txtNp10.Name = "txtNp10"
        Me.txtNp10.Size = New System.Drawing.Size(120, 80)
        Me.txtNp10.TabIndex = 32
        Me.txtNp10.Tag = "10"
        Me.txtNp10.Text = "Np10"
        Me.txtNp10.TextAlign = "MiddleCenter"
        Me.txtNp10.Visible = False
        '
        'txtNp9
        '
        Me.txtNp9.Appearance.BackColor = System.Drawing.SystemColors.Control
        Me.txtNp9.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNp9.Appearance.Options.UseBackColor = True
        Me.txtNp9.Appearance.Options.UseFont = True
        Me.txtNp9.Appearance.Options.UseTextOptions = True
        Me.txtNp9.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtNp9.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtNp9.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.txtNp9.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.txtNp9.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtNp9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.txtNp9.ImageAlign = Nothing
        Me.txtNp9.Location = New System.Drawing.Point(175, 248)
        Me.txtNp9.Name = "txtNp9"
        Me.txtNp9.Size = New System.Drawing.Size(120, 80)
        Me.txtNp9.TabIndex = 31
        Me.txtNp9.Tag = "9"
        Me.txtNp9.Text = "Np9"
        Me.txtNp9.TextAlign = "MiddleCenter"
        Me.txtNp9.Visible = False
        '
        'txtNp8
        '
        Me.txtNp8.Appearance.BackColor = System.Drawing.SystemColors.Control
        Me.txtNp8.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNp8.Appearance.Options.UseBackColor = True
        Me.txtNp8.Appearance.Options.UseFont = True
        Me.txtNp8.Appearance.Options.UseTextOptions = True
        Me.txtNp8.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtNp8.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtNp8.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.txtNp8.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.txtNp8.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtNp8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.txtNp8.ImageAlign = Nothing
        Me.txtNp8.Location = New System.Drawing.Point(175, 168)
        Me.txtNp8.Name = "txtNp8"
        Me.txtNp8.Size = New System.Drawing.Size(120, 80)
        Me.txtNp8.TabIndex = 30
        Me.txtNp8.Tag = "8"
        Me.txtNp8.Text = "Np8"
        Me.txtNp8.TextAlign = "MiddleCenter"
        Me.txtNp8.Visible = False
        '
        'txtNp7
        '
        Me.txtNp7.Appearance.BackColor = System.Drawing.SystemColors.Control
        Me.txtNp7.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNp7.Appearance.Options.UseBackColor = True
        Me.txtNp7.Appearance.Options.UseFont = True
        Me.txtNp7.Appearance.Options.UseTextOptions = True
        Me.txtNp7.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtNp7.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtNp7.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.txtNp7.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.txtNp7.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtNp7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.txtNp7.ImageAlign = Nothing
        Me.txtNp7.Location = New System.Drawing.Point(175, 88)
        Me.txtNp7.Name = "txtNp7"
        Me.txtNp7.Size = New System.Drawing.Size(120, 80)
        Me.txtNp7.TabIndex = 29
        Me.txtNp7.Tag = "7"
        Me.txtNp7.Text = "Np7"
        Me.txtNp7.TextAlign = "MiddleCenter"
        Me.txtNp7.Visible = False
        '
        'txtNp6
        '
        Me.txtNp6.Appearance.BackColor = System.Drawing.SystemColors.Control
        Me.txtNp6.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNp6.Appearance.Options.UseBackColor = True
        Me.txtNp6.Appearance.Options.UseFont = True
        Me.txtNp6.Appearance.Options.UseTextOptions = True
        Me.txtNp6.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtNp6.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtNp6.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.txtNp6.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.txtNp6.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtNp6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.txtNp6.ImageAlign = Nothing
        Me.txtNp6.Location = New System.Drawing.Point(175, 8)
        Me.txtNp6.Name = "txtNp6"
        Me.txtNp6.Size = New System.Drawing.Size(120, 80)
        Me.txtNp6.TabIndex = 28
        Me.txtNp6.Tag = "6"
        Me.txtNp6.Text = "Np6"
        Me.txtNp6.TextAlign = "MiddleCenter"
        Me.txtNp6.Visible = False
        '
        'txtNp5
        '
        Me.txtNp5.Appearance.BackColor = System.Drawing.SystemColors.Control
        Me.txtNp5.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNp5.Appearance.Options.UseBackColor = True
        Me.txtNp5.Appearance.Options.UseFont = True
        Me.txtNp5.Appearance.Options.UseTextOptions = True
        Me.txtNp5.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtNp5.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtNp5.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.txtNp5.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.txtNp5.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtNp5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.txtNp5.ImageAlign = Nothing
        Me.txtNp5.Location = New System.Drawing.Point(7, 328)
        Me.txtNp5.Name = "txtNp5"
        Me.txtNp5.Size = New System.Drawing.Size(120, 80)
        Me.txtNp5.TabIndex = 27
        Me.txtNp5.Tag = "5"
        Me.txtNp5.Text = "Np5"
        Me.txtNp5.TextAlign = "MiddleCenter"
        Me.txtNp5.Visible = False
        '
        'txtNp4
        '
        Me.txtNp4.Appearance.BackColor = System.Drawing.SystemColors.Control
        Me.txtNp4.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNp4.Appearance.Options.UseBackColor = True
        Me.txtNp4.Appearance.Options.UseFont = True
        Me.txtNp4.Appearance.Options.UseTextOptions = True
        Me.txtNp4.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtNp4.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtNp4.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.txtNp4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.txtNp4.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtNp4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.txtNp4.ImageAlign = Nothing
        Me.txtNp4.Location = New System.Drawing.Point(7, 248)
        Me.txtNp4.Name = "txtNp4"
        Me.txtNp4.Size = New System.Drawing.Size(120, 80)
        Me.txtNp4.TabIndex = 26
        Me.txtNp4.Tag = "4"
        Me.txtNp4.Text = "Np4"
        Me.txtNp4.TextAlign = "MiddleCenter"
        Me.txtNp4.Visible = False
        '
        'txtNp3
        '
        Me.txtNp3.Appearance.BackColor = System.Drawing.SystemColors.Control
        Me.txtNp3.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNp3.Appearance.Options.UseBackColor = True
        Me.txtNp3.Appearance.Options.UseFont = True
        Me.txtNp3.Appearance.Options.UseTextOptions = True
        Me.txtNp3.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtNp3.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtNp3.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.txtNp3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.txtNp3.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtNp3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.txtNp3.ImageAlign = Nothing
        Me.txtNp3.Location = New System.Drawing.Point(7, 168)
        Me.txtNp3.Name = "txtNp3"
        Me.txtNp3.Size = New System.Drawing.Size(120, 80)
        Me.txtNp3.TabIndex = 25
        Me.txtNp3.Tag = "3"
        Me.txtNp3.Text = "Np3"
        Me.txtNp3.TextAlign = "MiddleCenter"
        Me.txtNp3.Visible = False
        '
        'txtNp2
        '
        Me.txtNp2.Appearance.BackColor = System.Drawing.SystemColors.Control
        Me.txtNp2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNp2.Appearance.Options.UseBackColor = True
        Me.txtNp2.Appearance.Options.UseFont = True
        Me.txtNp2.Appearance.Options.UseTextOptions = True
        Me.txtNp2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtNp2.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtNp2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.txtNp2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.txtNp2.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtNp2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.txtNp2.ImageAlign = Nothing
        Me.txtNp2.Location = New System.Drawing.Point(7, 88)
        Me.txtNp2.Name = "txtNp2"
        Me.txtNp2.Size = New System.Drawing.Size(120, 80)
        Me.txtNp2.TabIndex = 24
        Me.txtNp2.Tag = "2"
        Me.txtNp2.Text = "Np2"
        Me.txtNp2.TextAlign = "MiddleCenter"
        Me.txtNp2.Visible = False
        '
        'txtNp1
        '
        Me.txtNp1.Appearance.BackColor = System.Drawing.SystemColors.Control
        Me.txtNp1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNp1.Appearance.Options.UseBackColor = True
        Me.txtNp1.Appearance.Options.UseFont = True
        Me.txtNp1.Appearance.Options.UseTextOptions = True
        Me.txtNp1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtNp1.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtNp1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.txtNp1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.txtNp1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtNp1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.txtNp1.ImageAlign = Nothing
        Me.txtNp1.Location = New System.Drawing.Point(7, 8)
        Me.txtNp1.Name = "txtNp1"
        Me.txtNp1.Size = New System.Drawing.Size(120, 80)
        Me.txtNp1.TabIndex = 23
        Me.txtNp1.Tag = "1"
        Me.txtNp1.Text = "Np1"
        Me.txtNp1.TextAlign = "MiddleCenter"
        Me.txtNp1.Visible = False
        '
        'btnSwitchJobs
        '
        Me.btnSwitchJobs.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSwitchJobs.Appearance.Options.UseFont = True
        Me.btnSwitchJobs.DefaultButton = False
        Me.btnSwitchJobs.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSwitchJobs.Location = New System.Drawing.Point(704, 560)
        Me.btnSwitchJobs.Name = "btnSwitchJobs"
        Me.btnSwitchJobs.Size = New System.Drawing.Size(288, 56)
        Me.btnSwitchJobs.TabIndex = 25
        Me.btnSwitchJobs.Text = "Switch Job Lines"
        Me.btnSwitchJobs.UseVisualStyleBackColor = False
        Me.btnSwitchJobs.Visible = False
        '
        'Panel1
        '
        Me.Panel1.Location = New System.Drawing.Point(0, 88)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(680, 520)
        Me.Panel1.TabIndex = 26
        '
        'frmTechniciansClockOffJob
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(1016, 734)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.btnSwitchJobs)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmTechniciansClockOffJob"
        Me.Text = "Clock Off Job"
        Me.Controls.SetChildIndex(Me.GroupBox1, 0)
        Me.Controls.SetChildIndex(Me.GroupBox2, 0)
        Me.Controls.SetChildIndex(Me.TabControl1, 0)
        Me.Controls.SetChildIndex(Me.btnSwitchJobs, 0)
        Me.Controls.SetChildIndex(Me.Panel1, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.DmsCheckBox7.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.tabTyres.ResumeLayout(False)
        Me.tabTyres.PerformLayout()
        Me.tabMileage.ResumeLayout(False)
        Me.tabStatus.ResumeLayout(False)
        Me.tabNonProductive.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
