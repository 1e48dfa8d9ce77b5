<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCustomerBusiness
    Inherits TalvoTia.frmDmsBase

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label1 As DorleVo.DmsLabel
    Friend WithEvents Label2 As DorleVo.DmsLabel
    Friend WithEvents Label4 As DorleVo.DmsLabel
    Friend WithEvents Label5 As DorleVo.DmsLabel
    Friend WithEvents Label6 As DorleVo.DmsLabel
    Friend WithEvents Label7 As DorleVo.DmsLabel
    Friend WithEvents Label8 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox1 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox2 As DorleVo.DmsTextBox
    Friend WithEvents DmsAddress1 As DorleVo.DmsAddress
    Friend WithEvents DmsTextBox3 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox4 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox5 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox6 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox7 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox8 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox9 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox10 As DorleVo.DmsTextBox
    Friend WithEvents DmsAccountList1 As DorleVo.DmsAccountList
    Friend WithEvents Label12 As DorleVo.DmsLabel
    Friend WithEvents btnReset As DorleVo.DmsButton
    Friend WithEvents DmsTextBox11 As DorleVo.DmsTextBox
    Friend WithEvents Label3 As DorleVo.DmsLabel
    Friend WithEvents DmsButton1 As DorleVo.DmsButton
    Friend WithEvents btnSendEmail As DorleVo.DmsButton
    Friend WithEvents btnSendEmail2 As DorleVo.DmsButton
    Friend WithEvents DmsTextBox12 As DorleVo.DmsTextBox
    Friend WithEvents Label9 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox17 As DorleVo.DmsTextBox
    Friend WithEvents Label16 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox13 As DorleVo.DmsTextBox
    Friend WithEvents Label10 As DorleVo.DmsLabel
    Friend WithEvents DmsButton2 As DorleVo.DmsButton
    Friend WithEvents DmsTextBox14 As DorleVo.DmsTextBox
    Friend WithEvents Label11 As DorleVo.DmsLabel
    Friend WithEvents Label18 As DorleVo.DmsLabel
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents btnSendSMS As DorleVo.DmsButton
    Friend WithEvents DmsTextBox15 As DorleVo.DmsTextBox
    Friend WithEvents DmsLabel1 As DorleVo.DmsLabel
    Friend WithEvents LupMList As DorleVo.DmsLookup
    Friend WithEvents DmsLabel2 As DorleVo.DmsLabel
    Friend WithEvents BtnMListAdd As DorleVo.DmsButton
    Friend WithEvents BtnMListRemove As DorleVo.DmsButton
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox


    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCustomerBusiness))
        Me.Label1 = New DorleVo.DmsLabel()
        Me.Label2 = New DorleVo.DmsLabel()
        Me.Label4 = New DorleVo.DmsLabel()
        Me.Label5 = New DorleVo.DmsLabel()
        Me.Label6 = New DorleVo.DmsLabel()
        Me.Label7 = New DorleVo.DmsLabel()
        Me.Label8 = New DorleVo.DmsLabel()
        Me.DmsTextBox1 = New DorleVo.DmsTextBox()
        Me.DmsTextBox2 = New DorleVo.DmsTextBox()
        Me.DmsAddress1 = New DorleVo.DmsAddress()
        Me.DmsTextBox3 = New DorleVo.DmsTextBox()
        Me.DmsTextBox4 = New DorleVo.DmsTextBox()
        Me.DmsTextBox5 = New DorleVo.DmsTextBox()
        Me.DmsTextBox6 = New DorleVo.DmsTextBox()
        Me.DmsTextBox7 = New DorleVo.DmsTextBox()
        Me.DmsTextBox8 = New DorleVo.DmsTextBox()
        Me.DmsTextBox9 = New DorleVo.DmsTextBox()
        Me.DmsTextBox10 = New DorleVo.DmsTextBox()
        Me.DmsAccountList1 = New DorleVo.DmsAccountList()
        Me.Label12 = New DorleVo.DmsLabel()
        Me.btnReset = New DorleVo.DmsButton()
        Me.DmsTextBox11 = New DorleVo.DmsTextBox()
        Me.Label3 = New DorleVo.DmsLabel()
        Me.DmsButton1 = New DorleVo.DmsButton()
        Me.btnSendEmail = New DorleVo.DmsButton()
        Me.btnSendSMS = New DorleVo.DmsButton()
        Me.btnSendEmail2 = New DorleVo.DmsButton()
        Me.DmsTextBox12 = New DorleVo.DmsTextBox()
        Me.Label9 = New DorleVo.DmsLabel()
        Me.DmsTextBox17 = New DorleVo.DmsTextBox()
        Me.Label16 = New DorleVo.DmsLabel()
        Me.DmsTextBox13 = New DorleVo.DmsTextBox()
        Me.Label10 = New DorleVo.DmsLabel()
        Me.DmsButton2 = New DorleVo.DmsButton()
        Me.DmsTextBox14 = New DorleVo.DmsTextBox()
        Me.Label11 = New DorleVo.DmsLabel()
        Me.Label18 = New DorleVo.DmsLabel()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.DmsTextBox15 = New DorleVo.DmsTextBox()
        Me.DmsLabel1 = New DorleVo.DmsLabel()
        Me.LupMList = New DorleVo.DmsLookup()
        Me.DmsLabel2 = New DorleVo.DmsLabel()
        Me.BtnMListAdd = New DorleVo.DmsButton()
        Me.BtnMListRemove = New DorleVo.DmsButton()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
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
        Me.Label1.Location = New System.Drawing.Point(22, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(75, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Company Name"
        Me.Label1.TextAlign = Nothing
        '
        'Label2
        '
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label2.ImageAlign = Nothing
        Me.Label2.Location = New System.Drawing.Point(22, 58)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(50, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Sort Name"
        Me.Label2.TextAlign = Nothing
        '
        'Label4
        '
        Me.Label4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label4.ImageAlign = Nothing
        Me.Label4.Location = New System.Drawing.Point(23, 240)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(66, 13)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "Telephone No"
        Me.Label4.TextAlign = Nothing
        '
        'Label5
        '
        Me.Label5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label5.ImageAlign = Nothing
        Me.Label5.Location = New System.Drawing.Point(23, 272)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(34, 13)
        Me.Label5.TabIndex = 5
        Me.Label5.Text = "Fax No"
        Me.Label5.TextAlign = Nothing
        '
        'Label6
        '
        Me.Label6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label6.ImageAlign = Nothing
        Me.Label6.Location = New System.Drawing.Point(23, 312)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(66, 13)
        Me.Label6.TabIndex = 6
        Me.Label6.Text = "Email Address"
        Me.Label6.TextAlign = Nothing
        '
        'Label7
        '
        Me.Label7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label7.ImageAlign = Nothing
        Me.Label7.Location = New System.Drawing.Point(23, 372)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(50, 13)
        Me.Label7.TabIndex = 7
        Me.Label7.Text = "Direct Line"
        Me.Label7.TextAlign = Nothing
        '
        'Label8
        '
        Me.Label8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label8.ImageAlign = Nothing
        Me.Label8.Location = New System.Drawing.Point(23, 412)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(46, 13)
        Me.Label8.TabIndex = 8
        Me.Label8.Text = "Mobile No"
        Me.Label8.TextAlign = Nothing
        '
        'DmsTextBox1
        '
        Me.DmsTextBox1.AIPrompt = ""
        Me.DmsTextBox1.Amc = 1
        Me.DmsTextBox1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox1.Appearance.Options.UseFont = True
        Me.DmsTextBox1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox1.DmsDataControl = Nothing
        Me.DmsTextBox1.HintText = ""
        Me.DmsTextBox1.IsModified = False
        Me.DmsTextBox1.IsSage = False
        Me.DmsTextBox1.Location = New System.Drawing.Point(128, 24)
        Me.DmsTextBox1.MultiLine = False
        Me.DmsTextBox1.MultiLineSeperator = "ü"
        Me.DmsTextBox1.Name = "DmsTextBox1"
        Me.DmsTextBox1.Password = False
        Me.DmsTextBox1.ReadOnly = False
        Me.DmsTextBox1.RecordName = "Customer"
        Me.DmsTextBox1.SelectionStart = 0
        Me.DmsTextBox1.Size = New System.Drawing.Size(295, 24)
        Me.DmsTextBox1.Svmc = 0
        Me.DmsTextBox1.TabIndex = 9
        Me.DmsTextBox1.Type = DorleVo.DmsTextBox.DataType.DmsString
        Me.DmsTextBox1.Vmc = 0
        Me.DmsTextBox1.WordWrap = False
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
        Me.DmsTextBox2.Location = New System.Drawing.Point(128, 56)
        Me.DmsTextBox2.MultiLine = False
        Me.DmsTextBox2.MultiLineSeperator = "ü"
        Me.DmsTextBox2.Name = "DmsTextBox2"
        Me.DmsTextBox2.Password = False
        Me.DmsTextBox2.ReadOnly = False
        Me.DmsTextBox2.RecordName = "Customer"
        Me.DmsTextBox2.SelectionStart = 0
        Me.DmsTextBox2.Size = New System.Drawing.Size(200, 24)
        Me.DmsTextBox2.Svmc = 0
        Me.DmsTextBox2.TabIndex = 10
        Me.DmsTextBox2.Type = DorleVo.DmsTextBox.DataType.DmsString
        Me.DmsTextBox2.Vmc = 0
        Me.DmsTextBox2.WordWrap = False
        '
        'DmsAddress1
        '
        Me.DmsAddress1.Amc = 2
        Me.DmsAddress1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsAddress1.Appearance.Options.UseFont = True
        Me.DmsAddress1.DmsDataControl = Nothing
        Me.DmsAddress1.DmsRecordName = "Customer"
        Me.DmsAddress1.HouseNo = Nothing
        Me.DmsAddress1.Location = New System.Drawing.Point(16, 88)
        Me.DmsAddress1.Name = "DmsAddress1"
        Me.DmsAddress1.NonUK = False
        Me.DmsAddress1.PostCode = Nothing
        Me.DmsAddress1.SimplyPostCodeMessage = ""
        Me.DmsAddress1.Size = New System.Drawing.Size(320, 144)
        Me.DmsAddress1.TabIndex = 11
        Me.DmsAddress1.WholeAddress = Nothing
        '
        'DmsTextBox3
        '
        Me.DmsTextBox3.AIPrompt = ""
        Me.DmsTextBox3.Amc = 4
        Me.DmsTextBox3.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox3.Appearance.Options.UseFont = True
        Me.DmsTextBox3.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox3.DmsDataControl = Nothing
        Me.DmsTextBox3.HintText = ""
        Me.DmsTextBox3.IsModified = False
        Me.DmsTextBox3.IsSage = False
        Me.DmsTextBox3.Location = New System.Drawing.Point(128, 240)
        Me.DmsTextBox3.MultiLine = False
        Me.DmsTextBox3.MultiLineSeperator = "ü"
        Me.DmsTextBox3.Name = "DmsTextBox3"
        Me.DmsTextBox3.Password = False
        Me.DmsTextBox3.ReadOnly = False
        Me.DmsTextBox3.RecordName = "Customer"
        Me.DmsTextBox3.SelectionStart = 0
        Me.DmsTextBox3.Size = New System.Drawing.Size(72, 24)
        Me.DmsTextBox3.Svmc = 1
        Me.DmsTextBox3.TabIndex = 12
        Me.DmsTextBox3.Type = DorleVo.DmsTextBox.DataType.DmsString
        Me.DmsTextBox3.Vmc = 1
        Me.DmsTextBox3.WordWrap = False
        '
        'DmsTextBox4
        '
        Me.DmsTextBox4.AIPrompt = ""
        Me.DmsTextBox4.Amc = 4
        Me.DmsTextBox4.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox4.Appearance.Options.UseFont = True
        Me.DmsTextBox4.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox4.DmsDataControl = Nothing
        Me.DmsTextBox4.HintText = ""
        Me.DmsTextBox4.IsModified = False
        Me.DmsTextBox4.IsSage = False
        Me.DmsTextBox4.Location = New System.Drawing.Point(206, 240)
        Me.DmsTextBox4.MultiLine = False
        Me.DmsTextBox4.MultiLineSeperator = "ü"
        Me.DmsTextBox4.Name = "DmsTextBox4"
        Me.DmsTextBox4.Password = False
        Me.DmsTextBox4.ReadOnly = False
        Me.DmsTextBox4.RecordName = "Customer"
        Me.DmsTextBox4.SelectionStart = 0
        Me.DmsTextBox4.Size = New System.Drawing.Size(122, 24)
        Me.DmsTextBox4.Svmc = 2
        Me.DmsTextBox4.TabIndex = 13
        Me.DmsTextBox4.Type = DorleVo.DmsTextBox.DataType.DmsString
        Me.DmsTextBox4.Vmc = 1
        Me.DmsTextBox4.WordWrap = False
        '
        'DmsTextBox5
        '
        Me.DmsTextBox5.AIPrompt = ""
        Me.DmsTextBox5.Amc = 4
        Me.DmsTextBox5.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox5.Appearance.Options.UseFont = True
        Me.DmsTextBox5.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox5.DmsDataControl = Nothing
        Me.DmsTextBox5.HintText = ""
        Me.DmsTextBox5.IsModified = False
        Me.DmsTextBox5.IsSage = False
        Me.DmsTextBox5.Location = New System.Drawing.Point(128, 272)
        Me.DmsTextBox5.MultiLine = False
        Me.DmsTextBox5.MultiLineSeperator = "ü"
        Me.DmsTextBox5.Name = "DmsTextBox5"
        Me.DmsTextBox5.Password = False
        Me.DmsTextBox5.ReadOnly = False
        Me.DmsTextBox5.RecordName = "Customer"
        Me.DmsTextBox5.SelectionStart = 0
        Me.DmsTextBox5.Size = New System.Drawing.Size(72, 24)
        Me.DmsTextBox5.Svmc = 1
        Me.DmsTextBox5.TabIndex = 14
        Me.DmsTextBox5.Type = DorleVo.DmsTextBox.DataType.DmsString
        Me.DmsTextBox5.Vmc = 2
        Me.DmsTextBox5.WordWrap = False
        '
        'DmsTextBox6
        '
        Me.DmsTextBox6.AIPrompt = ""
        Me.DmsTextBox6.Amc = 4
        Me.DmsTextBox6.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox6.Appearance.Options.UseFont = True
        Me.DmsTextBox6.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox6.DmsDataControl = Nothing
        Me.DmsTextBox6.HintText = ""
        Me.DmsTextBox6.IsModified = False
        Me.DmsTextBox6.IsSage = False
        Me.DmsTextBox6.Location = New System.Drawing.Point(206, 272)
        Me.DmsTextBox6.MultiLine = False
        Me.DmsTextBox6.MultiLineSeperator = "ü"
        Me.DmsTextBox6.Name = "DmsTextBox6"
        Me.DmsTextBox6.Password = False
        Me.DmsTextBox6.ReadOnly = False
        Me.DmsTextBox6.RecordName = "Customer"
        Me.DmsTextBox6.SelectionStart = 0
        Me.DmsTextBox6.Size = New System.Drawing.Size(122, 24)
        Me.DmsTextBox6.Svmc = 2
        Me.DmsTextBox6.TabIndex = 15
        Me.DmsTextBox6.Type = DorleVo.DmsTextBox.DataType.DmsString
        Me.DmsTextBox6.Vmc = 2
        Me.DmsTextBox6.WordWrap = False
        '
        'DmsTextBox7
        '
        Me.DmsTextBox7.AIPrompt = ""
        Me.DmsTextBox7.Amc = 4
        Me.DmsTextBox7.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox7.Appearance.Options.UseFont = True
        Me.DmsTextBox7.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox7.DmsDataControl = Nothing
        Me.DmsTextBox7.HintText = ""
        Me.DmsTextBox7.IsModified = False
        Me.DmsTextBox7.IsSage = False
        Me.DmsTextBox7.Location = New System.Drawing.Point(128, 312)
        Me.DmsTextBox7.MultiLine = False
        Me.DmsTextBox7.MultiLineSeperator = "ü"
        Me.DmsTextBox7.Name = "DmsTextBox7"
        Me.DmsTextBox7.Password = False
        Me.DmsTextBox7.ReadOnly = False
        Me.DmsTextBox7.RecordName = "Customer"
        Me.DmsTextBox7.SelectionStart = 0
        Me.DmsTextBox7.Size = New System.Drawing.Size(200, 24)
        Me.DmsTextBox7.Svmc = 1
        Me.DmsTextBox7.TabIndex = 16
        Me.DmsTextBox7.Type = DorleVo.DmsTextBox.DataType.DmsEmail
        Me.DmsTextBox7.Vmc = 3
        Me.DmsTextBox7.WordWrap = False
        '
        'DmsTextBox8
        '
        Me.DmsTextBox8.AIPrompt = ""
        Me.DmsTextBox8.Amc = 4
        Me.DmsTextBox8.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox8.Appearance.Options.UseFont = True
        Me.DmsTextBox8.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox8.DmsDataControl = Nothing
        Me.DmsTextBox8.HintText = ""
        Me.DmsTextBox8.IsModified = False
        Me.DmsTextBox8.IsSage = False
        Me.DmsTextBox8.Location = New System.Drawing.Point(128, 372)
        Me.DmsTextBox8.MultiLine = False
        Me.DmsTextBox8.MultiLineSeperator = "ü"
        Me.DmsTextBox8.Name = "DmsTextBox8"
        Me.DmsTextBox8.Password = False
        Me.DmsTextBox8.ReadOnly = False
        Me.DmsTextBox8.RecordName = "Customer"
        Me.DmsTextBox8.SelectionStart = 0
        Me.DmsTextBox8.Size = New System.Drawing.Size(72, 24)
        Me.DmsTextBox8.Svmc = 1
        Me.DmsTextBox8.TabIndex = 17
        Me.DmsTextBox8.Type = DorleVo.DmsTextBox.DataType.DmsString
        Me.DmsTextBox8.Vmc = 4
        Me.DmsTextBox8.WordWrap = False
        '
        'DmsTextBox9
        '
        Me.DmsTextBox9.AIPrompt = ""
        Me.DmsTextBox9.Amc = 4
        Me.DmsTextBox9.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox9.Appearance.Options.UseFont = True
        Me.DmsTextBox9.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox9.DmsDataControl = Nothing
        Me.DmsTextBox9.HintText = ""
        Me.DmsTextBox9.IsModified = False
        Me.DmsTextBox9.IsSage = False
        Me.DmsTextBox9.Location = New System.Drawing.Point(206, 372)
        Me.DmsTextBox9.MultiLine = False
        Me.DmsTextBox9.MultiLineSeperator = "ü"
        Me.DmsTextBox9.Name = "DmsTextBox9"
        Me.DmsTextBox9.Password = False
        Me.DmsTextBox9.ReadOnly = False
        Me.DmsTextBox9.RecordName = "Customer"
        Me.DmsTextBox9.SelectionStart = 0
        Me.DmsTextBox9.Size = New System.Drawing.Size(122, 24)
        Me.DmsTextBox9.Svmc = 2
        Me.DmsTextBox9.TabIndex = 18
        Me.DmsTextBox9.Type = DorleVo.DmsTextBox.DataType.DmsString
        Me.DmsTextBox9.Vmc = 4
        Me.DmsTextBox9.WordWrap = False
        '
        'DmsTextBox10
        '
        Me.DmsTextBox10.AIPrompt = ""
        Me.DmsTextBox10.Amc = 4
        Me.DmsTextBox10.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox10.Appearance.Options.UseFont = True
        Me.DmsTextBox10.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox10.DmsDataControl = Nothing
        Me.DmsTextBox10.HintText = ""
        Me.DmsTextBox10.IsModified = False
        Me.DmsTextBox10.IsSage = False
        Me.DmsTextBox10.Location = New System.Drawing.Point(128, 412)
        Me.DmsTextBox10.MultiLine = False
        Me.DmsTextBox10.MultiLineSeperator = "ü"
        Me.DmsTextBox10.Name = "DmsTextBox10"
        Me.DmsTextBox10.Password = False
        Me.DmsTextBox10.ReadOnly = False
        Me.DmsTextBox10.RecordName = "Customer"
        Me.DmsTextBox10.SelectionStart = 0
        Me.DmsTextBox10.Size = New System.Drawing.Size(200, 24)
        Me.DmsTextBox10.Svmc = 1
        Me.DmsTextBox10.TabIndex = 19
        Me.DmsTextBox10.Type = DorleVo.DmsTextBox.DataType.DmsString
        Me.DmsTextBox10.Vmc = 5
        Me.DmsTextBox10.WordWrap = False
        '
        'DmsAccountList1
        '
        Me.DmsAccountList1.AllCompanies = False
        Me.DmsAccountList1.Amc = 6
        Me.DmsAccountList1.DepartmentUsage = "ALL"
        Me.DmsAccountList1.DmsDataControl = Nothing
        Me.DmsAccountList1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsAccountList1.Location = New System.Drawing.Point(616, 24)
        Me.DmsAccountList1.MinimumSize = New System.Drawing.Size(228, 0)
        Me.DmsAccountList1.Name = "DmsAccountList1"
        Me.DmsAccountList1.RecordName = "Customer"
        Me.DmsAccountList1.Size = New System.Drawing.Size(272, 24)
        Me.DmsAccountList1.Svmc = 0
        Me.DmsAccountList1.TabIndex = 30
        Me.DmsAccountList1.Type = DorleVo.DmsAccountList.AccountType.JalriToType
        Me.DmsAccountList1.Vmc = 0
        '
        'Label12
        '
        Me.Label12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label12.ImageAlign = Nothing
        Me.Label12.Location = New System.Drawing.Point(508, 26)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(71, 13)
        Me.Label12.TabIndex = 29
        Me.Label12.Text = "Credit Account"
        Me.Label12.TextAlign = Nothing
        '
        'btnReset
        '
        Me.btnReset.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnReset.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnReset.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnReset.Appearance.Options.UseBackColor = True
        Me.btnReset.Appearance.Options.UseFont = True
        Me.btnReset.Appearance.Options.UseForeColor = True
        Me.btnReset.DefaultButton = False
        Me.btnReset.DmsDataControl = Nothing
        Me.btnReset.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnReset.Location = New System.Drawing.Point(896, 24)
        Me.btnReset.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnReset.Name = "btnReset"
        Me.btnReset.Size = New System.Drawing.Size(75, 23)
        Me.btnReset.TabIndex = 31
        Me.btnReset.Text = "Reset"
        Me.btnReset.UseVisualStyleBackColor = False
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
        Me.DmsTextBox11.Location = New System.Drawing.Point(128, 482)
        Me.DmsTextBox11.MultiLine = False
        Me.DmsTextBox11.MultiLineSeperator = "ü"
        Me.DmsTextBox11.Name = "DmsTextBox11"
        Me.DmsTextBox11.Password = False
        Me.DmsTextBox11.ReadOnly = False
        Me.DmsTextBox11.RecordName = "Customer"
        Me.DmsTextBox11.SelectionStart = 0
        Me.DmsTextBox11.Size = New System.Drawing.Size(200, 24)
        Me.DmsTextBox11.Svmc = 0
        Me.DmsTextBox11.TabIndex = 33
        Me.DmsTextBox11.Type = DorleVo.DmsTextBox.DataType.DmsString
        Me.DmsTextBox11.Vmc = 1
        Me.DmsTextBox11.WordWrap = False
        '
        'Label3
        '
        Me.Label3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label3.ImageAlign = Nothing
        Me.Label3.Location = New System.Drawing.Point(23, 482)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(68, 13)
        Me.Label3.TabIndex = 32
        Me.Label3.Text = "Contact Name"
        Me.Label3.TextAlign = Nothing
        '
        'DmsButton1
        '
        Me.DmsButton1.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.DmsButton1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsButton1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.DmsButton1.Appearance.Options.UseBackColor = True
        Me.DmsButton1.Appearance.Options.UseFont = True
        Me.DmsButton1.Appearance.Options.UseForeColor = True
        Me.DmsButton1.DefaultButton = False
        Me.DmsButton1.DmsDataControl = Nothing
        Me.DmsButton1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsButton1.Location = New System.Drawing.Point(128, 550)
        Me.DmsButton1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.DmsButton1.Name = "DmsButton1"
        Me.DmsButton1.Size = New System.Drawing.Size(200, 24)
        Me.DmsButton1.TabIndex = 34
        Me.DmsButton1.Text = "Clear 'Personal' Profile"
        Me.DmsButton1.UseVisualStyleBackColor = False
        '
        'btnSendEmail
        '
        Me.btnSendEmail.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnSendEmail.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSendEmail.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnSendEmail.Appearance.Options.UseBackColor = True
        Me.btnSendEmail.Appearance.Options.UseFont = True
        Me.btnSendEmail.Appearance.Options.UseForeColor = True
        Me.btnSendEmail.DefaultButton = False
        Me.btnSendEmail.DmsDataControl = Nothing
        Me.btnSendEmail.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSendEmail.Location = New System.Drawing.Point(351, 314)
        Me.btnSendEmail.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnSendEmail.Name = "btnSendEmail"
        Me.btnSendEmail.Size = New System.Drawing.Size(72, 23)
        Me.btnSendEmail.TabIndex = 40
        Me.btnSendEmail.Text = "Send Email"
        Me.btnSendEmail.UseVisualStyleBackColor = False
        '
        'btnSendSMS
        '
        Me.btnSendSMS.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnSendSMS.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSendSMS.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnSendSMS.Appearance.Options.UseBackColor = True
        Me.btnSendSMS.Appearance.Options.UseFont = True
        Me.btnSendSMS.Appearance.Options.UseForeColor = True
        Me.btnSendSMS.DefaultButton = False
        Me.btnSendSMS.DmsDataControl = Nothing
        Me.btnSendSMS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSendSMS.Location = New System.Drawing.Point(350, 413)
        Me.btnSendSMS.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnSendSMS.Name = "btnSendSMS"
        Me.btnSendSMS.Size = New System.Drawing.Size(72, 23)
        Me.btnSendSMS.TabIndex = 41
        Me.btnSendSMS.Text = "Send SMS"
        Me.btnSendSMS.UseVisualStyleBackColor = False
        '
        'btnSendEmail2
        '
        Me.btnSendEmail2.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnSendEmail2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSendEmail2.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnSendEmail2.Appearance.Options.UseBackColor = True
        Me.btnSendEmail2.Appearance.Options.UseFont = True
        Me.btnSendEmail2.Appearance.Options.UseForeColor = True
        Me.btnSendEmail2.DefaultButton = False
        Me.btnSendEmail2.DmsDataControl = Nothing
        Me.btnSendEmail2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSendEmail2.Location = New System.Drawing.Point(350, 344)
        Me.btnSendEmail2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnSendEmail2.Name = "btnSendEmail2"
        Me.btnSendEmail2.Size = New System.Drawing.Size(72, 23)
        Me.btnSendEmail2.TabIndex = 44
        Me.btnSendEmail2.Text = "Send Email"
        Me.btnSendEmail2.UseVisualStyleBackColor = False
        '
        'DmsTextBox12
        '
        Me.DmsTextBox12.AIPrompt = ""
        Me.DmsTextBox12.Amc = 4
        Me.DmsTextBox12.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox12.Appearance.Options.UseFont = True
        Me.DmsTextBox12.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox12.DmsDataControl = Nothing
        Me.DmsTextBox12.HintText = ""
        Me.DmsTextBox12.IsModified = False
        Me.DmsTextBox12.IsSage = False
        Me.DmsTextBox12.Location = New System.Drawing.Point(128, 342)
        Me.DmsTextBox12.MultiLine = False
        Me.DmsTextBox12.MultiLineSeperator = "ü"
        Me.DmsTextBox12.Name = "DmsTextBox12"
        Me.DmsTextBox12.Password = False
        Me.DmsTextBox12.ReadOnly = False
        Me.DmsTextBox12.RecordName = "Customer"
        Me.DmsTextBox12.SelectionStart = 0
        Me.DmsTextBox12.Size = New System.Drawing.Size(200, 24)
        Me.DmsTextBox12.Svmc = 2
        Me.DmsTextBox12.TabIndex = 43
        Me.DmsTextBox12.Type = DorleVo.DmsTextBox.DataType.DmsEmail
        Me.DmsTextBox12.Vmc = 3
        Me.DmsTextBox12.WordWrap = False
        '
        'Label9
        '
        Me.Label9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label9.ImageAlign = Nothing
        Me.Label9.Location = New System.Drawing.Point(23, 342)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(66, 13)
        Me.Label9.TabIndex = 42
        Me.Label9.Text = "Email Address"
        Me.Label9.TextAlign = Nothing
        '
        'DmsTextBox17
        '
        Me.DmsTextBox17.AIPrompt = ""
        Me.DmsTextBox17.Amc = 4
        Me.DmsTextBox17.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox17.Appearance.Options.UseFont = True
        Me.DmsTextBox17.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox17.DmsDataControl = Nothing
        Me.DmsTextBox17.HintText = ""
        Me.DmsTextBox17.IsModified = False
        Me.DmsTextBox17.IsSage = False
        Me.DmsTextBox17.Location = New System.Drawing.Point(494, 414)
        Me.DmsTextBox17.MultiLine = False
        Me.DmsTextBox17.MultiLineSeperator = "ü"
        Me.DmsTextBox17.Name = "DmsTextBox17"
        Me.DmsTextBox17.Password = False
        Me.DmsTextBox17.ReadOnly = False
        Me.DmsTextBox17.RecordName = "Customer"
        Me.DmsTextBox17.SelectionStart = 0
        Me.DmsTextBox17.Size = New System.Drawing.Size(90, 24)
        Me.DmsTextBox17.Svmc = 2
        Me.DmsTextBox17.TabIndex = 50
        Me.DmsTextBox17.Type = DorleVo.DmsTextBox.DataType.DmsString
        Me.DmsTextBox17.Vmc = 5
        Me.DmsTextBox17.WordWrap = False
        '
        'Label16
        '
        Me.Label16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label16.ImageAlign = Nothing
        Me.Label16.Location = New System.Drawing.Point(448, 417)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(27, 13)
        Me.Label16.TabIndex = 49
        Me.Label16.Text = "Name"
        Me.Label16.TextAlign = Nothing
        '
        'DmsTextBox13
        '
        Me.DmsTextBox13.AIPrompt = ""
        Me.DmsTextBox13.Amc = 4
        Me.DmsTextBox13.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox13.Appearance.Options.UseFont = True
        Me.DmsTextBox13.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox13.DmsDataControl = Nothing
        Me.DmsTextBox13.HintText = ""
        Me.DmsTextBox13.IsModified = False
        Me.DmsTextBox13.IsSage = False
        Me.DmsTextBox13.Location = New System.Drawing.Point(494, 444)
        Me.DmsTextBox13.MultiLine = False
        Me.DmsTextBox13.MultiLineSeperator = "ü"
        Me.DmsTextBox13.Name = "DmsTextBox13"
        Me.DmsTextBox13.Password = False
        Me.DmsTextBox13.ReadOnly = False
        Me.DmsTextBox13.RecordName = "Customer"
        Me.DmsTextBox13.SelectionStart = 0
        Me.DmsTextBox13.Size = New System.Drawing.Size(90, 24)
        Me.DmsTextBox13.Svmc = 4
        Me.DmsTextBox13.TabIndex = 55
        Me.DmsTextBox13.Type = DorleVo.DmsTextBox.DataType.DmsString
        Me.DmsTextBox13.Vmc = 5
        Me.DmsTextBox13.WordWrap = False
        '
        'Label10
        '
        Me.Label10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label10.ImageAlign = Nothing
        Me.Label10.Location = New System.Drawing.Point(448, 446)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(27, 13)
        Me.Label10.TabIndex = 54
        Me.Label10.Text = "Name"
        Me.Label10.TextAlign = Nothing
        '
        'DmsButton2
        '
        Me.DmsButton2.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.DmsButton2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsButton2.Appearance.ForeColor = System.Drawing.Color.Black
        Me.DmsButton2.Appearance.Options.UseBackColor = True
        Me.DmsButton2.Appearance.Options.UseFont = True
        Me.DmsButton2.Appearance.Options.UseForeColor = True
        Me.DmsButton2.DefaultButton = False
        Me.DmsButton2.DmsDataControl = Nothing
        Me.DmsButton2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsButton2.Location = New System.Drawing.Point(350, 443)
        Me.DmsButton2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.DmsButton2.Name = "DmsButton2"
        Me.DmsButton2.Size = New System.Drawing.Size(72, 23)
        Me.DmsButton2.TabIndex = 53
        Me.DmsButton2.Text = "Send SMS"
        Me.DmsButton2.UseVisualStyleBackColor = False
        '
        'DmsTextBox14
        '
        Me.DmsTextBox14.AIPrompt = ""
        Me.DmsTextBox14.Amc = 4
        Me.DmsTextBox14.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox14.Appearance.Options.UseFont = True
        Me.DmsTextBox14.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox14.DmsDataControl = Nothing
        Me.DmsTextBox14.HintText = ""
        Me.DmsTextBox14.IsModified = False
        Me.DmsTextBox14.IsSage = False
        Me.DmsTextBox14.Location = New System.Drawing.Point(128, 442)
        Me.DmsTextBox14.MultiLine = False
        Me.DmsTextBox14.MultiLineSeperator = "ü"
        Me.DmsTextBox14.Name = "DmsTextBox14"
        Me.DmsTextBox14.Password = False
        Me.DmsTextBox14.ReadOnly = False
        Me.DmsTextBox14.RecordName = "Customer"
        Me.DmsTextBox14.SelectionStart = 0
        Me.DmsTextBox14.Size = New System.Drawing.Size(200, 24)
        Me.DmsTextBox14.Svmc = 3
        Me.DmsTextBox14.TabIndex = 52
        Me.DmsTextBox14.Type = DorleVo.DmsTextBox.DataType.DmsString
        Me.DmsTextBox14.Vmc = 5
        Me.DmsTextBox14.WordWrap = False
        '
        'Label11
        '
        Me.Label11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label11.ImageAlign = Nothing
        Me.Label11.Location = New System.Drawing.Point(23, 442)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(46, 13)
        Me.Label11.TabIndex = 51
        Me.Label11.Text = "Mobile No"
        Me.Label11.TextAlign = Nothing
        '
        'Label18
        '
        Me.Label18.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.Label18.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label18.ImageAlign = Nothing
        Me.Label18.Location = New System.Drawing.Point(24, 516)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(105, 26)
        Me.Label18.TabIndex = 57
        Me.Label18.Text = "Preferred Contact Method"
        Me.Label18.TextAlign = Nothing
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"SMS", "Email", "Telephone", "Letter"})
        Me.ComboBox1.Location = New System.Drawing.Point(128, 517)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(200, 21)
        Me.ComboBox1.TabIndex = 58
        '
        'DmsTextBox15
        '
        Me.DmsTextBox15.AIPrompt = ""
        Me.DmsTextBox15.Amc = 21
        Me.DmsTextBox15.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox15.Appearance.Options.UseFont = True
        Me.DmsTextBox15.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox15.DmsDataControl = Nothing
        Me.DmsTextBox15.HintText = ""
        Me.DmsTextBox15.IsModified = False
        Me.DmsTextBox15.IsSage = False
        Me.DmsTextBox15.Location = New System.Drawing.Point(616, 58)
        Me.DmsTextBox15.MultiLine = False
        Me.DmsTextBox15.MultiLineSeperator = "ü"
        Me.DmsTextBox15.Name = "DmsTextBox15"
        Me.DmsTextBox15.Password = False
        Me.DmsTextBox15.ReadOnly = False
        Me.DmsTextBox15.RecordName = "Customer"
        Me.DmsTextBox15.SelectionStart = 0
        Me.DmsTextBox15.Size = New System.Drawing.Size(192, 24)
        Me.DmsTextBox15.Svmc = 0
        Me.DmsTextBox15.TabIndex = 60
        Me.DmsTextBox15.Type = DorleVo.DmsTextBox.DataType.DmsString
        Me.DmsTextBox15.Vmc = 0
        Me.DmsTextBox15.WordWrap = False
        '
        'DmsLabel1
        '
        Me.DmsLabel1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.DmsLabel1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel1.ImageAlign = Nothing
        Me.DmsLabel1.Location = New System.Drawing.Point(508, 58)
        Me.DmsLabel1.Name = "DmsLabel1"
        Me.DmsLabel1.Size = New System.Drawing.Size(100, 26)
        Me.DmsLabel1.TabIndex = 59
        Me.DmsLabel1.Text = "Company Registration Number"
        Me.DmsLabel1.TextAlign = Nothing
        '
        'LupMList
        '
        Me.LupMList.AllowCreate = False
        Me.LupMList.Amc = 1
        Me.LupMList.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LupMList.Appearance.Options.UseFont = True
        Me.LupMList.CacheResults = True
        Me.LupMList.DefaultValue = "1"
        Me.LupMList.Description = Nothing
        Me.LupMList.DmsDataControl = Nothing
        Me.LupMList.DmsRecordName = "TempSMList"
        Me.LupMList.IsCompany = False
        Me.LupMList.Location = New System.Drawing.Point(616, 98)
        Me.LupMList.LookupAmc = "1"
        Me.LupMList.LookupData = ""
        Me.LupMList.LookupFileName = ""
        Me.LupMList.LookupItemName = ""
        Me.LupMList.Name = "LupMList"
        Me.LupMList.Size = New System.Drawing.Size(192, 24)
        Me.LupMList.Svmc = 0
        Me.LupMList.TabIndex = 61
        Me.LupMList.Value = Nothing
        Me.LupMList.Vmc = 1
        '
        'DmsLabel2
        '
        Me.DmsLabel2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel2.ImageAlign = Nothing
        Me.DmsLabel2.Location = New System.Drawing.Point(508, 98)
        Me.DmsLabel2.Name = "DmsLabel2"
        Me.DmsLabel2.Size = New System.Drawing.Size(83, 26)
        Me.DmsLabel2.TabIndex = 62
        Me.DmsLabel2.Text = "Service Reminder " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Mailing List"
        Me.DmsLabel2.TextAlign = Nothing
        '
        'BtnMListAdd
        '
        Me.BtnMListAdd.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.BtnMListAdd.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnMListAdd.Appearance.ForeColor = System.Drawing.Color.Black
        Me.BtnMListAdd.Appearance.Options.UseBackColor = True
        Me.BtnMListAdd.Appearance.Options.UseFont = True
        Me.BtnMListAdd.Appearance.Options.UseForeColor = True
        Me.BtnMListAdd.DefaultButton = False
        Me.BtnMListAdd.DmsDataControl = Nothing
        Me.BtnMListAdd.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnMListAdd.Location = New System.Drawing.Point(814, 99)
        Me.BtnMListAdd.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.BtnMListAdd.Name = "BtnMListAdd"
        Me.BtnMListAdd.Size = New System.Drawing.Size(74, 23)
        Me.BtnMListAdd.TabIndex = 63
        Me.BtnMListAdd.Text = "Add"
        Me.BtnMListAdd.UseVisualStyleBackColor = False
        '
        'BtnMListRemove
        '
        Me.BtnMListRemove.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.BtnMListRemove.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnMListRemove.Appearance.ForeColor = System.Drawing.Color.Black
        Me.BtnMListRemove.Appearance.Options.UseBackColor = True
        Me.BtnMListRemove.Appearance.Options.UseFont = True
        Me.BtnMListRemove.Appearance.Options.UseForeColor = True
        Me.BtnMListRemove.DefaultButton = False
        Me.BtnMListRemove.DmsDataControl = Nothing
        Me.BtnMListRemove.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnMListRemove.Location = New System.Drawing.Point(896, 99)
        Me.BtnMListRemove.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.BtnMListRemove.Name = "BtnMListRemove"
        Me.BtnMListRemove.Size = New System.Drawing.Size(74, 23)
        Me.BtnMListRemove.TabIndex = 64
        Me.BtnMListRemove.Text = "Remove"
        Me.BtnMListRemove.UseVisualStyleBackColor = False
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(814, 138)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(114, 17)
        Me.CheckBox1.TabIndex = 66
        Me.CheckBox1.Text = "Enable Mailing List"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'frmCustomerBusiness
        '
        Me.Appearance.BackColor = System.Drawing.Color.AliceBlue
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(1038, 600)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.BtnMListRemove)
        Me.Controls.Add(Me.BtnMListAdd)
        Me.Controls.Add(Me.DmsLabel2)
        Me.Controls.Add(Me.LupMList)
        Me.Controls.Add(Me.DmsTextBox15)
        Me.Controls.Add(Me.DmsLabel1)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.DmsTextBox13)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.DmsButton2)
        Me.Controls.Add(Me.DmsTextBox14)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.DmsTextBox17)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.btnSendEmail2)
        Me.Controls.Add(Me.DmsTextBox12)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.btnSendSMS)
        Me.Controls.Add(Me.btnSendEmail)
        Me.Controls.Add(Me.DmsButton1)
        Me.Controls.Add(Me.DmsTextBox11)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.btnReset)
        Me.Controls.Add(Me.DmsAccountList1)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.DmsTextBox10)
        Me.Controls.Add(Me.DmsTextBox9)
        Me.Controls.Add(Me.DmsTextBox8)
        Me.Controls.Add(Me.DmsTextBox7)
        Me.Controls.Add(Me.DmsTextBox6)
        Me.Controls.Add(Me.DmsTextBox5)
        Me.Controls.Add(Me.DmsTextBox4)
        Me.Controls.Add(Me.DmsTextBox3)
        Me.Controls.Add(Me.DmsAddress1)
        Me.Controls.Add(Me.DmsTextBox2)
        Me.Controls.Add(Me.DmsTextBox1)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderEffect = DevExpress.XtraEditors.FormBorderEffect.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.IconOptions.Icon = CType(resources.GetObject("frmCustomerBusiness.IconOptions.Icon"), System.Drawing.Icon)
        Me.IconOptions.SvgImage = CType(resources.GetObject("frmCustomerBusiness.IconOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "frmCustomerBusiness"
        Me.Text = "Business [BR: 0 CO: ]"
        Me.Controls.SetChildIndex(Me.Label1, 0)
        Me.Controls.SetChildIndex(Me.Label2, 0)
        Me.Controls.SetChildIndex(Me.Label4, 0)
        Me.Controls.SetChildIndex(Me.Label5, 0)
        Me.Controls.SetChildIndex(Me.Label6, 0)
        Me.Controls.SetChildIndex(Me.Label7, 0)
        Me.Controls.SetChildIndex(Me.Label8, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox1, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox2, 0)
        Me.Controls.SetChildIndex(Me.DmsAddress1, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox3, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox4, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox5, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox6, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox7, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox8, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox9, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox10, 0)
        Me.Controls.SetChildIndex(Me.Label12, 0)
        Me.Controls.SetChildIndex(Me.DmsAccountList1, 0)
        Me.Controls.SetChildIndex(Me.btnReset, 0)
        Me.Controls.SetChildIndex(Me.Label3, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox11, 0)
        Me.Controls.SetChildIndex(Me.DmsButton1, 0)
        Me.Controls.SetChildIndex(Me.btnSendEmail, 0)
        Me.Controls.SetChildIndex(Me.btnSendSMS, 0)
        Me.Controls.SetChildIndex(Me.Label9, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox12, 0)
        Me.Controls.SetChildIndex(Me.btnSendEmail2, 0)
        Me.Controls.SetChildIndex(Me.Label16, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox17, 0)
        Me.Controls.SetChildIndex(Me.Label11, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox14, 0)
        Me.Controls.SetChildIndex(Me.DmsButton2, 0)
        Me.Controls.SetChildIndex(Me.Label10, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox13, 0)
        Me.Controls.SetChildIndex(Me.Label18, 0)
        Me.Controls.SetChildIndex(Me.ComboBox1, 0)
        Me.Controls.SetChildIndex(Me.DmsLabel1, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox15, 0)
        Me.Controls.SetChildIndex(Me.LupMList, 0)
        Me.Controls.SetChildIndex(Me.DmsLabel2, 0)
        Me.Controls.SetChildIndex(Me.BtnMListAdd, 0)
        Me.Controls.SetChildIndex(Me.BtnMListRemove, 0)
        Me.Controls.SetChildIndex(Me.CheckBox1, 0)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
