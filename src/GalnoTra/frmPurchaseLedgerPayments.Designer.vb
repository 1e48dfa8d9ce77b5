Partial Class frmPurchaseLedgerPayments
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

    Friend WithEvents txtCashBookAmount As DorleVo.DmsTextBox
    Friend WithEvents lblCashBookAmount As DorleVo.DmsLabel
    Friend WithEvents GroupBox1 As DorleVo.DmsGroupControl
    Friend WithEvents Label1 As DorleVo.DmsLabel
    Friend WithEvents DmsLookup1 As DorleVo.DmsLookup
    Friend WithEvents DmsTextBox1 As DorleVo.DmsTextBox
    Friend WithEvents Label2 As DorleVo.DmsLabel
    Friend WithEvents Label3 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox2 As DorleVo.DmsTextBox
    Friend WithEvents GroupBox2 As DorleVo.DmsGroupControl
    Friend WithEvents Label4 As DorleVo.DmsLabel
    Friend WithEvents DmsAccountList1 As DorleVo.DmsAccountList
    Friend WithEvents Label5 As DorleVo.DmsLabel
    Friend WithEvents Label6 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox3 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox4 As DorleVo.DmsTextBox
    Friend WithEvents btnPostorFinish As DorleVo.DmsButton
    Friend WithEvents rptTransactions As DorleVo.DmsReport
    Friend WithEvents Label7 As DorleVo.DmsLabel
    Friend WithEvents txtBankAccount As DorleVo.DmsLookup
    Friend WithEvents btnUnallocated As DorleVo.DmsButton
    Friend WithEvents btnPartPayment As DorleVo.DmsButton
    Friend WithEvents DmsCheckBox1 As DorleVo.DmsCheckBox
    Friend WithEvents chkEmailRemittance As DorleVo.DmsCheckBox
    Friend WithEvents btnPayAll As DorleVo.DmsButton
    Friend WithEvents btnPaySelected As DorleVo.DmsButton
    Friend WithEvents DmsTextBox5 As DorleVo.DmsTextBox
    Friend WithEvents pnlPayments As DevExpress.XtraEditors.PanelControl
    Friend WithEvents Label8 As DorleVo.DmsLabel

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPurchaseLedgerPayments))
        Dim DmsDataControl5 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Me.GroupBox1 = New DorleVo.DmsGroupControl()
        Me.DmsCheckBox1 = New DorleVo.DmsCheckBox()
        Me.chkEmailRemittance = New DorleVo.DmsCheckBox()
        Me.txtBankAccount = New DorleVo.DmsLookup()
        Me.Label7 = New DorleVo.DmsLabel()
        Me.Label3 = New DorleVo.DmsLabel()
        Me.DmsTextBox2 = New DorleVo.DmsTextBox()
        Me.Label2 = New DorleVo.DmsLabel()
        Me.DmsTextBox1 = New DorleVo.DmsTextBox()
        Me.DmsLookup1 = New DorleVo.DmsLookup()
        Me.Label1 = New DorleVo.DmsLabel()
        Me.GroupBox2 = New DorleVo.DmsGroupControl()
        Me.DmsTextBox5 = New DorleVo.DmsTextBox()
        Me.Label8 = New DorleVo.DmsLabel()
        Me.btnPaySelected = New DorleVo.DmsButton()
        Me.btnPayAll = New DorleVo.DmsButton()
        Me.btnPartPayment = New DorleVo.DmsButton()
        Me.btnUnallocated = New DorleVo.DmsButton()
        Me.btnPostorFinish = New DorleVo.DmsButton()
        Me.DmsTextBox4 = New DorleVo.DmsTextBox()
        Me.Label6 = New DorleVo.DmsLabel()
        Me.Label5 = New DorleVo.DmsLabel()
        Me.rptTransactions = New DorleVo.DmsReport()
        Me.DmsAccountList1 = New DorleVo.DmsAccountList()
        Me.Label4 = New DorleVo.DmsLabel()
        Me.DmsTextBox3 = New DorleVo.DmsTextBox()
        Me.pnlPayments = New DevExpress.XtraEditors.PanelControl()
        Me.txtCashBookAmount = New DorleVo.DmsTextBox()
        Me.lblCashBookAmount = New DorleVo.DmsLabel()
        CType(Me.GroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.DmsCheckBox1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkEmailRemittance.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.pnlPayments, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlPayments.SuspendLayout()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.StatusBar1.Location = New System.Drawing.Point(0, 709)
        Me.StatusBar1.Size = New System.Drawing.Size(1349, 0)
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
        Me.GroupBox1.Controls.Add(Me.txtCashBookAmount)
        Me.GroupBox1.Controls.Add(Me.lblCashBookAmount)
        Me.GroupBox1.Controls.Add(Me.DmsCheckBox1)
        Me.GroupBox1.Controls.Add(Me.chkEmailRemittance)
        Me.GroupBox1.Controls.Add(Me.txtBankAccount)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.DmsTextBox2)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.DmsTextBox1)
        Me.GroupBox1.Controls.Add(Me.DmsLookup1)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Location = New System.Drawing.Point(9, 9)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(1332, 96)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.Text = "Payment Details"
        '
        'DmsCheckBox1
        '
        Me.DmsCheckBox1.Amc = 20
        Me.DmsCheckBox1.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox1.DmsDataControl = Nothing
        Me.DmsCheckBox1.enabled = True
        Me.DmsCheckBox1.FlatStyle = "Flat"
        Me.DmsCheckBox1.Location = New System.Drawing.Point(617, 61)
        Me.DmsCheckBox1.Name = "DmsCheckBox1"
        Me.DmsCheckBox1.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox1.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox1.Properties.Caption = "Print Remittance?"
        Me.DmsCheckBox1.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox1.RecordName = "Payment"
        Me.DmsCheckBox1.Size = New System.Drawing.Size(152, 20)
        Me.DmsCheckBox1.Svmc = 0
        Me.DmsCheckBox1.TabIndex = 5
        Me.DmsCheckBox1.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DmsCheckBox1.TextImageRelation = Nothing
        Me.DmsCheckBox1.UseVisualStyleBackColor = False
        Me.DmsCheckBox1.Vmc = 0
        '
        'chkEmailRemittance
        '
        Me.chkEmailRemittance.Amc = 21
        Me.chkEmailRemittance.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.chkEmailRemittance.DmsDataControl = Nothing
        Me.chkEmailRemittance.enabled = True
        Me.chkEmailRemittance.FlatStyle = "Flat"
        Me.chkEmailRemittance.Location = New System.Drawing.Point(1030, 61)
        Me.chkEmailRemittance.Name = "chkEmailRemittance"
        Me.chkEmailRemittance.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkEmailRemittance.Properties.Appearance.Options.UseFont = True
        Me.chkEmailRemittance.Properties.Caption = "Email Remittance?"
        Me.chkEmailRemittance.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chkEmailRemittance.RecordName = "Payment"
        Me.chkEmailRemittance.Size = New System.Drawing.Size(170, 20)
        Me.chkEmailRemittance.Svmc = 0
        Me.chkEmailRemittance.TabIndex = 6
        Me.chkEmailRemittance.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.chkEmailRemittance.TextImageRelation = Nothing
        Me.chkEmailRemittance.UseVisualStyleBackColor = False
        Me.chkEmailRemittance.Vmc = 0
        '
        'txtBankAccount
        '
        Me.txtBankAccount.AllowCreate = False
        Me.txtBankAccount.Amc = 12
        Me.txtBankAccount.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBankAccount.Appearance.Options.UseFont = True
        Me.txtBankAccount.DefaultValue = "0"
        Me.txtBankAccount.Description = Nothing
        Me.txtBankAccount.DmsDataControl = Nothing
        Me.txtBankAccount.DmsRecordName = "Payment"
        Me.txtBankAccount.IsCompany = False
        Me.txtBankAccount.Location = New System.Drawing.Point(497, 31)
        Me.txtBankAccount.LookupAmc = "2"
        Me.txtBankAccount.LookupFileName = "PARAMETERS"
        Me.txtBankAccount.LookupItemName = Nothing
        Me.txtBankAccount.Name = "txtBankAccount"
        Me.txtBankAccount.Size = New System.Drawing.Size(272, 24)
        Me.txtBankAccount.Svmc = 0
        Me.txtBankAccount.TabIndex = 3
        Me.txtBankAccount.Value = Nothing
        Me.txtBankAccount.Vmc = 0
        '
        'Label7
        '
        Me.Label7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label7.ImageAlign = Nothing
        Me.Label7.Location = New System.Drawing.Point(385, 35)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(65, 13)
        Me.Label7.TabIndex = 6
        Me.Label7.Text = "Bank Account"
        Me.Label7.TextAlign = Nothing
        '
        'Label3
        '
        Me.Label3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label3.ImageAlign = Nothing
        Me.Label3.Location = New System.Drawing.Point(385, 63)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(50, 13)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Reference"
        Me.Label3.TextAlign = Nothing
        Me.Label3.Visible = False
        '
        'DmsTextBox2
        '
        Me.DmsTextBox2.Amc = 4
        Me.DmsTextBox2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox2.Appearance.Options.UseFont = True
        Me.DmsTextBox2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox2.DmsDataControl = Nothing
        Me.DmsTextBox2.IsModified = False
        Me.DmsTextBox2.IsSage = False
        Me.DmsTextBox2.Location = New System.Drawing.Point(497, 62)
        Me.DmsTextBox2.MultiLine = False
        Me.DmsTextBox2.MultiLineSeperator = "ü"
        Me.DmsTextBox2.Name = "DmsTextBox2"
        Me.DmsTextBox2.Password = False
        Me.DmsTextBox2.RecordName = "Payment"
        Me.DmsTextBox2.SelectionStart = 0
        Me.DmsTextBox2.Size = New System.Drawing.Size(96, 24)
        Me.DmsTextBox2.Svmc = 0
        Me.DmsTextBox2.TabIndex = 4
        Me.DmsTextBox2.Type = DorleVo.DmsTextBox.DataType.StringType
        Me.DmsTextBox2.Visible = False
        Me.DmsTextBox2.Vmc = 0
        '
        'Label2
        '
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label2.ImageAlign = Nothing
        Me.Label2.Location = New System.Drawing.Point(34, 62)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(23, 13)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Date"
        Me.Label2.TextAlign = Nothing
        '
        'DmsTextBox1
        '
        Me.DmsTextBox1.Amc = 1
        Me.DmsTextBox1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox1.Appearance.Options.UseFont = True
        Me.DmsTextBox1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox1.DmsDataControl = Nothing
        Me.DmsTextBox1.IsModified = False
        Me.DmsTextBox1.IsSage = False
        Me.DmsTextBox1.Location = New System.Drawing.Point(145, 62)
        Me.DmsTextBox1.MultiLine = False
        Me.DmsTextBox1.MultiLineSeperator = "ü"
        Me.DmsTextBox1.Name = "DmsTextBox1"
        Me.DmsTextBox1.Password = False
        Me.DmsTextBox1.RecordName = "Payment"
        Me.DmsTextBox1.SelectionStart = 0
        Me.DmsTextBox1.Size = New System.Drawing.Size(104, 24)
        Me.DmsTextBox1.Svmc = 0
        Me.DmsTextBox1.TabIndex = 2
        Me.DmsTextBox1.Type = DorleVo.DmsTextBox.DataType.DateType
        Me.DmsTextBox1.Vmc = 0
        '
        'DmsLookup1
        '
        Me.DmsLookup1.AllowCreate = False
        Me.DmsLookup1.Amc = 3
        Me.DmsLookup1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup1.Appearance.Options.UseFont = True
        Me.DmsLookup1.DefaultValue = "3"
        Me.DmsLookup1.Description = New String() {"Cheque", "Bacs", "DD (Consolidated)", "DD (Individual)"}
        Me.DmsLookup1.DmsDataControl = Nothing
        Me.DmsLookup1.DmsRecordName = "Payment"
        Me.DmsLookup1.IsCompany = False
        Me.DmsLookup1.Location = New System.Drawing.Point(145, 32)
        Me.DmsLookup1.LookupAmc = "0"
        Me.DmsLookup1.LookupFileName = "PROFILE.TABLES"
        Me.DmsLookup1.LookupItemName = Nothing
        Me.DmsLookup1.Name = "DmsLookup1"
        Me.DmsLookup1.Size = New System.Drawing.Size(184, 24)
        Me.DmsLookup1.Svmc = 0
        Me.DmsLookup1.TabIndex = 1
        Me.DmsLookup1.Value = New String() {"4", "3", "1", "2"}
        Me.DmsLookup1.Vmc = 0
        '
        'Label1
        '
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.ImageAlign = Nothing
        Me.Label1.Location = New System.Drawing.Point(33, 34)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(69, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Payment Type"
        Me.Label1.TextAlign = Nothing
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.Controls.Add(Me.DmsTextBox5)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.btnPaySelected)
        Me.GroupBox2.Controls.Add(Me.btnPayAll)
        Me.GroupBox2.Controls.Add(Me.btnPartPayment)
        Me.GroupBox2.Controls.Add(Me.btnUnallocated)
        Me.GroupBox2.Controls.Add(Me.btnPostorFinish)
        Me.GroupBox2.Controls.Add(Me.DmsTextBox4)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.rptTransactions)
        Me.GroupBox2.Controls.Add(Me.DmsAccountList1)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.DmsTextBox3)
        Me.GroupBox2.Location = New System.Drawing.Point(9, 115)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(1332, 579)
        Me.GroupBox2.TabIndex = 2
        Me.GroupBox2.Text = "Account"
        '
        'DmsTextBox5
        '
        Me.DmsTextBox5.Amc = 6
        Me.DmsTextBox5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DmsTextBox5.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox5.Appearance.Options.UseFont = True
        Me.DmsTextBox5.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox5.DmsDataControl = Nothing
        Me.DmsTextBox5.IsModified = False
        Me.DmsTextBox5.IsSage = False
        Me.DmsTextBox5.Location = New System.Drawing.Point(932, 62)
        Me.DmsTextBox5.MultiLine = False
        Me.DmsTextBox5.MultiLineSeperator = "ü"
        Me.DmsTextBox5.Name = "DmsTextBox5"
        Me.DmsTextBox5.Password = False
        Me.DmsTextBox5.RecordName = "Account"
        Me.DmsTextBox5.SelectionStart = 0
        Me.DmsTextBox5.Size = New System.Drawing.Size(72, 24)
        Me.DmsTextBox5.Svmc = 0
        Me.DmsTextBox5.TabIndex = 8
        Me.DmsTextBox5.Type = DorleVo.DmsTextBox.DataType.MoneyType
        Me.DmsTextBox5.Vmc = 0
        '
        'Label8
        '
        Me.Label8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label8.ImageAlign = Nothing
        Me.Label8.Location = New System.Drawing.Point(820, 62)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(73, 13)
        Me.Label8.TabIndex = 13
        Me.Label8.Text = "Discount Taken"
        Me.Label8.TextAlign = Nothing
        '
        'btnPaySelected
        '
        Me.btnPaySelected.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPaySelected.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPaySelected.Appearance.Options.UseFont = True
        Me.btnPaySelected.DefaultButton = False
        Me.btnPaySelected.DmsDataControl = Nothing
        Me.btnPaySelected.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPaySelected.Location = New System.Drawing.Point(1226, 232)
        Me.btnPaySelected.Name = "btnPaySelected"
        Me.btnPaySelected.Size = New System.Drawing.Size(75, 23)
        Me.btnPaySelected.TabIndex = 14
        Me.btnPaySelected.Text = "Pay Selected"
        Me.btnPaySelected.UseVisualStyleBackColor = False
        '
        'btnPayAll
        '
        Me.btnPayAll.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPayAll.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPayAll.Appearance.Options.UseFont = True
        Me.btnPayAll.DefaultButton = False
        Me.btnPayAll.DmsDataControl = Nothing
        Me.btnPayAll.Enabled = False
        Me.btnPayAll.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPayAll.Location = New System.Drawing.Point(1226, 192)
        Me.btnPayAll.Name = "btnPayAll"
        Me.btnPayAll.Size = New System.Drawing.Size(75, 23)
        Me.btnPayAll.TabIndex = 13
        Me.btnPayAll.Text = "Pay All"
        Me.btnPayAll.UseVisualStyleBackColor = False
        '
        'btnPartPayment
        '
        Me.btnPartPayment.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPartPayment.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPartPayment.Appearance.Options.UseFont = True
        Me.btnPartPayment.DefaultButton = False
        Me.btnPartPayment.DmsDataControl = Nothing
        Me.btnPartPayment.Enabled = False
        Me.btnPartPayment.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPartPayment.Location = New System.Drawing.Point(1226, 152)
        Me.btnPartPayment.Name = "btnPartPayment"
        Me.btnPartPayment.Size = New System.Drawing.Size(75, 23)
        Me.btnPartPayment.TabIndex = 12
        Me.btnPartPayment.Text = "Part Pay"
        Me.btnPartPayment.UseVisualStyleBackColor = False
        '
        'btnUnallocated
        '
        Me.btnUnallocated.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnUnallocated.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnUnallocated.Appearance.Options.UseFont = True
        Me.btnUnallocated.DefaultButton = False
        Me.btnUnallocated.DmsDataControl = Nothing
        Me.btnUnallocated.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnUnallocated.Location = New System.Drawing.Point(1226, 112)
        Me.btnUnallocated.Name = "btnUnallocated"
        Me.btnUnallocated.Size = New System.Drawing.Size(75, 23)
        Me.btnUnallocated.TabIndex = 11
        Me.btnUnallocated.Text = "On Account"
        Me.btnUnallocated.UseVisualStyleBackColor = False
        '
        'btnPostorFinish
        '
        Me.btnPostorFinish.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPostorFinish.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPostorFinish.Appearance.Options.UseFont = True
        Me.btnPostorFinish.DefaultButton = False
        Me.btnPostorFinish.DmsDataControl = Nothing
        Me.btnPostorFinish.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPostorFinish.Location = New System.Drawing.Point(1226, 539)
        Me.btnPostorFinish.Name = "btnPostorFinish"
        Me.btnPostorFinish.Size = New System.Drawing.Size(75, 23)
        Me.btnPostorFinish.TabIndex = 15
        Me.btnPostorFinish.Text = "Confirm"
        Me.btnPostorFinish.UseVisualStyleBackColor = False
        '
        'DmsTextBox4
        '
        Me.DmsTextBox4.Amc = 3
        Me.DmsTextBox4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DmsTextBox4.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox4.Appearance.Options.UseFont = True
        Me.DmsTextBox4.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox4.DmsDataControl = Nothing
        Me.DmsTextBox4.IsModified = False
        Me.DmsTextBox4.IsSage = False
        Me.DmsTextBox4.Location = New System.Drawing.Point(1124, 62)
        Me.DmsTextBox4.MultiLine = False
        Me.DmsTextBox4.MultiLineSeperator = "ü"
        Me.DmsTextBox4.Name = "DmsTextBox4"
        Me.DmsTextBox4.Password = False
        Me.DmsTextBox4.RecordName = "Account"
        Me.DmsTextBox4.SelectionStart = 0
        Me.DmsTextBox4.Size = New System.Drawing.Size(72, 24)
        Me.DmsTextBox4.Svmc = 0
        Me.DmsTextBox4.TabIndex = 9
        Me.DmsTextBox4.Type = DorleVo.DmsTextBox.DataType.MoneyType
        Me.DmsTextBox4.Vmc = 0
        '
        'Label6
        '
        Me.Label6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label6.ImageAlign = Nothing
        Me.Label6.Location = New System.Drawing.Point(33, 62)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(66, 13)
        Me.Label6.TabIndex = 4
        Me.Label6.Text = "Payment Ref:"
        Me.Label6.TextAlign = Nothing
        '
        'Label5
        '
        Me.Label5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label5.ImageAlign = Nothing
        Me.Label5.Location = New System.Drawing.Point(1012, 62)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(69, 13)
        Me.Label5.TabIndex = 3
        Me.Label5.Text = "Payment Total"
        Me.Label5.TextAlign = Nothing
        '
        'rptTransactions
        '
        Me.rptTransactions.AllowColumnMove = False
        Me.rptTransactions.AllowSort = True
        Me.rptTransactions.AllowUpdate = False
        Me.rptTransactions.AllowUpdateOnBlur = False
        Me.rptTransactions.AlternatingRows = False
        Me.rptTransactions.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rptTransactions.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rptTransactions.Appearance.Options.UseFont = True
        Me.rptTransactions.AutoFilter = True
        Me.rptTransactions.CaptionHeight = 17
        Me.rptTransactions.CollapseColor = System.Drawing.Color.Black
        Me.rptTransactions.ComboBoxSource = Nothing
        Me.rptTransactions.Cursor = System.Windows.Forms.Cursors.Default
        Me.rptTransactions.DataMember = ""
        Me.rptTransactions.DataSource = Nothing
        Me.rptTransactions.DataView = Nothing
        DmsDataControl5.NoEvents = False
        DmsDataControl5.OperatingSilent = False
        DmsDataControl5.SessionId = ""
        Me.rptTransactions.DmsDataControl = DmsDataControl5
        Me.rptTransactions.ExpandColor = System.Drawing.Color.Black
        Me.rptTransactions.ExportInProgress = False
        Me.rptTransactions.FetchRowStyles = True
        Me.rptTransactions.FilterBar = False
        Me.rptTransactions.GroupBar = False
        Me.rptTransactions.GroupByCaption = "Drag a column header here to group by that column"
        Me.rptTransactions.GroupSummary = DorleVo.DmsReport.GroupFooterMode.AlwaysOn
        Me.rptTransactions.Heading = "Report"
        Me.rptTransactions.Location = New System.Drawing.Point(16, 103)
        Me.rptTransactions.LookupDataSource = Nothing
        Me.rptTransactions.MainViewStyle = DorleVo.DmsReport.ViewStyles.GridView
        Me.rptTransactions.MarqueeStyle = Nothing
        Me.rptTransactions.MultiSelect = True
        Me.rptTransactions.Name = "rptTransactions"
        Me.rptTransactions.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.rptTransactions.ScrollTrack = False
        Me.rptTransactions.ShowSelectedCell = True
        Me.rptTransactions.Size = New System.Drawing.Size(1180, 468)
        Me.rptTransactions.SourceDataView = Nothing
        Me.rptTransactions.TabIndex = 10
        Me.rptTransactions.ToolTipController = Nothing
        Me.rptTransactions.WrapCellPointer = True
        '
        'DmsAccountList1
        '
        Me.DmsAccountList1.AllCompanies = False
        Me.DmsAccountList1.Amc = 1
        Me.DmsAccountList1.DmsDataControl = Nothing
        Me.DmsAccountList1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsAccountList1.Location = New System.Drawing.Point(145, 32)
        Me.DmsAccountList1.MinimumSize = New System.Drawing.Size(228, 0)
        Me.DmsAccountList1.Name = "DmsAccountList1"
        Me.DmsAccountList1.RecordName = "Account"
        Me.DmsAccountList1.Size = New System.Drawing.Size(312, 24)
        Me.DmsAccountList1.Svmc = 0
        Me.DmsAccountList1.TabIndex = 6
        Me.DmsAccountList1.Type = DorleVo.DmsAccountList.AccountType.PurchaseLedger
        Me.DmsAccountList1.Vmc = 0
        '
        'Label4
        '
        Me.Label4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label4.ImageAlign = Nothing
        Me.Label4.Location = New System.Drawing.Point(33, 33)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(38, 13)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "Supplier"
        Me.Label4.TextAlign = Nothing
        '
        'DmsTextBox3
        '
        Me.DmsTextBox3.Amc = 2
        Me.DmsTextBox3.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox3.Appearance.Options.UseFont = True
        Me.DmsTextBox3.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox3.DmsDataControl = Nothing
        Me.DmsTextBox3.IsModified = False
        Me.DmsTextBox3.IsSage = False
        Me.DmsTextBox3.Location = New System.Drawing.Point(145, 62)
        Me.DmsTextBox3.MultiLine = False
        Me.DmsTextBox3.MultiLineSeperator = "ü"
        Me.DmsTextBox3.Name = "DmsTextBox3"
        Me.DmsTextBox3.Password = False
        Me.DmsTextBox3.RecordName = "Account"
        Me.DmsTextBox3.SelectionStart = 0
        Me.DmsTextBox3.Size = New System.Drawing.Size(144, 24)
        Me.DmsTextBox3.Svmc = 0
        Me.DmsTextBox3.TabIndex = 7
        Me.DmsTextBox3.Type = DorleVo.DmsTextBox.DataType.StringType
        Me.DmsTextBox3.Vmc = 0
        '
        'pnlPayments
        '
        Me.pnlPayments.Controls.Add(Me.GroupBox1)
        Me.pnlPayments.Controls.Add(Me.GroupBox2)
        Me.pnlPayments.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlPayments.Location = New System.Drawing.Point(0, 0)
        Me.pnlPayments.Name = "pnlPayments"
        Me.pnlPayments.Size = New System.Drawing.Size(1349, 709)
        Me.pnlPayments.TabIndex = 3
        '
        'txtCashBookAmount
        '
        Me.txtCashBookAmount.Amc = 1
        Me.txtCashBookAmount.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtCashBookAmount.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCashBookAmount.Appearance.Options.UseFont = True
        Me.txtCashBookAmount.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtCashBookAmount.DmsDataControl = Nothing
        Me.txtCashBookAmount.IsModified = False
        Me.txtCashBookAmount.IsSage = False
        Me.txtCashBookAmount.Location = New System.Drawing.Point(932, 67)
        Me.txtCashBookAmount.MultiLine = False
        Me.txtCashBookAmount.MultiLineSeperator = "ü"
        Me.txtCashBookAmount.Name = "txtCashBookAmount"
        Me.txtCashBookAmount.Password = False
        Me.txtCashBookAmount.RecordName = "CB"
        Me.txtCashBookAmount.SelectionStart = 0
        Me.txtCashBookAmount.Size = New System.Drawing.Size(72, 24)
        Me.txtCashBookAmount.Svmc = 0
        Me.txtCashBookAmount.TabIndex = 11
        Me.txtCashBookAmount.Type = DorleVo.DmsTextBox.DataType.MoneyType
        Me.txtCashBookAmount.Visible = False
        Me.txtCashBookAmount.Vmc = 0
        '
        'lblCashBookAmount
        '
        Me.lblCashBookAmount.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblCashBookAmount.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblCashBookAmount.ImageAlign = Nothing
        Me.lblCashBookAmount.Location = New System.Drawing.Point(820, 67)
        Me.lblCashBookAmount.Name = "lblCashBookAmount"
        Me.lblCashBookAmount.Size = New System.Drawing.Size(90, 13)
        Me.lblCashBookAmount.TabIndex = 10
        Me.lblCashBookAmount.Text = "Cash Book Amount"
        Me.lblCashBookAmount.TextAlign = Nothing
        Me.lblCashBookAmount.Visible = False
        '
        'frmPurchaseLedgerPayments
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(1349, 709)
        Me.Controls.Add(Me.pnlPayments)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.IconOptions.Icon = CType(resources.GetObject("frmPurchaseLedgerPayments.IconOptions.Icon"), System.Drawing.Icon)
        Me.Name = "frmPurchaseLedgerPayments"
        Me.Text = "Payments"
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.pnlPayments, 0)
        CType(Me.GroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.DmsCheckBox1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkEmailRemittance.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.pnlPayments, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlPayments.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
