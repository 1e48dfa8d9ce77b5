Partial Class frmAssetSalesInvoice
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

    Friend WithEvents Label1 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox1 As DorleVo.DmsTextBox
    Friend WithEvents Label2 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox2 As DorleVo.DmsTextBox
    Friend WithEvents txtFinNoOfPayments As DorleVo.DmsTextBox
    Friend WithEvents Label54 As DorleVo.DmsLabel
    Friend WithEvents txtFinalPayment As DorleVo.DmsTextBox
    Friend WithEvents txtFinMonthlyPayment As DorleVo.DmsTextBox
    Friend WithEvents txtFinIniitlaPayment As DorleVo.DmsTextBox
    Friend WithEvents Label45 As DorleVo.DmsLabel
    Friend WithEvents Label51 As DorleVo.DmsLabel
    Friend WithEvents Label53 As DorleVo.DmsLabel
    Friend WithEvents Label3 As DorleVo.DmsLabel
    Friend WithEvents DmsAccountList1 As DorleVo.DmsAccountList
    Friend WithEvents DmsAccountList2 As DorleVo.DmsAccountList
    Friend WithEvents Label4 As DorleVo.DmsLabel
    Friend WithEvents btnInvoice As DorleVo.DmsButton
    Friend WithEvents DmsTextBox3 As DorleVo.DmsTextBox
    Friend WithEvents Label5 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox4 As DorleVo.DmsTextBox
    Friend WithEvents Label6 As DorleVo.DmsLabel
    Friend WithEvents DmsCheckBox1 As DorleVo.DmsCheckBox
    Friend WithEvents DmsCheckBox2 As DorleVo.DmsCheckBox

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAssetSalesInvoice))
        Me.Label1 = New DorleVo.DmsLabel()
        Me.DmsTextBox1 = New DorleVo.DmsTextBox()
        Me.Label2 = New DorleVo.DmsLabel()
        Me.DmsTextBox2 = New DorleVo.DmsTextBox()
        Me.txtFinNoOfPayments = New DorleVo.DmsTextBox()
        Me.Label54 = New DorleVo.DmsLabel()
        Me.txtFinalPayment = New DorleVo.DmsTextBox()
        Me.txtFinMonthlyPayment = New DorleVo.DmsTextBox()
        Me.txtFinIniitlaPayment = New DorleVo.DmsTextBox()
        Me.Label45 = New DorleVo.DmsLabel()
        Me.Label51 = New DorleVo.DmsLabel()
        Me.Label53 = New DorleVo.DmsLabel()
        Me.Label3 = New DorleVo.DmsLabel()
        Me.DmsAccountList1 = New DorleVo.DmsAccountList()
        Me.DmsAccountList2 = New DorleVo.DmsAccountList()
        Me.Label4 = New DorleVo.DmsLabel()
        Me.btnInvoice = New DorleVo.DmsButton()
        Me.DmsTextBox3 = New DorleVo.DmsTextBox()
        Me.Label5 = New DorleVo.DmsLabel()
        Me.DmsTextBox4 = New DorleVo.DmsTextBox()
        Me.Label6 = New DorleVo.DmsLabel()
        Me.DmsCheckBox1 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox2 = New DorleVo.DmsCheckBox()
        CType(Me.DmsCheckBox1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(24, 345)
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
        Me.Label1.Location = New System.Drawing.Point(16, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(43, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Asset No"
        Me.Label1.TextAlign = Nothing
        '
        'DmsTextBox1
        '
        Me.DmsTextBox1.Amc = 1
        Me.DmsTextBox1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox1.Appearance.Options.UseFont = True
        Me.DmsTextBox1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox1.DmsDataControl = Nothing
        Me.DmsTextBox1.Enabled = False
        Me.DmsTextBox1.IsModified = False
        Me.DmsTextBox1.IsSage = False
        Me.DmsTextBox1.Location = New System.Drawing.Point(167, 16)
        Me.DmsTextBox1.MultiLine = False
        Me.DmsTextBox1.MultiLineSeperator = "ü"
        Me.DmsTextBox1.Name = "DmsTextBox1"
        Me.DmsTextBox1.Password = False
        Me.DmsTextBox1.RecordName = "Invoice"
        Me.DmsTextBox1.SelectionStart = 0
        Me.DmsTextBox1.Size = New System.Drawing.Size(88, 24)
        Me.DmsTextBox1.Svmc = 0
        Me.DmsTextBox1.TabIndex = 1
        Me.DmsTextBox1.TabStop = False
        Me.DmsTextBox1.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox1.Vmc = 0
        '
        'Label2
        '
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label2.ImageAlign = Nothing
        Me.Label2.Location = New System.Drawing.Point(16, 77)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(134, 13)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Amount Financed (vattable)"
        Me.Label2.TextAlign = Nothing
        '
        'DmsTextBox2
        '
        Me.DmsTextBox2.Amc = 2
        Me.DmsTextBox2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox2.Appearance.Options.UseFont = True
        Me.DmsTextBox2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox2.DmsDataControl = Nothing
        Me.DmsTextBox2.IsModified = False
        Me.DmsTextBox2.IsSage = False
        Me.DmsTextBox2.Location = New System.Drawing.Point(167, 75)
        Me.DmsTextBox2.MultiLine = False
        Me.DmsTextBox2.MultiLineSeperator = "ü"
        Me.DmsTextBox2.Name = "DmsTextBox2"
        Me.DmsTextBox2.Password = False
        Me.DmsTextBox2.RecordName = "Invoice"
        Me.DmsTextBox2.SelectionStart = 0
        Me.DmsTextBox2.Size = New System.Drawing.Size(72, 24)
        Me.DmsTextBox2.Svmc = 0
        Me.DmsTextBox2.TabIndex = 2
        Me.DmsTextBox2.Type = DorleVo.DmsTextBox.DataType.Numeric
        Me.DmsTextBox2.Vmc = 0
        '
        'txtFinNoOfPayments
        '
        Me.txtFinNoOfPayments.Amc = 5
        Me.txtFinNoOfPayments.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFinNoOfPayments.Appearance.Options.UseFont = True
        Me.txtFinNoOfPayments.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtFinNoOfPayments.DmsDataControl = Nothing
        Me.txtFinNoOfPayments.IsModified = False
        Me.txtFinNoOfPayments.IsSage = False
        Me.txtFinNoOfPayments.Location = New System.Drawing.Point(167, 162)
        Me.txtFinNoOfPayments.MultiLine = False
        Me.txtFinNoOfPayments.MultiLineSeperator = "ü"
        Me.txtFinNoOfPayments.Name = "txtFinNoOfPayments"
        Me.txtFinNoOfPayments.Password = False
        Me.txtFinNoOfPayments.RecordName = "Invoice"
        Me.txtFinNoOfPayments.SelectionStart = 0
        Me.txtFinNoOfPayments.Size = New System.Drawing.Size(72, 24)
        Me.txtFinNoOfPayments.Svmc = 0
        Me.txtFinNoOfPayments.TabIndex = 6
        Me.txtFinNoOfPayments.Type = DorleVo.DmsTextBox.DataType.Integer
        Me.txtFinNoOfPayments.Vmc = 1
        '
        'Label54
        '
        Me.Label54.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.Label54.Appearance.Options.UseBackColor = True
        Me.Label54.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label54.ImageAlign = Nothing
        Me.Label54.Location = New System.Drawing.Point(16, 164)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(76, 13)
        Me.Label54.TabIndex = 60
        Me.Label54.Text = "No of Payments"
        Me.Label54.TextAlign = "MiddleLeft"
        '
        'txtFinalPayment
        '
        Me.txtFinalPayment.Amc = 6
        Me.txtFinalPayment.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFinalPayment.Appearance.Options.UseFont = True
        Me.txtFinalPayment.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtFinalPayment.DmsDataControl = Nothing
        Me.txtFinalPayment.IsModified = False
        Me.txtFinalPayment.IsSage = False
        Me.txtFinalPayment.Location = New System.Drawing.Point(167, 191)
        Me.txtFinalPayment.MultiLine = False
        Me.txtFinalPayment.MultiLineSeperator = "ü"
        Me.txtFinalPayment.Name = "txtFinalPayment"
        Me.txtFinalPayment.Password = False
        Me.txtFinalPayment.RecordName = "Invoice"
        Me.txtFinalPayment.SelectionStart = 0
        Me.txtFinalPayment.Size = New System.Drawing.Size(72, 24)
        Me.txtFinalPayment.Svmc = 0
        Me.txtFinalPayment.TabIndex = 7
        Me.txtFinalPayment.Type = DorleVo.DmsTextBox.DataType.Numeric
        Me.txtFinalPayment.Vmc = 1
        '
        'txtFinMonthlyPayment
        '
        Me.txtFinMonthlyPayment.Amc = 4
        Me.txtFinMonthlyPayment.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFinMonthlyPayment.Appearance.Options.UseFont = True
        Me.txtFinMonthlyPayment.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtFinMonthlyPayment.DmsDataControl = Nothing
        Me.txtFinMonthlyPayment.IsModified = False
        Me.txtFinMonthlyPayment.IsSage = False
        Me.txtFinMonthlyPayment.Location = New System.Drawing.Point(167, 133)
        Me.txtFinMonthlyPayment.MultiLine = False
        Me.txtFinMonthlyPayment.MultiLineSeperator = "ü"
        Me.txtFinMonthlyPayment.Name = "txtFinMonthlyPayment"
        Me.txtFinMonthlyPayment.Password = False
        Me.txtFinMonthlyPayment.RecordName = "Invoice"
        Me.txtFinMonthlyPayment.SelectionStart = 0
        Me.txtFinMonthlyPayment.Size = New System.Drawing.Size(72, 24)
        Me.txtFinMonthlyPayment.Svmc = 0
        Me.txtFinMonthlyPayment.TabIndex = 5
        Me.txtFinMonthlyPayment.Type = DorleVo.DmsTextBox.DataType.Numeric
        Me.txtFinMonthlyPayment.Vmc = 1
        '
        'txtFinIniitlaPayment
        '
        Me.txtFinIniitlaPayment.Amc = 3
        Me.txtFinIniitlaPayment.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFinIniitlaPayment.Appearance.Options.UseFont = True
        Me.txtFinIniitlaPayment.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtFinIniitlaPayment.DmsDataControl = Nothing
        Me.txtFinIniitlaPayment.IsModified = False
        Me.txtFinIniitlaPayment.IsSage = False
        Me.txtFinIniitlaPayment.Location = New System.Drawing.Point(167, 104)
        Me.txtFinIniitlaPayment.MultiLine = False
        Me.txtFinIniitlaPayment.MultiLineSeperator = "ü"
        Me.txtFinIniitlaPayment.Name = "txtFinIniitlaPayment"
        Me.txtFinIniitlaPayment.Password = False
        Me.txtFinIniitlaPayment.RecordName = "Invoice"
        Me.txtFinIniitlaPayment.SelectionStart = 0
        Me.txtFinIniitlaPayment.Size = New System.Drawing.Size(72, 24)
        Me.txtFinIniitlaPayment.Svmc = 0
        Me.txtFinIniitlaPayment.TabIndex = 4
        Me.txtFinIniitlaPayment.Type = DorleVo.DmsTextBox.DataType.Numeric
        Me.txtFinIniitlaPayment.Vmc = 1
        '
        'Label45
        '
        Me.Label45.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.Label45.Appearance.Options.UseBackColor = True
        Me.Label45.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label45.ImageAlign = Nothing
        Me.Label45.Location = New System.Drawing.Point(16, 194)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(67, 13)
        Me.Label45.TabIndex = 59
        Me.Label45.Text = "Final Payment"
        Me.Label45.TextAlign = "MiddleLeft"
        '
        'Label51
        '
        Me.Label51.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.Label51.Appearance.Options.UseBackColor = True
        Me.Label51.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label51.ImageAlign = Nothing
        Me.Label51.Location = New System.Drawing.Point(16, 135)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(83, 13)
        Me.Label51.TabIndex = 58
        Me.Label51.Text = "Monthly Payment"
        Me.Label51.TextAlign = "MiddleLeft"
        '
        'Label53
        '
        Me.Label53.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.Label53.Appearance.Options.UseBackColor = True
        Me.Label53.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label53.ImageAlign = Nothing
        Me.Label53.Location = New System.Drawing.Point(16, 106)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(71, 13)
        Me.Label53.TabIndex = 57
        Me.Label53.Text = "Initial Payment"
        Me.Label53.TextAlign = "MiddleLeft"
        '
        'Label3
        '
        Me.Label3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.Label3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label3.ImageAlign = Nothing
        Me.Label3.Location = New System.Drawing.Point(16, 223)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(122, 26)
        Me.Label3.TabIndex = 62
        Me.Label3.Text = "Sales Ledger Account (for invoice)"
        Me.Label3.TextAlign = Nothing
        '
        'DmsAccountList1
        '
        Me.DmsAccountList1.AllCompanies = False
        Me.DmsAccountList1.Amc = 7
        Me.DmsAccountList1.DmsDataControl = Nothing
        Me.DmsAccountList1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsAccountList1.Location = New System.Drawing.Point(167, 223)
        Me.DmsAccountList1.Name = "DmsAccountList1"
        Me.DmsAccountList1.RecordName = "Invoice"
        Me.DmsAccountList1.Size = New System.Drawing.Size(312, 24)
        Me.DmsAccountList1.Svmc = 0
        Me.DmsAccountList1.TabIndex = 8
        Me.DmsAccountList1.Type = DorleVo.DmsAccountList.AccountType.Accounts
        Me.DmsAccountList1.Vmc = 0
        '
        'DmsAccountList2
        '
        Me.DmsAccountList2.AllCompanies = False
        Me.DmsAccountList2.Amc = 8
        Me.DmsAccountList2.DmsDataControl = Nothing
        Me.DmsAccountList2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsAccountList2.Location = New System.Drawing.Point(167, 255)
        Me.DmsAccountList2.Name = "DmsAccountList2"
        Me.DmsAccountList2.RecordName = "Invoice"
        Me.DmsAccountList2.Size = New System.Drawing.Size(312, 24)
        Me.DmsAccountList2.Svmc = 0
        Me.DmsAccountList2.TabIndex = 9
        Me.DmsAccountList2.Type = DorleVo.DmsAccountList.AccountType.Orders
        Me.DmsAccountList2.Vmc = 0
        '
        'Label4
        '
        Me.Label4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.Label4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label4.ImageAlign = Nothing
        Me.Label4.Location = New System.Drawing.Point(16, 255)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(134, 26)
        Me.Label4.TabIndex = 64
        Me.Label4.Text = "Purchase Ledger Account (for payments)"
        Me.Label4.TextAlign = Nothing
        '
        'btnInvoice
        '
        Me.btnInvoice.DefaultButton = False
        Me.btnInvoice.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnInvoice.Location = New System.Drawing.Point(510, 306)
        Me.btnInvoice.Name = "btnInvoice"
        Me.btnInvoice.Size = New System.Drawing.Size(94, 29)
        Me.btnInvoice.TabIndex = 66
        Me.btnInvoice.Text = "Invoice"
        Me.btnInvoice.UseVisualStyleBackColor = False
        '
        'DmsTextBox3
        '
        Me.DmsTextBox3.Amc = 11
        Me.DmsTextBox3.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox3.Appearance.Options.UseFont = True
        Me.DmsTextBox3.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox3.DmsDataControl = Nothing
        Me.DmsTextBox3.IsModified = False
        Me.DmsTextBox3.IsSage = False
        Me.DmsTextBox3.Location = New System.Drawing.Point(167, 45)
        Me.DmsTextBox3.MultiLine = False
        Me.DmsTextBox3.MultiLineSeperator = "ü"
        Me.DmsTextBox3.Name = "DmsTextBox3"
        Me.DmsTextBox3.Password = False
        Me.DmsTextBox3.RecordName = "Invoice"
        Me.DmsTextBox3.SelectionStart = 0
        Me.DmsTextBox3.Size = New System.Drawing.Size(88, 24)
        Me.DmsTextBox3.Svmc = 0
        Me.DmsTextBox3.TabIndex = 1
        Me.DmsTextBox3.Type = DorleVo.DmsTextBox.DataType.Date
        Me.DmsTextBox3.Vmc = 0
        '
        'Label5
        '
        Me.Label5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label5.ImageAlign = Nothing
        Me.Label5.Location = New System.Drawing.Point(16, 46)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(61, 13)
        Me.Label5.TabIndex = 67
        Me.Label5.Text = "Invoice Date"
        Me.Label5.TextAlign = Nothing
        '
        'DmsTextBox4
        '
        Me.DmsTextBox4.Amc = 13
        Me.DmsTextBox4.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox4.Appearance.Options.UseFont = True
        Me.DmsTextBox4.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox4.DmsDataControl = Nothing
        Me.DmsTextBox4.IsModified = False
        Me.DmsTextBox4.IsSage = False
        Me.DmsTextBox4.Location = New System.Drawing.Point(383, 75)
        Me.DmsTextBox4.MultiLine = False
        Me.DmsTextBox4.MultiLineSeperator = "ü"
        Me.DmsTextBox4.Name = "DmsTextBox4"
        Me.DmsTextBox4.Password = False
        Me.DmsTextBox4.RecordName = "Invoice"
        Me.DmsTextBox4.SelectionStart = 0
        Me.DmsTextBox4.Size = New System.Drawing.Size(88, 24)
        Me.DmsTextBox4.Svmc = 0
        Me.DmsTextBox4.TabIndex = 3
        Me.DmsTextBox4.Type = DorleVo.DmsTextBox.DataType.Numeric
        Me.DmsTextBox4.Vmc = 0
        '
        'Label6
        '
        Me.Label6.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.Label6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label6.ImageAlign = Nothing
        Me.Label6.Location = New System.Drawing.Point(271, 73)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(106, 26)
        Me.Label6.TabIndex = 70
        Me.Label6.Text = "Amount Financed (zero vattable)"
        Me.Label6.TextAlign = Nothing
        '
        'DmsCheckBox1
        '
        Me.DmsCheckBox1.Amc = 14
        Me.DmsCheckBox1.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.DmsCheckBox1.DmsDataControl = Nothing
        Me.DmsCheckBox1.enabled = True
        Me.DmsCheckBox1.FlatStyle = Nothing
        Me.DmsCheckBox1.Location = New System.Drawing.Point(271, 108)
        Me.DmsCheckBox1.Name = "DmsCheckBox1"
        Me.DmsCheckBox1.Properties.Caption = "Add Vehicle VAT to Initial Payment?"
        Me.DmsCheckBox1.RecordName = "Invoice"
        Me.DmsCheckBox1.Size = New System.Drawing.Size(232, 19)
        Me.DmsCheckBox1.Svmc = 0
        Me.DmsCheckBox1.TabIndex = 71
        Me.DmsCheckBox1.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox1.TextImageRelation = Nothing
        Me.DmsCheckBox1.UseVisualStyleBackColor = False
        Me.DmsCheckBox1.Vmc = 0
        '
        'DmsCheckBox2
        '
        Me.DmsCheckBox2.Amc = 15
        Me.DmsCheckBox2.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.DmsCheckBox2.DmsDataControl = Nothing
        Me.DmsCheckBox2.enabled = True
        Me.DmsCheckBox2.FlatStyle = Nothing
        Me.DmsCheckBox2.Location = New System.Drawing.Point(271, 192)
        Me.DmsCheckBox2.Name = "DmsCheckBox2"
        Me.DmsCheckBox2.Properties.Caption = "No VAT To monthly rentals?"
        Me.DmsCheckBox2.RecordName = "Invoice"
        Me.DmsCheckBox2.Size = New System.Drawing.Size(232, 19)
        Me.DmsCheckBox2.Svmc = 0
        Me.DmsCheckBox2.TabIndex = 72
        Me.DmsCheckBox2.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox2.TextImageRelation = Nothing
        Me.DmsCheckBox2.UseVisualStyleBackColor = False
        Me.DmsCheckBox2.Vmc = 0
        '
        'frmAssetSalesInvoice
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(616, 345)
        Me.Controls.Add(Me.DmsCheckBox2)
        Me.Controls.Add(Me.DmsCheckBox1)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.DmsTextBox4)
        Me.Controls.Add(Me.DmsTextBox3)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.btnInvoice)
        Me.Controls.Add(Me.DmsAccountList2)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.DmsAccountList1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtFinNoOfPayments)
        Me.Controls.Add(Me.Label54)
        Me.Controls.Add(Me.txtFinalPayment)
        Me.Controls.Add(Me.txtFinMonthlyPayment)
        Me.Controls.Add(Me.txtFinIniitlaPayment)
        Me.Controls.Add(Me.Label45)
        Me.Controls.Add(Me.Label51)
        Me.Controls.Add(Me.Label53)
        Me.Controls.Add(Me.DmsTextBox2)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.DmsTextBox1)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmAssetSalesInvoice"
        Me.Text = "Invoice Asset to Finance Company"
        Me.Controls.SetChildIndex(Me.Label1, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox1, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.Label2, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox2, 0)
        Me.Controls.SetChildIndex(Me.Label53, 0)
        Me.Controls.SetChildIndex(Me.Label51, 0)
        Me.Controls.SetChildIndex(Me.Label45, 0)
        Me.Controls.SetChildIndex(Me.txtFinIniitlaPayment, 0)
        Me.Controls.SetChildIndex(Me.txtFinMonthlyPayment, 0)
        Me.Controls.SetChildIndex(Me.txtFinalPayment, 0)
        Me.Controls.SetChildIndex(Me.Label54, 0)
        Me.Controls.SetChildIndex(Me.txtFinNoOfPayments, 0)
        Me.Controls.SetChildIndex(Me.Label3, 0)
        Me.Controls.SetChildIndex(Me.DmsAccountList1, 0)
        Me.Controls.SetChildIndex(Me.Label4, 0)
        Me.Controls.SetChildIndex(Me.DmsAccountList2, 0)
        Me.Controls.SetChildIndex(Me.btnInvoice, 0)
        Me.Controls.SetChildIndex(Me.Label5, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox3, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox4, 0)
        Me.Controls.SetChildIndex(Me.Label6, 0)
        Me.Controls.SetChildIndex(Me.DmsCheckBox1, 0)
        Me.Controls.SetChildIndex(Me.DmsCheckBox2, 0)
        CType(Me.DmsCheckBox1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
