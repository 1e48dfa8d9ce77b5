<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSplitPyment
    Inherits TalvoTia.frmDmsBase

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSplitPyment))
        Me.CusNameDmsTextBox = New DorleVo.DmsTextBox()
        Me.CusNameLabel = New System.Windows.Forms.Label()
        Me.CusSurnameLabel = New System.Windows.Forms.Label()
        Me.CusSurnameDmsTextBox = New DorleVo.DmsTextBox()
        Me.MobNumberLabel = New System.Windows.Forms.Label()
        Me.MobNumberDmsTextBox = New DorleVo.DmsTextBox()
        Me.EmailLabel = New System.Windows.Forms.Label()
        Me.EmailDmsTextBox = New DorleVo.DmsTextBox()
        Me.GroupBox1 = New DorleVo.DmsGroupControl()
        Me.PostCodeLabel = New System.Windows.Forms.Label()
        Me.PostCodeDmsTextBox = New DorleVo.DmsTextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.DmsTextBox1 = New DorleVo.DmsTextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.DmsTextBox2 = New DorleVo.DmsTextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.DmsTextBox3 = New DorleVo.DmsTextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.DmsTextBox4 = New DorleVo.DmsTextBox()
        Me.RegNumLabel = New System.Windows.Forms.Label()
        Me.RegNumDmsTextBox = New DorleVo.DmsTextBox()
        Me.GroupBox2 = New DorleVo.DmsGroupControl()
        Me.TotalLabel = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.DeleteButton = New System.Windows.Forms.Button()
        Me.AddButton = New System.Windows.Forms.Button()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.PriceTextBox = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.ItemDescriptionTextBox = New System.Windows.Forms.TextBox()
        Me.QuantityNumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.ItemListView = New System.Windows.Forms.ListView()
        Me.ItemDescription = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Quantity = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Price = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.FinanceGroupBox = New DorleVo.DmsGroupControl()
        Me.Radio3Month = New System.Windows.Forms.RadioButton()
        Me.Radio4Month = New System.Windows.Forms.RadioButton()
        Me.FinanceLabel = New System.Windows.Forms.Label()
        CType(Me.GroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.GroupBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.QuantityNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FinanceGroupBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FinanceGroupBox.SuspendLayout()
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
        'CusNameDmsTextBox
        '
        Me.CusNameDmsTextBox.AIPrompt = ""
        Me.CusNameDmsTextBox.Amc = 1
        Me.CusNameDmsTextBox.Appearance.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CusNameDmsTextBox.Appearance.Options.UseFont = True
        Me.CusNameDmsTextBox.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.CusNameDmsTextBox.DmsDataControl = Nothing
        Me.CusNameDmsTextBox.HintText = ""
        Me.CusNameDmsTextBox.IsModified = False
        Me.CusNameDmsTextBox.IsSage = False
        Me.CusNameDmsTextBox.Location = New System.Drawing.Point(9, 73)
        Me.CusNameDmsTextBox.Margin = New System.Windows.Forms.Padding(2)
        Me.CusNameDmsTextBox.MultiLine = False
        Me.CusNameDmsTextBox.MultiLineSeperator = "ü"
        Me.CusNameDmsTextBox.Name = "CusNameDmsTextBox"
        Me.CusNameDmsTextBox.Padding = New System.Windows.Forms.Padding(1)
        Me.CusNameDmsTextBox.Password = False
        Me.CusNameDmsTextBox.ReadOnly = False
        Me.CusNameDmsTextBox.RecordName = "BumperData"
        Me.CusNameDmsTextBox.SelectionStart = CType(0, Object)
        Me.CusNameDmsTextBox.Size = New System.Drawing.Size(196, 20)
        Me.CusNameDmsTextBox.Svmc = 0
        Me.CusNameDmsTextBox.TabIndex = 3
        Me.CusNameDmsTextBox.Type = DorleVo.DmsTextBox.DataType.dtChar
        Me.CusNameDmsTextBox.Vmc = 2
        Me.CusNameDmsTextBox.WordWrap = False
        '
        'CusNameLabel
        '
        Me.CusNameLabel.AutoSize = True
        Me.CusNameLabel.BackColor = System.Drawing.Color.Transparent
        Me.CusNameLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CusNameLabel.Location = New System.Drawing.Point(9, 50)
        Me.CusNameLabel.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.CusNameLabel.Name = "CusNameLabel"
        Me.CusNameLabel.Size = New System.Drawing.Size(97, 15)
        Me.CusNameLabel.TabIndex = 5
        Me.CusNameLabel.Text = "Customer Name"
        '
        'CusSurnameLabel
        '
        Me.CusSurnameLabel.AutoSize = True
        Me.CusSurnameLabel.BackColor = System.Drawing.Color.Transparent
        Me.CusSurnameLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CusSurnameLabel.Location = New System.Drawing.Point(9, 102)
        Me.CusSurnameLabel.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.CusSurnameLabel.Name = "CusSurnameLabel"
        Me.CusSurnameLabel.Size = New System.Drawing.Size(114, 15)
        Me.CusSurnameLabel.TabIndex = 7
        Me.CusSurnameLabel.Text = "Customer Surname"
        '
        'CusSurnameDmsTextBox
        '
        Me.CusSurnameDmsTextBox.AIPrompt = ""
        Me.CusSurnameDmsTextBox.Amc = 1
        Me.CusSurnameDmsTextBox.Appearance.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CusSurnameDmsTextBox.Appearance.Options.UseFont = True
        Me.CusSurnameDmsTextBox.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.CusSurnameDmsTextBox.DmsDataControl = Nothing
        Me.CusSurnameDmsTextBox.HintText = ""
        Me.CusSurnameDmsTextBox.IsModified = False
        Me.CusSurnameDmsTextBox.IsSage = False
        Me.CusSurnameDmsTextBox.Location = New System.Drawing.Point(9, 126)
        Me.CusSurnameDmsTextBox.Margin = New System.Windows.Forms.Padding(2)
        Me.CusSurnameDmsTextBox.MultiLine = False
        Me.CusSurnameDmsTextBox.MultiLineSeperator = "ü"
        Me.CusSurnameDmsTextBox.Name = "CusSurnameDmsTextBox"
        Me.CusSurnameDmsTextBox.Padding = New System.Windows.Forms.Padding(1)
        Me.CusSurnameDmsTextBox.Password = False
        Me.CusSurnameDmsTextBox.ReadOnly = False
        Me.CusSurnameDmsTextBox.RecordName = "BumperData"
        Me.CusSurnameDmsTextBox.SelectionStart = CType(0, Object)
        Me.CusSurnameDmsTextBox.Size = New System.Drawing.Size(196, 20)
        Me.CusSurnameDmsTextBox.Svmc = 0
        Me.CusSurnameDmsTextBox.TabIndex = 6
        Me.CusSurnameDmsTextBox.Type = DorleVo.DmsTextBox.DataType.dtChar
        Me.CusSurnameDmsTextBox.Vmc = 3
        Me.CusSurnameDmsTextBox.WordWrap = False
        '
        'MobNumberLabel
        '
        Me.MobNumberLabel.AutoSize = True
        Me.MobNumberLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MobNumberLabel.Location = New System.Drawing.Point(10, 210)
        Me.MobNumberLabel.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.MobNumberLabel.Name = "MobNumberLabel"
        Me.MobNumberLabel.Size = New System.Drawing.Size(93, 15)
        Me.MobNumberLabel.TabIndex = 11
        Me.MobNumberLabel.Text = "Mobile Number"
        '
        'MobNumberDmsTextBox
        '
        Me.MobNumberDmsTextBox.AIPrompt = ""
        Me.MobNumberDmsTextBox.Amc = 4
        Me.MobNumberDmsTextBox.Appearance.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MobNumberDmsTextBox.Appearance.Options.UseFont = True
        Me.MobNumberDmsTextBox.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.MobNumberDmsTextBox.DmsDataControl = Nothing
        Me.MobNumberDmsTextBox.HintText = ""
        Me.MobNumberDmsTextBox.IsModified = False
        Me.MobNumberDmsTextBox.IsSage = False
        Me.MobNumberDmsTextBox.Location = New System.Drawing.Point(10, 234)
        Me.MobNumberDmsTextBox.Margin = New System.Windows.Forms.Padding(2)
        Me.MobNumberDmsTextBox.MultiLine = False
        Me.MobNumberDmsTextBox.MultiLineSeperator = "ü"
        Me.MobNumberDmsTextBox.Name = "MobNumberDmsTextBox"
        Me.MobNumberDmsTextBox.Padding = New System.Windows.Forms.Padding(1)
        Me.MobNumberDmsTextBox.Password = False
        Me.MobNumberDmsTextBox.ReadOnly = False
        Me.MobNumberDmsTextBox.RecordName = "BumperData"
        Me.MobNumberDmsTextBox.SelectionStart = CType(0, Object)
        Me.MobNumberDmsTextBox.Size = New System.Drawing.Size(194, 20)
        Me.MobNumberDmsTextBox.Svmc = 1
        Me.MobNumberDmsTextBox.TabIndex = 10
        Me.MobNumberDmsTextBox.Type = DorleVo.DmsTextBox.DataType.dtChar
        Me.MobNumberDmsTextBox.Vmc = 5
        Me.MobNumberDmsTextBox.WordWrap = False
        '
        'EmailLabel
        '
        Me.EmailLabel.AutoSize = True
        Me.EmailLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EmailLabel.Location = New System.Drawing.Point(10, 158)
        Me.EmailLabel.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.EmailLabel.Name = "EmailLabel"
        Me.EmailLabel.Size = New System.Drawing.Size(39, 15)
        Me.EmailLabel.TabIndex = 9
        Me.EmailLabel.Text = "Email"
        '
        'EmailDmsTextBox
        '
        Me.EmailDmsTextBox.AIPrompt = ""
        Me.EmailDmsTextBox.Amc = 4
        Me.EmailDmsTextBox.Appearance.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EmailDmsTextBox.Appearance.Options.UseFont = True
        Me.EmailDmsTextBox.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.EmailDmsTextBox.DmsDataControl = Nothing
        Me.EmailDmsTextBox.HintText = ""
        Me.EmailDmsTextBox.IsModified = False
        Me.EmailDmsTextBox.IsSage = False
        Me.EmailDmsTextBox.Location = New System.Drawing.Point(10, 181)
        Me.EmailDmsTextBox.Margin = New System.Windows.Forms.Padding(2)
        Me.EmailDmsTextBox.MultiLine = False
        Me.EmailDmsTextBox.MultiLineSeperator = "ü"
        Me.EmailDmsTextBox.Name = "EmailDmsTextBox"
        Me.EmailDmsTextBox.Padding = New System.Windows.Forms.Padding(1)
        Me.EmailDmsTextBox.Password = False
        Me.EmailDmsTextBox.ReadOnly = False
        Me.EmailDmsTextBox.RecordName = "BumperData"
        Me.EmailDmsTextBox.SelectionStart = CType(0, Object)
        Me.EmailDmsTextBox.Size = New System.Drawing.Size(194, 20)
        Me.EmailDmsTextBox.Svmc = 1
        Me.EmailDmsTextBox.TabIndex = 8
        Me.EmailDmsTextBox.Type = DorleVo.DmsTextBox.DataType.dtChar
        Me.EmailDmsTextBox.Vmc = 3
        Me.EmailDmsTextBox.WordWrap = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.GroupBox1.Appearance.Options.UseBackColor = True
        Me.GroupBox1.AppearanceCaption.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.AppearanceCaption.BackColor2 = System.Drawing.Color.Transparent
        Me.GroupBox1.AppearanceCaption.Options.UseBackColor = True
        Me.GroupBox1.Controls.Add(Me.PostCodeLabel)
        Me.GroupBox1.Controls.Add(Me.PostCodeDmsTextBox)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.DmsTextBox1)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.DmsTextBox2)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.DmsTextBox3)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.DmsTextBox4)
        Me.GroupBox1.Location = New System.Drawing.Point(232, 10)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox1.Size = New System.Drawing.Size(294, 290)
        Me.GroupBox1.TabIndex = 12
        Me.GroupBox1.Text = "Address"
        '
        'PostCodeLabel
        '
        Me.PostCodeLabel.AutoSize = True
        Me.PostCodeLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PostCodeLabel.Location = New System.Drawing.Point(11, 213)
        Me.PostCodeLabel.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.PostCodeLabel.Name = "PostCodeLabel"
        Me.PostCodeLabel.Size = New System.Drawing.Size(63, 15)
        Me.PostCodeLabel.TabIndex = 21
        Me.PostCodeLabel.Text = "Post Code"
        '
        'PostCodeDmsTextBox
        '
        Me.PostCodeDmsTextBox.AIPrompt = ""
        Me.PostCodeDmsTextBox.Amc = 2
        Me.PostCodeDmsTextBox.Appearance.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PostCodeDmsTextBox.Appearance.Options.UseFont = True
        Me.PostCodeDmsTextBox.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.PostCodeDmsTextBox.DmsDataControl = Nothing
        Me.PostCodeDmsTextBox.HintText = ""
        Me.PostCodeDmsTextBox.IsModified = False
        Me.PostCodeDmsTextBox.IsSage = False
        Me.PostCodeDmsTextBox.Location = New System.Drawing.Point(11, 229)
        Me.PostCodeDmsTextBox.Margin = New System.Windows.Forms.Padding(2)
        Me.PostCodeDmsTextBox.MultiLine = False
        Me.PostCodeDmsTextBox.MultiLineSeperator = "ü"
        Me.PostCodeDmsTextBox.Name = "PostCodeDmsTextBox"
        Me.PostCodeDmsTextBox.Padding = New System.Windows.Forms.Padding(1)
        Me.PostCodeDmsTextBox.Password = False
        Me.PostCodeDmsTextBox.ReadOnly = False
        Me.PostCodeDmsTextBox.RecordName = "BumperData"
        Me.PostCodeDmsTextBox.SelectionStart = CType(0, Object)
        Me.PostCodeDmsTextBox.Size = New System.Drawing.Size(121, 20)
        Me.PostCodeDmsTextBox.Svmc = 1
        Me.PostCodeDmsTextBox.TabIndex = 20
        Me.PostCodeDmsTextBox.Type = DorleVo.DmsTextBox.DataType.dtChar
        Me.PostCodeDmsTextBox.Vmc = 6
        Me.PostCodeDmsTextBox.WordWrap = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(11, 166)
        Me.Label2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(44, 15)
        Me.Label2.TabIndex = 19
        Me.Label2.Text = "County"
        '
        'DmsTextBox1
        '
        Me.DmsTextBox1.AIPrompt = ""
        Me.DmsTextBox1.Amc = 2
        Me.DmsTextBox1.Appearance.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox1.Appearance.Options.UseFont = True
        Me.DmsTextBox1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox1.DmsDataControl = Nothing
        Me.DmsTextBox1.HintText = ""
        Me.DmsTextBox1.IsModified = False
        Me.DmsTextBox1.IsSage = False
        Me.DmsTextBox1.Location = New System.Drawing.Point(11, 185)
        Me.DmsTextBox1.Margin = New System.Windows.Forms.Padding(2)
        Me.DmsTextBox1.MultiLine = False
        Me.DmsTextBox1.MultiLineSeperator = "ü"
        Me.DmsTextBox1.Name = "DmsTextBox1"
        Me.DmsTextBox1.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox1.Password = False
        Me.DmsTextBox1.ReadOnly = False
        Me.DmsTextBox1.RecordName = "BumperData"
        Me.DmsTextBox1.SelectionStart = CType(0, Object)
        Me.DmsTextBox1.Size = New System.Drawing.Size(176, 20)
        Me.DmsTextBox1.Svmc = 1
        Me.DmsTextBox1.TabIndex = 18
        Me.DmsTextBox1.Type = DorleVo.DmsTextBox.DataType.dtChar
        Me.DmsTextBox1.Vmc = 5
        Me.DmsTextBox1.WordWrap = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(11, 122)
        Me.Label3.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(37, 15)
        Me.Label3.TabIndex = 17
        Me.Label3.Text = "Town"
        '
        'DmsTextBox2
        '
        Me.DmsTextBox2.AIPrompt = ""
        Me.DmsTextBox2.Amc = 2
        Me.DmsTextBox2.Appearance.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox2.Appearance.Options.UseFont = True
        Me.DmsTextBox2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox2.DmsDataControl = Nothing
        Me.DmsTextBox2.HintText = ""
        Me.DmsTextBox2.IsModified = False
        Me.DmsTextBox2.IsSage = False
        Me.DmsTextBox2.Location = New System.Drawing.Point(11, 140)
        Me.DmsTextBox2.Margin = New System.Windows.Forms.Padding(2)
        Me.DmsTextBox2.MultiLine = False
        Me.DmsTextBox2.MultiLineSeperator = "ü"
        Me.DmsTextBox2.Name = "DmsTextBox2"
        Me.DmsTextBox2.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox2.Password = False
        Me.DmsTextBox2.ReadOnly = False
        Me.DmsTextBox2.RecordName = "BumperData"
        Me.DmsTextBox2.SelectionStart = CType(0, Object)
        Me.DmsTextBox2.Size = New System.Drawing.Size(176, 20)
        Me.DmsTextBox2.Svmc = 1
        Me.DmsTextBox2.TabIndex = 16
        Me.DmsTextBox2.Type = DorleVo.DmsTextBox.DataType.dtChar
        Me.DmsTextBox2.Vmc = 4
        Me.DmsTextBox2.WordWrap = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(11, 73)
        Me.Label4.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(39, 15)
        Me.Label4.TabIndex = 15
        Me.Label4.Text = "Street"
        '
        'DmsTextBox3
        '
        Me.DmsTextBox3.AIPrompt = ""
        Me.DmsTextBox3.Amc = 2
        Me.DmsTextBox3.Appearance.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox3.Appearance.Options.UseFont = True
        Me.DmsTextBox3.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox3.DmsDataControl = Nothing
        Me.DmsTextBox3.HintText = ""
        Me.DmsTextBox3.IsModified = False
        Me.DmsTextBox3.IsSage = False
        Me.DmsTextBox3.Location = New System.Drawing.Point(11, 91)
        Me.DmsTextBox3.Margin = New System.Windows.Forms.Padding(2)
        Me.DmsTextBox3.MultiLine = False
        Me.DmsTextBox3.MultiLineSeperator = "ü"
        Me.DmsTextBox3.Name = "DmsTextBox3"
        Me.DmsTextBox3.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox3.Password = False
        Me.DmsTextBox3.ReadOnly = False
        Me.DmsTextBox3.RecordName = "BumperData"
        Me.DmsTextBox3.SelectionStart = CType(0, Object)
        Me.DmsTextBox3.Size = New System.Drawing.Size(278, 20)
        Me.DmsTextBox3.Svmc = 0
        Me.DmsTextBox3.TabIndex = 14
        Me.DmsTextBox3.Type = DorleVo.DmsTextBox.DataType.dtChar
        Me.DmsTextBox3.Vmc = 2
        Me.DmsTextBox3.WordWrap = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(11, 30)
        Me.Label5.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(128, 15)
        Me.Label5.TabIndex = 13
        Me.Label5.Text = "House Number/Name"
        '
        'DmsTextBox4
        '
        Me.DmsTextBox4.AIPrompt = ""
        Me.DmsTextBox4.Amc = 2
        Me.DmsTextBox4.Appearance.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox4.Appearance.Options.UseFont = True
        Me.DmsTextBox4.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox4.DmsDataControl = Nothing
        Me.DmsTextBox4.HintText = ""
        Me.DmsTextBox4.IsModified = False
        Me.DmsTextBox4.IsSage = False
        Me.DmsTextBox4.Location = New System.Drawing.Point(11, 47)
        Me.DmsTextBox4.Margin = New System.Windows.Forms.Padding(2)
        Me.DmsTextBox4.MultiLine = False
        Me.DmsTextBox4.MultiLineSeperator = "ü"
        Me.DmsTextBox4.Name = "DmsTextBox4"
        Me.DmsTextBox4.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox4.Password = False
        Me.DmsTextBox4.ReadOnly = False
        Me.DmsTextBox4.RecordName = "BumperData"
        Me.DmsTextBox4.SelectionStart = CType(0, Object)
        Me.DmsTextBox4.Size = New System.Drawing.Size(121, 20)
        Me.DmsTextBox4.Svmc = 0
        Me.DmsTextBox4.TabIndex = 12
        Me.DmsTextBox4.Type = DorleVo.DmsTextBox.DataType.dtChar
        Me.DmsTextBox4.Vmc = 1
        Me.DmsTextBox4.WordWrap = False
        '
        'RegNumLabel
        '
        Me.RegNumLabel.AutoSize = True
        Me.RegNumLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RegNumLabel.Location = New System.Drawing.Point(11, 270)
        Me.RegNumLabel.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.RegNumLabel.Name = "RegNumLabel"
        Me.RegNumLabel.Size = New System.Drawing.Size(164, 15)
        Me.RegNumLabel.TabIndex = 14
        Me.RegNumLabel.Text = "Vehicle Registration Number"
        '
        'RegNumDmsTextBox
        '
        Me.RegNumDmsTextBox.AIPrompt = ""
        Me.RegNumDmsTextBox.Amc = 5
        Me.RegNumDmsTextBox.Appearance.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RegNumDmsTextBox.Appearance.Options.UseFont = True
        Me.RegNumDmsTextBox.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.RegNumDmsTextBox.DmsDataControl = Nothing
        Me.RegNumDmsTextBox.HintText = ""
        Me.RegNumDmsTextBox.IsModified = False
        Me.RegNumDmsTextBox.IsSage = False
        Me.RegNumDmsTextBox.Location = New System.Drawing.Point(11, 294)
        Me.RegNumDmsTextBox.Margin = New System.Windows.Forms.Padding(2)
        Me.RegNumDmsTextBox.MultiLine = False
        Me.RegNumDmsTextBox.MultiLineSeperator = "ü"
        Me.RegNumDmsTextBox.Name = "RegNumDmsTextBox"
        Me.RegNumDmsTextBox.Padding = New System.Windows.Forms.Padding(1)
        Me.RegNumDmsTextBox.Password = False
        Me.RegNumDmsTextBox.ReadOnly = False
        Me.RegNumDmsTextBox.RecordName = "BumperData"
        Me.RegNumDmsTextBox.SelectionStart = CType(0, Object)
        Me.RegNumDmsTextBox.Size = New System.Drawing.Size(146, 20)
        Me.RegNumDmsTextBox.Svmc = 1
        Me.RegNumDmsTextBox.TabIndex = 13
        Me.RegNumDmsTextBox.Type = DorleVo.DmsTextBox.DataType.dtChar
        Me.RegNumDmsTextBox.Vmc = 1
        Me.RegNumDmsTextBox.WordWrap = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.GroupBox2.Appearance.Options.UseBackColor = True
        Me.GroupBox2.Controls.Add(Me.TotalLabel)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.DeleteButton)
        Me.GroupBox2.Controls.Add(Me.AddButton)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.PriceTextBox)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.ItemDescriptionTextBox)
        Me.GroupBox2.Controls.Add(Me.QuantityNumericUpDown)
        Me.GroupBox2.Controls.Add(Me.ItemListView)
        Me.GroupBox2.Location = New System.Drawing.Point(530, 9)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox2.Size = New System.Drawing.Size(421, 358)
        Me.GroupBox2.TabIndex = 15
        Me.GroupBox2.Text = "Split Payment Items"
        '
        'TotalLabel
        '
        Me.TotalLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TotalLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalLabel.Location = New System.Drawing.Point(304, 184)
        Me.TotalLabel.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.TotalLabel.Name = "TotalLabel"
        Me.TotalLabel.Size = New System.Drawing.Size(104, 20)
        Me.TotalLabel.TabIndex = 21
        Me.TotalLabel.Text = "0"
        Me.TotalLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(262, 187)
        Me.Label9.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(37, 15)
        Me.Label9.TabIndex = 20
        Me.Label9.Text = "Total:"
        '
        'DeleteButton
        '
        Me.DeleteButton.Location = New System.Drawing.Point(4, 187)
        Me.DeleteButton.Margin = New System.Windows.Forms.Padding(2)
        Me.DeleteButton.Name = "DeleteButton"
        Me.DeleteButton.Size = New System.Drawing.Size(50, 20)
        Me.DeleteButton.TabIndex = 19
        Me.DeleteButton.Text = "Delete"
        Me.DeleteButton.UseVisualStyleBackColor = True
        '
        'AddButton
        '
        Me.AddButton.Location = New System.Drawing.Point(7, 327)
        Me.AddButton.Margin = New System.Windows.Forms.Padding(2)
        Me.AddButton.Name = "AddButton"
        Me.AddButton.Size = New System.Drawing.Size(50, 20)
        Me.AddButton.TabIndex = 5
        Me.AddButton.Text = "Add"
        Me.AddButton.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(82, 267)
        Me.Label8.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(62, 15)
        Me.Label8.TabIndex = 17
        Me.Label8.Text = "Item Price"
        '
        'PriceTextBox
        '
        Me.PriceTextBox.Location = New System.Drawing.Point(85, 284)
        Me.PriceTextBox.Margin = New System.Windows.Forms.Padding(2)
        Me.PriceTextBox.Name = "PriceTextBox"
        Me.PriceTextBox.Size = New System.Drawing.Size(120, 21)
        Me.PriceTextBox.TabIndex = 4
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(4, 267)
        Me.Label7.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(51, 15)
        Me.Label7.TabIndex = 15
        Me.Label7.Text = "Quantity"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(7, 228)
        Me.Label6.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(96, 15)
        Me.Label6.TabIndex = 14
        Me.Label6.Text = "Item Description"
        '
        'ItemDescriptionTextBox
        '
        Me.ItemDescriptionTextBox.Location = New System.Drawing.Point(9, 244)
        Me.ItemDescriptionTextBox.Margin = New System.Windows.Forms.Padding(2)
        Me.ItemDescriptionTextBox.Name = "ItemDescriptionTextBox"
        Me.ItemDescriptionTextBox.Size = New System.Drawing.Size(403, 21)
        Me.ItemDescriptionTextBox.TabIndex = 2
        '
        'QuantityNumericUpDown
        '
        Me.QuantityNumericUpDown.Location = New System.Drawing.Point(9, 284)
        Me.QuantityNumericUpDown.Margin = New System.Windows.Forms.Padding(2)
        Me.QuantityNumericUpDown.Name = "QuantityNumericUpDown"
        Me.QuantityNumericUpDown.Size = New System.Drawing.Size(59, 21)
        Me.QuantityNumericUpDown.TabIndex = 3
        '
        'ItemListView
        '
        Me.ItemListView.Alignment = System.Windows.Forms.ListViewAlignment.Left
        Me.ItemListView.AutoArrange = False
        Me.ItemListView.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ItemDescription, Me.Quantity, Me.Price})
        Me.ItemListView.FullRowSelect = True
        Me.ItemListView.GridLines = True
        Me.ItemListView.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
        Me.ItemListView.HideSelection = False
        Me.ItemListView.Location = New System.Drawing.Point(4, 27)
        Me.ItemListView.Margin = New System.Windows.Forms.Padding(2)
        Me.ItemListView.Name = "ItemListView"
        Me.ItemListView.Size = New System.Drawing.Size(405, 155)
        Me.ItemListView.TabIndex = 0
        Me.ItemListView.UseCompatibleStateImageBehavior = False
        Me.ItemListView.View = System.Windows.Forms.View.Details
        '
        'ItemDescription
        '
        Me.ItemDescription.Text = "Item Description"
        Me.ItemDescription.Width = 240
        '
        'Quantity
        '
        Me.Quantity.Text = "Quantity"
        Me.Quantity.Width = 70
        '
        'Price
        '
        Me.Price.Text = "Price"
        Me.Price.Width = 90
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(9, 347)
        Me.Button2.Margin = New System.Windows.Forms.Padding(2)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(88, 20)
        Me.Button2.TabIndex = 19
        Me.Button2.Text = "Send request"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(116, 347)
        Me.Button3.Margin = New System.Windows.Forms.Padding(2)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(88, 20)
        Me.Button3.TabIndex = 20
        Me.Button3.Text = "Cancel"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'FinanceGroupBox
        '
        Me.FinanceGroupBox.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.FinanceGroupBox.Appearance.Options.UseBackColor = True
        Me.FinanceGroupBox.Controls.Add(Me.Radio3Month)
        Me.FinanceGroupBox.Controls.Add(Me.Radio4Month)
        Me.FinanceGroupBox.Location = New System.Drawing.Point(232, 305)
        Me.FinanceGroupBox.Name = "FinanceGroupBox"
        Me.FinanceGroupBox.Padding = New System.Windows.Forms.Padding(2)
        Me.FinanceGroupBox.Size = New System.Drawing.Size(294, 62)
        Me.FinanceGroupBox.TabIndex = 21
        Me.FinanceGroupBox.Text = "Finance period"
        '
        'Radio3Month
        '
        Me.Radio3Month.AutoSize = True
        Me.Radio3Month.Location = New System.Drawing.Point(155, 28)
        Me.Radio3Month.Name = "Radio3Month"
        Me.Radio3Month.Size = New System.Drawing.Size(64, 17)
        Me.Radio3Month.TabIndex = 1
        Me.Radio3Month.Text = "3 Month"
        Me.Radio3Month.UseVisualStyleBackColor = True
        '
        'Radio4Month
        '
        Me.Radio4Month.AutoSize = True
        Me.Radio4Month.Checked = True
        Me.Radio4Month.Location = New System.Drawing.Point(58, 28)
        Me.Radio4Month.Name = "Radio4Month"
        Me.Radio4Month.Size = New System.Drawing.Size(64, 17)
        Me.Radio4Month.TabIndex = 0
        Me.Radio4Month.TabStop = True
        Me.Radio4Month.Text = "4 Month"
        Me.Radio4Month.UseVisualStyleBackColor = True
        '
        'FinanceLabel
        '
        Me.FinanceLabel.BackColor = System.Drawing.Color.Transparent
        Me.FinanceLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FinanceLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FinanceLabel.ForeColor = System.Drawing.Color.DimGray
        Me.FinanceLabel.Location = New System.Drawing.Point(11, 10)
        Me.FinanceLabel.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.FinanceLabel.Name = "FinanceLabel"
        Me.FinanceLabel.Size = New System.Drawing.Size(217, 27)
        Me.FinanceLabel.TabIndex = 22
        Me.FinanceLabel.Text = "Klarna Finance"
        Me.FinanceLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'frmSplitPyment
        '
        Me.Appearance.BackColor = System.Drawing.Color.AliceBlue
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(975, 385)
        Me.Controls.Add(Me.FinanceLabel)
        Me.Controls.Add(Me.FinanceGroupBox)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.RegNumLabel)
        Me.Controls.Add(Me.RegNumDmsTextBox)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.MobNumberLabel)
        Me.Controls.Add(Me.MobNumberDmsTextBox)
        Me.Controls.Add(Me.EmailLabel)
        Me.Controls.Add(Me.EmailDmsTextBox)
        Me.Controls.Add(Me.CusSurnameLabel)
        Me.Controls.Add(Me.CusSurnameDmsTextBox)
        Me.Controls.Add(Me.CusNameLabel)
        Me.Controls.Add(Me.CusNameDmsTextBox)
        Me.FormBorderEffect = DevExpress.XtraEditors.FormBorderEffect.Shadow
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.IconOptions.Icon = CType(resources.GetObject("frmSplitPyment.IconOptions.Icon"), System.Drawing.Icon)
        Me.IconOptions.SvgImage = CType(resources.GetObject("frmSplitPyment.IconOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Margin = New System.Windows.Forms.Padding(2)
        Me.Name = "frmSplitPyment"
        Me.Text = "Split Payment - Request Data [BR: 0 CO: ]"
        Me.Controls.SetChildIndex(Me.CusNameDmsTextBox, 0)
        Me.Controls.SetChildIndex(Me.CusNameLabel, 0)
        Me.Controls.SetChildIndex(Me.CusSurnameDmsTextBox, 0)
        Me.Controls.SetChildIndex(Me.CusSurnameLabel, 0)
        Me.Controls.SetChildIndex(Me.EmailDmsTextBox, 0)
        Me.Controls.SetChildIndex(Me.EmailLabel, 0)
        Me.Controls.SetChildIndex(Me.MobNumberDmsTextBox, 0)
        Me.Controls.SetChildIndex(Me.MobNumberLabel, 0)
        Me.Controls.SetChildIndex(Me.GroupBox1, 0)
        Me.Controls.SetChildIndex(Me.RegNumDmsTextBox, 0)
        Me.Controls.SetChildIndex(Me.RegNumLabel, 0)
        Me.Controls.SetChildIndex(Me.GroupBox2, 0)
        Me.Controls.SetChildIndex(Me.Button2, 0)
        Me.Controls.SetChildIndex(Me.Button3, 0)
        Me.Controls.SetChildIndex(Me.FinanceGroupBox, 0)
        Me.Controls.SetChildIndex(Me.FinanceLabel, 0)
        CType(Me.GroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.GroupBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.QuantityNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FinanceGroupBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FinanceGroupBox.ResumeLayout(False)
        Me.FinanceGroupBox.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents CusNameDmsTextBox As DorleVo.DmsTextBox
    Friend WithEvents CusNameLabel As System.Windows.Forms.Label
    Friend WithEvents CusSurnameLabel As System.Windows.Forms.Label
    Friend WithEvents CusSurnameDmsTextBox As DorleVo.DmsTextBox
    Friend WithEvents MobNumberLabel As System.Windows.Forms.Label
    Friend WithEvents MobNumberDmsTextBox As DorleVo.DmsTextBox
    Friend WithEvents EmailLabel As System.Windows.Forms.Label
    Friend WithEvents EmailDmsTextBox As DorleVo.DmsTextBox
    Friend WithEvents GroupBox1 As DorleVo.DmsGroupControl
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents DmsTextBox1 As DorleVo.DmsTextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents DmsTextBox2 As DorleVo.DmsTextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents DmsTextBox3 As DorleVo.DmsTextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents DmsTextBox4 As DorleVo.DmsTextBox
    Friend WithEvents PostCodeLabel As System.Windows.Forms.Label
    Friend WithEvents PostCodeDmsTextBox As DorleVo.DmsTextBox
    Friend WithEvents RegNumLabel As System.Windows.Forms.Label
    Friend WithEvents RegNumDmsTextBox As DorleVo.DmsTextBox
    Friend WithEvents GroupBox2 As DorleVo.DmsGroupControl
    Friend WithEvents DeleteButton As System.Windows.Forms.Button
    Friend WithEvents AddButton As System.Windows.Forms.Button
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents PriceTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents ItemDescriptionTextBox As System.Windows.Forms.TextBox
    Friend WithEvents QuantityNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents ItemListView As System.Windows.Forms.ListView
    Friend WithEvents ItemDescription As System.Windows.Forms.ColumnHeader
    Friend WithEvents Quantity As System.Windows.Forms.ColumnHeader
    Friend WithEvents Price As System.Windows.Forms.ColumnHeader
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents TotalLabel As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents FinanceGroupBox As DorleVo.DmsGroupControl
    Friend WithEvents Radio3Month As System.Windows.Forms.RadioButton
    Friend WithEvents Radio4Month As System.Windows.Forms.RadioButton
    Friend WithEvents FinanceLabel As System.Windows.Forms.Label
End Class
