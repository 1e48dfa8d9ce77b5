<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPostSettlementCheque
    Inherits TalvoTia.frmDmsBase

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents Label1 As DorleVo.DmsLabel
    Friend WithEvents Label2 As DorleVo.DmsLabel
    Friend WithEvents Label3 As DorleVo.DmsLabel
    Friend WithEvents Label4 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox5 As DorleVo.DmsTextBox
    Friend WithEvents Label5 As DorleVo.DmsLabel
    Friend WithEvents Label7 As DorleVo.DmsLabel
    Friend WithEvents Label8 As DorleVo.DmsLabel
    Friend WithEvents DmsLookup1 As DorleVo.DmsLookup
    Friend WithEvents DmsTextBox8 As DorleVo.DmsTextBox
    Friend WithEvents Label9 As DorleVo.DmsLabel
    Friend WithEvents txtPxRegNo As DorleVo.DmsTextBox
    Friend WithEvents txtPxMake As DorleVo.DmsTextBox
    Friend WithEvents txtCustomer As DorleVo.DmsTextBox
    Friend WithEvents txtFinanceCo As DorleVo.DmsTextBox
    Friend WithEvents txtPxSettlementAgreementNo As DorleVo.DmsTextBox
    Friend WithEvents btnCancel As DorleVo.DmsButton
    Friend WithEvents txtPxModel As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox1 As DorleVo.DmsTextBox
    Friend WithEvents Label6 As DorleVo.DmsLabel
    Friend WithEvents btnPost As DorleVo.DmsButton
    Friend WithEvents txtBankAccount As DorleVo.DmsLookup
    Friend WithEvents bankLabel As DorleVo.DmsLabel

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPostSettlementCheque))
        Me.Label1 = New DorleVo.DmsLabel()
        Me.txtPxRegNo = New DorleVo.DmsTextBox()
        Me.txtPxMake = New DorleVo.DmsTextBox()
        Me.Label2 = New DorleVo.DmsLabel()
        Me.txtCustomer = New DorleVo.DmsTextBox()
        Me.Label3 = New DorleVo.DmsLabel()
        Me.txtFinanceCo = New DorleVo.DmsTextBox()
        Me.Label4 = New DorleVo.DmsLabel()
        Me.DmsTextBox5 = New DorleVo.DmsTextBox()
        Me.Label5 = New DorleVo.DmsLabel()
        Me.txtPxSettlementAgreementNo = New DorleVo.DmsTextBox()
        Me.Label7 = New DorleVo.DmsLabel()
        Me.Label8 = New DorleVo.DmsLabel()
        Me.DmsLookup1 = New DorleVo.DmsLookup()
        Me.DmsTextBox8 = New DorleVo.DmsTextBox()
        Me.Label9 = New DorleVo.DmsLabel()
        Me.btnPost = New DorleVo.DmsButton()
        Me.btnCancel = New DorleVo.DmsButton()
        Me.txtPxModel = New DorleVo.DmsTextBox()
        Me.DmsTextBox1 = New DorleVo.DmsTextBox()
        Me.Label6 = New DorleVo.DmsLabel()
        Me.txtBankAccount = New DorleVo.DmsLookup()
        Me.bankLabel = New DorleVo.DmsLabel()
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
        Me.Label1.Location = New System.Drawing.Point(16, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(35, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Reg No"
        Me.Label1.TextAlign = Nothing
        '
        'txtPxRegNo
        '
        Me.txtPxRegNo.AIPrompt = ""
        Me.txtPxRegNo.Amc = 83
        Me.txtPxRegNo.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPxRegNo.Appearance.Options.UseFont = True
        Me.txtPxRegNo.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtPxRegNo.DmsDataControl = Nothing
        Me.txtPxRegNo.Enabled = False
        Me.txtPxRegNo.HintText = ""
        Me.txtPxRegNo.IsModified = False
        Me.txtPxRegNo.IsSage = False
        Me.txtPxRegNo.Location = New System.Drawing.Point(120, 24)
        Me.txtPxRegNo.MultiLine = False
        Me.txtPxRegNo.MultiLineSeperator = "ü"
        Me.txtPxRegNo.Name = "txtPxRegNo"
        Me.txtPxRegNo.Password = False
        Me.txtPxRegNo.ReadOnly = False
        Me.txtPxRegNo.RecordName = "Vehicle"
        Me.txtPxRegNo.SelectionStart = 0
        Me.txtPxRegNo.Size = New System.Drawing.Size(120, 24)
        Me.txtPxRegNo.Svmc = 0
        Me.txtPxRegNo.TabIndex = 1
        Me.txtPxRegNo.Type = DorleVo.DmsTextBox.DataType.StringType
        Me.txtPxRegNo.Vmc = 1
        Me.txtPxRegNo.WordWrap = False
        '
        'txtPxMake
        '
        Me.txtPxMake.AIPrompt = ""
        Me.txtPxMake.Amc = 81
        Me.txtPxMake.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPxMake.Appearance.Options.UseFont = True
        Me.txtPxMake.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtPxMake.DmsDataControl = Nothing
        Me.txtPxMake.Enabled = False
        Me.txtPxMake.HintText = ""
        Me.txtPxMake.IsModified = False
        Me.txtPxMake.IsSage = False
        Me.txtPxMake.Location = New System.Drawing.Point(120, 56)
        Me.txtPxMake.MultiLine = False
        Me.txtPxMake.MultiLineSeperator = "ü"
        Me.txtPxMake.Name = "txtPxMake"
        Me.txtPxMake.Password = False
        Me.txtPxMake.ReadOnly = False
        Me.txtPxMake.RecordName = "Vehicle"
        Me.txtPxMake.SelectionStart = 0
        Me.txtPxMake.Size = New System.Drawing.Size(104, 24)
        Me.txtPxMake.Svmc = 0
        Me.txtPxMake.TabIndex = 2
        Me.txtPxMake.Type = DorleVo.DmsTextBox.DataType.StringType
        Me.txtPxMake.Vmc = 1
        Me.txtPxMake.WordWrap = False
        '
        'Label2
        '
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label2.ImageAlign = Nothing
        Me.Label2.Location = New System.Drawing.Point(16, 56)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(57, 13)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Make/Model"
        Me.Label2.TextAlign = Nothing
        '
        'txtCustomer
        '
        Me.txtCustomer.AIPrompt = ""
        Me.txtCustomer.Amc = 19
        Me.txtCustomer.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCustomer.Appearance.Options.UseFont = True
        Me.txtCustomer.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtCustomer.DmsDataControl = Nothing
        Me.txtCustomer.Enabled = False
        Me.txtCustomer.HintText = ""
        Me.txtCustomer.IsModified = False
        Me.txtCustomer.IsSage = False
        Me.txtCustomer.Location = New System.Drawing.Point(120, 88)
        Me.txtCustomer.MultiLine = False
        Me.txtCustomer.MultiLineSeperator = "ü"
        Me.txtCustomer.Name = "txtCustomer"
        Me.txtCustomer.Password = False
        Me.txtCustomer.ReadOnly = False
        Me.txtCustomer.RecordName = "Vehicle"
        Me.txtCustomer.SelectionStart = 0
        Me.txtCustomer.Size = New System.Drawing.Size(256, 24)
        Me.txtCustomer.Svmc = 0
        Me.txtCustomer.TabIndex = 4
        Me.txtCustomer.Type = DorleVo.DmsTextBox.DataType.StringType
        Me.txtCustomer.Vmc = 0
        Me.txtCustomer.WordWrap = False
        '
        'Label3
        '
        Me.Label3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label3.ImageAlign = Nothing
        Me.Label3.Location = New System.Drawing.Point(16, 88)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(46, 13)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Customer"
        Me.Label3.TextAlign = Nothing
        '
        'txtFinanceCo
        '
        Me.txtFinanceCo.AIPrompt = ""
        Me.txtFinanceCo.Amc = 87
        Me.txtFinanceCo.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFinanceCo.Appearance.Options.UseFont = True
        Me.txtFinanceCo.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtFinanceCo.DmsDataControl = Nothing
        Me.txtFinanceCo.Enabled = False
        Me.txtFinanceCo.HintText = ""
        Me.txtFinanceCo.IsModified = False
        Me.txtFinanceCo.IsSage = False
        Me.txtFinanceCo.Location = New System.Drawing.Point(120, 120)
        Me.txtFinanceCo.MultiLine = False
        Me.txtFinanceCo.MultiLineSeperator = "ü"
        Me.txtFinanceCo.Name = "txtFinanceCo"
        Me.txtFinanceCo.Password = False
        Me.txtFinanceCo.ReadOnly = False
        Me.txtFinanceCo.RecordName = "Vehicle"
        Me.txtFinanceCo.SelectionStart = 0
        Me.txtFinanceCo.Size = New System.Drawing.Size(256, 24)
        Me.txtFinanceCo.Svmc = 0
        Me.txtFinanceCo.TabIndex = 5
        Me.txtFinanceCo.Type = DorleVo.DmsTextBox.DataType.StringType
        Me.txtFinanceCo.Vmc = 1
        Me.txtFinanceCo.WordWrap = False
        '
        'Label4
        '
        Me.Label4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label4.ImageAlign = Nothing
        Me.Label4.Location = New System.Drawing.Point(16, 120)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(85, 13)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "Finance Company"
        Me.Label4.TextAlign = Nothing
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
        Me.DmsTextBox5.Location = New System.Drawing.Point(120, 184)
        Me.DmsTextBox5.MultiLine = False
        Me.DmsTextBox5.MultiLineSeperator = "ü"
        Me.DmsTextBox5.Name = "DmsTextBox5"
        Me.DmsTextBox5.Password = False
        Me.DmsTextBox5.ReadOnly = True
        Me.DmsTextBox5.RecordName = "Data"
        Me.DmsTextBox5.SelectionStart = 0
        Me.DmsTextBox5.Size = New System.Drawing.Size(88, 24)
        Me.DmsTextBox5.Svmc = 0
        Me.DmsTextBox5.TabIndex = 7
        Me.DmsTextBox5.Type = DorleVo.DmsTextBox.DataType.DecimalType
        Me.DmsTextBox5.Vmc = 0
        Me.DmsTextBox5.WordWrap = False
        '
        'Label5
        '
        Me.Label5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label5.ImageAlign = Nothing
        Me.Label5.Location = New System.Drawing.Point(16, 184)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(71, 13)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "Amount to Pay"
        Me.Label5.TextAlign = Nothing
        '
        'txtPxSettlementAgreementNo
        '
        Me.txtPxSettlementAgreementNo.AIPrompt = ""
        Me.txtPxSettlementAgreementNo.Amc = 90
        Me.txtPxSettlementAgreementNo.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPxSettlementAgreementNo.Appearance.Options.UseFont = True
        Me.txtPxSettlementAgreementNo.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtPxSettlementAgreementNo.DmsDataControl = Nothing
        Me.txtPxSettlementAgreementNo.HintText = ""
        Me.txtPxSettlementAgreementNo.IsModified = False
        Me.txtPxSettlementAgreementNo.IsSage = False
        Me.txtPxSettlementAgreementNo.Location = New System.Drawing.Point(120, 152)
        Me.txtPxSettlementAgreementNo.MultiLine = False
        Me.txtPxSettlementAgreementNo.MultiLineSeperator = "ü"
        Me.txtPxSettlementAgreementNo.Name = "txtPxSettlementAgreementNo"
        Me.txtPxSettlementAgreementNo.Password = False
        Me.txtPxSettlementAgreementNo.ReadOnly = False
        Me.txtPxSettlementAgreementNo.RecordName = "Vehicle"
        Me.txtPxSettlementAgreementNo.SelectionStart = 0
        Me.txtPxSettlementAgreementNo.Size = New System.Drawing.Size(272, 24)
        Me.txtPxSettlementAgreementNo.Svmc = 0
        Me.txtPxSettlementAgreementNo.TabIndex = 6
        Me.txtPxSettlementAgreementNo.Type = DorleVo.DmsTextBox.DataType.StringType
        Me.txtPxSettlementAgreementNo.Vmc = 1
        Me.txtPxSettlementAgreementNo.WordWrap = False
        '
        'Label7
        '
        Me.Label7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label7.ImageAlign = Nothing
        Me.Label7.Location = New System.Drawing.Point(16, 152)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(69, 13)
        Me.Label7.TabIndex = 13
        Me.Label7.Text = "Agreement No"
        Me.Label7.TextAlign = Nothing
        '
        'Label8
        '
        Me.Label8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label8.ImageAlign = Nothing
        Me.Label8.Location = New System.Drawing.Point(16, 216)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(81, 13)
        Me.Label8.TabIndex = 15
        Me.Label8.Text = "Payment Method"
        Me.Label8.TextAlign = Nothing
        '
        'DmsLookup1
        '
        Me.DmsLookup1.AllowCreate = False
        Me.DmsLookup1.Amc = 5
        Me.DmsLookup1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup1.Appearance.Options.UseFont = True
        Me.DmsLookup1.CacheResults = False
        Me.DmsLookup1.DefaultValue = "0"
        Me.DmsLookup1.Description = New String() {"Cheque", "Contra"}
        Me.DmsLookup1.DmsDataControl = Nothing
        Me.DmsLookup1.DmsRecordName = "Data"
        Me.DmsLookup1.IsCompany = False
        Me.DmsLookup1.Location = New System.Drawing.Point(120, 216)
        Me.DmsLookup1.LookupAmc = "0"
        Me.DmsLookup1.LookupData = ""
        Me.DmsLookup1.LookupFileName = "PROFILE.TABLES"
        Me.DmsLookup1.LookupItemName = Nothing
        Me.DmsLookup1.Name = "DmsLookup1"
        Me.DmsLookup1.Size = New System.Drawing.Size(192, 24)
        Me.DmsLookup1.Svmc = 0
        Me.DmsLookup1.TabIndex = 8
        Me.DmsLookup1.Value = New String() {"0", "1"}
        Me.DmsLookup1.Vmc = 0
        '
        'DmsTextBox8
        '
        Me.DmsTextBox8.AIPrompt = ""
        Me.DmsTextBox8.Amc = 6
        Me.DmsTextBox8.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox8.Appearance.Options.UseFont = True
        Me.DmsTextBox8.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox8.DmsDataControl = Nothing
        Me.DmsTextBox8.HintText = ""
        Me.DmsTextBox8.IsModified = False
        Me.DmsTextBox8.IsSage = False
        Me.DmsTextBox8.Location = New System.Drawing.Point(120, 280)
        Me.DmsTextBox8.MultiLine = False
        Me.DmsTextBox8.MultiLineSeperator = "ü"
        Me.DmsTextBox8.Name = "DmsTextBox8"
        Me.DmsTextBox8.Password = False
        Me.DmsTextBox8.ReadOnly = False
        Me.DmsTextBox8.RecordName = "Data"
        Me.DmsTextBox8.SelectionStart = 0
        Me.DmsTextBox8.Size = New System.Drawing.Size(112, 24)
        Me.DmsTextBox8.Svmc = 0
        Me.DmsTextBox8.TabIndex = 10
        Me.DmsTextBox8.Type = DorleVo.DmsTextBox.DataType.StringType
        Me.DmsTextBox8.Vmc = 0
        Me.DmsTextBox8.WordWrap = False
        '
        'Label9
        '
        Me.Label9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label9.ImageAlign = Nothing
        Me.Label9.Location = New System.Drawing.Point(16, 280)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(53, 13)
        Me.Label9.TabIndex = 17
        Me.Label9.Text = "Cheque No"
        Me.Label9.TextAlign = Nothing
        '
        'btnPost
        '
        Me.btnPost.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnPost.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPost.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnPost.Appearance.Options.UseBackColor = True
        Me.btnPost.Appearance.Options.UseFont = True
        Me.btnPost.Appearance.Options.UseForeColor = True
        Me.btnPost.DefaultButton = False
        Me.btnPost.DmsDataControl = Nothing
        Me.btnPost.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPost.Location = New System.Drawing.Point(345, 376)
        Me.btnPost.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnPost.Name = "btnPost"
        Me.btnPost.Size = New System.Drawing.Size(75, 23)
        Me.btnPost.TabIndex = 11
        Me.btnPost.Text = "Post"
        Me.btnPost.UseVisualStyleBackColor = False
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
        Me.btnCancel.DmsDataControl = Nothing
        Me.btnCancel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCancel.Location = New System.Drawing.Point(257, 376)
        Me.btnCancel.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 12
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'txtPxModel
        '
        Me.txtPxModel.AIPrompt = ""
        Me.txtPxModel.Amc = 82
        Me.txtPxModel.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPxModel.Appearance.Options.UseFont = True
        Me.txtPxModel.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtPxModel.DmsDataControl = Nothing
        Me.txtPxModel.Enabled = False
        Me.txtPxModel.HintText = ""
        Me.txtPxModel.IsModified = False
        Me.txtPxModel.IsSage = False
        Me.txtPxModel.Location = New System.Drawing.Point(224, 56)
        Me.txtPxModel.MultiLine = False
        Me.txtPxModel.MultiLineSeperator = "ü"
        Me.txtPxModel.Name = "txtPxModel"
        Me.txtPxModel.Password = False
        Me.txtPxModel.ReadOnly = False
        Me.txtPxModel.RecordName = "Vehicle"
        Me.txtPxModel.SelectionStart = 0
        Me.txtPxModel.Size = New System.Drawing.Size(184, 24)
        Me.txtPxModel.Svmc = 0
        Me.txtPxModel.TabIndex = 3
        Me.txtPxModel.Type = DorleVo.DmsTextBox.DataType.StringType
        Me.txtPxModel.Vmc = 1
        Me.txtPxModel.WordWrap = False
        '
        'DmsTextBox1
        '
        Me.DmsTextBox1.AIPrompt = ""
        Me.DmsTextBox1.Amc = 3
        Me.DmsTextBox1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox1.Appearance.Options.UseFont = True
        Me.DmsTextBox1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox1.DmsDataControl = Nothing
        Me.DmsTextBox1.HintText = ""
        Me.DmsTextBox1.IsModified = False
        Me.DmsTextBox1.IsSage = False
        Me.DmsTextBox1.Location = New System.Drawing.Point(120, 248)
        Me.DmsTextBox1.MultiLine = False
        Me.DmsTextBox1.MultiLineSeperator = "ü"
        Me.DmsTextBox1.Name = "DmsTextBox1"
        Me.DmsTextBox1.Password = False
        Me.DmsTextBox1.ReadOnly = False
        Me.DmsTextBox1.RecordName = "Data"
        Me.DmsTextBox1.SelectionStart = 0
        Me.DmsTextBox1.Size = New System.Drawing.Size(128, 24)
        Me.DmsTextBox1.Svmc = 0
        Me.DmsTextBox1.TabIndex = 9
        Me.DmsTextBox1.Type = DorleVo.DmsTextBox.DataType.DateType
        Me.DmsTextBox1.Vmc = 0
        Me.DmsTextBox1.WordWrap = False
        '
        'Label6
        '
        Me.Label6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label6.ImageAlign = Nothing
        Me.Label6.Location = New System.Drawing.Point(16, 248)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(68, 13)
        Me.Label6.TabIndex = 22
        Me.Label6.Text = "Payment Date"
        Me.Label6.TextAlign = Nothing
        '
        'txtBankAccount
        '
        Me.txtBankAccount.AllowCreate = False
        Me.txtBankAccount.Amc = 10
        Me.txtBankAccount.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBankAccount.Appearance.Options.UseFont = True
        Me.txtBankAccount.CacheResults = True
        Me.txtBankAccount.DefaultValue = ""
        Me.txtBankAccount.Description = Nothing
        Me.txtBankAccount.DmsDataControl = Nothing
        Me.txtBankAccount.DmsRecordName = "Data"
        Me.txtBankAccount.IsCompany = False
        Me.txtBankAccount.Location = New System.Drawing.Point(120, 310)
        Me.txtBankAccount.LookupAmc = "2"
        Me.txtBankAccount.LookupData = ""
        Me.txtBankAccount.LookupFileName = "PARAMETERS"
        Me.txtBankAccount.LookupItemName = Nothing
        Me.txtBankAccount.Name = "txtBankAccount"
        Me.txtBankAccount.Size = New System.Drawing.Size(272, 24)
        Me.txtBankAccount.Svmc = 0
        Me.txtBankAccount.TabIndex = 23
        Me.txtBankAccount.Value = Nothing
        Me.txtBankAccount.Vmc = 0
        '
        'bankLabel
        '
        Me.bankLabel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bankLabel.ImageAlign = Nothing
        Me.bankLabel.Location = New System.Drawing.Point(16, 310)
        Me.bankLabel.Name = "bankLabel"
        Me.bankLabel.Size = New System.Drawing.Size(65, 13)
        Me.bankLabel.TabIndex = 24
        Me.bankLabel.Text = "Bank Account"
        Me.bankLabel.TextAlign = Nothing
        '
        'frmPostSettlementCheque
        '
        Me.Appearance.BackColor = System.Drawing.Color.AliceBlue
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(442, 422)
        Me.Controls.Add(Me.bankLabel)
        Me.Controls.Add(Me.txtBankAccount)
        Me.Controls.Add(Me.DmsTextBox1)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.txtPxModel)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnPost)
        Me.Controls.Add(Me.DmsTextBox8)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.DmsLookup1)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.txtPxSettlementAgreementNo)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.DmsTextBox5)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.txtFinanceCo)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txtCustomer)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtPxMake)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtPxRegNo)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.IconOptions.Icon = CType(resources.GetObject("frmPostSettlementCheque.IconOptions.Icon"), System.Drawing.Icon)
        Me.IconOptions.SvgImage = CType(resources.GetObject("frmPostSettlementCheque.IconOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "frmPostSettlementCheque"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Post Settlement [BR: 0 CO: ]"
        Me.Controls.SetChildIndex(Me.Label1, 0)
        Me.Controls.SetChildIndex(Me.txtPxRegNo, 0)
        Me.Controls.SetChildIndex(Me.Label2, 0)
        Me.Controls.SetChildIndex(Me.txtPxMake, 0)
        Me.Controls.SetChildIndex(Me.Label3, 0)
        Me.Controls.SetChildIndex(Me.txtCustomer, 0)
        Me.Controls.SetChildIndex(Me.Label4, 0)
        Me.Controls.SetChildIndex(Me.txtFinanceCo, 0)
        Me.Controls.SetChildIndex(Me.Label5, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox5, 0)
        Me.Controls.SetChildIndex(Me.Label7, 0)
        Me.Controls.SetChildIndex(Me.txtPxSettlementAgreementNo, 0)
        Me.Controls.SetChildIndex(Me.Label8, 0)
        Me.Controls.SetChildIndex(Me.DmsLookup1, 0)
        Me.Controls.SetChildIndex(Me.Label9, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox8, 0)
        Me.Controls.SetChildIndex(Me.btnPost, 0)
        Me.Controls.SetChildIndex(Me.btnCancel, 0)
        Me.Controls.SetChildIndex(Me.txtPxModel, 0)
        Me.Controls.SetChildIndex(Me.Label6, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox1, 0)
        Me.Controls.SetChildIndex(Me.txtBankAccount, 0)
        Me.Controls.SetChildIndex(Me.bankLabel, 0)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
