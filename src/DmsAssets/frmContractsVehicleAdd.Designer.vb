Partial Class frmContractsVehicleAdd
    Inherits TalvoTia.frmDmsBase

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmContractsVehicleAdd))
        Me.Label1 = New DorleVo.DmsLabel()
        Me.txtContractNo = New DorleVo.DmsTextBox()
        Me.grpContract = New DorleVo.DmsGroupControl()
        Me.DmsTextBox5 = New DorleVo.DmsTextBox()
        Me.Label8 = New DorleVo.DmsLabel()
        Me.DmsTextBox3 = New DorleVo.DmsTextBox()
        Me.Label6 = New DorleVo.DmsLabel()
        Me.DmsTextBox4 = New DorleVo.DmsTextBox()
        Me.Label7 = New DorleVo.DmsLabel()
        Me.txtReturnTime = New DorleVo.DmsTextBox()
        Me.Label4 = New DorleVo.DmsLabel()
        Me.txtStartTime = New DorleVo.DmsTextBox()
        Me.Label5 = New DorleVo.DmsLabel()
        Me.DmsTextBox2 = New DorleVo.DmsTextBox()
        Me.Label3 = New DorleVo.DmsLabel()
        Me.DmsTextBox1 = New DorleVo.DmsTextBox()
        Me.Label2 = New DorleVo.DmsLabel()
        Me.grpPaymentDetails = New DorleVo.DmsGroupControl()
        Me.DmsTextBox8 = New DorleVo.DmsTextBox()
        Me.Label11 = New DorleVo.DmsLabel()
        Me.DmsTextBox7 = New DorleVo.DmsTextBox()
        Me.Label10 = New DorleVo.DmsLabel()
        Me.DmsTextBox6 = New DorleVo.DmsTextBox()
        Me.Label9 = New DorleVo.DmsLabel()
        Me.GroupBox1 = New DorleVo.DmsGroupControl()
        Me.txtBranchNo = New DorleVo.DmsBranchList()
        Me.Label12 = New DorleVo.DmsLabel()
        Me.btncancel = New DorleVo.DmsButton()
        Me.btnSave = New DorleVo.DmsButton()
        Me.grpVehicle = New DorleVo.DmsGroupControl()
        Me.btnSearch = New DorleVo.DmsButton()
        Me.DmsTextBox9 = New DorleVo.DmsTextBox()
        Me.txtReg = New DorleVo.DmsTextBox()
        Me.txtAssetNo = New DorleVo.DmsTextBox()
        Me.Label13 = New DorleVo.DmsLabel()
        Me.Label14 = New DorleVo.DmsLabel()
        Me.Label15 = New DorleVo.DmsLabel()
        CType(Me.grpContract, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpContract.SuspendLayout()
        CType(Me.grpPaymentDetails, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpPaymentDetails.SuspendLayout()
        CType(Me.GroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.grpVehicle, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpVehicle.SuspendLayout()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(3, 528)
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
        Me.Label1.Location = New System.Drawing.Point(29, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(58, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Contract No"
        Me.Label1.TextAlign = Nothing
        '
        'txtContractNo
        '
        Me.txtContractNo.Amc = 1
        Me.txtContractNo.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtContractNo.Appearance.Options.UseFont = True
        Me.txtContractNo.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtContractNo.DmsDataControl = Nothing
        Me.txtContractNo.Enabled = False
        Me.txtContractNo.IsModified = False
        Me.txtContractNo.IsSage = False
        Me.txtContractNo.Location = New System.Drawing.Point(124, 13)
        Me.txtContractNo.MultiLine = False
        Me.txtContractNo.MultiLineSeperator = "ü"
        Me.txtContractNo.Name = "txtContractNo"
        Me.txtContractNo.Password = False
        Me.txtContractNo.RecordName = "Vehicle"
        Me.txtContractNo.SelectionStart = 0
        Me.txtContractNo.Size = New System.Drawing.Size(122, 24)
        Me.txtContractNo.Svmc = 0
        Me.txtContractNo.TabIndex = 2
        Me.txtContractNo.Type = DorleVo.DmsTextBox.DataType.Text
        Me.txtContractNo.Vmc = 0
        '
        'grpContract
        '
        Me.grpContract.Controls.Add(Me.DmsTextBox5)
        Me.grpContract.Controls.Add(Me.Label8)
        Me.grpContract.Controls.Add(Me.DmsTextBox3)
        Me.grpContract.Controls.Add(Me.Label6)
        Me.grpContract.Controls.Add(Me.DmsTextBox4)
        Me.grpContract.Controls.Add(Me.Label7)
        Me.grpContract.Controls.Add(Me.txtReturnTime)
        Me.grpContract.Controls.Add(Me.Label4)
        Me.grpContract.Controls.Add(Me.txtStartTime)
        Me.grpContract.Controls.Add(Me.Label5)
        Me.grpContract.Controls.Add(Me.DmsTextBox2)
        Me.grpContract.Controls.Add(Me.Label3)
        Me.grpContract.Controls.Add(Me.DmsTextBox1)
        Me.grpContract.Controls.Add(Me.Label2)
        Me.grpContract.Location = New System.Drawing.Point(12, 167)
        Me.grpContract.Name = "grpContract"
        Me.grpContract.Size = New System.Drawing.Size(684, 122)
        Me.grpContract.TabIndex = 3
        Me.grpContract.Text = "Contract Details"
        '
        'DmsTextBox5
        '
        Me.DmsTextBox5.Amc = 14
        Me.DmsTextBox5.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox5.Appearance.Options.UseFont = True
        Me.DmsTextBox5.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox5.DmsDataControl = Nothing
        Me.DmsTextBox5.IsModified = False
        Me.DmsTextBox5.IsSage = False
        Me.DmsTextBox5.Location = New System.Drawing.Point(112, 88)
        Me.DmsTextBox5.MultiLine = False
        Me.DmsTextBox5.MultiLineSeperator = "ü"
        Me.DmsTextBox5.Name = "DmsTextBox5"
        Me.DmsTextBox5.Password = False
        Me.DmsTextBox5.RecordName = "Vehicle"
        Me.DmsTextBox5.SelectionStart = 0
        Me.DmsTextBox5.Size = New System.Drawing.Size(550, 24)
        Me.DmsTextBox5.Svmc = 0
        Me.DmsTextBox5.TabIndex = 16
        Me.DmsTextBox5.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox5.Vmc = 0
        '
        'Label8
        '
        Me.Label8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label8.ImageAlign = Nothing
        Me.Label8.Location = New System.Drawing.Point(17, 88)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(83, 13)
        Me.Label8.TabIndex = 15
        Me.Label8.Text = "Invoice Narrative"
        Me.Label8.TextAlign = Nothing
        '
        'DmsTextBox3
        '
        Me.DmsTextBox3.Amc = 15
        Me.DmsTextBox3.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox3.Appearance.Options.UseFont = True
        Me.DmsTextBox3.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox3.DmsDataControl = Nothing
        Me.DmsTextBox3.IsModified = False
        Me.DmsTextBox3.IsSage = False
        Me.DmsTextBox3.Location = New System.Drawing.Point(574, 59)
        Me.DmsTextBox3.MultiLine = False
        Me.DmsTextBox3.MultiLineSeperator = "ü"
        Me.DmsTextBox3.Name = "DmsTextBox3"
        Me.DmsTextBox3.Password = False
        Me.DmsTextBox3.RecordName = "Vehicle"
        Me.DmsTextBox3.SelectionStart = 0
        Me.DmsTextBox3.Size = New System.Drawing.Size(88, 24)
        Me.DmsTextBox3.Svmc = 0
        Me.DmsTextBox3.TabIndex = 14
        Me.DmsTextBox3.Type = DorleVo.DmsTextBox.DataType.Number
        Me.DmsTextBox3.Vmc = 0
        '
        'Label6
        '
        Me.Label6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label6.ImageAlign = Nothing
        Me.Label6.Location = New System.Drawing.Point(479, 59)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(81, 13)
        Me.Label6.TabIndex = 13
        Me.Label6.Text = "Contract Mileage"
        Me.Label6.TextAlign = Nothing
        '
        'DmsTextBox4
        '
        Me.DmsTextBox4.Amc = 7
        Me.DmsTextBox4.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox4.Appearance.Options.UseFont = True
        Me.DmsTextBox4.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox4.DmsDataControl = Nothing
        Me.DmsTextBox4.IsModified = False
        Me.DmsTextBox4.IsSage = False
        Me.DmsTextBox4.Location = New System.Drawing.Point(574, 29)
        Me.DmsTextBox4.MultiLine = False
        Me.DmsTextBox4.MultiLineSeperator = "ü"
        Me.DmsTextBox4.Name = "DmsTextBox4"
        Me.DmsTextBox4.Password = False
        Me.DmsTextBox4.RecordName = "Vehicle"
        Me.DmsTextBox4.SelectionStart = 0
        Me.DmsTextBox4.Size = New System.Drawing.Size(88, 24)
        Me.DmsTextBox4.Svmc = 0
        Me.DmsTextBox4.TabIndex = 12
        Me.DmsTextBox4.Type = DorleVo.DmsTextBox.DataType.Number
        Me.DmsTextBox4.Vmc = 0
        '
        'Label7
        '
        Me.Label7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label7.ImageAlign = Nothing
        Me.Label7.Location = New System.Drawing.Point(479, 29)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(63, 13)
        Me.Label7.TabIndex = 11
        Me.Label7.Text = "Start Mileage"
        Me.Label7.TextAlign = Nothing
        '
        'txtReturnTime
        '
        Me.txtReturnTime.Amc = 9
        Me.txtReturnTime.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtReturnTime.Appearance.Options.UseFont = True
        Me.txtReturnTime.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtReturnTime.DmsDataControl = Nothing
        Me.txtReturnTime.IsModified = False
        Me.txtReturnTime.IsSage = False
        Me.txtReturnTime.Location = New System.Drawing.Point(365, 59)
        Me.txtReturnTime.MultiLine = False
        Me.txtReturnTime.MultiLineSeperator = "ü"
        Me.txtReturnTime.Name = "txtReturnTime"
        Me.txtReturnTime.Password = False
        Me.txtReturnTime.RecordName = "Vehicle"
        Me.txtReturnTime.SelectionStart = 0
        Me.txtReturnTime.Size = New System.Drawing.Size(88, 24)
        Me.txtReturnTime.Svmc = 0
        Me.txtReturnTime.TabIndex = 10
        Me.txtReturnTime.Type = DorleVo.DmsTextBox.DataType.Time
        Me.txtReturnTime.Vmc = 0
        '
        'Label4
        '
        Me.Label4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label4.ImageAlign = Nothing
        Me.Label4.Location = New System.Drawing.Point(270, 59)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(79, 13)
        Me.Label4.TabIndex = 9
        Me.Label4.Text = "Exp Return Time"
        Me.Label4.TextAlign = Nothing
        '
        'txtStartTime
        '
        Me.txtStartTime.Amc = 6
        Me.txtStartTime.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtStartTime.Appearance.Options.UseFont = True
        Me.txtStartTime.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtStartTime.DmsDataControl = Nothing
        Me.txtStartTime.IsModified = False
        Me.txtStartTime.IsSage = False
        Me.txtStartTime.Location = New System.Drawing.Point(365, 29)
        Me.txtStartTime.MultiLine = False
        Me.txtStartTime.MultiLineSeperator = "ü"
        Me.txtStartTime.Name = "txtStartTime"
        Me.txtStartTime.Password = False
        Me.txtStartTime.RecordName = "Vehicle"
        Me.txtStartTime.SelectionStart = 0
        Me.txtStartTime.Size = New System.Drawing.Size(88, 24)
        Me.txtStartTime.Svmc = 0
        Me.txtStartTime.TabIndex = 8
        Me.txtStartTime.Type = DorleVo.DmsTextBox.DataType.Time
        Me.txtStartTime.Vmc = 0
        '
        'Label5
        '
        Me.Label5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label5.ImageAlign = Nothing
        Me.Label5.Location = New System.Drawing.Point(270, 29)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(49, 13)
        Me.Label5.TabIndex = 7
        Me.Label5.Text = "Start Time"
        Me.Label5.TextAlign = Nothing
        '
        'DmsTextBox2
        '
        Me.DmsTextBox2.Amc = 8
        Me.DmsTextBox2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox2.Appearance.Options.UseFont = True
        Me.DmsTextBox2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox2.DmsDataControl = Nothing
        Me.DmsTextBox2.IsModified = False
        Me.DmsTextBox2.IsSage = False
        Me.DmsTextBox2.Location = New System.Drawing.Point(112, 59)
        Me.DmsTextBox2.MultiLine = False
        Me.DmsTextBox2.MultiLineSeperator = "ü"
        Me.DmsTextBox2.Name = "DmsTextBox2"
        Me.DmsTextBox2.Password = False
        Me.DmsTextBox2.RecordName = "Vehicle"
        Me.DmsTextBox2.SelectionStart = 0
        Me.DmsTextBox2.Size = New System.Drawing.Size(122, 24)
        Me.DmsTextBox2.Svmc = 0
        Me.DmsTextBox2.TabIndex = 6
        Me.DmsTextBox2.Type = DorleVo.DmsTextBox.DataType.Date
        Me.DmsTextBox2.Vmc = 0
        '
        'Label3
        '
        Me.Label3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label3.ImageAlign = Nothing
        Me.Label3.Location = New System.Drawing.Point(17, 59)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(80, 13)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Exp Return Date"
        Me.Label3.TextAlign = Nothing
        '
        'DmsTextBox1
        '
        Me.DmsTextBox1.Amc = 5
        Me.DmsTextBox1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox1.Appearance.Options.UseFont = True
        Me.DmsTextBox1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox1.DmsDataControl = Nothing
        Me.DmsTextBox1.IsModified = False
        Me.DmsTextBox1.IsSage = False
        Me.DmsTextBox1.Location = New System.Drawing.Point(112, 29)
        Me.DmsTextBox1.MultiLine = False
        Me.DmsTextBox1.MultiLineSeperator = "ü"
        Me.DmsTextBox1.Name = "DmsTextBox1"
        Me.DmsTextBox1.Password = False
        Me.DmsTextBox1.RecordName = "Vehicle"
        Me.DmsTextBox1.SelectionStart = 0
        Me.DmsTextBox1.Size = New System.Drawing.Size(122, 24)
        Me.DmsTextBox1.Svmc = 0
        Me.DmsTextBox1.TabIndex = 4
        Me.DmsTextBox1.Type = DorleVo.DmsTextBox.DataType.Date
        Me.DmsTextBox1.Vmc = 0
        '
        'Label2
        '
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label2.ImageAlign = Nothing
        Me.Label2.Location = New System.Drawing.Point(17, 29)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(50, 13)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Start Date"
        Me.Label2.TextAlign = Nothing
        '
        'grpPaymentDetails
        '
        Me.grpPaymentDetails.Controls.Add(Me.DmsTextBox8)
        Me.grpPaymentDetails.Controls.Add(Me.Label11)
        Me.grpPaymentDetails.Controls.Add(Me.DmsTextBox7)
        Me.grpPaymentDetails.Controls.Add(Me.Label10)
        Me.grpPaymentDetails.Controls.Add(Me.DmsTextBox6)
        Me.grpPaymentDetails.Controls.Add(Me.Label9)
        Me.grpPaymentDetails.Location = New System.Drawing.Point(12, 296)
        Me.grpPaymentDetails.Name = "grpPaymentDetails"
        Me.grpPaymentDetails.Size = New System.Drawing.Size(684, 71)
        Me.grpPaymentDetails.TabIndex = 4
        Me.grpPaymentDetails.Text = "Payment Details"
        '
        'DmsTextBox8
        '
        Me.DmsTextBox8.Amc = 12
        Me.DmsTextBox8.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox8.Appearance.Options.UseFont = True
        Me.DmsTextBox8.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox8.DmsDataControl = Nothing
        Me.DmsTextBox8.IsModified = False
        Me.DmsTextBox8.IsSage = False
        Me.DmsTextBox8.Location = New System.Drawing.Point(511, 32)
        Me.DmsTextBox8.MultiLine = False
        Me.DmsTextBox8.MultiLineSeperator = "ü"
        Me.DmsTextBox8.Name = "DmsTextBox8"
        Me.DmsTextBox8.Password = False
        Me.DmsTextBox8.RecordName = "Vehicle"
        Me.DmsTextBox8.SelectionStart = 0
        Me.DmsTextBox8.Size = New System.Drawing.Size(88, 24)
        Me.DmsTextBox8.Svmc = 0
        Me.DmsTextBox8.TabIndex = 20
        Me.DmsTextBox8.Type = DorleVo.DmsTextBox.DataType.Currency
        Me.DmsTextBox8.Vmc = 0
        '
        'Label11
        '
        Me.Label11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label11.ImageAlign = Nothing
        Me.Label11.Location = New System.Drawing.Point(416, 32)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(57, 13)
        Me.Label11.TabIndex = 19
        Me.Label11.Text = "Subsequent"
        Me.Label11.TextAlign = Nothing
        '
        'DmsTextBox7
        '
        Me.DmsTextBox7.Amc = 11
        Me.DmsTextBox7.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox7.Appearance.Options.UseFont = True
        Me.DmsTextBox7.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox7.DmsDataControl = Nothing
        Me.DmsTextBox7.IsModified = False
        Me.DmsTextBox7.IsSage = False
        Me.DmsTextBox7.Location = New System.Drawing.Point(322, 32)
        Me.DmsTextBox7.MultiLine = False
        Me.DmsTextBox7.MultiLineSeperator = "ü"
        Me.DmsTextBox7.Name = "DmsTextBox7"
        Me.DmsTextBox7.Password = False
        Me.DmsTextBox7.RecordName = "Vehicle"
        Me.DmsTextBox7.SelectionStart = 0
        Me.DmsTextBox7.Size = New System.Drawing.Size(69, 24)
        Me.DmsTextBox7.Svmc = 0
        Me.DmsTextBox7.TabIndex = 18
        Me.DmsTextBox7.Type = DorleVo.DmsTextBox.DataType.Number
        Me.DmsTextBox7.Vmc = 0
        '
        'Label10
        '
        Me.Label10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label10.ImageAlign = Nothing
        Me.Label10.Location = New System.Drawing.Point(227, 32)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(86, 13)
        Me.Label10.TabIndex = 17
        Me.Label10.Text = "No of Subsequent"
        Me.Label10.TextAlign = Nothing
        '
        'DmsTextBox6
        '
        Me.DmsTextBox6.Amc = 10
        Me.DmsTextBox6.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox6.Appearance.Options.UseFont = True
        Me.DmsTextBox6.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox6.DmsDataControl = Nothing
        Me.DmsTextBox6.IsModified = False
        Me.DmsTextBox6.IsSage = False
        Me.DmsTextBox6.Location = New System.Drawing.Point(112, 32)
        Me.DmsTextBox6.MultiLine = False
        Me.DmsTextBox6.MultiLineSeperator = "ü"
        Me.DmsTextBox6.Name = "DmsTextBox6"
        Me.DmsTextBox6.Password = False
        Me.DmsTextBox6.RecordName = "Vehicle"
        Me.DmsTextBox6.SelectionStart = 0
        Me.DmsTextBox6.Size = New System.Drawing.Size(88, 24)
        Me.DmsTextBox6.Svmc = 0
        Me.DmsTextBox6.TabIndex = 16
        Me.DmsTextBox6.Type = DorleVo.DmsTextBox.DataType.Currency
        Me.DmsTextBox6.Vmc = 0
        '
        'Label9
        '
        Me.Label9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label9.ImageAlign = Nothing
        Me.Label9.Location = New System.Drawing.Point(20, 32)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(71, 13)
        Me.Label9.TabIndex = 15
        Me.Label9.Text = "Initial Payment"
        Me.Label9.TextAlign = Nothing
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.txtBranchNo)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 377)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(337, 74)
        Me.GroupBox1.TabIndex = 5
        Me.GroupBox1.Text = "Branch No"
        '
        'txtBranchNo
        '
        Me.txtBranchNo.Amc = 13
        Me.txtBranchNo.DmsDataControl = Nothing
        Me.txtBranchNo.Location = New System.Drawing.Point(81, 32)
        Me.txtBranchNo.Name = "txtBranchNo"
        Me.txtBranchNo.RecordName = "Vehicle"
        Me.txtBranchNo.Size = New System.Drawing.Size(224, 24)
        Me.txtBranchNo.SungleBranch = False
        Me.txtBranchNo.TabIndex = 17
        '
        'Label12
        '
        Me.Label12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label12.ImageAlign = Nothing
        Me.Label12.Location = New System.Drawing.Point(17, 32)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(49, 13)
        Me.Label12.TabIndex = 16
        Me.Label12.Text = "Branch No"
        Me.Label12.TextAlign = Nothing
        '
        'btncancel
        '
        Me.btncancel.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btncancel.Appearance.Options.UseFont = True
        Me.btncancel.DefaultButton = False
        Me.btncancel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btncancel.Location = New System.Drawing.Point(491, 420)
        Me.btncancel.Name = "btncancel"
        Me.btncancel.Size = New System.Drawing.Size(87, 31)
        Me.btncancel.TabIndex = 6
        Me.btncancel.Text = "Cancel"
        Me.btncancel.UseVisualStyleBackColor = False
        '
        'btnSave
        '
        Me.btnSave.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSave.Appearance.Options.UseFont = True
        Me.btnSave.DefaultButton = False
        Me.btnSave.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSave.Location = New System.Drawing.Point(599, 420)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(87, 31)
        Me.btnSave.TabIndex = 7
        Me.btnSave.Text = "Save"
        Me.btnSave.UseVisualStyleBackColor = False
        '
        'grpVehicle
        '
        Me.grpVehicle.Controls.Add(Me.btnSearch)
        Me.grpVehicle.Controls.Add(Me.DmsTextBox9)
        Me.grpVehicle.Controls.Add(Me.txtReg)
        Me.grpVehicle.Controls.Add(Me.txtAssetNo)
        Me.grpVehicle.Controls.Add(Me.Label13)
        Me.grpVehicle.Controls.Add(Me.Label14)
        Me.grpVehicle.Controls.Add(Me.Label15)
        Me.grpVehicle.Location = New System.Drawing.Point(12, 43)
        Me.grpVehicle.Name = "grpVehicle"
        Me.grpVehicle.Size = New System.Drawing.Size(684, 117)
        Me.grpVehicle.TabIndex = 8
        Me.grpVehicle.Text = "Vehicle"
        '
        'btnSearch
        '
        Me.btnSearch.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSearch.Appearance.Options.UseFont = True
        Me.btnSearch.DefaultButton = False
        Me.btnSearch.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSearch.Location = New System.Drawing.Point(574, 84)
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.Size = New System.Drawing.Size(88, 23)
        Me.btnSearch.TabIndex = 22
        Me.btnSearch.Text = "Search"
        Me.btnSearch.UseVisualStyleBackColor = False
        '
        'DmsTextBox9
        '
        Me.DmsTextBox9.Amc = 4
        Me.DmsTextBox9.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox9.Appearance.Options.UseFont = True
        Me.DmsTextBox9.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox9.DmsDataControl = Nothing
        Me.DmsTextBox9.Enabled = False
        Me.DmsTextBox9.IsModified = False
        Me.DmsTextBox9.IsSage = False
        Me.DmsTextBox9.Location = New System.Drawing.Point(112, 84)
        Me.DmsTextBox9.MultiLine = False
        Me.DmsTextBox9.MultiLineSeperator = "ü"
        Me.DmsTextBox9.Name = "DmsTextBox9"
        Me.DmsTextBox9.Password = False
        Me.DmsTextBox9.RecordName = "Vehicle"
        Me.DmsTextBox9.SelectionStart = 0
        Me.DmsTextBox9.Size = New System.Drawing.Size(448, 24)
        Me.DmsTextBox9.Svmc = 0
        Me.DmsTextBox9.TabIndex = 21
        Me.DmsTextBox9.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox9.Vmc = 0
        '
        'txtReg
        '
        Me.txtReg.Amc = 3
        Me.txtReg.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtReg.Appearance.Options.UseFont = True
        Me.txtReg.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtReg.DmsDataControl = Nothing
        Me.txtReg.Enabled = False
        Me.txtReg.IsModified = False
        Me.txtReg.IsSage = False
        Me.txtReg.Location = New System.Drawing.Point(112, 55)
        Me.txtReg.MultiLine = False
        Me.txtReg.MultiLineSeperator = "ü"
        Me.txtReg.Name = "txtReg"
        Me.txtReg.Password = False
        Me.txtReg.RecordName = "Vehicle"
        Me.txtReg.SelectionStart = 0
        Me.txtReg.Size = New System.Drawing.Size(102, 24)
        Me.txtReg.Svmc = 0
        Me.txtReg.TabIndex = 20
        Me.txtReg.Type = DorleVo.DmsTextBox.DataType.Text
        Me.txtReg.Vmc = 0
        '
        'txtAssetNo
        '
        Me.txtAssetNo.Amc = 2
        Me.txtAssetNo.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAssetNo.Appearance.Options.UseFont = True
        Me.txtAssetNo.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtAssetNo.DmsDataControl = Nothing
        Me.txtAssetNo.Enabled = False
        Me.txtAssetNo.IsModified = False
        Me.txtAssetNo.IsSage = False
        Me.txtAssetNo.Location = New System.Drawing.Point(112, 26)
        Me.txtAssetNo.MultiLine = False
        Me.txtAssetNo.MultiLineSeperator = "ü"
        Me.txtAssetNo.Name = "txtAssetNo"
        Me.txtAssetNo.Password = False
        Me.txtAssetNo.RecordName = "Vehicle"
        Me.txtAssetNo.SelectionStart = 0
        Me.txtAssetNo.Size = New System.Drawing.Size(72, 24)
        Me.txtAssetNo.Svmc = 0
        Me.txtAssetNo.TabIndex = 19
        Me.txtAssetNo.Type = DorleVo.DmsTextBox.DataType.Number
        Me.txtAssetNo.Vmc = 0
        '
        'Label13
        '
        Me.Label13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label13.ImageAlign = Nothing
        Me.Label13.Location = New System.Drawing.Point(20, 89)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(63, 13)
        Me.Label13.TabIndex = 18
        Me.Label13.Text = "Make / Model"
        Me.Label13.TextAlign = Nothing
        '
        'Label14
        '
        Me.Label14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label14.ImageAlign = Nothing
        Me.Label14.Location = New System.Drawing.Point(20, 61)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(19, 13)
        Me.Label14.TabIndex = 17
        Me.Label14.Text = "Reg"
        Me.Label14.TextAlign = Nothing
        '
        'Label15
        '
        Me.Label15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label15.ImageAlign = Nothing
        Me.Label15.Location = New System.Drawing.Point(20, 33)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(38, 13)
        Me.Label15.TabIndex = 16
        Me.Label15.Text = "Asset #"
        Me.Label15.TextAlign = Nothing
        '
        'frmContractsVehicleAdd
        '
        Me.Appearance.Options.UseFont = True
        Me.ClientSize = New System.Drawing.Size(709, 465)
        Me.Controls.Add(Me.grpVehicle)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.btncancel)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.grpPaymentDetails)
        Me.Controls.Add(Me.grpContract)
        Me.Controls.Add(Me.txtContractNo)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmContractsVehicleAdd"
        Me.Text = "Add Vehicle to Contract"
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.Label1, 0)
        Me.Controls.SetChildIndex(Me.txtContractNo, 0)
        Me.Controls.SetChildIndex(Me.grpContract, 0)
        Me.Controls.SetChildIndex(Me.grpPaymentDetails, 0)
        Me.Controls.SetChildIndex(Me.GroupBox1, 0)
        Me.Controls.SetChildIndex(Me.btncancel, 0)
        Me.Controls.SetChildIndex(Me.btnSave, 0)
        Me.Controls.SetChildIndex(Me.grpVehicle, 0)
        CType(Me.grpContract, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpContract.ResumeLayout(False)
        Me.grpContract.PerformLayout()
        CType(Me.grpPaymentDetails, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpPaymentDetails.ResumeLayout(False)
        Me.grpPaymentDetails.PerformLayout()
        CType(Me.GroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.grpVehicle, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpVehicle.ResumeLayout(False)
        Me.grpVehicle.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As DorleVo.DmsLabel
    Friend WithEvents txtContractNo As DorleVo.DmsTextBox
    Friend WithEvents grpContract As DorleVo.DmsGroupControl
    Friend WithEvents DmsTextBox1 As DorleVo.DmsTextBox
    Friend WithEvents Label2 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox2 As DorleVo.DmsTextBox
    Friend WithEvents Label3 As DorleVo.DmsLabel
    Friend WithEvents txtReturnTime As DorleVo.DmsTextBox
    Friend WithEvents Label4 As DorleVo.DmsLabel
    Friend WithEvents txtStartTime As DorleVo.DmsTextBox
    Friend WithEvents Label5 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox3 As DorleVo.DmsTextBox
    Friend WithEvents Label6 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox4 As DorleVo.DmsTextBox
    Friend WithEvents Label7 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox5 As DorleVo.DmsTextBox
    Friend WithEvents Label8 As DorleVo.DmsLabel
    Friend WithEvents grpPaymentDetails As DorleVo.DmsGroupControl
    Friend WithEvents DmsTextBox6 As DorleVo.DmsTextBox
    Friend WithEvents Label9 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox7 As DorleVo.DmsTextBox
    Friend WithEvents Label10 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox8 As DorleVo.DmsTextBox
    Friend WithEvents Label11 As DorleVo.DmsLabel
    Friend WithEvents GroupBox1 As DorleVo.DmsGroupControl
    Friend WithEvents txtBranchNo As DorleVo.DmsBranchList
    Friend WithEvents Label12 As DorleVo.DmsLabel
    Friend WithEvents btncancel As DorleVo.DmsButton
    Friend WithEvents btnSave As DorleVo.DmsButton
    Friend WithEvents grpVehicle As DorleVo.DmsGroupControl
    Friend WithEvents Label13 As DorleVo.DmsLabel
    Friend WithEvents Label14 As DorleVo.DmsLabel
    Friend WithEvents Label15 As DorleVo.DmsLabel
    Friend WithEvents txtReg As DorleVo.DmsTextBox
    Friend WithEvents txtAssetNo As DorleVo.DmsTextBox
    Friend WithEvents btnSearch As DorleVo.DmsButton
    Friend WithEvents DmsTextBox9 As DorleVo.DmsTextBox
End Class
