<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmNominalTransactionView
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
    Friend WithEvents DmsTextBox1 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox2 As DorleVo.DmsTextBox
    Friend WithEvents Label2 As DorleVo.DmsLabel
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
    Friend WithEvents DmsTextBox14 As DorleVo.DmsTextBox
    Friend WithEvents Label14 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox15 As DorleVo.DmsTextBox
    Friend WithEvents Label15 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox16 As DorleVo.DmsTextBox
    Friend WithEvents Label16 As DorleVo.DmsLabel
    Friend WithEvents btnClose As DorleVo.DmsButton
    Friend WithEvents btnCopyGi As DorleVo.DmsButton
    Friend WithEvents btnCopyInvoice As DorleVo.DmsButton
    Friend WithEvents btnCopyBatch As DorleVo.DmsButton
    Friend WithEvents DmsTextBox17 As DorleVo.DmsTextBox
    Friend WithEvents Label17 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox18 As DorleVo.DmsTextBox
    Friend WithEvents Label18 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox19 As DorleVo.DmsTextBox
    Friend WithEvents Label19 As DorleVo.DmsLabel
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmNominalTransactionView))
        Me.Label1 = New DorleVo.DmsLabel
        Me.DmsTextBox1 = New DorleVo.DmsTextBox
        Me.DmsTextBox2 = New DorleVo.DmsTextBox
        Me.Label2 = New DorleVo.DmsLabel
        Me.DmsTextBox3 = New DorleVo.DmsTextBox
        Me.Label3 = New DorleVo.DmsLabel
        Me.DmsTextBox4 = New DorleVo.DmsTextBox
        Me.Label4 = New DorleVo.DmsLabel
        Me.DmsTextBox5 = New DorleVo.DmsTextBox
        Me.Label5 = New DorleVo.DmsLabel
        Me.DmsTextBox6 = New DorleVo.DmsTextBox
        Me.Label6 = New DorleVo.DmsLabel
        Me.DmsTextBox7 = New DorleVo.DmsTextBox
        Me.Label7 = New DorleVo.DmsLabel
        Me.DmsTextBox8 = New DorleVo.DmsTextBox
        Me.Label8 = New DorleVo.DmsLabel
        Me.DmsTextBox9 = New DorleVo.DmsTextBox
        Me.Label9 = New DorleVo.DmsLabel
        Me.DmsTextBox10 = New DorleVo.DmsTextBox
        Me.Label10 = New DorleVo.DmsLabel
        Me.DmsTextBox11 = New DorleVo.DmsTextBox
        Me.Label11 = New DorleVo.DmsLabel
        Me.DmsTextBox12 = New DorleVo.DmsTextBox
        Me.Label12 = New DorleVo.DmsLabel
        Me.DmsTextBox13 = New DorleVo.DmsTextBox
        Me.Label13 = New DorleVo.DmsLabel
        Me.DmsTextBox14 = New DorleVo.DmsTextBox
        Me.Label14 = New DorleVo.DmsLabel
        Me.DmsTextBox15 = New DorleVo.DmsTextBox
        Me.Label15 = New DorleVo.DmsLabel
        Me.DmsTextBox16 = New DorleVo.DmsTextBox
        Me.Label16 = New DorleVo.DmsLabel
        Me.btnClose = New DorleVo.DmsButton
        Me.btnCopyGi = New DorleVo.DmsButton
        Me.btnCopyInvoice = New DorleVo.DmsButton
        Me.btnCopyBatch = New DorleVo.DmsButton
        Me.DmsTextBox17 = New DorleVo.DmsTextBox
        Me.Label17 = New DorleVo.DmsLabel
        Me.DmsTextBox18 = New DorleVo.DmsTextBox
        Me.Label18 = New DorleVo.DmsLabel
        Me.DmsTextBox19 = New DorleVo.DmsTextBox
        Me.Label19 = New DorleVo.DmsLabel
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
        Me.Label1.Location = New System.Drawing.Point(23, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(69, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Transaction Id"
        Me.Label1.TextAlign = Nothing
        '
        'DmsTextBox1
        '
        Me.DmsTextBox1.AIPrompt = ""
        Me.DmsTextBox1.Amc = 31
        Me.DmsTextBox1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox1.Appearance.Options.UseFont = True
        Me.DmsTextBox1.DmsDataControl = Nothing
        Me.DmsTextBox1.HintText = ""
        Me.DmsTextBox1.IsModified = False
        Me.DmsTextBox1.IsSage = False
        Me.DmsTextBox1.Location = New System.Drawing.Point(127, 16)
        Me.DmsTextBox1.MultiLine = False
        Me.DmsTextBox1.MultiLineSeperator = "ü"
        Me.DmsTextBox1.Name = "DmsTextBox1"
        Me.DmsTextBox1.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox1.Password = False
        Me.DmsTextBox1.ReadOnly = True
        Me.DmsTextBox1.RecordName = "Transaction"
        Me.DmsTextBox1.SelectionStart = 0
        Me.DmsTextBox1.Size = New System.Drawing.Size(112, 24)
        Me.DmsTextBox1.Svmc = 0
        Me.DmsTextBox1.TabIndex = 1
        Me.DmsTextBox1.Type = DorleVo.DmsTextBox.DataType.dmString
        Me.DmsTextBox1.Vmc = 0
        Me.DmsTextBox1.WordWrap = False
        '
        'DmsTextBox2
        '
        Me.DmsTextBox2.AIPrompt = ""
        Me.DmsTextBox2.Amc = 1
        Me.DmsTextBox2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox2.Appearance.Options.UseFont = True
        Me.DmsTextBox2.DmsDataControl = Nothing
        Me.DmsTextBox2.HintText = ""
        Me.DmsTextBox2.IsModified = False
        Me.DmsTextBox2.IsSage = False
        Me.DmsTextBox2.Location = New System.Drawing.Point(127, 48)
        Me.DmsTextBox2.MultiLine = False
        Me.DmsTextBox2.MultiLineSeperator = "ü"
        Me.DmsTextBox2.Name = "DmsTextBox2"
        Me.DmsTextBox2.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox2.Password = False
        Me.DmsTextBox2.ReadOnly = True
        Me.DmsTextBox2.RecordName = "Transaction"
        Me.DmsTextBox2.SelectionStart = 0
        Me.DmsTextBox2.Size = New System.Drawing.Size(240, 24)
        Me.DmsTextBox2.Svmc = 0
        Me.DmsTextBox2.TabIndex = 2
        Me.DmsTextBox2.Type = DorleVo.DmsTextBox.DataType.dmString
        Me.DmsTextBox2.Vmc = 0
        Me.DmsTextBox2.WordWrap = False
        '
        'Label2
        '
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label2.ImageAlign = Nothing
        Me.Label2.Location = New System.Drawing.Point(23, 48)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(65, 13)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Nominal Code"
        Me.Label2.TextAlign = Nothing
        '
        'DmsTextBox3
        '
        Me.DmsTextBox3.AIPrompt = ""
        Me.DmsTextBox3.Amc = 32
        Me.DmsTextBox3.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox3.Appearance.Options.UseFont = True
        Me.DmsTextBox3.DmsDataControl = Nothing
        Me.DmsTextBox3.HintText = ""
        Me.DmsTextBox3.IsModified = False
        Me.DmsTextBox3.IsSage = False
        Me.DmsTextBox3.Location = New System.Drawing.Point(127, 80)
        Me.DmsTextBox3.MultiLine = False
        Me.DmsTextBox3.MultiLineSeperator = "ü"
        Me.DmsTextBox3.Name = "DmsTextBox3"
        Me.DmsTextBox3.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox3.Password = False
        Me.DmsTextBox3.ReadOnly = True
        Me.DmsTextBox3.RecordName = "Transaction"
        Me.DmsTextBox3.SelectionStart = 0
        Me.DmsTextBox3.Size = New System.Drawing.Size(88, 24)
        Me.DmsTextBox3.Svmc = 0
        Me.DmsTextBox3.TabIndex = 3
        Me.DmsTextBox3.Type = DorleVo.DmsTextBox.DataType.dmDate
        Me.DmsTextBox3.Vmc = 0
        Me.DmsTextBox3.WordWrap = False
        '
        'Label3
        '
        Me.Label3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label3.ImageAlign = Nothing
        Me.Label3.Location = New System.Drawing.Point(23, 80)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(63, 13)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Nominal Date"
        Me.Label3.TextAlign = Nothing
        '
        'DmsTextBox4
        '
        Me.DmsTextBox4.AIPrompt = ""
        Me.DmsTextBox4.Amc = 2
        Me.DmsTextBox4.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox4.Appearance.Options.UseFont = True
        Me.DmsTextBox4.DmsDataControl = Nothing
        Me.DmsTextBox4.HintText = ""
        Me.DmsTextBox4.IsModified = False
        Me.DmsTextBox4.IsSage = False
        Me.DmsTextBox4.Location = New System.Drawing.Point(127, 112)
        Me.DmsTextBox4.MultiLine = False
        Me.DmsTextBox4.MultiLineSeperator = "ü"
        Me.DmsTextBox4.Name = "DmsTextBox4"
        Me.DmsTextBox4.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox4.Password = False
        Me.DmsTextBox4.ReadOnly = True
        Me.DmsTextBox4.RecordName = "Transaction"
        Me.DmsTextBox4.SelectionStart = 0
        Me.DmsTextBox4.Size = New System.Drawing.Size(88, 24)
        Me.DmsTextBox4.Svmc = 0
        Me.DmsTextBox4.TabIndex = 5
        Me.DmsTextBox4.Type = DorleVo.DmsTextBox.DataType.dmCurrency
        Me.DmsTextBox4.Vmc = 0
        Me.DmsTextBox4.WordWrap = False
        '
        'Label4
        '
        Me.Label4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label4.ImageAlign = Nothing
        Me.Label4.Location = New System.Drawing.Point(23, 112)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(26, 13)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "Value"
        Me.Label4.TextAlign = Nothing
        '
        'DmsTextBox5
        '
        Me.DmsTextBox5.AIPrompt = ""
        Me.DmsTextBox5.Amc = 3
        Me.DmsTextBox5.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox5.Appearance.Options.UseFont = True
        Me.DmsTextBox5.DmsDataControl = Nothing
        Me.DmsTextBox5.HintText = ""
        Me.DmsTextBox5.IsModified = False
        Me.DmsTextBox5.IsSage = False
        Me.DmsTextBox5.Location = New System.Drawing.Point(359, 112)
        Me.DmsTextBox5.MultiLine = False
        Me.DmsTextBox5.MultiLineSeperator = "ü"
        Me.DmsTextBox5.Name = "DmsTextBox5"
        Me.DmsTextBox5.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox5.Password = False
        Me.DmsTextBox5.ReadOnly = True
        Me.DmsTextBox5.RecordName = "Transaction"
        Me.DmsTextBox5.SelectionStart = 0
        Me.DmsTextBox5.Size = New System.Drawing.Size(56, 24)
        Me.DmsTextBox5.Svmc = 0
        Me.DmsTextBox5.TabIndex = 6
        Me.DmsTextBox5.Type = DorleVo.DmsTextBox.DataType.dmNumeric
        Me.DmsTextBox5.Vmc = 0
        Me.DmsTextBox5.WordWrap = False
        '
        'Label5
        '
        Me.Label5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label5.ImageAlign = Nothing
        Me.Label5.Location = New System.Drawing.Point(255, 112)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(18, 13)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "Qty"
        Me.Label5.TextAlign = Nothing
        '
        'DmsTextBox6
        '
        Me.DmsTextBox6.AIPrompt = ""
        Me.DmsTextBox6.Amc = 5
        Me.DmsTextBox6.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox6.Appearance.Options.UseFont = True
        Me.DmsTextBox6.DmsDataControl = Nothing
        Me.DmsTextBox6.HintText = ""
        Me.DmsTextBox6.IsModified = False
        Me.DmsTextBox6.IsSage = False
        Me.DmsTextBox6.Location = New System.Drawing.Point(127, 144)
        Me.DmsTextBox6.MultiLine = False
        Me.DmsTextBox6.MultiLineSeperator = "ü"
        Me.DmsTextBox6.Name = "DmsTextBox6"
        Me.DmsTextBox6.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox6.Password = False
        Me.DmsTextBox6.ReadOnly = True
        Me.DmsTextBox6.RecordName = "Transaction"
        Me.DmsTextBox6.SelectionStart = 0
        Me.DmsTextBox6.Size = New System.Drawing.Size(88, 24)
        Me.DmsTextBox6.Svmc = 0
        Me.DmsTextBox6.TabIndex = 8
        Me.DmsTextBox6.Type = DorleVo.DmsTextBox.DataType.dmString
        Me.DmsTextBox6.Vmc = 0
        Me.DmsTextBox6.WordWrap = False
        '
        'Label6
        '
        Me.Label6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label6.ImageAlign = Nothing
        Me.Label6.Location = New System.Drawing.Point(23, 144)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(43, 13)
        Me.Label6.TabIndex = 11
        Me.Label6.Text = "Batch No"
        Me.Label6.TextAlign = Nothing
        '
        'DmsTextBox7
        '
        Me.DmsTextBox7.AIPrompt = ""
        Me.DmsTextBox7.Amc = 6
        Me.DmsTextBox7.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox7.Appearance.Options.UseFont = True
        Me.DmsTextBox7.DmsDataControl = Nothing
        Me.DmsTextBox7.HintText = ""
        Me.DmsTextBox7.IsModified = False
        Me.DmsTextBox7.IsSage = False
        Me.DmsTextBox7.Location = New System.Drawing.Point(127, 176)
        Me.DmsTextBox7.MultiLine = False
        Me.DmsTextBox7.MultiLineSeperator = "ü"
        Me.DmsTextBox7.Name = "DmsTextBox7"
        Me.DmsTextBox7.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox7.Password = False
        Me.DmsTextBox7.ReadOnly = True
        Me.DmsTextBox7.RecordName = "Transaction"
        Me.DmsTextBox7.SelectionStart = 0
        Me.DmsTextBox7.Size = New System.Drawing.Size(88, 24)
        Me.DmsTextBox7.Svmc = 0
        Me.DmsTextBox7.TabIndex = 10
        Me.DmsTextBox7.Type = DorleVo.DmsTextBox.DataType.dmString
        Me.DmsTextBox7.Vmc = 0
        Me.DmsTextBox7.WordWrap = False
        '
        'Label7
        '
        Me.Label7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label7.ImageAlign = Nothing
        Me.Label7.Location = New System.Drawing.Point(23, 176)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(51, 13)
        Me.Label7.TabIndex = 13
        Me.Label7.Text = "Invoice No"
        Me.Label7.TextAlign = Nothing
        '
        'DmsTextBox8
        '
        Me.DmsTextBox8.AIPrompt = ""
        Me.DmsTextBox8.Amc = 7
        Me.DmsTextBox8.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox8.Appearance.Options.UseFont = True
        Me.DmsTextBox8.DmsDataControl = Nothing
        Me.DmsTextBox8.HintText = ""
        Me.DmsTextBox8.IsModified = False
        Me.DmsTextBox8.IsSage = False
        Me.DmsTextBox8.Location = New System.Drawing.Point(127, 208)
        Me.DmsTextBox8.MultiLine = False
        Me.DmsTextBox8.MultiLineSeperator = "ü"
        Me.DmsTextBox8.Name = "DmsTextBox8"
        Me.DmsTextBox8.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox8.Password = False
        Me.DmsTextBox8.ReadOnly = True
        Me.DmsTextBox8.RecordName = "Transaction"
        Me.DmsTextBox8.SelectionStart = 0
        Me.DmsTextBox8.Size = New System.Drawing.Size(88, 24)
        Me.DmsTextBox8.Svmc = 0
        Me.DmsTextBox8.TabIndex = 12
        Me.DmsTextBox8.Type = DorleVo.DmsTextBox.DataType.dmString
        Me.DmsTextBox8.Vmc = 0
        Me.DmsTextBox8.WordWrap = False
        '
        'Label8
        '
        Me.Label8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label8.ImageAlign = Nothing
        Me.Label8.Location = New System.Drawing.Point(23, 208)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(55, 13)
        Me.Label8.TabIndex = 15
        Me.Label8.Text = "Account No"
        Me.Label8.TextAlign = Nothing
        '
        'DmsTextBox9
        '
        Me.DmsTextBox9.AIPrompt = ""
        Me.DmsTextBox9.Amc = 8
        Me.DmsTextBox9.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox9.Appearance.Options.UseFont = True
        Me.DmsTextBox9.DmsDataControl = Nothing
        Me.DmsTextBox9.HintText = ""
        Me.DmsTextBox9.IsModified = False
        Me.DmsTextBox9.IsSage = False
        Me.DmsTextBox9.Location = New System.Drawing.Point(127, 240)
        Me.DmsTextBox9.MultiLine = False
        Me.DmsTextBox9.MultiLineSeperator = "ü"
        Me.DmsTextBox9.Name = "DmsTextBox9"
        Me.DmsTextBox9.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox9.Password = False
        Me.DmsTextBox9.ReadOnly = True
        Me.DmsTextBox9.RecordName = "Transaction"
        Me.DmsTextBox9.SelectionStart = 0
        Me.DmsTextBox9.Size = New System.Drawing.Size(360, 24)
        Me.DmsTextBox9.Svmc = 0
        Me.DmsTextBox9.TabIndex = 13
        Me.DmsTextBox9.Type = DorleVo.DmsTextBox.DataType.dmString
        Me.DmsTextBox9.Vmc = 0
        Me.DmsTextBox9.WordWrap = False
        '
        'Label9
        '
        Me.Label9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label9.ImageAlign = Nothing
        Me.Label9.Location = New System.Drawing.Point(23, 240)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(50, 13)
        Me.Label9.TabIndex = 17
        Me.Label9.Text = "Reference"
        Me.Label9.TextAlign = Nothing
        '
        'DmsTextBox10
        '
        Me.DmsTextBox10.AIPrompt = ""
        Me.DmsTextBox10.Amc = 9
        Me.DmsTextBox10.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox10.Appearance.Options.UseFont = True
        Me.DmsTextBox10.DmsDataControl = Nothing
        Me.DmsTextBox10.HintText = ""
        Me.DmsTextBox10.IsModified = False
        Me.DmsTextBox10.IsSage = False
        Me.DmsTextBox10.Location = New System.Drawing.Point(127, 272)
        Me.DmsTextBox10.MultiLine = False
        Me.DmsTextBox10.MultiLineSeperator = "ü"
        Me.DmsTextBox10.Name = "DmsTextBox10"
        Me.DmsTextBox10.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox10.Password = False
        Me.DmsTextBox10.ReadOnly = True
        Me.DmsTextBox10.RecordName = "Transaction"
        Me.DmsTextBox10.SelectionStart = 0
        Me.DmsTextBox10.Size = New System.Drawing.Size(104, 24)
        Me.DmsTextBox10.Svmc = 0
        Me.DmsTextBox10.TabIndex = 14
        Me.DmsTextBox10.Type = DorleVo.DmsTextBox.DataType.dmString
        Me.DmsTextBox10.Vmc = 0
        Me.DmsTextBox10.WordWrap = False
        '
        'Label10
        '
        Me.Label10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label10.ImageAlign = Nothing
        Me.Label10.Location = New System.Drawing.Point(23, 272)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(40, 13)
        Me.Label10.TabIndex = 19
        Me.Label10.Text = "Staff No"
        Me.Label10.TextAlign = Nothing
        '
        'DmsTextBox11
        '
        Me.DmsTextBox11.AIPrompt = ""
        Me.DmsTextBox11.Amc = 10
        Me.DmsTextBox11.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox11.Appearance.Options.UseFont = True
        Me.DmsTextBox11.DmsDataControl = Nothing
        Me.DmsTextBox11.HintText = ""
        Me.DmsTextBox11.IsModified = False
        Me.DmsTextBox11.IsSage = False
        Me.DmsTextBox11.Location = New System.Drawing.Point(127, 304)
        Me.DmsTextBox11.MultiLine = False
        Me.DmsTextBox11.MultiLineSeperator = "ü"
        Me.DmsTextBox11.Name = "DmsTextBox11"
        Me.DmsTextBox11.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox11.Password = False
        Me.DmsTextBox11.ReadOnly = True
        Me.DmsTextBox11.RecordName = "Transaction"
        Me.DmsTextBox11.SelectionStart = 0
        Me.DmsTextBox11.Size = New System.Drawing.Size(104, 24)
        Me.DmsTextBox11.Svmc = 0
        Me.DmsTextBox11.TabIndex = 15
        Me.DmsTextBox11.Type = DorleVo.DmsTextBox.DataType.dmString
        Me.DmsTextBox11.Vmc = 0
        Me.DmsTextBox11.WordWrap = False
        '
        'Label11
        '
        Me.Label11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label11.ImageAlign = Nothing
        Me.Label11.Location = New System.Drawing.Point(23, 304)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(53, 13)
        Me.Label11.TabIndex = 21
        Me.Label11.Text = "Cheque No"
        Me.Label11.TextAlign = Nothing
        '
        'DmsTextBox12
        '
        Me.DmsTextBox12.AIPrompt = ""
        Me.DmsTextBox12.Amc = 11
        Me.DmsTextBox12.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox12.Appearance.Options.UseFont = True
        Me.DmsTextBox12.DmsDataControl = Nothing
        Me.DmsTextBox12.HintText = ""
        Me.DmsTextBox12.IsModified = False
        Me.DmsTextBox12.IsSage = False
        Me.DmsTextBox12.Location = New System.Drawing.Point(359, 80)
        Me.DmsTextBox12.MultiLine = False
        Me.DmsTextBox12.MultiLineSeperator = "ü"
        Me.DmsTextBox12.Name = "DmsTextBox12"
        Me.DmsTextBox12.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox12.Password = False
        Me.DmsTextBox12.ReadOnly = True
        Me.DmsTextBox12.RecordName = "Transaction"
        Me.DmsTextBox12.SelectionStart = 0
        Me.DmsTextBox12.Size = New System.Drawing.Size(88, 24)
        Me.DmsTextBox12.Svmc = 0
        Me.DmsTextBox12.TabIndex = 4
        Me.DmsTextBox12.Type = DorleVo.DmsTextBox.DataType.dmDate
        Me.DmsTextBox12.Vmc = 0
        Me.DmsTextBox12.WordWrap = False
        '
        'Label12
        '
        Me.Label12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label12.ImageAlign = Nothing
        Me.Label12.Location = New System.Drawing.Point(255, 80)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(77, 13)
        Me.Label12.TabIndex = 23
        Me.Label12.Text = "Processing Date"
        Me.Label12.TextAlign = Nothing
        '
        'DmsTextBox13
        '
        Me.DmsTextBox13.AIPrompt = ""
        Me.DmsTextBox13.Amc = 12
        Me.DmsTextBox13.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox13.Appearance.Options.UseFont = True
        Me.DmsTextBox13.DmsDataControl = Nothing
        Me.DmsTextBox13.HintText = ""
        Me.DmsTextBox13.IsModified = False
        Me.DmsTextBox13.IsSage = False
        Me.DmsTextBox13.Location = New System.Drawing.Point(127, 336)
        Me.DmsTextBox13.MultiLine = False
        Me.DmsTextBox13.MultiLineSeperator = "ü"
        Me.DmsTextBox13.Name = "DmsTextBox13"
        Me.DmsTextBox13.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox13.Password = False
        Me.DmsTextBox13.ReadOnly = True
        Me.DmsTextBox13.RecordName = "Transaction"
        Me.DmsTextBox13.SelectionStart = 0
        Me.DmsTextBox13.Size = New System.Drawing.Size(72, 24)
        Me.DmsTextBox13.Svmc = 0
        Me.DmsTextBox13.TabIndex = 16
        Me.DmsTextBox13.Type = DorleVo.DmsTextBox.DataType.dmString
        Me.DmsTextBox13.Vmc = 0
        Me.DmsTextBox13.WordWrap = False
        '
        'Label13
        '
        Me.Label13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label13.ImageAlign = Nothing
        Me.Label13.Location = New System.Drawing.Point(23, 336)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(103, 13)
        Me.Label13.TabIndex = 25
        Me.Label13.Text = "Cash Book Statement"
        Me.Label13.TextAlign = Nothing
        '
        'DmsTextBox14
        '
        Me.DmsTextBox14.AIPrompt = ""
        Me.DmsTextBox14.Amc = 13
        Me.DmsTextBox14.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox14.Appearance.Options.UseFont = True
        Me.DmsTextBox14.DmsDataControl = Nothing
        Me.DmsTextBox14.HintText = ""
        Me.DmsTextBox14.IsModified = False
        Me.DmsTextBox14.IsSage = False
        Me.DmsTextBox14.Location = New System.Drawing.Point(367, 336)
        Me.DmsTextBox14.MultiLine = False
        Me.DmsTextBox14.MultiLineSeperator = "ü"
        Me.DmsTextBox14.Name = "DmsTextBox14"
        Me.DmsTextBox14.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox14.Password = False
        Me.DmsTextBox14.ReadOnly = True
        Me.DmsTextBox14.RecordName = "Transaction"
        Me.DmsTextBox14.SelectionStart = 0
        Me.DmsTextBox14.Size = New System.Drawing.Size(80, 24)
        Me.DmsTextBox14.Svmc = 0
        Me.DmsTextBox14.TabIndex = 17
        Me.DmsTextBox14.Type = DorleVo.DmsTextBox.DataType.dmDate
        Me.DmsTextBox14.Vmc = 0
        Me.DmsTextBox14.WordWrap = False
        '
        'Label14
        '
        Me.Label14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label14.ImageAlign = Nothing
        Me.Label14.Location = New System.Drawing.Point(263, 336)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(23, 13)
        Me.Label14.TabIndex = 27
        Me.Label14.Text = "Date"
        Me.Label14.TextAlign = Nothing
        '
        'DmsTextBox15
        '
        Me.DmsTextBox15.AIPrompt = ""
        Me.DmsTextBox15.Amc = 17
        Me.DmsTextBox15.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox15.Appearance.Options.UseFont = True
        Me.DmsTextBox15.DmsDataControl = Nothing
        Me.DmsTextBox15.HintText = ""
        Me.DmsTextBox15.IsModified = False
        Me.DmsTextBox15.IsSage = False
        Me.DmsTextBox15.Location = New System.Drawing.Point(543, 112)
        Me.DmsTextBox15.MultiLine = False
        Me.DmsTextBox15.MultiLineSeperator = "ü"
        Me.DmsTextBox15.Name = "DmsTextBox15"
        Me.DmsTextBox15.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox15.Password = False
        Me.DmsTextBox15.ReadOnly = True
        Me.DmsTextBox15.RecordName = "Transaction"
        Me.DmsTextBox15.SelectionStart = 0
        Me.DmsTextBox15.Size = New System.Drawing.Size(72, 24)
        Me.DmsTextBox15.Svmc = 0
        Me.DmsTextBox15.TabIndex = 7
        Me.DmsTextBox15.Type = DorleVo.DmsTextBox.DataType.dmString
        Me.DmsTextBox15.Vmc = 0
        Me.DmsTextBox15.WordWrap = False
        '
        'Label15
        '
        Me.Label15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label15.ImageAlign = Nothing
        Me.Label15.Location = New System.Drawing.Point(439, 112)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(42, 13)
        Me.Label15.TabIndex = 29
        Me.Label15.Text = "Vat Rate"
        Me.Label15.TextAlign = Nothing
        '
        'DmsTextBox16
        '
        Me.DmsTextBox16.AIPrompt = ""
        Me.DmsTextBox16.Amc = 18
        Me.DmsTextBox16.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox16.Appearance.Options.UseFont = True
        Me.DmsTextBox16.DmsDataControl = Nothing
        Me.DmsTextBox16.HintText = ""
        Me.DmsTextBox16.IsModified = False
        Me.DmsTextBox16.IsSage = False
        Me.DmsTextBox16.Location = New System.Drawing.Point(127, 368)
        Me.DmsTextBox16.MultiLine = False
        Me.DmsTextBox16.MultiLineSeperator = "ü"
        Me.DmsTextBox16.Name = "DmsTextBox16"
        Me.DmsTextBox16.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox16.Password = False
        Me.DmsTextBox16.ReadOnly = True
        Me.DmsTextBox16.RecordName = "Transaction"
        Me.DmsTextBox16.SelectionStart = 0
        Me.DmsTextBox16.Size = New System.Drawing.Size(72, 24)
        Me.DmsTextBox16.Svmc = 0
        Me.DmsTextBox16.TabIndex = 18
        Me.DmsTextBox16.Type = DorleVo.DmsTextBox.DataType.dmString
        Me.DmsTextBox16.Vmc = 0
        Me.DmsTextBox16.WordWrap = False
        '
        'Label16
        '
        Me.Label16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label16.ImageAlign = Nothing
        Me.Label16.Location = New System.Drawing.Point(23, 368)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(59, 13)
        Me.Label16.TabIndex = 31
        Me.Label16.Text = "Goods In No"
        Me.Label16.TextAlign = Nothing
        '
        'btnClose
        '
        Me.btnClose.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnClose.Appearance.BorderColor = System.Drawing.Color.SeaGreen
        Me.btnClose.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClose.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnClose.Appearance.Options.UseBackColor = True
        Me.btnClose.Appearance.Options.UseBorderColor = True
        Me.btnClose.Appearance.Options.UseFont = True
        Me.btnClose.Appearance.Options.UseForeColor = True
        Me.btnClose.AppearanceHovered.BackColor = System.Drawing.Color.SeaGreen
        Me.btnClose.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.btnClose.AppearanceHovered.Options.UseBackColor = True
        Me.btnClose.AppearanceHovered.Options.UseForeColor = True
        Me.btnClose.DefaultButton = True
        Me.btnClose.DmsDataControl = Nothing
        Me.btnClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnClose.Location = New System.Drawing.Point(551, 456)
        Me.btnClose.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 23)
        Me.btnClose.TabIndex = 23
        Me.btnClose.Text = "Close"
        Me.btnClose.UseVisualStyleBackColor = False
        '
        'btnCopyGi
        '
        Me.btnCopyGi.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnCopyGi.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCopyGi.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnCopyGi.Appearance.Options.UseBackColor = True
        Me.btnCopyGi.Appearance.Options.UseFont = True
        Me.btnCopyGi.Appearance.Options.UseForeColor = True
        Me.btnCopyGi.DefaultButton = False
        Me.btnCopyGi.DmsDataControl = Nothing
        Me.btnCopyGi.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCopyGi.Location = New System.Drawing.Point(239, 368)
        Me.btnCopyGi.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnCopyGi.Name = "btnCopyGi"
        Me.btnCopyGi.Size = New System.Drawing.Size(75, 23)
        Me.btnCopyGi.TabIndex = 19
        Me.btnCopyGi.Text = "Copy"
        Me.btnCopyGi.UseVisualStyleBackColor = False
        '
        'btnCopyInvoice
        '
        Me.btnCopyInvoice.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnCopyInvoice.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCopyInvoice.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnCopyInvoice.Appearance.Options.UseBackColor = True
        Me.btnCopyInvoice.Appearance.Options.UseFont = True
        Me.btnCopyInvoice.Appearance.Options.UseForeColor = True
        Me.btnCopyInvoice.DefaultButton = False
        Me.btnCopyInvoice.DmsDataControl = Nothing
        Me.btnCopyInvoice.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCopyInvoice.Location = New System.Drawing.Point(239, 176)
        Me.btnCopyInvoice.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnCopyInvoice.Name = "btnCopyInvoice"
        Me.btnCopyInvoice.Size = New System.Drawing.Size(75, 23)
        Me.btnCopyInvoice.TabIndex = 11
        Me.btnCopyInvoice.Text = "Copy"
        Me.btnCopyInvoice.UseVisualStyleBackColor = False
        '
        'btnCopyBatch
        '
        Me.btnCopyBatch.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnCopyBatch.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCopyBatch.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnCopyBatch.Appearance.Options.UseBackColor = True
        Me.btnCopyBatch.Appearance.Options.UseFont = True
        Me.btnCopyBatch.Appearance.Options.UseForeColor = True
        Me.btnCopyBatch.DefaultButton = False
        Me.btnCopyBatch.DmsDataControl = Nothing
        Me.btnCopyBatch.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCopyBatch.Location = New System.Drawing.Point(239, 144)
        Me.btnCopyBatch.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnCopyBatch.Name = "btnCopyBatch"
        Me.btnCopyBatch.Size = New System.Drawing.Size(75, 23)
        Me.btnCopyBatch.TabIndex = 9
        Me.btnCopyBatch.Text = "Copy"
        Me.btnCopyBatch.UseVisualStyleBackColor = False
        '
        'DmsTextBox17
        '
        Me.DmsTextBox17.AIPrompt = ""
        Me.DmsTextBox17.Amc = 16
        Me.DmsTextBox17.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox17.Appearance.Options.UseFont = True
        Me.DmsTextBox17.DmsDataControl = Nothing
        Me.DmsTextBox17.HintText = ""
        Me.DmsTextBox17.IsModified = False
        Me.DmsTextBox17.IsSage = False
        Me.DmsTextBox17.Location = New System.Drawing.Point(127, 400)
        Me.DmsTextBox17.MultiLine = False
        Me.DmsTextBox17.MultiLineSeperator = "ü"
        Me.DmsTextBox17.Name = "DmsTextBox17"
        Me.DmsTextBox17.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox17.Password = False
        Me.DmsTextBox17.ReadOnly = True
        Me.DmsTextBox17.RecordName = "Transaction"
        Me.DmsTextBox17.SelectionStart = 0
        Me.DmsTextBox17.Size = New System.Drawing.Size(72, 24)
        Me.DmsTextBox17.Svmc = 0
        Me.DmsTextBox17.TabIndex = 20
        Me.DmsTextBox17.Type = DorleVo.DmsTextBox.DataType.dmString
        Me.DmsTextBox17.Vmc = 0
        Me.DmsTextBox17.WordWrap = False
        '
        'Label17
        '
        Me.Label17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label17.ImageAlign = Nothing
        Me.Label17.Location = New System.Drawing.Point(23, 400)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(42, 13)
        Me.Label17.TabIndex = 37
        Me.Label17.Text = "Stock No"
        Me.Label17.TextAlign = Nothing
        '
        'DmsTextBox18
        '
        Me.DmsTextBox18.AIPrompt = ""
        Me.DmsTextBox18.Amc = 19
        Me.DmsTextBox18.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox18.Appearance.Options.UseFont = True
        Me.DmsTextBox18.DmsDataControl = Nothing
        Me.DmsTextBox18.HintText = ""
        Me.DmsTextBox18.IsModified = False
        Me.DmsTextBox18.IsSage = False
        Me.DmsTextBox18.Location = New System.Drawing.Point(127, 432)
        Me.DmsTextBox18.MultiLine = False
        Me.DmsTextBox18.MultiLineSeperator = "ü"
        Me.DmsTextBox18.Name = "DmsTextBox18"
        Me.DmsTextBox18.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox18.Password = False
        Me.DmsTextBox18.ReadOnly = True
        Me.DmsTextBox18.RecordName = "Transaction"
        Me.DmsTextBox18.SelectionStart = 0
        Me.DmsTextBox18.Size = New System.Drawing.Size(72, 24)
        Me.DmsTextBox18.Svmc = 0
        Me.DmsTextBox18.TabIndex = 21
        Me.DmsTextBox18.Type = DorleVo.DmsTextBox.DataType.dmString
        Me.DmsTextBox18.Vmc = 0
        Me.DmsTextBox18.WordWrap = False
        '
        'Label18
        '
        Me.Label18.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label18.ImageAlign = Nothing
        Me.Label18.Location = New System.Drawing.Point(23, 432)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(33, 13)
        Me.Label18.TabIndex = 39
        Me.Label18.Text = "Job No"
        Me.Label18.TextAlign = Nothing
        '
        'DmsTextBox19
        '
        Me.DmsTextBox19.AIPrompt = ""
        Me.DmsTextBox19.Amc = 21
        Me.DmsTextBox19.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox19.Appearance.Options.UseFont = True
        Me.DmsTextBox19.DmsDataControl = Nothing
        Me.DmsTextBox19.HintText = ""
        Me.DmsTextBox19.IsModified = False
        Me.DmsTextBox19.IsSage = False
        Me.DmsTextBox19.Location = New System.Drawing.Point(127, 464)
        Me.DmsTextBox19.MultiLine = False
        Me.DmsTextBox19.MultiLineSeperator = "ü"
        Me.DmsTextBox19.Name = "DmsTextBox19"
        Me.DmsTextBox19.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox19.Password = False
        Me.DmsTextBox19.ReadOnly = True
        Me.DmsTextBox19.RecordName = "Transaction"
        Me.DmsTextBox19.SelectionStart = 0
        Me.DmsTextBox19.Size = New System.Drawing.Size(72, 24)
        Me.DmsTextBox19.Svmc = 0
        Me.DmsTextBox19.TabIndex = 22
        Me.DmsTextBox19.Type = DorleVo.DmsTextBox.DataType.dmString
        Me.DmsTextBox19.Vmc = 0
        Me.DmsTextBox19.WordWrap = False
        '
        'Label19
        '
        Me.Label19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label19.ImageAlign = Nothing
        Me.Label19.Location = New System.Drawing.Point(23, 464)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(51, 13)
        Me.Label19.TabIndex = 41
        Me.Label19.Text = "Linked Ref"
        Me.Label19.TextAlign = Nothing
        '
        'frmNominalTransactionView
        '
        Me.AcceptButton = Me.btnClose
        Me.Appearance.BackColor = System.Drawing.Color.AliceBlue
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(674, 534)
        Me.Controls.Add(Me.DmsTextBox19)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.DmsTextBox18)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.DmsTextBox17)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.btnCopyBatch)
        Me.Controls.Add(Me.btnCopyInvoice)
        Me.Controls.Add(Me.btnCopyGi)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.DmsTextBox16)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.DmsTextBox15)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.DmsTextBox14)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.DmsTextBox13)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.DmsTextBox12)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.DmsTextBox11)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.DmsTextBox10)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.DmsTextBox9)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.DmsTextBox8)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.DmsTextBox7)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.DmsTextBox6)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.DmsTextBox5)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.DmsTextBox4)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.DmsTextBox3)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.DmsTextBox2)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.DmsTextBox1)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.IconOptions.Icon = CType(resources.GetObject("frmNominalTransactionView.IconOptions.Icon"), System.Drawing.Icon)
        Me.IconOptions.SvgImage = CType(resources.GetObject("frmNominalTransactionView.IconOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "frmNominalTransactionView"
        Me.Text = "View Nominal Transaction [BR: 0 CO: ]"
        Me.Controls.SetChildIndex(Me.Label1, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox1, 0)
        Me.Controls.SetChildIndex(Me.Label2, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox2, 0)
        Me.Controls.SetChildIndex(Me.Label3, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox3, 0)
        Me.Controls.SetChildIndex(Me.Label4, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox4, 0)
        Me.Controls.SetChildIndex(Me.Label5, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox5, 0)
        Me.Controls.SetChildIndex(Me.Label6, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox6, 0)
        Me.Controls.SetChildIndex(Me.Label7, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox7, 0)
        Me.Controls.SetChildIndex(Me.Label8, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox8, 0)
        Me.Controls.SetChildIndex(Me.Label9, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox9, 0)
        Me.Controls.SetChildIndex(Me.Label10, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox10, 0)
        Me.Controls.SetChildIndex(Me.Label11, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox11, 0)
        Me.Controls.SetChildIndex(Me.Label12, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox12, 0)
        Me.Controls.SetChildIndex(Me.Label13, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox13, 0)
        Me.Controls.SetChildIndex(Me.Label14, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox14, 0)
        Me.Controls.SetChildIndex(Me.Label15, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox15, 0)
        Me.Controls.SetChildIndex(Me.Label16, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox16, 0)
        Me.Controls.SetChildIndex(Me.btnClose, 0)
        Me.Controls.SetChildIndex(Me.btnCopyGi, 0)
        Me.Controls.SetChildIndex(Me.btnCopyInvoice, 0)
        Me.Controls.SetChildIndex(Me.btnCopyBatch, 0)
        Me.Controls.SetChildIndex(Me.Label17, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox17, 0)
        Me.Controls.SetChildIndex(Me.Label18, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox18, 0)
        Me.Controls.SetChildIndex(Me.Label19, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox19, 0)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
