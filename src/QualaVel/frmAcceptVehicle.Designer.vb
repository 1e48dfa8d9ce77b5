Partial Class frmAcceptVehicle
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAcceptVehicle))
        Me.Label1 = New DorleVo.DmsLabel()
        Me.DmsTextBox1 = New DorleVo.DmsTextBox()
        Me.Label2 = New DorleVo.DmsLabel()
        Me.DmsTextBox2 = New DorleVo.DmsTextBox()
        Me.DmsTextBox3 = New DorleVo.DmsTextBox()
        Me.Label3 = New DorleVo.DmsLabel()
        Me.DmsTextBox4 = New DorleVo.DmsTextBox()
        Me.Label4 = New DorleVo.DmsLabel()
        Me.DmsTextBox5 = New DorleVo.DmsTextBox()
        Me.Label5 = New DorleVo.DmsLabel()
        Me.DmsTextBox6 = New DorleVo.DmsTextBox()
        Me.Label6 = New DorleVo.DmsLabel()
        Me.DmsTextBox7 = New DorleVo.DmsTextBox()
        Me.Label7 = New DorleVo.DmsLabel()
        Me.DmsTextBox8 = New DorleVo.DmsTextBox()
        Me.Label8 = New DorleVo.DmsLabel()
        Me.DmsTextBox9 = New DorleVo.DmsTextBox()
        Me.Label9 = New DorleVo.DmsLabel()
        Me.DmsTextBox10 = New DorleVo.DmsTextBox()
        Me.Label10 = New DorleVo.DmsLabel()
        Me.DmsTextBox11 = New DorleVo.DmsTextBox()
        Me.Label11 = New DorleVo.DmsLabel()
        Me.DmsTextBox12 = New DorleVo.DmsTextBox()
        Me.Label12 = New DorleVo.DmsLabel()
        Me.DmsTextBox13 = New DorleVo.DmsTextBox()
        Me.Label13 = New DorleVo.DmsLabel()
        Me.btnOk = New DorleVo.DmsButton()
        Me.btnCancel = New DorleVo.DmsButton()
        Me.txtRegDate = New DorleVo.DmsTextBox()
        Me.Label14 = New DorleVo.DmsLabel()
        Me.txtMiles = New DorleVo.DmsTextBox()
        Me.lblMiles = New DorleVo.DmsLabel()
        Me.DmsLookup6 = New DorleVo.DmsLookup()
        Me.btnSelectLocation = New DorleVo.DmsButton()
        Me.cbCreateWorkshopJob = New DevExpress.XtraEditors.CheckEdit()
        Me.XtraTabControl1 = New DorleVo.NavTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.txtSpareKeyNotes = New DorleVo.DmsTextBox()
        Me.lblSpareKeyNotes = New DorleVo.DmsLabel()
        Me.DmsCheckBox26 = New DorleVo.DmsCheckBox()
        Me.DmsLabel16 = New DorleVo.DmsLabel()
        Me.DmsTextBox83 = New DorleVo.DmsTextBox()
        Me.DmsCheckBox25 = New DorleVo.DmsCheckBox()
        Me.DmsLabel15 = New DorleVo.DmsLabel()
        Me.DmsTextBox82 = New DorleVo.DmsTextBox()
        Me.DmsCheckBox24 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox23 = New DorleVo.DmsCheckBox()
        Me.DmsLabel14 = New DorleVo.DmsLabel()
        Me.DmsTextBox81 = New DorleVo.DmsTextBox()
        Me.DmsLabel13 = New DorleVo.DmsLabel()
        Me.DmsTextBox80 = New DorleVo.DmsTextBox()
        Me.DmsCheckBox22 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox21 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox20 = New DorleVo.DmsCheckBox()
        Me.DmsLookup7 = New DorleVo.DmsLookup()
        Me.DmsLabel11 = New DorleVo.DmsLabel()
        Me.DmsCheckBox13 = New DorleVo.DmsCheckBox()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.DmsTextBox14 = New DorleVo.DmsTextBox()
        Me.DmsLabel1 = New DorleVo.DmsLabel()
        CType(Me.cbCreateWorkshopJob.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        CType(Me.DmsCheckBox26.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox25.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox24.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox23.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox22.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox21.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox20.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox13.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage2.SuspendLayout()
        Me.SuspendLayout()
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
        'Label1
        '
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.ImageAlign = Nothing
        Me.Label1.Location = New System.Drawing.Point(16, 17)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(65, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Date In Stock"
        Me.Label1.TextAlign = Nothing
        '
        'DmsTextBox1
        '
        Me.DmsTextBox1.AIPrompt = ""
        Me.DmsTextBox1.Amc = 4
        Me.DmsTextBox1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox1.Appearance.Options.UseFont = True
        Me.DmsTextBox1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox1.DmsDataControl = Nothing
        Me.DmsTextBox1.HintText = ""
        Me.DmsTextBox1.IsModified = False
        Me.DmsTextBox1.IsSage = False
        Me.DmsTextBox1.Location = New System.Drawing.Point(128, 11)
        Me.DmsTextBox1.MultiLine = False
        Me.DmsTextBox1.MultiLineSeperator = "ü"
        Me.DmsTextBox1.Name = "DmsTextBox1"
        Me.DmsTextBox1.Password = False
        Me.DmsTextBox1.ReadOnly = False
        Me.DmsTextBox1.RecordName = "Data"
        Me.DmsTextBox1.SelectionStart = 0
        Me.DmsTextBox1.Size = New System.Drawing.Size(120, 24)
        Me.DmsTextBox1.Svmc = 0
        Me.DmsTextBox1.TabIndex = 1
        Me.DmsTextBox1.Type = DorleVo.DmsTextBox.DataType.Date
        Me.DmsTextBox1.Vmc = 0
        Me.DmsTextBox1.WordWrap = False
        '
        'Label2
        '
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label2.ImageAlign = Nothing
        Me.Label2.Location = New System.Drawing.Point(16, 68)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(40, 13)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Location"
        Me.Label2.TextAlign = Nothing
        '
        'DmsTextBox2
        '
        Me.DmsTextBox2.AIPrompt = ""
        Me.DmsTextBox2.Amc = 3
        Me.DmsTextBox2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox2.Appearance.Options.UseFont = True
        Me.DmsTextBox2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox2.DmsDataControl = Nothing
        Me.DmsTextBox2.HintText = ""
        Me.DmsTextBox2.IsModified = False
        Me.DmsTextBox2.IsSage = False
        Me.DmsTextBox2.Location = New System.Drawing.Point(128, 68)
        Me.DmsTextBox2.MultiLine = False
        Me.DmsTextBox2.MultiLineSeperator = "ü"
        Me.DmsTextBox2.Name = "DmsTextBox2"
        Me.DmsTextBox2.Password = False
        Me.DmsTextBox2.ReadOnly = False
        Me.DmsTextBox2.RecordName = "Data"
        Me.DmsTextBox2.SelectionStart = 0
        Me.DmsTextBox2.Size = New System.Drawing.Size(171, 24)
        Me.DmsTextBox2.Svmc = 0
        Me.DmsTextBox2.TabIndex = 5
        Me.DmsTextBox2.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox2.Vmc = 0
        Me.DmsTextBox2.WordWrap = False
        '
        'DmsTextBox3
        '
        Me.DmsTextBox3.AIPrompt = ""
        Me.DmsTextBox3.Amc = 2
        Me.DmsTextBox3.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox3.Appearance.Options.UseFont = True
        Me.DmsTextBox3.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox3.DmsDataControl = Nothing
        Me.DmsTextBox3.HintText = ""
        Me.DmsTextBox3.IsModified = False
        Me.DmsTextBox3.IsSage = False
        Me.DmsTextBox3.Location = New System.Drawing.Point(128, 96)
        Me.DmsTextBox3.MultiLine = False
        Me.DmsTextBox3.MultiLineSeperator = "ü"
        Me.DmsTextBox3.Name = "DmsTextBox3"
        Me.DmsTextBox3.Password = False
        Me.DmsTextBox3.ReadOnly = False
        Me.DmsTextBox3.RecordName = "Data"
        Me.DmsTextBox3.SelectionStart = 0
        Me.DmsTextBox3.Size = New System.Drawing.Size(171, 24)
        Me.DmsTextBox3.Svmc = 0
        Me.DmsTextBox3.TabIndex = 6
        Me.DmsTextBox3.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox3.Vmc = 0
        Me.DmsTextBox3.WordWrap = False
        '
        'Label3
        '
        Me.Label3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label3.ImageAlign = Nothing
        Me.Label3.Location = New System.Drawing.Point(16, 96)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(52, 13)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Chassis No"
        Me.Label3.TextAlign = Nothing
        '
        'DmsTextBox4
        '
        Me.DmsTextBox4.AIPrompt = ""
        Me.DmsTextBox4.Amc = 5
        Me.DmsTextBox4.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox4.Appearance.Options.UseFont = True
        Me.DmsTextBox4.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox4.DmsDataControl = Nothing
        Me.DmsTextBox4.HintText = ""
        Me.DmsTextBox4.IsModified = False
        Me.DmsTextBox4.IsSage = False
        Me.DmsTextBox4.Location = New System.Drawing.Point(122, 14)
        Me.DmsTextBox4.MultiLine = False
        Me.DmsTextBox4.MultiLineSeperator = "ü"
        Me.DmsTextBox4.Name = "DmsTextBox4"
        Me.DmsTextBox4.Password = False
        Me.DmsTextBox4.ReadOnly = False
        Me.DmsTextBox4.RecordName = "Data"
        Me.DmsTextBox4.SelectionStart = 0
        Me.DmsTextBox4.Size = New System.Drawing.Size(104, 24)
        Me.DmsTextBox4.Svmc = 0
        Me.DmsTextBox4.TabIndex = 7
        Me.DmsTextBox4.TabStop = False
        Me.DmsTextBox4.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox4.Vmc = 1
        Me.DmsTextBox4.WordWrap = False
        '
        'Label4
        '
        Me.Label4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label4.ImageAlign = Nothing
        Me.Label4.Location = New System.Drawing.Point(10, 14)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(73, 13)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "Ignition Key No"
        Me.Label4.TextAlign = Nothing
        '
        'DmsTextBox5
        '
        Me.DmsTextBox5.AIPrompt = ""
        Me.DmsTextBox5.Amc = 5
        Me.DmsTextBox5.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox5.Appearance.Options.UseFont = True
        Me.DmsTextBox5.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox5.DmsDataControl = Nothing
        Me.DmsTextBox5.HintText = ""
        Me.DmsTextBox5.IsModified = False
        Me.DmsTextBox5.IsSage = False
        Me.DmsTextBox5.Location = New System.Drawing.Point(122, 46)
        Me.DmsTextBox5.MultiLine = False
        Me.DmsTextBox5.MultiLineSeperator = "ü"
        Me.DmsTextBox5.Name = "DmsTextBox5"
        Me.DmsTextBox5.Password = False
        Me.DmsTextBox5.ReadOnly = False
        Me.DmsTextBox5.RecordName = "Data"
        Me.DmsTextBox5.SelectionStart = 0
        Me.DmsTextBox5.Size = New System.Drawing.Size(104, 24)
        Me.DmsTextBox5.Svmc = 0
        Me.DmsTextBox5.TabIndex = 8
        Me.DmsTextBox5.TabStop = False
        Me.DmsTextBox5.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox5.Vmc = 2
        Me.DmsTextBox5.WordWrap = False
        '
        'Label5
        '
        Me.Label5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label5.ImageAlign = Nothing
        Me.Label5.Location = New System.Drawing.Point(10, 46)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(81, 13)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "Immobiliser Code"
        Me.Label5.TextAlign = Nothing
        '
        'DmsTextBox6
        '
        Me.DmsTextBox6.AIPrompt = ""
        Me.DmsTextBox6.Amc = 5
        Me.DmsTextBox6.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox6.Appearance.Options.UseFont = True
        Me.DmsTextBox6.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox6.DmsDataControl = Nothing
        Me.DmsTextBox6.HintText = ""
        Me.DmsTextBox6.IsModified = False
        Me.DmsTextBox6.IsSage = False
        Me.DmsTextBox6.Location = New System.Drawing.Point(122, 78)
        Me.DmsTextBox6.MultiLine = False
        Me.DmsTextBox6.MultiLineSeperator = "ü"
        Me.DmsTextBox6.Name = "DmsTextBox6"
        Me.DmsTextBox6.Password = False
        Me.DmsTextBox6.ReadOnly = False
        Me.DmsTextBox6.RecordName = "Data"
        Me.DmsTextBox6.SelectionStart = 0
        Me.DmsTextBox6.Size = New System.Drawing.Size(104, 24)
        Me.DmsTextBox6.Svmc = 0
        Me.DmsTextBox6.TabIndex = 9
        Me.DmsTextBox6.TabStop = False
        Me.DmsTextBox6.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox6.Vmc = 3
        Me.DmsTextBox6.WordWrap = False
        '
        'Label6
        '
        Me.Label6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label6.ImageAlign = Nothing
        Me.Label6.Location = New System.Drawing.Point(10, 78)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(55, 13)
        Me.Label6.TabIndex = 11
        Me.Label6.Text = "Alarm Code"
        Me.Label6.TextAlign = Nothing
        '
        'DmsTextBox7
        '
        Me.DmsTextBox7.AIPrompt = ""
        Me.DmsTextBox7.Amc = 5
        Me.DmsTextBox7.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox7.Appearance.Options.UseFont = True
        Me.DmsTextBox7.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox7.DmsDataControl = Nothing
        Me.DmsTextBox7.HintText = ""
        Me.DmsTextBox7.IsModified = False
        Me.DmsTextBox7.IsSage = False
        Me.DmsTextBox7.Location = New System.Drawing.Point(122, 110)
        Me.DmsTextBox7.MultiLine = False
        Me.DmsTextBox7.MultiLineSeperator = "ü"
        Me.DmsTextBox7.Name = "DmsTextBox7"
        Me.DmsTextBox7.Password = False
        Me.DmsTextBox7.ReadOnly = False
        Me.DmsTextBox7.RecordName = "Data"
        Me.DmsTextBox7.SelectionStart = 0
        Me.DmsTextBox7.Size = New System.Drawing.Size(104, 24)
        Me.DmsTextBox7.Svmc = 0
        Me.DmsTextBox7.TabIndex = 10
        Me.DmsTextBox7.TabStop = False
        Me.DmsTextBox7.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox7.Vmc = 4
        Me.DmsTextBox7.WordWrap = False
        '
        'Label7
        '
        Me.Label7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label7.ImageAlign = Nothing
        Me.Label7.Location = New System.Drawing.Point(10, 110)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(44, 13)
        Me.Label7.TabIndex = 13
        Me.Label7.Text = "Door Key"
        Me.Label7.TextAlign = Nothing
        '
        'DmsTextBox8
        '
        Me.DmsTextBox8.AIPrompt = ""
        Me.DmsTextBox8.Amc = 5
        Me.DmsTextBox8.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox8.Appearance.Options.UseFont = True
        Me.DmsTextBox8.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox8.DmsDataControl = Nothing
        Me.DmsTextBox8.HintText = ""
        Me.DmsTextBox8.IsModified = False
        Me.DmsTextBox8.IsSage = False
        Me.DmsTextBox8.Location = New System.Drawing.Point(122, 140)
        Me.DmsTextBox8.MultiLine = False
        Me.DmsTextBox8.MultiLineSeperator = "ü"
        Me.DmsTextBox8.Name = "DmsTextBox8"
        Me.DmsTextBox8.Password = False
        Me.DmsTextBox8.ReadOnly = False
        Me.DmsTextBox8.RecordName = "Data"
        Me.DmsTextBox8.SelectionStart = 0
        Me.DmsTextBox8.Size = New System.Drawing.Size(104, 24)
        Me.DmsTextBox8.Svmc = 0
        Me.DmsTextBox8.TabIndex = 11
        Me.DmsTextBox8.TabStop = False
        Me.DmsTextBox8.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox8.Vmc = 5
        Me.DmsTextBox8.WordWrap = False
        '
        'Label8
        '
        Me.Label8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label8.ImageAlign = Nothing
        Me.Label8.Location = New System.Drawing.Point(10, 140)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(43, 13)
        Me.Label8.TabIndex = 15
        Me.Label8.Text = "Boot Key"
        Me.Label8.TextAlign = Nothing
        '
        'DmsTextBox9
        '
        Me.DmsTextBox9.AIPrompt = ""
        Me.DmsTextBox9.Amc = 5
        Me.DmsTextBox9.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox9.Appearance.Options.UseFont = True
        Me.DmsTextBox9.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox9.DmsDataControl = Nothing
        Me.DmsTextBox9.HintText = ""
        Me.DmsTextBox9.IsModified = False
        Me.DmsTextBox9.IsSage = False
        Me.DmsTextBox9.Location = New System.Drawing.Point(405, 76)
        Me.DmsTextBox9.MultiLine = False
        Me.DmsTextBox9.MultiLineSeperator = "ü"
        Me.DmsTextBox9.Name = "DmsTextBox9"
        Me.DmsTextBox9.Password = False
        Me.DmsTextBox9.ReadOnly = False
        Me.DmsTextBox9.RecordName = "Data"
        Me.DmsTextBox9.SelectionStart = 0
        Me.DmsTextBox9.Size = New System.Drawing.Size(104, 24)
        Me.DmsTextBox9.Svmc = 0
        Me.DmsTextBox9.TabIndex = 12
        Me.DmsTextBox9.TabStop = False
        Me.DmsTextBox9.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox9.Vmc = 6
        Me.DmsTextBox9.WordWrap = False
        '
        'Label9
        '
        Me.Label9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label9.ImageAlign = Nothing
        Me.Label9.Location = New System.Drawing.Point(293, 76)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(55, 13)
        Me.Label9.TabIndex = 17
        Me.Label9.Text = "Radio Code"
        Me.Label9.TextAlign = Nothing
        '
        'DmsTextBox10
        '
        Me.DmsTextBox10.AIPrompt = ""
        Me.DmsTextBox10.Amc = 5
        Me.DmsTextBox10.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox10.Appearance.Options.UseFont = True
        Me.DmsTextBox10.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox10.DmsDataControl = Nothing
        Me.DmsTextBox10.HintText = ""
        Me.DmsTextBox10.IsModified = False
        Me.DmsTextBox10.IsSage = False
        Me.DmsTextBox10.Location = New System.Drawing.Point(122, 171)
        Me.DmsTextBox10.MultiLine = False
        Me.DmsTextBox10.MultiLineSeperator = "ü"
        Me.DmsTextBox10.Name = "DmsTextBox10"
        Me.DmsTextBox10.Password = False
        Me.DmsTextBox10.ReadOnly = False
        Me.DmsTextBox10.RecordName = "Data"
        Me.DmsTextBox10.SelectionStart = 0
        Me.DmsTextBox10.Size = New System.Drawing.Size(104, 24)
        Me.DmsTextBox10.Svmc = 0
        Me.DmsTextBox10.TabIndex = 13
        Me.DmsTextBox10.TabStop = False
        Me.DmsTextBox10.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox10.Vmc = 7
        Me.DmsTextBox10.WordWrap = False
        '
        'Label10
        '
        Me.Label10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label10.ImageAlign = Nothing
        Me.Label10.Location = New System.Drawing.Point(10, 171)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(42, 13)
        Me.Label10.TabIndex = 19
        Me.Label10.Text = "CD Code"
        Me.Label10.TextAlign = Nothing
        '
        'DmsTextBox11
        '
        Me.DmsTextBox11.AIPrompt = ""
        Me.DmsTextBox11.Amc = 5
        Me.DmsTextBox11.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox11.Appearance.Options.UseFont = True
        Me.DmsTextBox11.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox11.DmsDataControl = Nothing
        Me.DmsTextBox11.HintText = ""
        Me.DmsTextBox11.IsModified = False
        Me.DmsTextBox11.IsSage = False
        Me.DmsTextBox11.Location = New System.Drawing.Point(122, 203)
        Me.DmsTextBox11.MultiLine = False
        Me.DmsTextBox11.MultiLineSeperator = "ü"
        Me.DmsTextBox11.Name = "DmsTextBox11"
        Me.DmsTextBox11.Password = False
        Me.DmsTextBox11.ReadOnly = False
        Me.DmsTextBox11.RecordName = "Data"
        Me.DmsTextBox11.SelectionStart = 0
        Me.DmsTextBox11.Size = New System.Drawing.Size(104, 24)
        Me.DmsTextBox11.Svmc = 0
        Me.DmsTextBox11.TabIndex = 14
        Me.DmsTextBox11.TabStop = False
        Me.DmsTextBox11.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox11.Vmc = 8
        Me.DmsTextBox11.WordWrap = False
        '
        'Label11
        '
        Me.Label11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label11.ImageAlign = Nothing
        Me.Label11.Location = New System.Drawing.Point(10, 203)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(78, 13)
        Me.Label11.TabIndex = 21
        Me.Label11.Text = "Telephone Code"
        Me.Label11.TextAlign = Nothing
        '
        'DmsTextBox12
        '
        Me.DmsTextBox12.AIPrompt = ""
        Me.DmsTextBox12.Amc = 5
        Me.DmsTextBox12.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox12.Appearance.Options.UseFont = True
        Me.DmsTextBox12.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox12.DmsDataControl = Nothing
        Me.DmsTextBox12.HintText = ""
        Me.DmsTextBox12.IsModified = False
        Me.DmsTextBox12.IsSage = False
        Me.DmsTextBox12.Location = New System.Drawing.Point(405, 14)
        Me.DmsTextBox12.MultiLine = False
        Me.DmsTextBox12.MultiLineSeperator = "ü"
        Me.DmsTextBox12.Name = "DmsTextBox12"
        Me.DmsTextBox12.Password = False
        Me.DmsTextBox12.ReadOnly = False
        Me.DmsTextBox12.RecordName = "Data"
        Me.DmsTextBox12.SelectionStart = 0
        Me.DmsTextBox12.Size = New System.Drawing.Size(104, 24)
        Me.DmsTextBox12.Svmc = 0
        Me.DmsTextBox12.TabIndex = 15
        Me.DmsTextBox12.TabStop = False
        Me.DmsTextBox12.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox12.Vmc = 9
        Me.DmsTextBox12.WordWrap = False
        '
        'Label12
        '
        Me.Label12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label12.ImageAlign = Nothing
        Me.Label12.Location = New System.Drawing.Point(293, 14)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(49, 13)
        Me.Label12.TabIndex = 23
        Me.Label12.Text = "Etch Code"
        Me.Label12.TextAlign = Nothing
        '
        'DmsTextBox13
        '
        Me.DmsTextBox13.AIPrompt = ""
        Me.DmsTextBox13.Amc = 5
        Me.DmsTextBox13.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox13.Appearance.Options.UseFont = True
        Me.DmsTextBox13.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox13.DmsDataControl = Nothing
        Me.DmsTextBox13.HintText = ""
        Me.DmsTextBox13.IsModified = False
        Me.DmsTextBox13.IsSage = False
        Me.DmsTextBox13.Location = New System.Drawing.Point(405, 46)
        Me.DmsTextBox13.MultiLine = False
        Me.DmsTextBox13.MultiLineSeperator = "ü"
        Me.DmsTextBox13.Name = "DmsTextBox13"
        Me.DmsTextBox13.Password = False
        Me.DmsTextBox13.ReadOnly = False
        Me.DmsTextBox13.RecordName = "Data"
        Me.DmsTextBox13.SelectionStart = 0
        Me.DmsTextBox13.Size = New System.Drawing.Size(104, 24)
        Me.DmsTextBox13.Svmc = 0
        Me.DmsTextBox13.TabIndex = 16
        Me.DmsTextBox13.TabStop = False
        Me.DmsTextBox13.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox13.Vmc = 10
        Me.DmsTextBox13.WordWrap = False
        '
        'Label13
        '
        Me.Label13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label13.ImageAlign = Nothing
        Me.Label13.Location = New System.Drawing.Point(293, 46)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(72, 13)
        Me.Label13.TabIndex = 25
        Me.Label13.Text = "Audio Serial No"
        Me.Label13.TextAlign = Nothing
        '
        'btnOk
        '
        Me.btnOk.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnOk.Appearance.BorderColor = System.Drawing.Color.SeaGreen
        Me.btnOk.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnOk.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnOk.Appearance.Options.UseBackColor = True
        Me.btnOk.Appearance.Options.UseBorderColor = True
        Me.btnOk.Appearance.Options.UseFont = True
        Me.btnOk.Appearance.Options.UseForeColor = True
        Me.btnOk.AppearanceHovered.BackColor = System.Drawing.Color.SeaGreen
        Me.btnOk.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.btnOk.AppearanceHovered.Options.UseBackColor = True
        Me.btnOk.AppearanceHovered.Options.UseForeColor = True
        Me.btnOk.DefaultButton = True
        Me.btnOk.DmsDataControl = Nothing
        Me.btnOk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnOk.Location = New System.Drawing.Point(713, 411)
        Me.btnOk.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Size = New System.Drawing.Size(87, 27)
        Me.btnOk.TabIndex = 17
        Me.btnOk.Text = "Ok"
        Me.btnOk.UseVisualStyleBackColor = False
        '
        'btnCancel
        '
        Me.btnCancel.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnCancel.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancel.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnCancel.Appearance.Options.UseBackColor = True
        Me.btnCancel.Appearance.Options.UseFont = True
        Me.btnCancel.Appearance.Options.UseForeColor = True
        Me.btnCancel.DefaultButton = False
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.DmsDataControl = Nothing
        Me.btnCancel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCancel.Location = New System.Drawing.Point(611, 411)
        Me.btnCancel.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(87, 27)
        Me.btnCancel.TabIndex = 18
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'txtRegDate
        '
        Me.txtRegDate.AIPrompt = ""
        Me.txtRegDate.Amc = 6
        Me.txtRegDate.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRegDate.Appearance.Options.UseFont = True
        Me.txtRegDate.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtRegDate.DmsDataControl = Nothing
        Me.txtRegDate.HintText = ""
        Me.txtRegDate.IsModified = False
        Me.txtRegDate.IsSage = False
        Me.txtRegDate.Location = New System.Drawing.Point(128, 39)
        Me.txtRegDate.MultiLine = False
        Me.txtRegDate.MultiLineSeperator = "ü"
        Me.txtRegDate.Name = "txtRegDate"
        Me.txtRegDate.Password = False
        Me.txtRegDate.ReadOnly = False
        Me.txtRegDate.RecordName = "Data"
        Me.txtRegDate.SelectionStart = 0
        Me.txtRegDate.Size = New System.Drawing.Size(120, 24)
        Me.txtRegDate.Svmc = 0
        Me.txtRegDate.TabIndex = 2
        Me.txtRegDate.Type = DorleVo.DmsTextBox.DataType.Date
        Me.txtRegDate.Vmc = 0
        Me.txtRegDate.WordWrap = False
        '
        'Label14
        '
        Me.Label14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label14.ImageAlign = Nothing
        Me.Label14.Location = New System.Drawing.Point(16, 43)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(49, 13)
        Me.Label14.TabIndex = 29
        Me.Label14.Text = "Reg. Date"
        Me.Label14.TextAlign = Nothing
        '
        'txtMiles
        '
        Me.txtMiles.AIPrompt = ""
        Me.txtMiles.Amc = 7
        Me.txtMiles.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMiles.Appearance.Options.UseFont = True
        Me.txtMiles.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtMiles.DmsDataControl = Nothing
        Me.txtMiles.HintText = ""
        Me.txtMiles.IsModified = False
        Me.txtMiles.IsSage = False
        Me.txtMiles.Location = New System.Drawing.Point(388, 11)
        Me.txtMiles.MultiLine = False
        Me.txtMiles.MultiLineSeperator = "ü"
        Me.txtMiles.Name = "txtMiles"
        Me.txtMiles.Password = False
        Me.txtMiles.ReadOnly = False
        Me.txtMiles.RecordName = "Data"
        Me.txtMiles.SelectionStart = 0
        Me.txtMiles.Size = New System.Drawing.Size(116, 24)
        Me.txtMiles.Svmc = 0
        Me.txtMiles.TabIndex = 3
        Me.txtMiles.Type = DorleVo.DmsTextBox.DataType.Number
        Me.txtMiles.Vmc = 0
        Me.txtMiles.WordWrap = False
        '
        'lblMiles
        '
        Me.lblMiles.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblMiles.ImageAlign = Nothing
        Me.lblMiles.Location = New System.Drawing.Point(307, 17)
        Me.lblMiles.Name = "lblMiles"
        Me.lblMiles.Size = New System.Drawing.Size(63, 13)
        Me.lblMiles.TabIndex = 31
        Me.lblMiles.Text = "Current Miles"
        Me.lblMiles.TextAlign = Nothing
        '
        'DmsLookup6
        '
        Me.DmsLookup6.AllowCreate = False
        Me.DmsLookup6.Amc = 9
        Me.DmsLookup6.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup6.Appearance.Options.UseFont = True
        Me.DmsLookup6.CacheResults = True
        Me.DmsLookup6.DefaultValue = "3"
        Me.DmsLookup6.Description = Nothing
        Me.DmsLookup6.DmsDataControl = Nothing
        Me.DmsLookup6.DmsRecordName = "Data"
        Me.DmsLookup6.IsCompany = False
        Me.DmsLookup6.Location = New System.Drawing.Point(519, 11)
        Me.DmsLookup6.LookupAmc = "1"
        Me.DmsLookup6.LookupData = ""
        Me.DmsLookup6.LookupFileName = "DMS.TEXT"
        Me.DmsLookup6.LookupItemName = "MILEAGE.UNITS"
        Me.DmsLookup6.Name = "DmsLookup6"
        Me.DmsLookup6.Size = New System.Drawing.Size(110, 24)
        Me.DmsLookup6.Svmc = 0
        Me.DmsLookup6.TabIndex = 4
        Me.DmsLookup6.Value = Nothing
        Me.DmsLookup6.Vmc = 0
        '
        'btnSelectLocation
        '
        Me.btnSelectLocation.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnSelectLocation.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSelectLocation.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnSelectLocation.Appearance.Options.UseBackColor = True
        Me.btnSelectLocation.Appearance.Options.UseFont = True
        Me.btnSelectLocation.Appearance.Options.UseForeColor = True
        Me.btnSelectLocation.DefaultButton = False
        Me.btnSelectLocation.DmsDataControl = Nothing
        Me.btnSelectLocation.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSelectLocation.Location = New System.Drawing.Point(307, 69)
        Me.btnSelectLocation.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnSelectLocation.Name = "btnSelectLocation"
        Me.btnSelectLocation.Size = New System.Drawing.Size(31, 23)
        Me.btnSelectLocation.TabIndex = 32
        Me.btnSelectLocation.Text = ">>>"
        Me.btnSelectLocation.UseVisualStyleBackColor = False
        '
        'cbCreateWorkshopJob
        '
        Me.cbCreateWorkshopJob.Location = New System.Drawing.Point(307, 98)
        Me.cbCreateWorkshopJob.Name = "cbCreateWorkshopJob"
        Me.cbCreateWorkshopJob.Properties.Caption = "Create Workshop job"
        Me.cbCreateWorkshopJob.Size = New System.Drawing.Size(170, 19)
        Me.cbCreateWorkshopJob.TabIndex = 33
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Location = New System.Drawing.Point(9, 131)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New System.Drawing.Size(797, 266)
        Me.XtraTabControl1.TabIndex = 34
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2})
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.txtSpareKeyNotes)
        Me.XtraTabPage1.Controls.Add(Me.lblSpareKeyNotes)
        Me.XtraTabPage1.Controls.Add(Me.DmsCheckBox26)
        Me.XtraTabPage1.Controls.Add(Me.DmsLabel16)
        Me.XtraTabPage1.Controls.Add(Me.DmsTextBox83)
        Me.XtraTabPage1.Controls.Add(Me.DmsCheckBox25)
        Me.XtraTabPage1.Controls.Add(Me.DmsLabel15)
        Me.XtraTabPage1.Controls.Add(Me.DmsTextBox82)
        Me.XtraTabPage1.Controls.Add(Me.DmsCheckBox24)
        Me.XtraTabPage1.Controls.Add(Me.DmsCheckBox23)
        Me.XtraTabPage1.Controls.Add(Me.DmsLabel14)
        Me.XtraTabPage1.Controls.Add(Me.DmsTextBox81)
        Me.XtraTabPage1.Controls.Add(Me.DmsLabel13)
        Me.XtraTabPage1.Controls.Add(Me.DmsTextBox80)
        Me.XtraTabPage1.Controls.Add(Me.DmsCheckBox22)
        Me.XtraTabPage1.Controls.Add(Me.DmsCheckBox21)
        Me.XtraTabPage1.Controls.Add(Me.DmsCheckBox20)
        Me.XtraTabPage1.Controls.Add(Me.DmsLookup7)
        Me.XtraTabPage1.Controls.Add(Me.DmsLabel11)
        Me.XtraTabPage1.Controls.Add(Me.DmsCheckBox13)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(791, 238)
        Me.XtraTabPage1.Text = "Documents"
        '
        'txtSpareKeyNotes
        '
        Me.txtSpareKeyNotes.AIPrompt = ""
        Me.txtSpareKeyNotes.Amc = 26
        Me.txtSpareKeyNotes.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSpareKeyNotes.Appearance.Options.UseFont = True
        Me.txtSpareKeyNotes.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtSpareKeyNotes.DmsDataControl = Nothing
        Me.txtSpareKeyNotes.HintText = ""
        Me.txtSpareKeyNotes.IsModified = False
        Me.txtSpareKeyNotes.IsSage = False
        Me.txtSpareKeyNotes.Location = New System.Drawing.Point(585, 148)
        Me.txtSpareKeyNotes.MultiLine = True
        Me.txtSpareKeyNotes.MultiLineSeperator = "ü"
        Me.txtSpareKeyNotes.Name = "txtSpareKeyNotes"
        Me.txtSpareKeyNotes.Password = False
        Me.txtSpareKeyNotes.ReadOnly = False
        Me.txtSpareKeyNotes.RecordName = "Data"
        Me.txtSpareKeyNotes.SelectionStart = 0
        Me.txtSpareKeyNotes.Size = New System.Drawing.Size(190, 47)
        Me.txtSpareKeyNotes.Svmc = 0
        Me.txtSpareKeyNotes.TabIndex = 182
        Me.txtSpareKeyNotes.Type = DorleVo.DmsTextBox.DataType.Text
        Me.txtSpareKeyNotes.Visible = False
        Me.txtSpareKeyNotes.Vmc = 2
        Me.txtSpareKeyNotes.WordWrap = False
        '
        'lblSpareKeyNotes
        '
        Me.lblSpareKeyNotes.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSpareKeyNotes.ImageAlign = Nothing
        Me.lblSpareKeyNotes.Location = New System.Drawing.Point(508, 152)
        Me.lblSpareKeyNotes.Name = "lblSpareKeyNotes"
        Me.lblSpareKeyNotes.Size = New System.Drawing.Size(28, 13)
        Me.lblSpareKeyNotes.TabIndex = 181
        Me.lblSpareKeyNotes.Text = "Notes"
        Me.lblSpareKeyNotes.TextAlign = "MiddleRight"
        Me.lblSpareKeyNotes.Visible = False
        '
        'DmsCheckBox26
        '
        Me.DmsCheckBox26.Amc = 26
        Me.DmsCheckBox26.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox26.DmsDataControl = Nothing
        Me.DmsCheckBox26.enabled = True
        Me.DmsCheckBox26.FlatStyle = "Flat"
        Me.DmsCheckBox26.Location = New System.Drawing.Point(295, 150)
        Me.DmsCheckBox26.Name = "DmsCheckBox26"
        Me.DmsCheckBox26.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox26.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox26.Properties.Caption = "Spare Key Present?"
        Me.DmsCheckBox26.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox26.RecordName = "Data"
        Me.DmsCheckBox26.Size = New System.Drawing.Size(191, 19)
        Me.DmsCheckBox26.Svmc = 0
        Me.DmsCheckBox26.TabIndex = 180
        Me.DmsCheckBox26.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox26.TextImageRelation = Nothing
        Me.DmsCheckBox26.UseVisualStyleBackColor = False
        Me.DmsCheckBox26.Vmc = 1
        '
        'DmsLabel16
        '
        Me.DmsLabel16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel16.ImageAlign = Nothing
        Me.DmsLabel16.Location = New System.Drawing.Point(507, 125)
        Me.DmsLabel16.Name = "DmsLabel16"
        Me.DmsLabel16.Size = New System.Drawing.Size(40, 13)
        Me.DmsLabel16.TabIndex = 137
        Me.DmsLabel16.Text = "Location"
        Me.DmsLabel16.TextAlign = "MiddleRight"
        '
        'DmsTextBox83
        '
        Me.DmsTextBox83.AIPrompt = ""
        Me.DmsTextBox83.Amc = 25
        Me.DmsTextBox83.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox83.Appearance.Options.UseFont = True
        Me.DmsTextBox83.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox83.DmsDataControl = Nothing
        Me.DmsTextBox83.HintText = ""
        Me.DmsTextBox83.IsModified = False
        Me.DmsTextBox83.IsSage = False
        Me.DmsTextBox83.Location = New System.Drawing.Point(585, 120)
        Me.DmsTextBox83.MultiLine = False
        Me.DmsTextBox83.MultiLineSeperator = "ü"
        Me.DmsTextBox83.Name = "DmsTextBox83"
        Me.DmsTextBox83.Password = False
        Me.DmsTextBox83.ReadOnly = False
        Me.DmsTextBox83.RecordName = "Data"
        Me.DmsTextBox83.SelectionStart = 0
        Me.DmsTextBox83.Size = New System.Drawing.Size(190, 24)
        Me.DmsTextBox83.Svmc = 0
        Me.DmsTextBox83.TabIndex = 136
        Me.DmsTextBox83.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox83.Vmc = 9
        Me.DmsTextBox83.WordWrap = False
        '
        'DmsCheckBox25
        '
        Me.DmsCheckBox25.Amc = 25
        Me.DmsCheckBox25.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox25.DmsDataControl = Nothing
        Me.DmsCheckBox25.enabled = True
        Me.DmsCheckBox25.FlatStyle = "Flat"
        Me.DmsCheckBox25.Location = New System.Drawing.Point(294, 123)
        Me.DmsCheckBox25.Name = "DmsCheckBox25"
        Me.DmsCheckBox25.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox25.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox25.Properties.Caption = "Locking Wheel Nut Present?"
        Me.DmsCheckBox25.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox25.RecordName = "Data"
        Me.DmsCheckBox25.Size = New System.Drawing.Size(192, 19)
        Me.DmsCheckBox25.Svmc = 0
        Me.DmsCheckBox25.TabIndex = 135
        Me.DmsCheckBox25.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox25.TextImageRelation = Nothing
        Me.DmsCheckBox25.UseVisualStyleBackColor = False
        Me.DmsCheckBox25.Vmc = 8
        '
        'DmsLabel15
        '
        Me.DmsLabel15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel15.ImageAlign = Nothing
        Me.DmsLabel15.Location = New System.Drawing.Point(507, 98)
        Me.DmsLabel15.Name = "DmsLabel15"
        Me.DmsLabel15.Size = New System.Drawing.Size(40, 13)
        Me.DmsLabel15.TabIndex = 134
        Me.DmsLabel15.Text = "Location"
        Me.DmsLabel15.TextAlign = "MiddleRight"
        '
        'DmsTextBox82
        '
        Me.DmsTextBox82.AIPrompt = ""
        Me.DmsTextBox82.Amc = 25
        Me.DmsTextBox82.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox82.Appearance.Options.UseFont = True
        Me.DmsTextBox82.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox82.DmsDataControl = Nothing
        Me.DmsTextBox82.HintText = ""
        Me.DmsTextBox82.IsModified = False
        Me.DmsTextBox82.IsSage = False
        Me.DmsTextBox82.Location = New System.Drawing.Point(585, 92)
        Me.DmsTextBox82.MultiLine = False
        Me.DmsTextBox82.MultiLineSeperator = "ü"
        Me.DmsTextBox82.Name = "DmsTextBox82"
        Me.DmsTextBox82.Password = False
        Me.DmsTextBox82.ReadOnly = False
        Me.DmsTextBox82.RecordName = "Data"
        Me.DmsTextBox82.SelectionStart = 0
        Me.DmsTextBox82.Size = New System.Drawing.Size(190, 24)
        Me.DmsTextBox82.Svmc = 0
        Me.DmsTextBox82.TabIndex = 133
        Me.DmsTextBox82.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox82.Vmc = 7
        Me.DmsTextBox82.WordWrap = False
        '
        'DmsCheckBox24
        '
        Me.DmsCheckBox24.Amc = 25
        Me.DmsCheckBox24.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox24.DmsDataControl = Nothing
        Me.DmsCheckBox24.enabled = True
        Me.DmsCheckBox24.FlatStyle = "Flat"
        Me.DmsCheckBox24.Location = New System.Drawing.Point(293, 95)
        Me.DmsCheckBox24.Name = "DmsCheckBox24"
        Me.DmsCheckBox24.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox24.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox24.Properties.Caption = "Sat Nav CD/Card Present?"
        Me.DmsCheckBox24.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox24.RecordName = "Data"
        Me.DmsCheckBox24.Size = New System.Drawing.Size(193, 19)
        Me.DmsCheckBox24.Svmc = 0
        Me.DmsCheckBox24.TabIndex = 132
        Me.DmsCheckBox24.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox24.TextImageRelation = Nothing
        Me.DmsCheckBox24.UseVisualStyleBackColor = False
        Me.DmsCheckBox24.Vmc = 6
        '
        'DmsCheckBox23
        '
        Me.DmsCheckBox23.Amc = 25
        Me.DmsCheckBox23.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox23.DmsDataControl = Nothing
        Me.DmsCheckBox23.enabled = True
        Me.DmsCheckBox23.FlatStyle = "Flat"
        Me.DmsCheckBox23.Location = New System.Drawing.Point(12, 151)
        Me.DmsCheckBox23.Name = "DmsCheckBox23"
        Me.DmsCheckBox23.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox23.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox23.Properties.Caption = "Handbook Present?"
        Me.DmsCheckBox23.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox23.RecordName = "Data"
        Me.DmsCheckBox23.Size = New System.Drawing.Size(147, 19)
        Me.DmsCheckBox23.Svmc = 0
        Me.DmsCheckBox23.TabIndex = 131
        Me.DmsCheckBox23.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox23.TextImageRelation = Nothing
        Me.DmsCheckBox23.UseVisualStyleBackColor = False
        Me.DmsCheckBox23.Vmc = 5
        '
        'DmsLabel14
        '
        Me.DmsLabel14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel14.ImageAlign = Nothing
        Me.DmsLabel14.Location = New System.Drawing.Point(14, 69)
        Me.DmsLabel14.Name = "DmsLabel14"
        Me.DmsLabel14.Size = New System.Drawing.Size(97, 13)
        Me.DmsLabel14.TabIndex = 130
        Me.DmsLabel14.Text = "Last Service Mileage"
        Me.DmsLabel14.TextAlign = "MiddleRight"
        '
        'DmsTextBox81
        '
        Me.DmsTextBox81.AIPrompt = ""
        Me.DmsTextBox81.Amc = 25
        Me.DmsTextBox81.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox81.Appearance.Options.UseFont = True
        Me.DmsTextBox81.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox81.DmsDataControl = Nothing
        Me.DmsTextBox81.HintText = ""
        Me.DmsTextBox81.IsModified = False
        Me.DmsTextBox81.IsSage = False
        Me.DmsTextBox81.Location = New System.Drawing.Point(143, 67)
        Me.DmsTextBox81.MultiLine = False
        Me.DmsTextBox81.MultiLineSeperator = "ü"
        Me.DmsTextBox81.Name = "DmsTextBox81"
        Me.DmsTextBox81.Password = False
        Me.DmsTextBox81.ReadOnly = False
        Me.DmsTextBox81.RecordName = "Data"
        Me.DmsTextBox81.SelectionStart = 0
        Me.DmsTextBox81.Size = New System.Drawing.Size(94, 24)
        Me.DmsTextBox81.Svmc = 0
        Me.DmsTextBox81.TabIndex = 129
        Me.DmsTextBox81.Type = DorleVo.DmsTextBox.DataType.Number
        Me.DmsTextBox81.Vmc = 12
        Me.DmsTextBox81.WordWrap = False
        '
        'DmsLabel13
        '
        Me.DmsLabel13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel13.ImageAlign = Nothing
        Me.DmsLabel13.Location = New System.Drawing.Point(13, 41)
        Me.DmsLabel13.Name = "DmsLabel13"
        Me.DmsLabel13.Size = New System.Drawing.Size(84, 13)
        Me.DmsLabel13.TabIndex = 128
        Me.DmsLabel13.Text = "Last Service Date"
        Me.DmsLabel13.TextAlign = "MiddleRight"
        '
        'DmsTextBox80
        '
        Me.DmsTextBox80.AIPrompt = ""
        Me.DmsTextBox80.Amc = 25
        Me.DmsTextBox80.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox80.Appearance.Options.UseFont = True
        Me.DmsTextBox80.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox80.DmsDataControl = Nothing
        Me.DmsTextBox80.HintText = ""
        Me.DmsTextBox80.IsModified = False
        Me.DmsTextBox80.IsSage = False
        Me.DmsTextBox80.Location = New System.Drawing.Point(143, 40)
        Me.DmsTextBox80.MultiLine = False
        Me.DmsTextBox80.MultiLineSeperator = "ü"
        Me.DmsTextBox80.Name = "DmsTextBox80"
        Me.DmsTextBox80.Password = False
        Me.DmsTextBox80.ReadOnly = False
        Me.DmsTextBox80.RecordName = "Data"
        Me.DmsTextBox80.SelectionStart = 0
        Me.DmsTextBox80.Size = New System.Drawing.Size(80, 24)
        Me.DmsTextBox80.Svmc = 0
        Me.DmsTextBox80.TabIndex = 127
        Me.DmsTextBox80.Type = DorleVo.DmsTextBox.DataType.Date
        Me.DmsTextBox80.Vmc = 11
        Me.DmsTextBox80.WordWrap = False
        '
        'DmsCheckBox22
        '
        Me.DmsCheckBox22.Amc = 25
        Me.DmsCheckBox22.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox22.DmsDataControl = Nothing
        Me.DmsCheckBox22.enabled = True
        Me.DmsCheckBox22.FlatStyle = "Flat"
        Me.DmsCheckBox22.Location = New System.Drawing.Point(11, 204)
        Me.DmsCheckBox22.Name = "DmsCheckBox22"
        Me.DmsCheckBox22.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox22.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox22.Properties.Caption = "Service Book Present?"
        Me.DmsCheckBox22.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox22.RecordName = "Data"
        Me.DmsCheckBox22.Size = New System.Drawing.Size(148, 19)
        Me.DmsCheckBox22.Svmc = 0
        Me.DmsCheckBox22.TabIndex = 126
        Me.DmsCheckBox22.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox22.TextImageRelation = Nothing
        Me.DmsCheckBox22.UseVisualStyleBackColor = False
        Me.DmsCheckBox22.Vmc = 4
        '
        'DmsCheckBox21
        '
        Me.DmsCheckBox21.Amc = 25
        Me.DmsCheckBox21.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox21.DmsDataControl = Nothing
        Me.DmsCheckBox21.enabled = True
        Me.DmsCheckBox21.FlatStyle = "Flat"
        Me.DmsCheckBox21.Location = New System.Drawing.Point(12, 176)
        Me.DmsCheckBox21.Name = "DmsCheckBox21"
        Me.DmsCheckBox21.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox21.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox21.Properties.Caption = "Mileage Checked?"
        Me.DmsCheckBox21.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox21.RecordName = "Data"
        Me.DmsCheckBox21.Size = New System.Drawing.Size(147, 19)
        Me.DmsCheckBox21.Svmc = 0
        Me.DmsCheckBox21.TabIndex = 125
        Me.DmsCheckBox21.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox21.TextImageRelation = Nothing
        Me.DmsCheckBox21.UseVisualStyleBackColor = False
        Me.DmsCheckBox21.Vmc = 13
        '
        'DmsCheckBox20
        '
        Me.DmsCheckBox20.Amc = 25
        Me.DmsCheckBox20.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox20.DmsDataControl = Nothing
        Me.DmsCheckBox20.enabled = True
        Me.DmsCheckBox20.FlatStyle = "Flat"
        Me.DmsCheckBox20.Location = New System.Drawing.Point(12, 123)
        Me.DmsCheckBox20.Name = "DmsCheckBox20"
        Me.DmsCheckBox20.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox20.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox20.Properties.Caption = "PDI Complete?"
        Me.DmsCheckBox20.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox20.RecordName = "Data"
        Me.DmsCheckBox20.Size = New System.Drawing.Size(147, 19)
        Me.DmsCheckBox20.Svmc = 0
        Me.DmsCheckBox20.TabIndex = 124
        Me.DmsCheckBox20.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox20.TextImageRelation = Nothing
        Me.DmsCheckBox20.UseVisualStyleBackColor = False
        Me.DmsCheckBox20.Vmc = 2
        '
        'DmsLookup7
        '
        Me.DmsLookup7.AllowCreate = False
        Me.DmsLookup7.Amc = 25
        Me.DmsLookup7.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup7.Appearance.Options.UseFont = True
        Me.DmsLookup7.CacheResults = True
        Me.DmsLookup7.DefaultValue = "4"
        Me.DmsLookup7.Description = Nothing
        Me.DmsLookup7.DmsDataControl = Nothing
        Me.DmsLookup7.DmsRecordName = "Data"
        Me.DmsLookup7.IsCompany = False
        Me.DmsLookup7.Location = New System.Drawing.Point(143, 13)
        Me.DmsLookup7.LookupAmc = "1"
        Me.DmsLookup7.LookupData = ""
        Me.DmsLookup7.LookupFileName = "DMS.TEXT"
        Me.DmsLookup7.LookupItemName = "SERVICE.HISTORY"
        Me.DmsLookup7.Name = "DmsLookup7"
        Me.DmsLookup7.Size = New System.Drawing.Size(128, 24)
        Me.DmsLookup7.Svmc = 0
        Me.DmsLookup7.TabIndex = 122
        Me.DmsLookup7.Value = Nothing
        Me.DmsLookup7.Vmc = 10
        '
        'DmsLabel11
        '
        Me.DmsLabel11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel11.ImageAlign = Nothing
        Me.DmsLabel11.Location = New System.Drawing.Point(13, 13)
        Me.DmsLabel11.Name = "DmsLabel11"
        Me.DmsLabel11.Size = New System.Drawing.Size(72, 13)
        Me.DmsLabel11.TabIndex = 123
        Me.DmsLabel11.Text = "Service History"
        Me.DmsLabel11.TextAlign = Nothing
        '
        'DmsCheckBox13
        '
        Me.DmsCheckBox13.Amc = 25
        Me.DmsCheckBox13.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox13.DmsDataControl = Nothing
        Me.DmsCheckBox13.enabled = True
        Me.DmsCheckBox13.FlatStyle = "Flat"
        Me.DmsCheckBox13.Location = New System.Drawing.Point(12, 95)
        Me.DmsCheckBox13.Name = "DmsCheckBox13"
        Me.DmsCheckBox13.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox13.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox13.Properties.Caption = "V5 Present"
        Me.DmsCheckBox13.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox13.RecordName = "Data"
        Me.DmsCheckBox13.Size = New System.Drawing.Size(147, 19)
        Me.DmsCheckBox13.Svmc = 0
        Me.DmsCheckBox13.TabIndex = 121
        Me.DmsCheckBox13.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox13.TextImageRelation = Nothing
        Me.DmsCheckBox13.UseVisualStyleBackColor = False
        Me.DmsCheckBox13.Vmc = 1
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.DmsTextBox13)
        Me.XtraTabPage2.Controls.Add(Me.Label4)
        Me.XtraTabPage2.Controls.Add(Me.DmsTextBox4)
        Me.XtraTabPage2.Controls.Add(Me.Label5)
        Me.XtraTabPage2.Controls.Add(Me.DmsTextBox5)
        Me.XtraTabPage2.Controls.Add(Me.Label6)
        Me.XtraTabPage2.Controls.Add(Me.DmsTextBox6)
        Me.XtraTabPage2.Controls.Add(Me.Label7)
        Me.XtraTabPage2.Controls.Add(Me.DmsTextBox7)
        Me.XtraTabPage2.Controls.Add(Me.Label8)
        Me.XtraTabPage2.Controls.Add(Me.DmsTextBox8)
        Me.XtraTabPage2.Controls.Add(Me.Label13)
        Me.XtraTabPage2.Controls.Add(Me.Label9)
        Me.XtraTabPage2.Controls.Add(Me.DmsTextBox12)
        Me.XtraTabPage2.Controls.Add(Me.DmsTextBox9)
        Me.XtraTabPage2.Controls.Add(Me.Label12)
        Me.XtraTabPage2.Controls.Add(Me.Label10)
        Me.XtraTabPage2.Controls.Add(Me.DmsTextBox11)
        Me.XtraTabPage2.Controls.Add(Me.DmsTextBox10)
        Me.XtraTabPage2.Controls.Add(Me.Label11)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(791, 238)
        Me.XtraTabPage2.Text = "Security Codes"
        '
        'DmsTextBox14
        '
        Me.DmsTextBox14.AIPrompt = ""
        Me.DmsTextBox14.Amc = 25
        Me.DmsTextBox14.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox14.Appearance.Options.UseFont = True
        Me.DmsTextBox14.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox14.DmsDataControl = Nothing
        Me.DmsTextBox14.HintText = ""
        Me.DmsTextBox14.IsModified = False
        Me.DmsTextBox14.IsSage = False
        Me.DmsTextBox14.Location = New System.Drawing.Point(388, 39)
        Me.DmsTextBox14.MultiLine = False
        Me.DmsTextBox14.MultiLineSeperator = "ü"
        Me.DmsTextBox14.Name = "DmsTextBox14"
        Me.DmsTextBox14.Password = False
        Me.DmsTextBox14.ReadOnly = False
        Me.DmsTextBox14.RecordName = "Data"
        Me.DmsTextBox14.SelectionStart = 0
        Me.DmsTextBox14.Size = New System.Drawing.Size(116, 24)
        Me.DmsTextBox14.Svmc = 0
        Me.DmsTextBox14.TabIndex = 35
        Me.DmsTextBox14.Type = DorleVo.DmsTextBox.DataType.Number
        Me.DmsTextBox14.Vmc = 14
        Me.DmsTextBox14.WordWrap = False
        '
        'DmsLabel1
        '
        Me.DmsLabel1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel1.ImageAlign = Nothing
        Me.DmsLabel1.Location = New System.Drawing.Point(307, 39)
        Me.DmsLabel1.Name = "DmsLabel1"
        Me.DmsLabel1.Size = New System.Drawing.Size(55, 13)
        Me.DmsLabel1.TabIndex = 36
        Me.DmsLabel1.Text = "Key Tag No"
        Me.DmsLabel1.TextAlign = Nothing
        '
        'frmAcceptVehicle
        '
        Me.AcceptButton = Me.btnOk
        Me.Appearance.BackColor = System.Drawing.Color.AliceBlue
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(812, 453)
        Me.Controls.Add(Me.DmsTextBox14)
        Me.Controls.Add(Me.DmsLabel1)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.cbCreateWorkshopJob)
        Me.Controls.Add(Me.btnSelectLocation)
        Me.Controls.Add(Me.DmsLookup6)
        Me.Controls.Add(Me.txtMiles)
        Me.Controls.Add(Me.lblMiles)
        Me.Controls.Add(Me.txtRegDate)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOk)
        Me.Controls.Add(Me.DmsTextBox3)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.DmsTextBox2)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.DmsTextBox1)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.IconOptions.Icon = CType(resources.GetObject("frmAcceptVehicle.IconOptions.Icon"), System.Drawing.Icon)
        Me.IconOptions.SvgImage = CType(resources.GetObject("frmAcceptVehicle.IconOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "frmAcceptVehicle"
        Me.Text = "Accept Vehicle [BR: 0 CO: ]"
        Me.Controls.SetChildIndex(Me.Label1, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox1, 0)
        Me.Controls.SetChildIndex(Me.Label2, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox2, 0)
        Me.Controls.SetChildIndex(Me.Label3, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox3, 0)
        Me.Controls.SetChildIndex(Me.btnOk, 0)
        Me.Controls.SetChildIndex(Me.btnCancel, 0)
        Me.Controls.SetChildIndex(Me.Label14, 0)
        Me.Controls.SetChildIndex(Me.txtRegDate, 0)
        Me.Controls.SetChildIndex(Me.lblMiles, 0)
        Me.Controls.SetChildIndex(Me.txtMiles, 0)
        Me.Controls.SetChildIndex(Me.DmsLookup6, 0)
        Me.Controls.SetChildIndex(Me.btnSelectLocation, 0)
        Me.Controls.SetChildIndex(Me.cbCreateWorkshopJob, 0)
        Me.Controls.SetChildIndex(Me.XtraTabControl1, 0)
        Me.Controls.SetChildIndex(Me.DmsLabel1, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox14, 0)
        CType(Me.cbCreateWorkshopJob.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        Me.XtraTabPage1.PerformLayout()
        CType(Me.DmsCheckBox26.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox25.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox24.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox23.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox22.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox21.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox20.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox13.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage2.ResumeLayout(False)
        Me.XtraTabPage2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label1 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox1 As DorleVo.DmsTextBox
    Friend WithEvents Label2 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox2 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox3 As DorleVo.DmsTextBox
    Friend WithEvents Label3 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox4 As DorleVo.DmsTextBox
    Friend WithEvents Label4 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox5 As DorleVo.DmsTextBox
    Friend WithEvents Label5 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox6 As DorleVo.DmsTextBox
    Friend WithEvents Label6 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox7 As DorleVo.DmsTextBox
    Friend WithEvents Label7 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox8 As DorleVo.DmsTextBox
    Friend WithEvents Label8 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox9 As DorleVo.DmsTextBox
    Friend WithEvents Label9 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox10 As DorleVo.DmsTextBox
    Friend WithEvents Label10 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox11 As DorleVo.DmsTextBox
    Friend WithEvents Label11 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox12 As DorleVo.DmsTextBox
    Friend WithEvents Label12 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox13 As DorleVo.DmsTextBox
    Friend WithEvents Label13 As DorleVo.DmsLabel
    Friend WithEvents btnOk As DorleVo.DmsButton
    Friend WithEvents btnCancel As DorleVo.DmsButton
    Friend WithEvents Label14 As DorleVo.DmsLabel
    Friend WithEvents txtRegDate As DorleVo.DmsTextBox
    Friend WithEvents txtMiles As DorleVo.DmsTextBox
    Friend WithEvents DmsLookup6 As DorleVo.DmsLookup
    Friend WithEvents btnSelectLocation As DorleVo.DmsButton
    Friend WithEvents cbCreateWorkshopJob As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents XtraTabControl1 As DorleVo.NavTabControl
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents DmsLabel16 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox83 As DorleVo.DmsTextBox
    Friend WithEvents DmsCheckBox25 As DorleVo.DmsCheckBox
    Friend WithEvents DmsLabel15 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox82 As DorleVo.DmsTextBox
    Friend WithEvents DmsCheckBox24 As DorleVo.DmsCheckBox
    Friend WithEvents DmsCheckBox23 As DorleVo.DmsCheckBox
    Friend WithEvents DmsLabel14 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox81 As DorleVo.DmsTextBox
    Friend WithEvents DmsLabel13 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox80 As DorleVo.DmsTextBox
    Friend WithEvents DmsCheckBox22 As DorleVo.DmsCheckBox
    Friend WithEvents DmsCheckBox21 As DorleVo.DmsCheckBox
    Friend WithEvents DmsCheckBox20 As DorleVo.DmsCheckBox
    Friend WithEvents DmsLookup7 As DorleVo.DmsLookup
    Friend WithEvents DmsLabel11 As DorleVo.DmsLabel
    Friend WithEvents DmsCheckBox13 As DorleVo.DmsCheckBox
    Friend WithEvents DmsTextBox14 As DorleVo.DmsTextBox
    Friend WithEvents DmsLabel1 As DorleVo.DmsLabel
    Friend WithEvents txtSpareKeyNotes As DorleVo.DmsTextBox
    Friend WithEvents lblSpareKeyNotes As DorleVo.DmsLabel
    Friend WithEvents DmsCheckBox26 As DorleVo.DmsCheckBox
    Friend WithEvents lblMiles As DorleVo.DmsLabel
End Class
