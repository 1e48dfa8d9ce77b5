<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPartsDiscountCodeUpdate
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
    Friend WithEvents DmsLookup1 As DorleVo.DmsLookup
    Friend WithEvents Label2 As DorleVo.DmsLabel
    Friend WithEvents lookupDiscountCode As DorleVo.DmsLookup
    Friend WithEvents Label3 As DorleVo.DmsLabel
    Friend WithEvents Label5 As DorleVo.DmsLabel
    Friend WithEvents Label6 As DorleVo.DmsLabel
    Friend WithEvents Label7 As DorleVo.DmsLabel
    Friend WithEvents txt1 As DorleVo.DmsTextBox
    Friend WithEvents Label4 As DorleVo.DmsLabel
    Friend WithEvents Label8 As DorleVo.DmsLabel
    Friend WithEvents Label9 As DorleVo.DmsLabel
    Friend WithEvents btnSave As DorleVo.DmsButton
    Friend WithEvents txt2 As DorleVo.DmsTextBox
    Friend WithEvents txt3 As DorleVo.DmsTextBox
    Friend WithEvents txt4 As DorleVo.DmsTextBox
    Friend WithEvents txt5 As DorleVo.DmsTextBox
    Friend WithEvents txt6 As DorleVo.DmsTextBox
    Friend WithEvents txt7 As DorleVo.DmsTextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label10 As DorleVo.DmsLabel
    Friend WithEvents DmsLookup2 As DorleVo.DmsLookup
    Friend WithEvents Label11 As DorleVo.DmsLabel
    Friend WithEvents Label12 As DorleVo.DmsLabel
    Friend WithEvents Label13 As DorleVo.DmsLabel
    Friend WithEvents txtExt1 As DorleVo.DmsTextBox
    Friend WithEvents txtExt2 As DorleVo.DmsTextBox
    Friend WithEvents txtExt3 As DorleVo.DmsTextBox
    Friend WithEvents dmsBtnPrintDiscMatrix As DorleVo.DmsButton
    Friend WithEvents gpbMain As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents txtGroupCost As DorleVo.DmsTextBox
    Friend WithEvents txtGroupVor As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox1 As DorleVo.DmsTextBox
    Friend WithEvents Label14 As DorleVo.DmsLabel
    Friend WithEvents Label15 As DorleVo.DmsLabel
    Friend WithEvents btnImport As DorleVo.DmsButton
    Friend WithEvents Label17 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox2 As DorleVo.DmsTextBox
    Friend WithEvents Label16 As DorleVo.DmsLabel
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents DmsTextBox4 As DorleVo.DmsTextBox
    Friend WithEvents DmsLabel2 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox5 As DorleVo.DmsTextBox
    Friend WithEvents DmsLabel3 As DorleVo.DmsLabel
    Friend WithEvents tblGroup As DorleVo.DmsTable
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPartsDiscountCodeUpdate))
        Me.Label1 = New DorleVo.DmsLabel()
        Me.DmsLookup1 = New DorleVo.DmsLookup()
        Me.Label2 = New DorleVo.DmsLabel()
        Me.lookupDiscountCode = New DorleVo.DmsLookup()
        Me.Label3 = New DorleVo.DmsLabel()
        Me.Label5 = New DorleVo.DmsLabel()
        Me.Label6 = New DorleVo.DmsLabel()
        Me.Label7 = New DorleVo.DmsLabel()
        Me.txt1 = New DorleVo.DmsTextBox()
        Me.txt2 = New DorleVo.DmsTextBox()
        Me.txt3 = New DorleVo.DmsTextBox()
        Me.txt4 = New DorleVo.DmsTextBox()
        Me.Label4 = New DorleVo.DmsLabel()
        Me.Label8 = New DorleVo.DmsLabel()
        Me.Label9 = New DorleVo.DmsLabel()
        Me.txt5 = New DorleVo.DmsTextBox()
        Me.txt6 = New DorleVo.DmsTextBox()
        Me.txt7 = New DorleVo.DmsTextBox()
        Me.btnSave = New DorleVo.DmsButton()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.txtExt3 = New DorleVo.DmsTextBox()
        Me.Label13 = New DorleVo.DmsLabel()
        Me.txtExt2 = New DorleVo.DmsTextBox()
        Me.Label12 = New DorleVo.DmsLabel()
        Me.txtExt1 = New DorleVo.DmsTextBox()
        Me.Label11 = New DorleVo.DmsLabel()
        Me.DmsLookup2 = New DorleVo.DmsLookup()
        Me.Label10 = New DorleVo.DmsLabel()
        Me.dmsBtnPrintDiscMatrix = New DorleVo.DmsButton()
        Me.gpbMain = New System.Windows.Forms.GroupBox()
        Me.Label17 = New DorleVo.DmsLabel()
        Me.DmsTextBox2 = New DorleVo.DmsTextBox()
        Me.Label16 = New DorleVo.DmsLabel()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label15 = New DorleVo.DmsLabel()
        Me.Label14 = New DorleVo.DmsLabel()
        Me.DmsTextBox1 = New DorleVo.DmsTextBox()
        Me.txtGroupVor = New DorleVo.DmsTextBox()
        Me.txtGroupCost = New DorleVo.DmsTextBox()
        Me.tblGroup = New DorleVo.DmsTable()
        Me.btnImport = New DorleVo.DmsButton()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.DmsTextBox4 = New DorleVo.DmsTextBox()
        Me.DmsLabel2 = New DorleVo.DmsLabel()
        Me.DmsTextBox5 = New DorleVo.DmsTextBox()
        Me.DmsLabel3 = New DorleVo.DmsLabel()
        Me.GroupBox1.SuspendLayout()
        Me.gpbMain.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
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
        Me.Label1.Location = New System.Drawing.Point(8, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(46, 13)
        Me.Label1.TabIndex = 99
        Me.Label1.Text = "Franchise"
        Me.Label1.TextAlign = Nothing
        '
        'DmsLookup1
        '
        Me.DmsLookup1.AllowCreate = False
        Me.DmsLookup1.Amc = 1
        Me.DmsLookup1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup1.Appearance.Options.UseFont = True
        Me.DmsLookup1.CacheResults = False
        Me.DmsLookup1.DefaultValue = Nothing
        Me.DmsLookup1.Description = Nothing
        Me.DmsLookup1.DmsDataControl = Nothing
        Me.DmsLookup1.DmsRecordName = "Data"
        Me.DmsLookup1.IsCompany = False
        Me.DmsLookup1.Location = New System.Drawing.Point(88, 24)
        Me.DmsLookup1.LookupAmc = "1"
        Me.DmsLookup1.LookupData = ""
        Me.DmsLookup1.LookupFileName = "PROFILE.TABLES"
        Me.DmsLookup1.LookupItemName = "FRANCHISE"
        Me.DmsLookup1.Name = "DmsLookup1"
        Me.DmsLookup1.Size = New System.Drawing.Size(224, 24)
        Me.DmsLookup1.Svmc = 0
        Me.DmsLookup1.TabIndex = 1
        Me.DmsLookup1.Value = Nothing
        Me.DmsLookup1.Vmc = 0
        '
        'Label2
        '
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label2.ImageAlign = Nothing
        Me.Label2.Location = New System.Drawing.Point(320, 24)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(69, 13)
        Me.Label2.TabIndex = 98
        Me.Label2.Text = "Discount Code"
        Me.Label2.TextAlign = Nothing
        '
        'lookupDiscountCode
        '
        Me.lookupDiscountCode.AllowCreate = True
        Me.lookupDiscountCode.Amc = 2
        Me.lookupDiscountCode.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lookupDiscountCode.Appearance.Options.UseFont = True
        Me.lookupDiscountCode.CacheResults = False
        Me.lookupDiscountCode.DefaultValue = Nothing
        Me.lookupDiscountCode.Description = Nothing
        Me.lookupDiscountCode.DmsDataControl = Nothing
        Me.lookupDiscountCode.DmsRecordName = "Data"
        Me.lookupDiscountCode.Enabled = False
        Me.lookupDiscountCode.IsCompany = False
        Me.lookupDiscountCode.Location = New System.Drawing.Point(408, 24)
        Me.lookupDiscountCode.LookupAmc = "1"
        Me.lookupDiscountCode.LookupData = ""
        Me.lookupDiscountCode.LookupFileName = "PROFILE.TABLES"
        Me.lookupDiscountCode.LookupItemName = "PARTS.DISCOUNT.CODES"
        Me.lookupDiscountCode.Name = "lookupDiscountCode"
        Me.lookupDiscountCode.Size = New System.Drawing.Size(272, 24)
        Me.lookupDiscountCode.Svmc = 0
        Me.lookupDiscountCode.TabIndex = 2
        Me.lookupDiscountCode.Value = Nothing
        Me.lookupDiscountCode.Vmc = 0
        '
        'Label3
        '
        Me.Label3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label3.ImageAlign = Nothing
        Me.Label3.Location = New System.Drawing.Point(8, 88)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(63, 13)
        Me.Label3.TabIndex = 95
        Me.Label3.Text = "Sales Table 1"
        Me.Label3.TextAlign = Nothing
        '
        'Label5
        '
        Me.Label5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label5.ImageAlign = Nothing
        Me.Label5.Location = New System.Drawing.Point(176, 120)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(63, 13)
        Me.Label5.TabIndex = 92
        Me.Label5.Text = "Sales Table 4"
        Me.Label5.TextAlign = Nothing
        '
        'Label6
        '
        Me.Label6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label6.ImageAlign = Nothing
        Me.Label6.Location = New System.Drawing.Point(176, 88)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(63, 13)
        Me.Label6.TabIndex = 93
        Me.Label6.Text = "Sales Table 3"
        Me.Label6.TextAlign = Nothing
        '
        'Label7
        '
        Me.Label7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label7.ImageAlign = Nothing
        Me.Label7.Location = New System.Drawing.Point(8, 120)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(63, 13)
        Me.Label7.TabIndex = 94
        Me.Label7.Text = "Sales Table 2"
        Me.Label7.TextAlign = Nothing
        '
        'txt1
        '
        Me.txt1.AIPrompt = ""
        Me.txt1.Amc = 2
        Me.txt1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt1.Appearance.Options.UseFont = True
        Me.txt1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txt1.DmsDataControl = Nothing
        Me.txt1.HintText = ""
        Me.txt1.IsModified = False
        Me.txt1.IsSage = False
        Me.txt1.Location = New System.Drawing.Point(88, 88)
        Me.txt1.MultiLine = False
        Me.txt1.MultiLineSeperator = "ü"
        Me.txt1.Name = "txt1"
        Me.txt1.Password = False
        Me.txt1.ReadOnly = False
        Me.txt1.RecordName = "DiscountCode"
        Me.txt1.SelectionStart = 0
        Me.txt1.Size = New System.Drawing.Size(72, 24)
        Me.txt1.Svmc = 0
        Me.txt1.TabIndex = 4
        Me.txt1.Type = DorleVo.DmsTextBox.DataType.NumericNeg
        Me.txt1.Vmc = 1
        Me.txt1.WordWrap = False
        '
        'txt2
        '
        Me.txt2.AIPrompt = ""
        Me.txt2.Amc = 3
        Me.txt2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt2.Appearance.Options.UseFont = True
        Me.txt2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txt2.DmsDataControl = Nothing
        Me.txt2.HintText = ""
        Me.txt2.IsModified = False
        Me.txt2.IsSage = False
        Me.txt2.Location = New System.Drawing.Point(88, 120)
        Me.txt2.MultiLine = False
        Me.txt2.MultiLineSeperator = "ü"
        Me.txt2.Name = "txt2"
        Me.txt2.Password = False
        Me.txt2.ReadOnly = False
        Me.txt2.RecordName = "DiscountCode"
        Me.txt2.SelectionStart = 0
        Me.txt2.Size = New System.Drawing.Size(72, 24)
        Me.txt2.Svmc = 0
        Me.txt2.TabIndex = 5
        Me.txt2.Type = DorleVo.DmsTextBox.DataType.NumericNeg
        Me.txt2.Vmc = 1
        Me.txt2.WordWrap = False
        '
        'txt3
        '
        Me.txt3.AIPrompt = ""
        Me.txt3.Amc = 4
        Me.txt3.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt3.Appearance.Options.UseFont = True
        Me.txt3.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txt3.DmsDataControl = Nothing
        Me.txt3.HintText = ""
        Me.txt3.IsModified = False
        Me.txt3.IsSage = False
        Me.txt3.Location = New System.Drawing.Point(264, 88)
        Me.txt3.MultiLine = False
        Me.txt3.MultiLineSeperator = "ü"
        Me.txt3.Name = "txt3"
        Me.txt3.Password = False
        Me.txt3.ReadOnly = False
        Me.txt3.RecordName = "DiscountCode"
        Me.txt3.SelectionStart = 0
        Me.txt3.Size = New System.Drawing.Size(72, 24)
        Me.txt3.Svmc = 0
        Me.txt3.TabIndex = 6
        Me.txt3.Type = DorleVo.DmsTextBox.DataType.NumericNeg
        Me.txt3.Vmc = 1
        Me.txt3.WordWrap = False
        '
        'txt4
        '
        Me.txt4.AIPrompt = ""
        Me.txt4.Amc = 5
        Me.txt4.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt4.Appearance.Options.UseFont = True
        Me.txt4.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txt4.DmsDataControl = Nothing
        Me.txt4.HintText = ""
        Me.txt4.IsModified = False
        Me.txt4.IsSage = False
        Me.txt4.Location = New System.Drawing.Point(264, 120)
        Me.txt4.MultiLine = False
        Me.txt4.MultiLineSeperator = "ü"
        Me.txt4.Name = "txt4"
        Me.txt4.Password = False
        Me.txt4.ReadOnly = False
        Me.txt4.RecordName = "DiscountCode"
        Me.txt4.SelectionStart = 0
        Me.txt4.Size = New System.Drawing.Size(72, 24)
        Me.txt4.Svmc = 0
        Me.txt4.TabIndex = 7
        Me.txt4.Type = DorleVo.DmsTextBox.DataType.NumericNeg
        Me.txt4.Vmc = 1
        Me.txt4.WordWrap = False
        '
        'Label4
        '
        Me.Label4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label4.ImageAlign = Nothing
        Me.Label4.Location = New System.Drawing.Point(352, 88)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(22, 13)
        Me.Label4.TabIndex = 91
        Me.Label4.Text = "Cost"
        Me.Label4.TextAlign = Nothing
        '
        'Label8
        '
        Me.Label8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label8.ImageAlign = Nothing
        Me.Label8.Location = New System.Drawing.Point(352, 120)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(21, 13)
        Me.Label8.TabIndex = 90
        Me.Label8.Text = "VOR"
        Me.Label8.TextAlign = Nothing
        '
        'Label9
        '
        Me.Label9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label9.ImageAlign = Nothing
        Me.Label9.Location = New System.Drawing.Point(488, 120)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(71, 13)
        Me.Label9.TabIndex = 89
        Me.Label9.Text = "Local Purchase"
        Me.Label9.TextAlign = Nothing
        '
        'txt5
        '
        Me.txt5.AIPrompt = ""
        Me.txt5.Amc = 6
        Me.txt5.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt5.Appearance.Options.UseFont = True
        Me.txt5.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txt5.DmsDataControl = Nothing
        Me.txt5.HintText = ""
        Me.txt5.IsModified = False
        Me.txt5.IsSage = False
        Me.txt5.Location = New System.Drawing.Point(408, 88)
        Me.txt5.MultiLine = False
        Me.txt5.MultiLineSeperator = "ü"
        Me.txt5.Name = "txt5"
        Me.txt5.Password = False
        Me.txt5.ReadOnly = False
        Me.txt5.RecordName = "DiscountCode"
        Me.txt5.SelectionStart = 0
        Me.txt5.Size = New System.Drawing.Size(72, 24)
        Me.txt5.Svmc = 0
        Me.txt5.TabIndex = 8
        Me.txt5.Type = DorleVo.DmsTextBox.DataType.NumericNeg
        Me.txt5.Vmc = 1
        Me.txt5.WordWrap = False
        '
        'txt6
        '
        Me.txt6.AIPrompt = ""
        Me.txt6.Amc = 7
        Me.txt6.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt6.Appearance.Options.UseFont = True
        Me.txt6.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txt6.DmsDataControl = Nothing
        Me.txt6.HintText = ""
        Me.txt6.IsModified = False
        Me.txt6.IsSage = False
        Me.txt6.Location = New System.Drawing.Point(408, 120)
        Me.txt6.MultiLine = False
        Me.txt6.MultiLineSeperator = "ü"
        Me.txt6.Name = "txt6"
        Me.txt6.Password = False
        Me.txt6.ReadOnly = False
        Me.txt6.RecordName = "DiscountCode"
        Me.txt6.SelectionStart = 0
        Me.txt6.Size = New System.Drawing.Size(72, 24)
        Me.txt6.Svmc = 0
        Me.txt6.TabIndex = 9
        Me.txt6.Type = DorleVo.DmsTextBox.DataType.NumericNeg
        Me.txt6.Vmc = 1
        Me.txt6.WordWrap = False
        '
        'txt7
        '
        Me.txt7.AIPrompt = ""
        Me.txt7.Amc = 8
        Me.txt7.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt7.Appearance.Options.UseFont = True
        Me.txt7.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txt7.DmsDataControl = Nothing
        Me.txt7.HintText = ""
        Me.txt7.IsModified = False
        Me.txt7.IsSage = False
        Me.txt7.Location = New System.Drawing.Point(576, 120)
        Me.txt7.MultiLine = False
        Me.txt7.MultiLineSeperator = "ü"
        Me.txt7.Name = "txt7"
        Me.txt7.Password = False
        Me.txt7.ReadOnly = False
        Me.txt7.RecordName = "DiscountCode"
        Me.txt7.SelectionStart = 0
        Me.txt7.Size = New System.Drawing.Size(72, 24)
        Me.txt7.Svmc = 0
        Me.txt7.TabIndex = 10
        Me.txt7.Type = DorleVo.DmsTextBox.DataType.NumericNeg
        Me.txt7.Vmc = 1
        Me.txt7.WordWrap = False
        '
        'btnSave
        '
        Me.btnSave.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnSave.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSave.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnSave.Appearance.Options.UseBackColor = True
        Me.btnSave.Appearance.Options.UseFont = True
        Me.btnSave.Appearance.Options.UseForeColor = True
        Me.btnSave.DefaultButton = False
        Me.btnSave.DmsDataControl = Nothing
        Me.btnSave.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSave.Location = New System.Drawing.Point(624, 517)
        Me.btnSave.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(75, 23)
        Me.btnSave.TabIndex = 20
        Me.btnSave.Text = "Save"
        Me.btnSave.UseVisualStyleBackColor = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.txtExt3)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.txtExt2)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.txtExt1)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.DmsLookup2)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 265)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(696, 107)
        Me.GroupBox1.TabIndex = 12
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Extended Discount Table"
        '
        'txtExt3
        '
        Me.txtExt3.AIPrompt = ""
        Me.txtExt3.Amc = 11
        Me.txtExt3.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtExt3.Appearance.Options.UseFont = True
        Me.txtExt3.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtExt3.DmsDataControl = Nothing
        Me.txtExt3.HintText = ""
        Me.txtExt3.IsModified = False
        Me.txtExt3.IsSage = False
        Me.txtExt3.Location = New System.Drawing.Point(568, 56)
        Me.txtExt3.MultiLine = False
        Me.txtExt3.MultiLineSeperator = "ü"
        Me.txtExt3.Name = "txtExt3"
        Me.txtExt3.Password = False
        Me.txtExt3.ReadOnly = False
        Me.txtExt3.RecordName = "ExtDiscountCode"
        Me.txtExt3.SelectionStart = 0
        Me.txtExt3.Size = New System.Drawing.Size(80, 24)
        Me.txtExt3.Svmc = 3
        Me.txtExt3.TabIndex = 14
        Me.txtExt3.Type = DorleVo.DmsTextBox.DataType.NumericNeg
        Me.txtExt3.Vmc = 1
        Me.txtExt3.WordWrap = False
        '
        'Label13
        '
        Me.Label13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label13.ImageAlign = Nothing
        Me.Label13.Location = New System.Drawing.Point(568, 32)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(68, 13)
        Me.Label13.TabIndex = 85
        Me.Label13.Text = "Local Discount"
        Me.Label13.TextAlign = Nothing
        '
        'txtExt2
        '
        Me.txtExt2.AIPrompt = ""
        Me.txtExt2.Amc = 11
        Me.txtExt2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtExt2.Appearance.Options.UseFont = True
        Me.txtExt2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtExt2.DmsDataControl = Nothing
        Me.txtExt2.HintText = ""
        Me.txtExt2.IsModified = False
        Me.txtExt2.IsSage = False
        Me.txtExt2.Location = New System.Drawing.Point(464, 56)
        Me.txtExt2.MultiLine = False
        Me.txtExt2.MultiLineSeperator = "ü"
        Me.txtExt2.Name = "txtExt2"
        Me.txtExt2.Password = False
        Me.txtExt2.ReadOnly = False
        Me.txtExt2.RecordName = "ExtDiscountCode"
        Me.txtExt2.SelectionStart = 0
        Me.txtExt2.Size = New System.Drawing.Size(80, 24)
        Me.txtExt2.Svmc = 2
        Me.txtExt2.TabIndex = 13
        Me.txtExt2.Type = DorleVo.DmsTextBox.DataType.NumericNeg
        Me.txtExt2.Vmc = 1
        Me.txtExt2.WordWrap = False
        '
        'Label12
        '
        Me.Label12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label12.ImageAlign = Nothing
        Me.Label12.Location = New System.Drawing.Point(464, 32)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(65, 13)
        Me.Label12.TabIndex = 86
        Me.Label12.Text = "VOR Discount"
        Me.Label12.TextAlign = Nothing
        '
        'txtExt1
        '
        Me.txtExt1.AIPrompt = ""
        Me.txtExt1.Amc = 11
        Me.txtExt1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtExt1.Appearance.Options.UseFont = True
        Me.txtExt1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtExt1.DmsDataControl = Nothing
        Me.txtExt1.HintText = ""
        Me.txtExt1.IsModified = False
        Me.txtExt1.IsSage = False
        Me.txtExt1.Location = New System.Drawing.Point(368, 56)
        Me.txtExt1.MultiLine = False
        Me.txtExt1.MultiLineSeperator = "ü"
        Me.txtExt1.Name = "txtExt1"
        Me.txtExt1.Password = False
        Me.txtExt1.ReadOnly = False
        Me.txtExt1.RecordName = "ExtDiscountCode"
        Me.txtExt1.SelectionStart = 0
        Me.txtExt1.Size = New System.Drawing.Size(80, 24)
        Me.txtExt1.Svmc = 1
        Me.txtExt1.TabIndex = 12
        Me.txtExt1.Type = DorleVo.DmsTextBox.DataType.NumericNeg
        Me.txtExt1.Vmc = 1
        Me.txtExt1.WordWrap = False
        '
        'Label11
        '
        Me.Label11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label11.ImageAlign = Nothing
        Me.Label11.Location = New System.Drawing.Point(368, 32)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(70, 13)
        Me.Label11.TabIndex = 87
        Me.Label11.Text = "Stock Discount"
        Me.Label11.TextAlign = Nothing
        '
        'DmsLookup2
        '
        Me.DmsLookup2.AllowCreate = True
        Me.DmsLookup2.Amc = 3
        Me.DmsLookup2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup2.Appearance.Options.UseFont = True
        Me.DmsLookup2.CacheResults = False
        Me.DmsLookup2.DefaultValue = Nothing
        Me.DmsLookup2.Description = Nothing
        Me.DmsLookup2.DmsDataControl = Nothing
        Me.DmsLookup2.DmsRecordName = "Data"
        Me.DmsLookup2.IsCompany = False
        Me.DmsLookup2.Location = New System.Drawing.Point(88, 32)
        Me.DmsLookup2.LookupAmc = "1"
        Me.DmsLookup2.LookupData = ""
        Me.DmsLookup2.LookupFileName = "PROFILE.TABLES"
        Me.DmsLookup2.LookupItemName = "PARTS.DISCOUNT.TABLES.DESCRIPTION"
        Me.DmsLookup2.Name = "DmsLookup2"
        Me.DmsLookup2.Size = New System.Drawing.Size(224, 24)
        Me.DmsLookup2.Svmc = 0
        Me.DmsLookup2.TabIndex = 11
        Me.DmsLookup2.Value = Nothing
        Me.DmsLookup2.Vmc = 0
        '
        'Label10
        '
        Me.Label10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label10.ImageAlign = Nothing
        Me.Label10.Location = New System.Drawing.Point(16, 32)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(56, 13)
        Me.Label10.TabIndex = 88
        Me.Label10.Text = "Table Name"
        Me.Label10.TextAlign = Nothing
        '
        'dmsBtnPrintDiscMatrix
        '
        Me.dmsBtnPrintDiscMatrix.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.dmsBtnPrintDiscMatrix.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dmsBtnPrintDiscMatrix.Appearance.ForeColor = System.Drawing.Color.Black
        Me.dmsBtnPrintDiscMatrix.Appearance.Options.UseBackColor = True
        Me.dmsBtnPrintDiscMatrix.Appearance.Options.UseFont = True
        Me.dmsBtnPrintDiscMatrix.Appearance.Options.UseForeColor = True
        Me.dmsBtnPrintDiscMatrix.DefaultButton = False
        Me.dmsBtnPrintDiscMatrix.DmsDataControl = Nothing
        Me.dmsBtnPrintDiscMatrix.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.dmsBtnPrintDiscMatrix.Location = New System.Drawing.Point(536, 517)
        Me.dmsBtnPrintDiscMatrix.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.dmsBtnPrintDiscMatrix.Name = "dmsBtnPrintDiscMatrix"
        Me.dmsBtnPrintDiscMatrix.Size = New System.Drawing.Size(75, 23)
        Me.dmsBtnPrintDiscMatrix.TabIndex = 19
        Me.dmsBtnPrintDiscMatrix.Text = "Print All"
        Me.dmsBtnPrintDiscMatrix.UseVisualStyleBackColor = False
        '
        'gpbMain
        '
        Me.gpbMain.Controls.Add(Me.Label17)
        Me.gpbMain.Controls.Add(Me.DmsTextBox2)
        Me.gpbMain.Controls.Add(Me.Label16)
        Me.gpbMain.Controls.Add(Me.Label9)
        Me.gpbMain.Controls.Add(Me.txt1)
        Me.gpbMain.Controls.Add(Me.txt6)
        Me.gpbMain.Controls.Add(Me.txt2)
        Me.gpbMain.Controls.Add(Me.txt7)
        Me.gpbMain.Controls.Add(Me.txt5)
        Me.gpbMain.Controls.Add(Me.lookupDiscountCode)
        Me.gpbMain.Controls.Add(Me.txt3)
        Me.gpbMain.Controls.Add(Me.txt4)
        Me.gpbMain.Controls.Add(Me.Label4)
        Me.gpbMain.Controls.Add(Me.Label8)
        Me.gpbMain.Controls.Add(Me.Label1)
        Me.gpbMain.Controls.Add(Me.DmsLookup1)
        Me.gpbMain.Controls.Add(Me.Label3)
        Me.gpbMain.Controls.Add(Me.Label2)
        Me.gpbMain.Controls.Add(Me.Label5)
        Me.gpbMain.Controls.Add(Me.Label6)
        Me.gpbMain.Controls.Add(Me.Label7)
        Me.gpbMain.Location = New System.Drawing.Point(8, 8)
        Me.gpbMain.Name = "gpbMain"
        Me.gpbMain.Size = New System.Drawing.Size(809, 160)
        Me.gpbMain.TabIndex = 1
        Me.gpbMain.TabStop = False
        Me.gpbMain.Text = "Main Details"
        '
        'Label17
        '
        Me.Label17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label17.ImageAlign = Nothing
        Me.Label17.Location = New System.Drawing.Point(8, 53)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(48, 13)
        Me.Label17.TabIndex = 97
        Me.Label17.Text = "Nett uplift"
        Me.Label17.TextAlign = Nothing
        '
        'DmsTextBox2
        '
        Me.DmsTextBox2.AIPrompt = ""
        Me.DmsTextBox2.Amc = 13
        Me.DmsTextBox2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox2.Appearance.Options.UseFont = True
        Me.DmsTextBox2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox2.DmsDataControl = Nothing
        Me.DmsTextBox2.HintText = ""
        Me.DmsTextBox2.IsModified = False
        Me.DmsTextBox2.IsSage = False
        Me.DmsTextBox2.Location = New System.Drawing.Point(88, 53)
        Me.DmsTextBox2.MultiLine = False
        Me.DmsTextBox2.MultiLineSeperator = "ü"
        Me.DmsTextBox2.Name = "DmsTextBox2"
        Me.DmsTextBox2.Password = False
        Me.DmsTextBox2.ReadOnly = False
        Me.DmsTextBox2.RecordName = "DiscountCode"
        Me.DmsTextBox2.SelectionStart = 0
        Me.DmsTextBox2.Size = New System.Drawing.Size(72, 24)
        Me.DmsTextBox2.Svmc = 0
        Me.DmsTextBox2.TabIndex = 3
        Me.DmsTextBox2.Type = DorleVo.DmsTextBox.DataType.NumericNeg
        Me.DmsTextBox2.Vmc = 1
        Me.DmsTextBox2.WordWrap = False
        '
        'Label16
        '
        Me.Label16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label16.ImageAlign = Nothing
        Me.Label16.Location = New System.Drawing.Point(180, 51)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(620, 13)
        Me.Label16.TabIndex = 96
        Me.Label16.Text = "for Nett Priced discount codes only. This percentage uplift will apply to the Ret" & _
    "ail price when applying manufacturer price updates"
        Me.Label16.TextAlign = Nothing
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label15)
        Me.GroupBox2.Controls.Add(Me.Label14)
        Me.GroupBox2.Controls.Add(Me.DmsTextBox1)
        Me.GroupBox2.Controls.Add(Me.txtGroupVor)
        Me.GroupBox2.Controls.Add(Me.txtGroupCost)
        Me.GroupBox2.Controls.Add(Me.tblGroup)
        Me.GroupBox2.Location = New System.Drawing.Point(8, 378)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(488, 168)
        Me.GroupBox2.TabIndex = 23
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "17"
        '
        'Label15
        '
        Me.Label15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label15.ImageAlign = Nothing
        Me.Label15.Location = New System.Drawing.Point(264, 96)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(65, 13)
        Me.Label15.TabIndex = 83
        Me.Label15.Text = "VOR Discount"
        Me.Label15.TextAlign = Nothing
        '
        'Label14
        '
        Me.Label14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label14.ImageAlign = Nothing
        Me.Label14.Location = New System.Drawing.Point(264, 64)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(70, 13)
        Me.Label14.TabIndex = 84
        Me.Label14.Text = "Stock Discount"
        Me.Label14.TextAlign = Nothing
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
        Me.DmsTextBox1.Location = New System.Drawing.Point(264, 24)
        Me.DmsTextBox1.MultiLine = False
        Me.DmsTextBox1.MultiLineSeperator = "ü"
        Me.DmsTextBox1.Name = "DmsTextBox1"
        Me.DmsTextBox1.Password = False
        Me.DmsTextBox1.ReadOnly = False
        Me.DmsTextBox1.RecordName = "Group"
        Me.DmsTextBox1.SelectionStart = 0
        Me.DmsTextBox1.Size = New System.Drawing.Size(216, 24)
        Me.DmsTextBox1.Svmc = 0
        Me.DmsTextBox1.TabIndex = 15
        Me.DmsTextBox1.Type = DorleVo.DmsTextBox.DataType.String
        Me.DmsTextBox1.Vmc = 0
        Me.DmsTextBox1.WordWrap = False
        '
        'txtGroupVor
        '
        Me.txtGroupVor.AIPrompt = ""
        Me.txtGroupVor.Amc = 11
        Me.txtGroupVor.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGroupVor.Appearance.Options.UseFont = True
        Me.txtGroupVor.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtGroupVor.DmsDataControl = Nothing
        Me.txtGroupVor.HintText = ""
        Me.txtGroupVor.IsModified = False
        Me.txtGroupVor.IsSage = False
        Me.txtGroupVor.Location = New System.Drawing.Point(384, 96)
        Me.txtGroupVor.MultiLine = False
        Me.txtGroupVor.MultiLineSeperator = "ü"
        Me.txtGroupVor.Name = "txtGroupVor"
        Me.txtGroupVor.Password = False
        Me.txtGroupVor.ReadOnly = False
        Me.txtGroupVor.RecordName = "DiscountCode"
        Me.txtGroupVor.SelectionStart = 0
        Me.txtGroupVor.Size = New System.Drawing.Size(96, 24)
        Me.txtGroupVor.Svmc = 0
        Me.txtGroupVor.TabIndex = 17
        Me.txtGroupVor.Type = DorleVo.DmsTextBox.DataType.NumericNeg
        Me.txtGroupVor.Vmc = 999
        Me.txtGroupVor.WordWrap = False
        '
        'txtGroupCost
        '
        Me.txtGroupCost.AIPrompt = ""
        Me.txtGroupCost.Amc = 10
        Me.txtGroupCost.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGroupCost.Appearance.Options.UseFont = True
        Me.txtGroupCost.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtGroupCost.DmsDataControl = Nothing
        Me.txtGroupCost.HintText = ""
        Me.txtGroupCost.IsModified = False
        Me.txtGroupCost.IsSage = False
        Me.txtGroupCost.Location = New System.Drawing.Point(384, 64)
        Me.txtGroupCost.MultiLine = False
        Me.txtGroupCost.MultiLineSeperator = "ü"
        Me.txtGroupCost.Name = "txtGroupCost"
        Me.txtGroupCost.Password = False
        Me.txtGroupCost.ReadOnly = False
        Me.txtGroupCost.RecordName = "DiscountCode"
        Me.txtGroupCost.SelectionStart = 0
        Me.txtGroupCost.Size = New System.Drawing.Size(96, 24)
        Me.txtGroupCost.Svmc = 0
        Me.txtGroupCost.TabIndex = 16
        Me.txtGroupCost.Type = DorleVo.DmsTextBox.DataType.NumericNeg
        Me.txtGroupCost.Vmc = 999
        Me.txtGroupCost.WordWrap = False
        '
        'tblGroup
        '
        Me.tblGroup.AllowManualSort = False
        Me.tblGroup.AllowMultiSelect = False
        Me.tblGroup.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblGroup.Appearance.Options.UseFont = True
        Me.tblGroup.Backcolor = System.Drawing.Color.Empty
        Me.tblGroup.CacheResults = False
        Me.tblGroup.Checked = False
        Me.tblGroup.Cols = 0
        Me.tblGroup.ColumnAutoSize = True
        Me.tblGroup.DmsDataControl = Nothing
        Me.tblGroup.Location = New System.Drawing.Point(16, 24)
        Me.tblGroup.Name = "tblGroup"
        Me.tblGroup.NoRefresh = False
        Me.tblGroup.Size = New System.Drawing.Size(232, 136)
        Me.tblGroup.TabIndex = 0
        Me.tblGroup.TableStyle = DorleVo.DmsTable.Style.Normal
        '
        'btnImport
        '
        Me.btnImport.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnImport.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnImport.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnImport.Appearance.Options.UseBackColor = True
        Me.btnImport.Appearance.Options.UseFont = True
        Me.btnImport.Appearance.Options.UseForeColor = True
        Me.btnImport.DefaultButton = False
        Me.btnImport.DmsDataControl = Nothing
        Me.btnImport.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnImport.Location = New System.Drawing.Point(536, 485)
        Me.btnImport.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnImport.Name = "btnImport"
        Me.btnImport.Size = New System.Drawing.Size(75, 23)
        Me.btnImport.TabIndex = 18
        Me.btnImport.Text = "Import"
        Me.btnImport.UseVisualStyleBackColor = False
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.DmsTextBox4)
        Me.GroupBox3.Controls.Add(Me.DmsLabel2)
        Me.GroupBox3.Controls.Add(Me.DmsTextBox5)
        Me.GroupBox3.Controls.Add(Me.DmsLabel3)
        Me.GroupBox3.Location = New System.Drawing.Point(8, 174)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(374, 85)
        Me.GroupBox3.TabIndex = 89
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Manufacturers Warranty Discount Table"
        '
        'DmsTextBox4
        '
        Me.DmsTextBox4.AIPrompt = ""
        Me.DmsTextBox4.Amc = 14
        Me.DmsTextBox4.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox4.Appearance.Options.UseFont = True
        Me.DmsTextBox4.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox4.DmsDataControl = Nothing
        Me.DmsTextBox4.HintText = ""
        Me.DmsTextBox4.IsModified = False
        Me.DmsTextBox4.IsSage = False
        Me.DmsTextBox4.Location = New System.Drawing.Point(264, 32)
        Me.DmsTextBox4.MultiLine = False
        Me.DmsTextBox4.MultiLineSeperator = "ü"
        Me.DmsTextBox4.Name = "DmsTextBox4"
        Me.DmsTextBox4.Password = False
        Me.DmsTextBox4.ReadOnly = False
        Me.DmsTextBox4.RecordName = "DiscountCode"
        Me.DmsTextBox4.SelectionStart = 0
        Me.DmsTextBox4.Size = New System.Drawing.Size(80, 24)
        Me.DmsTextBox4.Svmc = 2
        Me.DmsTextBox4.TabIndex = 13
        Me.DmsTextBox4.Type = DorleVo.DmsTextBox.DataType.NumericNeg
        Me.DmsTextBox4.Vmc = 1
        Me.DmsTextBox4.WordWrap = False
        '
        'DmsLabel2
        '
        Me.DmsLabel2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel2.ImageAlign = Nothing
        Me.DmsLabel2.Location = New System.Drawing.Point(193, 32)
        Me.DmsLabel2.Name = "DmsLabel2"
        Me.DmsLabel2.Size = New System.Drawing.Size(46, 26)
        Me.DmsLabel2.TabIndex = 86
        Me.DmsLabel2.Text = "Warranty" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cost +%"
        Me.DmsLabel2.TextAlign = Nothing
        '
        'DmsTextBox5
        '
        Me.DmsTextBox5.AIPrompt = ""
        Me.DmsTextBox5.Amc = 14
        Me.DmsTextBox5.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox5.Appearance.Options.UseFont = True
        Me.DmsTextBox5.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox5.DmsDataControl = Nothing
        Me.DmsTextBox5.HintText = ""
        Me.DmsTextBox5.IsModified = False
        Me.DmsTextBox5.IsSage = False
        Me.DmsTextBox5.Location = New System.Drawing.Point(80, 32)
        Me.DmsTextBox5.MultiLine = False
        Me.DmsTextBox5.MultiLineSeperator = "ü"
        Me.DmsTextBox5.Name = "DmsTextBox5"
        Me.DmsTextBox5.Password = False
        Me.DmsTextBox5.ReadOnly = False
        Me.DmsTextBox5.RecordName = "DiscountCode"
        Me.DmsTextBox5.SelectionStart = 0
        Me.DmsTextBox5.Size = New System.Drawing.Size(80, 24)
        Me.DmsTextBox5.Svmc = 1
        Me.DmsTextBox5.TabIndex = 12
        Me.DmsTextBox5.Type = DorleVo.DmsTextBox.DataType.NumericNeg
        Me.DmsTextBox5.Vmc = 1
        Me.DmsTextBox5.WordWrap = False
        '
        'DmsLabel3
        '
        Me.DmsLabel3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel3.ImageAlign = Nothing
        Me.DmsLabel3.Location = New System.Drawing.Point(8, 32)
        Me.DmsLabel3.Name = "DmsLabel3"
        Me.DmsLabel3.Size = New System.Drawing.Size(46, 39)
        Me.DmsLabel3.TabIndex = 87
        Me.DmsLabel3.Text = "Warranty" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Retail -" & Global.Microsoft.VisualBasic.ChrW(13) & "%" & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.DmsLabel3.TextAlign = Nothing
        '
        'frmPartsDiscountCodeUpdate
        '
        Me.Appearance.BackColor = System.Drawing.Color.AliceBlue
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(827, 569)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.btnImport)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.gpbMain)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.dmsBtnPrintDiscMatrix)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.IconOptions.Icon = CType(resources.GetObject("frmPartsDiscountCodeUpdate.IconOptions.Icon"), System.Drawing.Icon)
        Me.IconOptions.SvgImage = CType(resources.GetObject("frmPartsDiscountCodeUpdate.IconOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "frmPartsDiscountCodeUpdate"
        Me.Text = "Discount Code Maintenance [BR: 0 CO: ]"
        Me.Controls.SetChildIndex(Me.dmsBtnPrintDiscMatrix, 0)
        Me.Controls.SetChildIndex(Me.btnSave, 0)
        Me.Controls.SetChildIndex(Me.GroupBox1, 0)
        Me.Controls.SetChildIndex(Me.gpbMain, 0)
        Me.Controls.SetChildIndex(Me.GroupBox2, 0)
        Me.Controls.SetChildIndex(Me.btnImport, 0)
        Me.Controls.SetChildIndex(Me.GroupBox3, 0)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.gpbMain.ResumeLayout(False)
        Me.gpbMain.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
