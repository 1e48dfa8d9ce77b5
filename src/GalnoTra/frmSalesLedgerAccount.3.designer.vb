Partial Friend Class frmSalesLedgerAccount
    Inherits TalvoTia.frmDmsBase

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSalesLedgerAccount))
        Dim DmsData1 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Dim DmsData2 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Dim DmsData3 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Dim DmsData4 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Me.Label1 = New DorleVo.DmsLabel()
        Me.DmsAccountList1 = New DorleVo.DmsAccountList()
        Me.TabControl1 = New DorleVo.NavTabControl()
        Me.tabDetails = New DevExpress.XtraTab.XtraTabPage()
        Me.lblDDR = New DorleVo.DmsLabel()
        Me.txtDDR = New DorleVo.DmsTextBox()
        Me.btnPrintStatementofAccount = New DorleVo.DmsButton()
        Me.btnViewAudit = New DorleVo.DmsButton()
        Me.Label11 = New DorleVo.DmsLabel()
        Me.DmsTextBox1 = New DorleVo.DmsTextBox()
        Me.DmsCheckBox1 = New DorleVo.DmsCheckBox()
        Me.txtSage200 = New DorleVo.DmsTextBox()
        Me.lblSage200 = New DorleVo.DmsLabel()
        Me.btnViewCustomer = New DorleVo.DmsButton()
        Me.txtSage = New DorleVo.DmsTextBox()
        Me.lblSage = New DorleVo.DmsLabel()
        Me.btnTerms = New DorleVo.DmsButton()
        Me.DmsTextBox10 = New DorleVo.DmsTextBox()
        Me.DmsTextBox9 = New DorleVo.DmsTextBox()
        Me.DmsTextBox8 = New DorleVo.DmsTextBox()
        Me.Label3 = New DorleVo.DmsLabel()
        Me.DmsTextBox7 = New DorleVo.DmsTextBox()
        Me.DmsTextBox6 = New DorleVo.DmsTextBox()
        Me.DmsTextBox4 = New DorleVo.DmsTextBox()
        Me.DmsTextBox5 = New DorleVo.DmsTextBox()
        Me.DmsTextBox3 = New DorleVo.DmsTextBox()
        Me.DmsTextBox2 = New DorleVo.DmsTextBox()
        Me.DmsAddress1 = New DorleVo.DmsAddress()
        Me.Label10 = New DorleVo.DmsLabel()
        Me.Label9 = New DorleVo.DmsLabel()
        Me.Label8 = New DorleVo.DmsLabel()
        Me.Label6 = New DorleVo.DmsLabel()
        Me.Label5 = New DorleVo.DmsLabel()
        Me.Label4 = New DorleVo.DmsLabel()
        Me.tabTerms = New DevExpress.XtraTab.XtraTabPage()
        Me.CbxMList = New System.Windows.Forms.ComboBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.BtnMListRemove = New DorleVo.DmsButton()
        Me.BtnMListAdd = New DorleVo.DmsButton()
        Me.DmsLabel1 = New DorleVo.DmsLabel()
        Me.BtnDeleteAccount = New DorleVo.DmsButton()
        Me.DmsCheckBox3 = New DorleVo.DmsCheckBox()
        Me.DmsTextBox23 = New DorleVo.DmsTextBox()
        Me.Label36 = New DorleVo.DmsLabel()
        Me.DmsCheckBox2 = New DorleVo.DmsCheckBox()
        Me.btnResetNominalCategory = New DorleVo.DmsButton()
        Me.DmsLookup8 = New DorleVo.DmsLookup()
        Me.Label12 = New DorleVo.DmsLabel()
        Me.btnResetAuthorisedBy = New DorleVo.DmsButton()
        Me.txtAuthorisedBy = New DorleVo.DmsLookup()
        Me.lblAuthorisedBy = New DorleVo.DmsLabel()
        Me.txtClearNominal = New DorleVo.DmsTextBox()
        Me.lblClearNominal = New DorleVo.DmsLabel()
        Me.DmsLookup3 = New DorleVo.DmsLookup()
        Me.DmsLookup7 = New DorleVo.DmsLookup()
        Me.DmsTextBox22 = New DorleVo.DmsTextBox()
        Me.DmsLookup5 = New DorleVo.DmsLookup()
        Me.Label26 = New DorleVo.DmsLabel()
        Me.DmsLookup4 = New DorleVo.DmsLookup()
        Me.Label25 = New DorleVo.DmsLabel()
        Me.DmsTextBox13 = New DorleVo.DmsTextBox()
        Me.Label20 = New DorleVo.DmsLabel()
        Me.DmsLookup2 = New DorleVo.DmsLookup()
        Me.DmsTextBox12 = New DorleVo.DmsTextBox()
        Me.Label24 = New DorleVo.DmsLabel()
        Me.Label23 = New DorleVo.DmsLabel()
        Me.Label22 = New DorleVo.DmsLabel()
        Me.Label21 = New DorleVo.DmsLabel()
        Me.DmsLookup1 = New DorleVo.DmsLookup()
        Me.DmsTextBox11 = New DorleVo.DmsTextBox()
        Me.Label19 = New DorleVo.DmsLabel()
        Me.Label18 = New DorleVo.DmsLabel()
        Me.tabReferences = New DevExpress.XtraTab.XtraTabPage()
        Me.DmsTextBox24 = New DorleVo.DmsTextBox()
        Me.Label37 = New DorleVo.DmsLabel()
        Me.GroupBox1 = New DorleVo.DmsGroupControl()
        Me.DmsTextBox19 = New DorleVo.DmsTextBox()
        Me.Label33 = New DorleVo.DmsLabel()
        Me.DmsTextBox18 = New DorleVo.DmsTextBox()
        Me.Label32 = New DorleVo.DmsLabel()
        Me.DmsTextBox17 = New DorleVo.DmsTextBox()
        Me.Label31 = New DorleVo.DmsLabel()
        Me.DmsTextBox16 = New DorleVo.DmsTextBox()
        Me.Label30 = New DorleVo.DmsLabel()
        Me.DmsLookup6 = New DorleVo.DmsLookup()
        Me.Label29 = New DorleVo.DmsLabel()
        Me.DmsTextBox15 = New DorleVo.DmsTextBox()
        Me.Label28 = New DorleVo.DmsLabel()
        Me.DmsTextBox14 = New DorleVo.DmsTextBox()
        Me.Label27 = New DorleVo.DmsLabel()
        Me.tabTransactions = New DevExpress.XtraTab.XtraTabPage()
        Me.btnEmailInvoices = New DorleVo.DmsButton()
        Me.btnPrintAll = New DorleVo.DmsButton()
        Me.btnViewNominal = New DorleVo.DmsButton()
        Me.btnInvoiceNotes = New DorleVo.DmsButton()
        Me.tableTransactions = New DorleVo.DmsReport()
        Me.bthRefresh = New DorleVo.DmsButton()
        Me.Box6 = New System.Windows.Forms.TextBox()
        Me.Box5 = New System.Windows.Forms.TextBox()
        Me.Box4 = New System.Windows.Forms.TextBox()
        Me.Box3 = New System.Windows.Forms.TextBox()
        Me.Box2 = New System.Windows.Forms.TextBox()
        Me.Box1 = New System.Windows.Forms.TextBox()
        Me.Label17 = New DorleVo.DmsLabel()
        Me.Label16 = New DorleVo.DmsLabel()
        Me.Label15 = New DorleVo.DmsLabel()
        Me.Label14 = New DorleVo.DmsLabel()
        Me.Label13 = New DorleVo.DmsLabel()
        Me.Label7 = New DorleVo.DmsLabel()
        Me.tabClearedTransactions = New DevExpress.XtraTab.XtraTabPage()
        Me.DmsButton1 = New DorleVo.DmsButton()
        Me.tblClearedTransactions = New DorleVo.DmsReport()
        Me.btnDisplayCleared = New DorleVo.DmsButton()
        Me.DmsTextBox21 = New DorleVo.DmsTextBox()
        Me.DmsTextBox20 = New DorleVo.DmsTextBox()
        Me.Label35 = New DorleVo.DmsLabel()
        Me.Label34 = New DorleVo.DmsLabel()
        Me.tabNotes = New DevExpress.XtraTab.XtraTabPage()
        Me.btnAddNote = New DorleVo.DmsButton()
        Me.rptNotes = New DorleVo.DmsReport()
        Me.tabUnconsolidatedInvoices = New DevExpress.XtraTab.XtraTabPage()
        Me.rptUnconsolidatedInvoices = New DorleVo.DmsReport()
        Me.txtName = New DorleVo.DmsTextBox()
        Me.Label2 = New DorleVo.DmsLabel()
        Me.MainMenu1 = New System.Windows.Forms.MainMenu(Me.components)
        Me.btnNew = New DorleVo.DmsButton()
        Me.btnUpdate = New DorleVo.DmsButton()
        CType(Me.TabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.tabDetails.SuspendLayout()
        CType(Me.DmsCheckBox1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabTerms.SuspendLayout()
        CType(Me.DmsCheckBox3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabReferences.SuspendLayout()
        CType(Me.GroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.tabTransactions.SuspendLayout()
        Me.tabClearedTransactions.SuspendLayout()
        Me.tabNotes.SuspendLayout()
        Me.tabUnconsolidatedInvoices.SuspendLayout()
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
        Me.Label1.Location = New System.Drawing.Point(26, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(55, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Account No"
        Me.Label1.TextAlign = Nothing
        '
        'DmsAccountList1
        '
        Me.DmsAccountList1.AllCompanies = True
        Me.DmsAccountList1.Amc = 1
        Me.DmsAccountList1.DepartmentUsage = "ALL"
        Me.DmsAccountList1.DmsDataControl = Nothing
        Me.DmsAccountList1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsAccountList1.Location = New System.Drawing.Point(138, 16)
        Me.DmsAccountList1.MinimumSize = New System.Drawing.Size(228, 0)
        Me.DmsAccountList1.Name = "DmsAccountList1"
        Me.DmsAccountList1.RecordName = "SalesLedgerId"
        Me.DmsAccountList1.Size = New System.Drawing.Size(275, 26)
        Me.DmsAccountList1.Svmc = 0
        Me.DmsAccountList1.TabIndex = 1
        Me.DmsAccountList1.Type = DorleVo.DmsAccountList.AccountType.SalesLedger
        Me.DmsAccountList1.Vmc = 0
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Location = New System.Drawing.Point(9, 88)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedTabPage = Me.tabDetails
        Me.TabControl1.Size = New System.Drawing.Size(1332, 598)
        Me.TabControl1.TabIndex = 3
        Me.TabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tabDetails, Me.tabTerms, Me.tabReferences, Me.tabTransactions, Me.tabClearedTransactions, Me.tabNotes, Me.tabUnconsolidatedInvoices})
        '
        'tabDetails
        '
        Me.tabDetails.Appearance.PageClient.BackColor = System.Drawing.SystemColors.Control
        Me.tabDetails.Appearance.PageClient.Options.UseBackColor = True
        Me.tabDetails.Controls.Add(Me.lblDDR)
        Me.tabDetails.Controls.Add(Me.txtDDR)
        Me.tabDetails.Controls.Add(Me.btnPrintStatementofAccount)
        Me.tabDetails.Controls.Add(Me.btnViewAudit)
        Me.tabDetails.Controls.Add(Me.Label11)
        Me.tabDetails.Controls.Add(Me.DmsTextBox1)
        Me.tabDetails.Controls.Add(Me.DmsCheckBox1)
        Me.tabDetails.Controls.Add(Me.txtSage200)
        Me.tabDetails.Controls.Add(Me.lblSage200)
        Me.tabDetails.Controls.Add(Me.btnViewCustomer)
        Me.tabDetails.Controls.Add(Me.txtSage)
        Me.tabDetails.Controls.Add(Me.lblSage)
        Me.tabDetails.Controls.Add(Me.btnTerms)
        Me.tabDetails.Controls.Add(Me.DmsTextBox10)
        Me.tabDetails.Controls.Add(Me.DmsTextBox9)
        Me.tabDetails.Controls.Add(Me.DmsTextBox8)
        Me.tabDetails.Controls.Add(Me.Label3)
        Me.tabDetails.Controls.Add(Me.DmsTextBox7)
        Me.tabDetails.Controls.Add(Me.DmsTextBox6)
        Me.tabDetails.Controls.Add(Me.DmsTextBox4)
        Me.tabDetails.Controls.Add(Me.DmsTextBox5)
        Me.tabDetails.Controls.Add(Me.DmsTextBox3)
        Me.tabDetails.Controls.Add(Me.DmsTextBox2)
        Me.tabDetails.Controls.Add(Me.DmsAddress1)
        Me.tabDetails.Controls.Add(Me.Label10)
        Me.tabDetails.Controls.Add(Me.Label9)
        Me.tabDetails.Controls.Add(Me.Label8)
        Me.tabDetails.Controls.Add(Me.Label6)
        Me.tabDetails.Controls.Add(Me.Label5)
        Me.tabDetails.Controls.Add(Me.Label4)
        Me.tabDetails.Name = "tabDetails"
        Me.tabDetails.Size = New System.Drawing.Size(1326, 570)
        Me.tabDetails.Text = "Details"
        '
        'lblDDR
        '
        Me.lblDDR.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblDDR.ImageAlign = Nothing
        Me.lblDDR.Location = New System.Drawing.Point(360, 110)
        Me.lblDDR.Name = "lblDDR"
        Me.lblDDR.Size = New System.Drawing.Size(125, 13)
        Me.lblDDR.TabIndex = 72
        Me.lblDDR.Text = "Direct Debit Reference No"
        Me.lblDDR.TextAlign = Nothing
        Me.lblDDR.Visible = False
        '
        'txtDDR
        '
        Me.txtDDR.AIPrompt = ""
        Me.txtDDR.Amc = 40
        Me.txtDDR.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDDR.Appearance.Options.UseFont = True
        Me.txtDDR.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtDDR.DmsDataControl = Nothing
        Me.txtDDR.HintText = ""
        Me.txtDDR.IsModified = False
        Me.txtDDR.IsSage = False
        Me.txtDDR.Location = New System.Drawing.Point(504, 110)
        Me.txtDDR.MultiLine = False
        Me.txtDDR.MultiLineSeperator = "ü"
        Me.txtDDR.Name = "txtDDR"
        Me.txtDDR.Password = False
        Me.txtDDR.ReadOnly = False
        Me.txtDDR.RecordName = "SlAccount"
        Me.txtDDR.SelectionStart = CType(0, Object)
        Me.txtDDR.Size = New System.Drawing.Size(112, 24)
        Me.txtDDR.Svmc = 0
        Me.txtDDR.TabIndex = 71
        Me.txtDDR.TabStop = False
        Me.txtDDR.Type = DorleVo.DmsTextBox.DataType.AlphaString
        Me.txtDDR.Visible = False
        Me.txtDDR.Vmc = 1
        Me.txtDDR.WordWrap = False
        '
        'btnPrintStatementofAccount
        '
        Me.btnPrintStatementofAccount.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnPrintStatementofAccount.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPrintStatementofAccount.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnPrintStatementofAccount.Appearance.Options.UseBackColor = True
        Me.btnPrintStatementofAccount.Appearance.Options.UseFont = True
        Me.btnPrintStatementofAccount.Appearance.Options.UseForeColor = True
        Me.btnPrintStatementofAccount.DefaultButton = False
        Me.btnPrintStatementofAccount.DmsDataControl = Nothing
        Me.btnPrintStatementofAccount.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPrintStatementofAccount.Location = New System.Drawing.Point(128, 430)
        Me.btnPrintStatementofAccount.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnPrintStatementofAccount.Name = "btnPrintStatementofAccount"
        Me.btnPrintStatementofAccount.Size = New System.Drawing.Size(200, 23)
        Me.btnPrintStatementofAccount.TabIndex = 68
        Me.btnPrintStatementofAccount.Text = "Print Statement of account"
        Me.btnPrintStatementofAccount.UseVisualStyleBackColor = False
        '
        'btnViewAudit
        '
        Me.btnViewAudit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnViewAudit.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnViewAudit.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnViewAudit.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnViewAudit.Appearance.Options.UseBackColor = True
        Me.btnViewAudit.Appearance.Options.UseFont = True
        Me.btnViewAudit.Appearance.Options.UseForeColor = True
        Me.btnViewAudit.DefaultButton = False
        Me.btnViewAudit.DmsDataControl = Nothing
        Me.btnViewAudit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnViewAudit.Location = New System.Drawing.Point(1121, 530)
        Me.btnViewAudit.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnViewAudit.Name = "btnViewAudit"
        Me.btnViewAudit.Size = New System.Drawing.Size(88, 23)
        Me.btnViewAudit.TabIndex = 18
        Me.btnViewAudit.Text = "View Audit"
        Me.btnViewAudit.UseVisualStyleBackColor = False
        '
        'Label11
        '
        Me.Label11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label11.ImageAlign = Nothing
        Me.Label11.Location = New System.Drawing.Point(21, 14)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(27, 13)
        Me.Label11.TabIndex = 29
        Me.Label11.Text = "Name"
        Me.Label11.TextAlign = Nothing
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
        Me.DmsTextBox1.Location = New System.Drawing.Point(128, 14)
        Me.DmsTextBox1.MultiLine = False
        Me.DmsTextBox1.MultiLineSeperator = "ü"
        Me.DmsTextBox1.Name = "DmsTextBox1"
        Me.DmsTextBox1.Password = False
        Me.DmsTextBox1.ReadOnly = False
        Me.DmsTextBox1.RecordName = "SlAccount"
        Me.DmsTextBox1.SelectionStart = CType(0, Object)
        Me.DmsTextBox1.Size = New System.Drawing.Size(312, 24)
        Me.DmsTextBox1.Svmc = 0
        Me.DmsTextBox1.TabIndex = 4
        Me.DmsTextBox1.Type = DorleVo.DmsTextBox.DataType.AlphaString
        Me.DmsTextBox1.Vmc = 0
        Me.DmsTextBox1.WordWrap = False
        '
        'DmsCheckBox1
        '
        Me.DmsCheckBox1.Amc = 9
        Me.DmsCheckBox1.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.DmsCheckBox1.DmsDataControl = Nothing
        Me.DmsCheckBox1.enabled = True
        Me.DmsCheckBox1.FlatStyle = "Flat"
        Me.DmsCheckBox1.Location = New System.Drawing.Point(352, 262)
        Me.DmsCheckBox1.Name = "DmsCheckBox1"
        Me.DmsCheckBox1.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox1.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox1.Properties.Caption = "Send Statements by Email?"
        Me.DmsCheckBox1.RecordName = "SlAccount"
        Me.DmsCheckBox1.Size = New System.Drawing.Size(184, 19)
        Me.DmsCheckBox1.Svmc = 0
        Me.DmsCheckBox1.TabIndex = 28
        Me.DmsCheckBox1.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox1.TextImageRelation = Nothing
        Me.DmsCheckBox1.UseVisualStyleBackColor = False
        Me.DmsCheckBox1.Vmc = 20
        '
        'txtSage200
        '
        Me.txtSage200.AIPrompt = ""
        Me.txtSage200.Amc = 39
        Me.txtSage200.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSage200.Appearance.Options.UseFont = True
        Me.txtSage200.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtSage200.DmsDataControl = Nothing
        Me.txtSage200.HintText = ""
        Me.txtSage200.IsModified = False
        Me.txtSage200.IsSage = False
        Me.txtSage200.Location = New System.Drawing.Point(504, 78)
        Me.txtSage200.MultiLine = False
        Me.txtSage200.MultiLineSeperator = "ü"
        Me.txtSage200.Name = "txtSage200"
        Me.txtSage200.Password = False
        Me.txtSage200.ReadOnly = False
        Me.txtSage200.RecordName = "SlAccount"
        Me.txtSage200.SelectionStart = CType(0, Object)
        Me.txtSage200.Size = New System.Drawing.Size(112, 24)
        Me.txtSage200.Svmc = 0
        Me.txtSage200.TabIndex = 17
        Me.txtSage200.TabStop = False
        Me.txtSage200.Type = DorleVo.DmsTextBox.DataType.AlphaString
        Me.txtSage200.Visible = False
        Me.txtSage200.Vmc = 1
        Me.txtSage200.WordWrap = False
        '
        'lblSage200
        '
        Me.lblSage200.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSage200.ImageAlign = Nothing
        Me.lblSage200.Location = New System.Drawing.Point(360, 78)
        Me.lblSage200.Name = "lblSage200"
        Me.lblSage200.Size = New System.Drawing.Size(103, 13)
        Me.lblSage200.TabIndex = 26
        Me.lblSage200.Text = "Sage 200 Account No"
        Me.lblSage200.TextAlign = Nothing
        Me.lblSage200.Visible = False
        '
        'btnViewCustomer
        '
        Me.btnViewCustomer.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnViewCustomer.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnViewCustomer.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnViewCustomer.Appearance.Options.UseBackColor = True
        Me.btnViewCustomer.Appearance.Options.UseFont = True
        Me.btnViewCustomer.Appearance.Options.UseForeColor = True
        Me.btnViewCustomer.DefaultButton = False
        Me.btnViewCustomer.DmsDataControl = Nothing
        Me.btnViewCustomer.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnViewCustomer.Location = New System.Drawing.Point(352, 358)
        Me.btnViewCustomer.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnViewCustomer.Name = "btnViewCustomer"
        Me.btnViewCustomer.Size = New System.Drawing.Size(88, 23)
        Me.btnViewCustomer.TabIndex = 14
        Me.btnViewCustomer.Text = "View Customer"
        Me.btnViewCustomer.UseVisualStyleBackColor = False
        '
        'txtSage
        '
        Me.txtSage.AIPrompt = ""
        Me.txtSage.Amc = 18
        Me.txtSage.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSage.Appearance.Options.UseFont = True
        Me.txtSage.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtSage.DmsDataControl = Nothing
        Me.txtSage.HintText = ""
        Me.txtSage.IsModified = False
        Me.txtSage.IsSage = False
        Me.txtSage.Location = New System.Drawing.Point(504, 46)
        Me.txtSage.MultiLine = False
        Me.txtSage.MultiLineSeperator = "ü"
        Me.txtSage.Name = "txtSage"
        Me.txtSage.Password = False
        Me.txtSage.ReadOnly = False
        Me.txtSage.RecordName = "SlAccount"
        Me.txtSage.SelectionStart = CType(0, Object)
        Me.txtSage.Size = New System.Drawing.Size(112, 24)
        Me.txtSage.Svmc = 0
        Me.txtSage.TabIndex = 16
        Me.txtSage.TabStop = False
        Me.txtSage.Type = DorleVo.DmsTextBox.DataType.AlphaString
        Me.txtSage.Visible = False
        Me.txtSage.Vmc = 1
        Me.txtSage.WordWrap = False
        '
        'lblSage
        '
        Me.lblSage.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSage.ImageAlign = Nothing
        Me.lblSage.Location = New System.Drawing.Point(360, 44)
        Me.lblSage.Name = "lblSage"
        Me.lblSage.Size = New System.Drawing.Size(97, 13)
        Me.lblSage.TabIndex = 23
        Me.lblSage.Text = "Sage 50 Account No"
        Me.lblSage.TextAlign = Nothing
        Me.lblSage.Visible = False
        '
        'btnTerms
        '
        Me.btnTerms.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnTerms.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnTerms.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTerms.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnTerms.Appearance.Options.UseBackColor = True
        Me.btnTerms.Appearance.Options.UseFont = True
        Me.btnTerms.Appearance.Options.UseForeColor = True
        Me.btnTerms.DefaultButton = False
        Me.btnTerms.DmsDataControl = Nothing
        Me.btnTerms.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnTerms.Location = New System.Drawing.Point(1226, 530)
        Me.btnTerms.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnTerms.Name = "btnTerms"
        Me.btnTerms.Size = New System.Drawing.Size(75, 23)
        Me.btnTerms.TabIndex = 19
        Me.btnTerms.Text = "Terms >>>"
        Me.btnTerms.UseVisualStyleBackColor = False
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
        Me.DmsTextBox10.Location = New System.Drawing.Point(128, 390)
        Me.DmsTextBox10.MultiLine = False
        Me.DmsTextBox10.MultiLineSeperator = "ü"
        Me.DmsTextBox10.Name = "DmsTextBox10"
        Me.DmsTextBox10.Password = False
        Me.DmsTextBox10.ReadOnly = False
        Me.DmsTextBox10.RecordName = "SlAccount"
        Me.DmsTextBox10.SelectionStart = CType(0, Object)
        Me.DmsTextBox10.Size = New System.Drawing.Size(200, 24)
        Me.DmsTextBox10.Svmc = 0
        Me.DmsTextBox10.TabIndex = 15
        Me.DmsTextBox10.TabStop = False
        Me.DmsTextBox10.Type = DorleVo.DmsTextBox.DataType.AlphaString
        Me.DmsTextBox10.Vmc = 6
        Me.DmsTextBox10.WordWrap = False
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
        Me.DmsTextBox9.Location = New System.Drawing.Point(128, 358)
        Me.DmsTextBox9.MultiLine = False
        Me.DmsTextBox9.MultiLineSeperator = "ü"
        Me.DmsTextBox9.Name = "DmsTextBox9"
        Me.DmsTextBox9.Password = False
        Me.DmsTextBox9.ReadOnly = False
        Me.DmsTextBox9.RecordName = "SlAccount"
        Me.DmsTextBox9.SelectionStart = CType(0, Object)
        Me.DmsTextBox9.Size = New System.Drawing.Size(200, 24)
        Me.DmsTextBox9.Svmc = 0
        Me.DmsTextBox9.TabIndex = 13
        Me.DmsTextBox9.TabStop = False
        Me.DmsTextBox9.Type = DorleVo.DmsTextBox.DataType.AlphaString
        Me.DmsTextBox9.Vmc = 6
        Me.DmsTextBox9.WordWrap = False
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
        Me.DmsTextBox8.Location = New System.Drawing.Point(128, 294)
        Me.DmsTextBox8.MultiLine = False
        Me.DmsTextBox8.MultiLineSeperator = "ü"
        Me.DmsTextBox8.Name = "DmsTextBox8"
        Me.DmsTextBox8.Password = False
        Me.DmsTextBox8.ReadOnly = False
        Me.DmsTextBox8.RecordName = "SlAccount"
        Me.DmsTextBox8.SelectionStart = CType(0, Object)
        Me.DmsTextBox8.Size = New System.Drawing.Size(200, 24)
        Me.DmsTextBox8.Svmc = 0
        Me.DmsTextBox8.TabIndex = 11
        Me.DmsTextBox8.TabStop = False
        Me.DmsTextBox8.Type = DorleVo.DmsTextBox.DataType.AlphaString
        Me.DmsTextBox8.Vmc = 4
        Me.DmsTextBox8.WordWrap = False
        '
        'Label3
        '
        Me.Label3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label3.ImageAlign = Nothing
        Me.Label3.Location = New System.Drawing.Point(21, 294)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(18, 13)
        Me.Label3.TabIndex = 19
        Me.Label3.Text = "DDI"
        Me.Label3.TextAlign = Nothing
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
        Me.DmsTextBox7.Location = New System.Drawing.Point(128, 326)
        Me.DmsTextBox7.MultiLine = False
        Me.DmsTextBox7.MultiLineSeperator = "ü"
        Me.DmsTextBox7.Name = "DmsTextBox7"
        Me.DmsTextBox7.Password = False
        Me.DmsTextBox7.ReadOnly = False
        Me.DmsTextBox7.RecordName = "SlAccount"
        Me.DmsTextBox7.SelectionStart = CType(0, Object)
        Me.DmsTextBox7.Size = New System.Drawing.Size(200, 24)
        Me.DmsTextBox7.Svmc = 0
        Me.DmsTextBox7.TabIndex = 12
        Me.DmsTextBox7.TabStop = False
        Me.DmsTextBox7.Type = DorleVo.DmsTextBox.DataType.AlphaString
        Me.DmsTextBox7.Vmc = 5
        Me.DmsTextBox7.WordWrap = False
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
        Me.DmsTextBox6.Location = New System.Drawing.Point(128, 262)
        Me.DmsTextBox6.MultiLine = False
        Me.DmsTextBox6.MultiLineSeperator = "ü"
        Me.DmsTextBox6.Name = "DmsTextBox6"
        Me.DmsTextBox6.Password = False
        Me.DmsTextBox6.ReadOnly = False
        Me.DmsTextBox6.RecordName = "SlAccount"
        Me.DmsTextBox6.SelectionStart = CType(0, Object)
        Me.DmsTextBox6.Size = New System.Drawing.Size(200, 24)
        Me.DmsTextBox6.Svmc = 0
        Me.DmsTextBox6.TabIndex = 10
        Me.DmsTextBox6.TabStop = False
        Me.DmsTextBox6.Type = DorleVo.DmsTextBox.DataType.EmailAddress
        Me.DmsTextBox6.Vmc = 3
        Me.DmsTextBox6.WordWrap = False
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
        Me.DmsTextBox4.Location = New System.Drawing.Point(208, 230)
        Me.DmsTextBox4.MultiLine = False
        Me.DmsTextBox4.MultiLineSeperator = "ü"
        Me.DmsTextBox4.Name = "DmsTextBox4"
        Me.DmsTextBox4.Password = False
        Me.DmsTextBox4.ReadOnly = False
        Me.DmsTextBox4.RecordName = "SlAccount"
        Me.DmsTextBox4.SelectionStart = CType(0, Object)
        Me.DmsTextBox4.Size = New System.Drawing.Size(120, 24)
        Me.DmsTextBox4.Svmc = 2
        Me.DmsTextBox4.TabIndex = 9
        Me.DmsTextBox4.TabStop = False
        Me.DmsTextBox4.Type = DorleVo.DmsTextBox.DataType.AlphaString
        Me.DmsTextBox4.Vmc = 2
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
        Me.DmsTextBox5.Location = New System.Drawing.Point(128, 230)
        Me.DmsTextBox5.MultiLine = False
        Me.DmsTextBox5.MultiLineSeperator = "ü"
        Me.DmsTextBox5.Name = "DmsTextBox5"
        Me.DmsTextBox5.Password = False
        Me.DmsTextBox5.ReadOnly = False
        Me.DmsTextBox5.RecordName = "SlAccount"
        Me.DmsTextBox5.SelectionStart = CType(0, Object)
        Me.DmsTextBox5.Size = New System.Drawing.Size(64, 24)
        Me.DmsTextBox5.Svmc = 1
        Me.DmsTextBox5.TabIndex = 8
        Me.DmsTextBox5.TabStop = False
        Me.DmsTextBox5.Type = DorleVo.DmsTextBox.DataType.AlphaString
        Me.DmsTextBox5.Vmc = 2
        Me.DmsTextBox5.WordWrap = False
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
        Me.DmsTextBox3.Location = New System.Drawing.Point(208, 198)
        Me.DmsTextBox3.MultiLine = False
        Me.DmsTextBox3.MultiLineSeperator = "ü"
        Me.DmsTextBox3.Name = "DmsTextBox3"
        Me.DmsTextBox3.Password = False
        Me.DmsTextBox3.ReadOnly = False
        Me.DmsTextBox3.RecordName = "SlAccount"
        Me.DmsTextBox3.SelectionStart = CType(0, Object)
        Me.DmsTextBox3.Size = New System.Drawing.Size(120, 24)
        Me.DmsTextBox3.Svmc = 2
        Me.DmsTextBox3.TabIndex = 7
        Me.DmsTextBox3.Type = DorleVo.DmsTextBox.DataType.AlphaString
        Me.DmsTextBox3.Vmc = 1
        Me.DmsTextBox3.WordWrap = False
        '
        'DmsTextBox2
        '
        Me.DmsTextBox2.AIPrompt = ""
        Me.DmsTextBox2.Amc = 4
        Me.DmsTextBox2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox2.Appearance.Options.UseFont = True
        Me.DmsTextBox2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox2.DmsDataControl = Nothing
        Me.DmsTextBox2.HintText = ""
        Me.DmsTextBox2.IsModified = False
        Me.DmsTextBox2.IsSage = False
        Me.DmsTextBox2.Location = New System.Drawing.Point(128, 198)
        Me.DmsTextBox2.MultiLine = False
        Me.DmsTextBox2.MultiLineSeperator = "ü"
        Me.DmsTextBox2.Name = "DmsTextBox2"
        Me.DmsTextBox2.Password = False
        Me.DmsTextBox2.ReadOnly = False
        Me.DmsTextBox2.RecordName = "SlAccount"
        Me.DmsTextBox2.SelectionStart = CType(0, Object)
        Me.DmsTextBox2.Size = New System.Drawing.Size(64, 24)
        Me.DmsTextBox2.Svmc = 1
        Me.DmsTextBox2.TabIndex = 6
        Me.DmsTextBox2.Type = DorleVo.DmsTextBox.DataType.AlphaString
        Me.DmsTextBox2.Vmc = 1
        Me.DmsTextBox2.WordWrap = False
        '
        'DmsAddress1
        '
        Me.DmsAddress1.Amc = 2
        Me.DmsAddress1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsAddress1.Appearance.Options.UseFont = True
        Me.DmsAddress1.DmsDataControl = Nothing
        Me.DmsAddress1.DmsRecordName = "SlAccount"
        Me.DmsAddress1.HouseNo = Nothing
        Me.DmsAddress1.Location = New System.Drawing.Point(16, 46)
        Me.DmsAddress1.Name = "DmsAddress1"
        Me.DmsAddress1.NonUK = False
        Me.DmsAddress1.PostCode = Nothing
        Me.DmsAddress1.SimplyPostCodeMessage = ""
        Me.DmsAddress1.Size = New System.Drawing.Size(312, 144)
        Me.DmsAddress1.TabIndex = 5
        Me.DmsAddress1.WholeAddress = Nothing
        '
        'Label10
        '
        Me.Label10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label10.ImageAlign = Nothing
        Me.Label10.Location = New System.Drawing.Point(21, 390)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(38, 13)
        Me.Label10.TabIndex = 8
        Me.Label10.Text = "Contact"
        Me.Label10.TextAlign = Nothing
        '
        'Label9
        '
        Me.Label9.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.Label9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label9.ImageAlign = Nothing
        Me.Label9.Location = New System.Drawing.Point(21, 356)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(76, 26)
        Me.Label9.TabIndex = 7
        Me.Label9.Text = "Maintenance Authority"
        Me.Label9.TextAlign = Nothing
        '
        'Label8
        '
        Me.Label8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label8.ImageAlign = Nothing
        Me.Label8.Location = New System.Drawing.Point(21, 326)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(30, 13)
        Me.Label8.TabIndex = 6
        Me.Label8.Text = "Mobile"
        Me.Label8.TextAlign = Nothing
        '
        'Label6
        '
        Me.Label6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label6.ImageAlign = Nothing
        Me.Label6.Location = New System.Drawing.Point(21, 262)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(24, 13)
        Me.Label6.TabIndex = 4
        Me.Label6.Text = "Email"
        Me.Label6.TextAlign = Nothing
        '
        'Label5
        '
        Me.Label5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label5.ImageAlign = Nothing
        Me.Label5.Location = New System.Drawing.Point(21, 230)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(42, 13)
        Me.Label5.TabIndex = 3
        Me.Label5.Text = "Facsimile"
        Me.Label5.TextAlign = Nothing
        '
        'Label4
        '
        Me.Label4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label4.ImageAlign = Nothing
        Me.Label4.Location = New System.Drawing.Point(21, 206)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(50, 13)
        Me.Label4.TabIndex = 2
        Me.Label4.Text = "Telephone"
        Me.Label4.TextAlign = Nothing
        '
        'tabTerms
        '
        Me.tabTerms.Controls.Add(Me.CbxMList)
        Me.tabTerms.Controls.Add(Me.CheckBox1)
        Me.tabTerms.Controls.Add(Me.BtnMListRemove)
        Me.tabTerms.Controls.Add(Me.BtnMListAdd)
        Me.tabTerms.Controls.Add(Me.DmsLabel1)
        Me.tabTerms.Controls.Add(Me.BtnDeleteAccount)
        Me.tabTerms.Controls.Add(Me.DmsCheckBox3)
        Me.tabTerms.Controls.Add(Me.DmsTextBox23)
        Me.tabTerms.Controls.Add(Me.Label36)
        Me.tabTerms.Controls.Add(Me.DmsCheckBox2)
        Me.tabTerms.Controls.Add(Me.btnResetNominalCategory)
        Me.tabTerms.Controls.Add(Me.DmsLookup8)
        Me.tabTerms.Controls.Add(Me.Label12)
        Me.tabTerms.Controls.Add(Me.btnResetAuthorisedBy)
        Me.tabTerms.Controls.Add(Me.txtAuthorisedBy)
        Me.tabTerms.Controls.Add(Me.lblAuthorisedBy)
        Me.tabTerms.Controls.Add(Me.txtClearNominal)
        Me.tabTerms.Controls.Add(Me.lblClearNominal)
        Me.tabTerms.Controls.Add(Me.DmsLookup3)
        Me.tabTerms.Controls.Add(Me.DmsLookup7)
        Me.tabTerms.Controls.Add(Me.DmsTextBox22)
        Me.tabTerms.Controls.Add(Me.DmsLookup5)
        Me.tabTerms.Controls.Add(Me.Label26)
        Me.tabTerms.Controls.Add(Me.DmsLookup4)
        Me.tabTerms.Controls.Add(Me.Label25)
        Me.tabTerms.Controls.Add(Me.DmsTextBox13)
        Me.tabTerms.Controls.Add(Me.Label20)
        Me.tabTerms.Controls.Add(Me.DmsLookup2)
        Me.tabTerms.Controls.Add(Me.DmsTextBox12)
        Me.tabTerms.Controls.Add(Me.Label24)
        Me.tabTerms.Controls.Add(Me.Label23)
        Me.tabTerms.Controls.Add(Me.Label22)
        Me.tabTerms.Controls.Add(Me.Label21)
        Me.tabTerms.Controls.Add(Me.DmsLookup1)
        Me.tabTerms.Controls.Add(Me.DmsTextBox11)
        Me.tabTerms.Controls.Add(Me.Label19)
        Me.tabTerms.Controls.Add(Me.Label18)
        Me.tabTerms.Name = "tabTerms"
        Me.tabTerms.Size = New System.Drawing.Size(1326, 570)
        Me.tabTerms.Text = "Terms"
        '
        'CbxMList
        '
        Me.CbxMList.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CbxMList.FormattingEnabled = True
        Me.CbxMList.Location = New System.Drawing.Point(604, 265)
        Me.CbxMList.Name = "CbxMList"
        Me.CbxMList.Size = New System.Drawing.Size(272, 21)
        Me.CbxMList.TabIndex = 68
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(904, 304)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(112, 17)
        Me.CheckBox1.TabIndex = 67
        Me.CheckBox1.Text = "Enable Mailing List"
        Me.CheckBox1.UseVisualStyleBackColor = True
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
        Me.BtnMListRemove.Location = New System.Drawing.Point(986, 263)
        Me.BtnMListRemove.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.BtnMListRemove.Name = "BtnMListRemove"
        Me.BtnMListRemove.Size = New System.Drawing.Size(74, 23)
        Me.BtnMListRemove.TabIndex = 66
        Me.BtnMListRemove.Text = "Remove"
        Me.BtnMListRemove.UseVisualStyleBackColor = False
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
        Me.BtnMListAdd.Location = New System.Drawing.Point(904, 263)
        Me.BtnMListAdd.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.BtnMListAdd.Name = "BtnMListAdd"
        Me.BtnMListAdd.Size = New System.Drawing.Size(74, 23)
        Me.BtnMListAdd.TabIndex = 65
        Me.BtnMListAdd.Text = "Add"
        Me.BtnMListAdd.UseVisualStyleBackColor = False
        '
        'DmsLabel1
        '
        Me.DmsLabel1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel1.ImageAlign = Nothing
        Me.DmsLabel1.Location = New System.Drawing.Point(492, 264)
        Me.DmsLabel1.Name = "DmsLabel1"
        Me.DmsLabel1.Size = New System.Drawing.Size(90, 26)
        Me.DmsLabel1.TabIndex = 40
        Me.DmsLabel1.Text = "Statements Mailing" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "List"
        Me.DmsLabel1.TextAlign = Nothing
        '
        'BtnDeleteAccount
        '
        Me.BtnDeleteAccount.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.BtnDeleteAccount.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnDeleteAccount.Appearance.ForeColor = System.Drawing.Color.Black
        Me.BtnDeleteAccount.Appearance.Options.UseBackColor = True
        Me.BtnDeleteAccount.Appearance.Options.UseFont = True
        Me.BtnDeleteAccount.Appearance.Options.UseForeColor = True
        Me.BtnDeleteAccount.DefaultButton = False
        Me.BtnDeleteAccount.DmsDataControl = Nothing
        Me.BtnDeleteAccount.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnDeleteAccount.Location = New System.Drawing.Point(405, 15)
        Me.BtnDeleteAccount.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.BtnDeleteAccount.Name = "BtnDeleteAccount"
        Me.BtnDeleteAccount.Size = New System.Drawing.Size(116, 23)
        Me.BtnDeleteAccount.TabIndex = 38
        Me.BtnDeleteAccount.Text = "Delete Account"
        Me.BtnDeleteAccount.UseVisualStyleBackColor = False
        '
        'DmsCheckBox3
        '
        Me.DmsCheckBox3.Amc = 9
        Me.DmsCheckBox3.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox3.DmsDataControl = Nothing
        Me.DmsCheckBox3.enabled = True
        Me.DmsCheckBox3.FlatStyle = "Flat"
        Me.DmsCheckBox3.Location = New System.Drawing.Point(16, 394)
        Me.DmsCheckBox3.Name = "DmsCheckBox3"
        Me.DmsCheckBox3.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox3.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox3.Properties.Caption = "Zero Rate for VAT Purposes (not Internal or Export)"
        Me.DmsCheckBox3.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox3.RecordName = "SlAccount"
        Me.DmsCheckBox3.Size = New System.Drawing.Size(264, 19)
        Me.DmsCheckBox3.Svmc = 0
        Me.DmsCheckBox3.TabIndex = 34
        Me.DmsCheckBox3.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox3.TextImageRelation = Nothing
        Me.DmsCheckBox3.UseVisualStyleBackColor = True
        Me.DmsCheckBox3.Vmc = 24
        '
        'DmsTextBox23
        '
        Me.DmsTextBox23.AIPrompt = ""
        Me.DmsTextBox23.Amc = 9
        Me.DmsTextBox23.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox23.Appearance.Options.UseFont = True
        Me.DmsTextBox23.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox23.DmsDataControl = Nothing
        Me.DmsTextBox23.HintText = ""
        Me.DmsTextBox23.IsModified = False
        Me.DmsTextBox23.IsSage = False
        Me.DmsTextBox23.Location = New System.Drawing.Point(148, 204)
        Me.DmsTextBox23.MultiLine = False
        Me.DmsTextBox23.MultiLineSeperator = "ü"
        Me.DmsTextBox23.Name = "DmsTextBox23"
        Me.DmsTextBox23.Password = False
        Me.DmsTextBox23.ReadOnly = False
        Me.DmsTextBox23.RecordName = "SlAccount"
        Me.DmsTextBox23.SelectionStart = CType(0, Object)
        Me.DmsTextBox23.Size = New System.Drawing.Size(48, 24)
        Me.DmsTextBox23.Svmc = 1
        Me.DmsTextBox23.TabIndex = 27
        Me.DmsTextBox23.Type = DorleVo.DmsTextBox.DataType.Numeric_Range
        Me.DmsTextBox23.Vmc = 23
        Me.DmsTextBox23.WordWrap = False
        '
        'Label36
        '
        Me.Label36.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label36.ImageAlign = Nothing
        Me.Label36.Location = New System.Drawing.Point(20, 202)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(82, 13)
        Me.Label36.TabIndex = 31
        Me.Label36.Text = "Auto Stop (days)"
        Me.Label36.TextAlign = "MiddleLeft"
        '
        'DmsCheckBox2
        '
        Me.DmsCheckBox2.Amc = 9
        Me.DmsCheckBox2.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox2.DmsDataControl = Nothing
        Me.DmsCheckBox2.enabled = True
        Me.DmsCheckBox2.FlatStyle = "Flat"
        Me.DmsCheckBox2.Location = New System.Drawing.Point(16, 364)
        Me.DmsCheckBox2.Name = "DmsCheckBox2"
        Me.DmsCheckBox2.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox2.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox2.Properties.Caption = "Consolidated Monthly Parts Invoicing?"
        Me.DmsCheckBox2.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox2.RecordName = "SlAccount"
        Me.DmsCheckBox2.Size = New System.Drawing.Size(203, 19)
        Me.DmsCheckBox2.Svmc = 0
        Me.DmsCheckBox2.TabIndex = 33
        Me.DmsCheckBox2.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox2.TextImageRelation = Nothing
        Me.DmsCheckBox2.UseVisualStyleBackColor = True
        Me.DmsCheckBox2.Vmc = 22
        '
        'btnResetNominalCategory
        '
        Me.btnResetNominalCategory.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnResetNominalCategory.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnResetNominalCategory.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnResetNominalCategory.Appearance.Options.UseBackColor = True
        Me.btnResetNominalCategory.Appearance.Options.UseFont = True
        Me.btnResetNominalCategory.Appearance.Options.UseForeColor = True
        Me.btnResetNominalCategory.DefaultButton = False
        Me.btnResetNominalCategory.DmsDataControl = Nothing
        Me.btnResetNominalCategory.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnResetNominalCategory.Location = New System.Drawing.Point(364, 330)
        Me.btnResetNominalCategory.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnResetNominalCategory.Name = "btnResetNominalCategory"
        Me.btnResetNominalCategory.Size = New System.Drawing.Size(75, 23)
        Me.btnResetNominalCategory.TabIndex = 32
        Me.btnResetNominalCategory.Text = "Reset"
        Me.btnResetNominalCategory.UseVisualStyleBackColor = False
        '
        'DmsLookup8
        '
        Me.DmsLookup8.AllowCreate = False
        Me.DmsLookup8.Amc = 9
        Me.DmsLookup8.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup8.Appearance.Options.UseFont = True
        Me.DmsLookup8.DefaultValue = Nothing
        Me.DmsLookup8.Description = Nothing
        Me.DmsLookup8.DmsDataControl = Nothing
        Me.DmsLookup8.DmsRecordName = "SlAccount"
        Me.DmsLookup8.IsCompany = False
        Me.DmsLookup8.Location = New System.Drawing.Point(148, 330)
        Me.DmsLookup8.LookupAmc = "1"
        Me.DmsLookup8.LookupData = ""
        Me.DmsLookup8.LookupFileName = "PROFILE.TABLES"
        Me.DmsLookup8.LookupItemName = "SL.NOMINAL.CATEGORY"
        Me.DmsLookup8.Name = "DmsLookup8"
        Me.DmsLookup8.Size = New System.Drawing.Size(174, 24)
        Me.DmsLookup8.Svmc = 0
        Me.DmsLookup8.TabIndex = 31
        Me.DmsLookup8.Value = Nothing
        Me.DmsLookup8.Vmc = 21
        '
        'Label12
        '
        Me.Label12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label12.ImageAlign = Nothing
        Me.Label12.Location = New System.Drawing.Point(20, 330)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(85, 13)
        Me.Label12.TabIndex = 27
        Me.Label12.Text = "Nominal Category"
        Me.Label12.TextAlign = "MiddleLeft"
        '
        'btnResetAuthorisedBy
        '
        Me.btnResetAuthorisedBy.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnResetAuthorisedBy.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnResetAuthorisedBy.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnResetAuthorisedBy.Appearance.Options.UseBackColor = True
        Me.btnResetAuthorisedBy.Appearance.Options.UseFont = True
        Me.btnResetAuthorisedBy.Appearance.Options.UseForeColor = True
        Me.btnResetAuthorisedBy.DefaultButton = False
        Me.btnResetAuthorisedBy.DmsDataControl = Nothing
        Me.btnResetAuthorisedBy.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnResetAuthorisedBy.Location = New System.Drawing.Point(904, 176)
        Me.btnResetAuthorisedBy.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnResetAuthorisedBy.Name = "btnResetAuthorisedBy"
        Me.btnResetAuthorisedBy.Size = New System.Drawing.Size(75, 23)
        Me.btnResetAuthorisedBy.TabIndex = 37
        Me.btnResetAuthorisedBy.Text = "Reset"
        Me.btnResetAuthorisedBy.UseVisualStyleBackColor = False
        Me.btnResetAuthorisedBy.Visible = False
        '
        'txtAuthorisedBy
        '
        Me.txtAuthorisedBy.AllowCreate = False
        Me.txtAuthorisedBy.Amc = 20
        Me.txtAuthorisedBy.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAuthorisedBy.Appearance.Options.UseFont = True
        Me.txtAuthorisedBy.DefaultValue = Nothing
        Me.txtAuthorisedBy.Description = Nothing
        Me.txtAuthorisedBy.DmsDataControl = Nothing
        Me.txtAuthorisedBy.DmsRecordName = "SlAccount"
        Me.txtAuthorisedBy.IsCompany = False
        Me.txtAuthorisedBy.Location = New System.Drawing.Point(604, 174)
        Me.txtAuthorisedBy.LookupAmc = "1"
        Me.txtAuthorisedBy.LookupData = ""
        Me.txtAuthorisedBy.LookupFileName = "PROFILE.TABLES"
        Me.txtAuthorisedBy.LookupItemName = "6"
        Me.txtAuthorisedBy.Name = "txtAuthorisedBy"
        Me.txtAuthorisedBy.Size = New System.Drawing.Size(272, 24)
        Me.txtAuthorisedBy.Svmc = 0
        Me.txtAuthorisedBy.TabIndex = 36
        Me.txtAuthorisedBy.Value = Nothing
        Me.txtAuthorisedBy.Visible = False
        Me.txtAuthorisedBy.Vmc = 0
        '
        'lblAuthorisedBy
        '
        Me.lblAuthorisedBy.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblAuthorisedBy.ImageAlign = Nothing
        Me.lblAuthorisedBy.Location = New System.Drawing.Point(492, 174)
        Me.lblAuthorisedBy.Name = "lblAuthorisedBy"
        Me.lblAuthorisedBy.Size = New System.Drawing.Size(67, 13)
        Me.lblAuthorisedBy.TabIndex = 24
        Me.lblAuthorisedBy.Text = "Authorised By"
        Me.lblAuthorisedBy.TextAlign = Nothing
        '
        'txtClearNominal
        '
        Me.txtClearNominal.AIPrompt = ""
        Me.txtClearNominal.Amc = 19
        Me.txtClearNominal.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtClearNominal.Appearance.Options.UseFont = True
        Me.txtClearNominal.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtClearNominal.DmsDataControl = Nothing
        Me.txtClearNominal.HintText = ""
        Me.txtClearNominal.IsModified = False
        Me.txtClearNominal.IsSage = False
        Me.txtClearNominal.Location = New System.Drawing.Point(604, 142)
        Me.txtClearNominal.MultiLine = False
        Me.txtClearNominal.MultiLineSeperator = "ü"
        Me.txtClearNominal.Name = "txtClearNominal"
        Me.txtClearNominal.Password = False
        Me.txtClearNominal.ReadOnly = False
        Me.txtClearNominal.RecordName = "SlAccount"
        Me.txtClearNominal.SelectionStart = CType(0, Object)
        Me.txtClearNominal.Size = New System.Drawing.Size(164, 24)
        Me.txtClearNominal.Svmc = 0
        Me.txtClearNominal.TabIndex = 35
        Me.txtClearNominal.TabStop = False
        Me.txtClearNominal.Type = DorleVo.DmsTextBox.DataType.Currency
        Me.txtClearNominal.Visible = False
        Me.txtClearNominal.Vmc = 1
        Me.txtClearNominal.WordWrap = False
        '
        'lblClearNominal
        '
        Me.lblClearNominal.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblClearNominal.ImageAlign = Nothing
        Me.lblClearNominal.Location = New System.Drawing.Point(492, 142)
        Me.lblClearNominal.Name = "lblClearNominal"
        Me.lblClearNominal.Size = New System.Drawing.Size(78, 13)
        Me.lblClearNominal.TabIndex = 23
        Me.lblClearNominal.Text = "Clear to Nominal"
        Me.lblClearNominal.TextAlign = "MiddleLeft"
        Me.lblClearNominal.Visible = False
        '
        'DmsLookup3
        '
        Me.DmsLookup3.AllowCreate = False
        Me.DmsLookup3.Amc = 9
        Me.DmsLookup3.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup3.Appearance.Options.UseFont = True
        Me.DmsLookup3.DefaultValue = "1"
        Me.DmsLookup3.Description = New String(0) {}
        Me.DmsLookup3.DmsDataControl = Nothing
        Me.DmsLookup3.DmsRecordName = "SlAccount"
        Me.DmsLookup3.IsCompany = False
        Me.DmsLookup3.Location = New System.Drawing.Point(148, 141)
        Me.DmsLookup3.LookupAmc = "1"
        Me.DmsLookup3.LookupData = ""
        Me.DmsLookup3.LookupFileName = "PROFILE.TABLES"
        Me.DmsLookup3.LookupItemName = "SALES.LEDGER.ACCOUNT.TYPES"
        Me.DmsLookup3.Name = "DmsLookup3"
        Me.DmsLookup3.Size = New System.Drawing.Size(232, 24)
        Me.DmsLookup3.Svmc = 0
        Me.DmsLookup3.TabIndex = 24
        Me.DmsLookup3.Value = New String(0) {}
        Me.DmsLookup3.Vmc = 2
        '
        'DmsLookup7
        '
        Me.DmsLookup7.AllowCreate = True
        Me.DmsLookup7.Amc = 9
        Me.DmsLookup7.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup7.Appearance.Options.UseFont = True
        Me.DmsLookup7.DefaultValue = "0"
        Me.DmsLookup7.Description = New String() {"Days", "Day, First Month after Invoice", "Day, Second Month after Invoice", "Day, Third Month after Invoice", "Days after End of Month"}
        Me.DmsLookup7.DmsDataControl = Nothing
        Me.DmsLookup7.DmsRecordName = "Slaccount"
        Me.DmsLookup7.IsCompany = False
        Me.DmsLookup7.Location = New System.Drawing.Point(205, 172)
        Me.DmsLookup7.LookupAmc = "0"
        Me.DmsLookup7.LookupData = ""
        Me.DmsLookup7.LookupFileName = "PROFILE.TABLES"
        Me.DmsLookup7.LookupItemName = Nothing
        Me.DmsLookup7.Name = "DmsLookup7"
        Me.DmsLookup7.Size = New System.Drawing.Size(210, 24)
        Me.DmsLookup7.Svmc = 2
        Me.DmsLookup7.TabIndex = 26
        Me.DmsLookup7.Value = New String() {"0", "1", "2", "3", "4"}
        Me.DmsLookup7.Vmc = 3
        '
        'DmsTextBox22
        '
        Me.DmsTextBox22.AIPrompt = ""
        Me.DmsTextBox22.Amc = 9
        Me.DmsTextBox22.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox22.Appearance.Options.UseFont = True
        Me.DmsTextBox22.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox22.DmsDataControl = Nothing
        Me.DmsTextBox22.HintText = ""
        Me.DmsTextBox22.IsModified = False
        Me.DmsTextBox22.IsSage = False
        Me.DmsTextBox22.Location = New System.Drawing.Point(148, 172)
        Me.DmsTextBox22.MultiLine = False
        Me.DmsTextBox22.MultiLineSeperator = "ü"
        Me.DmsTextBox22.Name = "DmsTextBox22"
        Me.DmsTextBox22.Password = False
        Me.DmsTextBox22.ReadOnly = False
        Me.DmsTextBox22.RecordName = "SlAccount"
        Me.DmsTextBox22.SelectionStart = CType(0, Object)
        Me.DmsTextBox22.Size = New System.Drawing.Size(48, 24)
        Me.DmsTextBox22.Svmc = 1
        Me.DmsTextBox22.TabIndex = 25
        Me.DmsTextBox22.Type = DorleVo.DmsTextBox.DataType.Numeric_Range
        Me.DmsTextBox22.Vmc = 3
        Me.DmsTextBox22.WordWrap = False
        '
        'DmsLookup5
        '
        Me.DmsLookup5.AllowCreate = True
        Me.DmsLookup5.Amc = 9
        Me.DmsLookup5.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup5.Appearance.Options.UseFont = True
        Me.DmsLookup5.DefaultValue = "0"
        Me.DmsLookup5.Description = New String() {"Yes", "No"}
        Me.DmsLookup5.DmsDataControl = Nothing
        Me.DmsLookup5.DmsRecordName = "SlAccount"
        Me.DmsLookup5.IsCompany = False
        Me.DmsLookup5.Location = New System.Drawing.Point(148, 296)
        Me.DmsLookup5.LookupAmc = "0"
        Me.DmsLookup5.LookupData = ""
        Me.DmsLookup5.LookupFileName = "PROFILE.TABLES"
        Me.DmsLookup5.LookupItemName = Nothing
        Me.DmsLookup5.Name = "DmsLookup5"
        Me.DmsLookup5.Size = New System.Drawing.Size(208, 24)
        Me.DmsLookup5.Svmc = 0
        Me.DmsLookup5.TabIndex = 30
        Me.DmsLookup5.Value = New String() {"1", "0"}
        Me.DmsLookup5.Vmc = 6
        '
        'Label26
        '
        Me.Label26.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.Label26.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label26.ImageAlign = Nothing
        Me.Label26.Location = New System.Drawing.Point(20, 295)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(122, 26)
        Me.Label26.TabIndex = 17
        Me.Label26.Text = "Copy Invoices with Statement"
        Me.Label26.TextAlign = "MiddleLeft"
        '
        'DmsLookup4
        '
        Me.DmsLookup4.AllowCreate = True
        Me.DmsLookup4.Amc = 9
        Me.DmsLookup4.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup4.Appearance.Options.UseFont = True
        Me.DmsLookup4.DefaultValue = "1"
        Me.DmsLookup4.Description = New String() {"Yes", "No"}
        Me.DmsLookup4.DmsDataControl = Nothing
        Me.DmsLookup4.DmsRecordName = "SlAccount"
        Me.DmsLookup4.IsCompany = False
        Me.DmsLookup4.Location = New System.Drawing.Point(148, 264)
        Me.DmsLookup4.LookupAmc = "0"
        Me.DmsLookup4.LookupData = ""
        Me.DmsLookup4.LookupFileName = "PROFILE.TABLES"
        Me.DmsLookup4.LookupItemName = Nothing
        Me.DmsLookup4.Name = "DmsLookup4"
        Me.DmsLookup4.Size = New System.Drawing.Size(208, 24)
        Me.DmsLookup4.Svmc = 0
        Me.DmsLookup4.TabIndex = 29
        Me.DmsLookup4.Value = New String() {"1", "0"}
        Me.DmsLookup4.Vmc = 5
        '
        'Label25
        '
        Me.Label25.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label25.ImageAlign = Nothing
        Me.Label25.Location = New System.Drawing.Point(20, 264)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(82, 13)
        Me.Label25.TabIndex = 15
        Me.Label25.Text = "Send Statement?"
        Me.Label25.TextAlign = "MiddleLeft"
        '
        'DmsTextBox13
        '
        Me.DmsTextBox13.AIPrompt = ""
        Me.DmsTextBox13.Amc = 9
        Me.DmsTextBox13.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox13.Appearance.Options.UseFont = True
        Me.DmsTextBox13.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox13.DmsDataControl = Nothing
        Me.DmsTextBox13.HintText = ""
        Me.DmsTextBox13.IsModified = False
        Me.DmsTextBox13.IsSage = False
        Me.DmsTextBox13.Location = New System.Drawing.Point(148, 234)
        Me.DmsTextBox13.MultiLine = False
        Me.DmsTextBox13.MultiLineSeperator = "ü"
        Me.DmsTextBox13.Name = "DmsTextBox13"
        Me.DmsTextBox13.Password = False
        Me.DmsTextBox13.ReadOnly = False
        Me.DmsTextBox13.RecordName = "SlAccount"
        Me.DmsTextBox13.SelectionStart = CType(0, Object)
        Me.DmsTextBox13.Size = New System.Drawing.Size(104, 24)
        Me.DmsTextBox13.Svmc = 0
        Me.DmsTextBox13.TabIndex = 28
        Me.DmsTextBox13.Type = DorleVo.DmsTextBox.DataType.NumericString
        Me.DmsTextBox13.Vmc = 4
        Me.DmsTextBox13.WordWrap = False
        '
        'Label20
        '
        Me.Label20.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label20.ImageAlign = Nothing
        Me.Label20.Location = New System.Drawing.Point(20, 235)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(89, 13)
        Me.Label20.TabIndex = 13
        Me.Label20.Text = "Settlement Disc.%"
        Me.Label20.TextAlign = "MiddleLeft"
        '
        'DmsLookup2
        '
        Me.DmsLookup2.AllowCreate = True
        Me.DmsLookup2.Amc = 9
        Me.DmsLookup2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup2.Appearance.Options.UseFont = True
        Me.DmsLookup2.DefaultValue = "0"
        Me.DmsLookup2.Description = New String() {"Credit Account", "Cash Account"}
        Me.DmsLookup2.DmsDataControl = Nothing
        Me.DmsLookup2.DmsRecordName = "SlAccount"
        Me.DmsLookup2.IsCompany = False
        Me.DmsLookup2.Location = New System.Drawing.Point(148, 110)
        Me.DmsLookup2.LookupAmc = "0"
        Me.DmsLookup2.LookupData = ""
        Me.DmsLookup2.LookupFileName = "PROFILE.TABLES"
        Me.DmsLookup2.LookupItemName = Nothing
        Me.DmsLookup2.Name = "DmsLookup2"
        Me.DmsLookup2.Size = New System.Drawing.Size(266, 24)
        Me.DmsLookup2.Svmc = 0
        Me.DmsLookup2.TabIndex = 23
        Me.DmsLookup2.TabStop = False
        Me.DmsLookup2.Value = New String() {"0", "1"}
        Me.DmsLookup2.Vmc = 15
        '
        'DmsTextBox12
        '
        Me.DmsTextBox12.AIPrompt = ""
        Me.DmsTextBox12.Amc = 9
        Me.DmsTextBox12.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox12.Appearance.Options.UseFont = True
        Me.DmsTextBox12.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox12.DmsDataControl = Nothing
        Me.DmsTextBox12.HintText = ""
        Me.DmsTextBox12.IsModified = False
        Me.DmsTextBox12.IsSage = False
        Me.DmsTextBox12.Location = New System.Drawing.Point(148, 78)
        Me.DmsTextBox12.MultiLine = False
        Me.DmsTextBox12.MultiLineSeperator = "ü"
        Me.DmsTextBox12.Name = "DmsTextBox12"
        Me.DmsTextBox12.Password = False
        Me.DmsTextBox12.ReadOnly = False
        Me.DmsTextBox12.RecordName = "SlAccount"
        Me.DmsTextBox12.SelectionStart = CType(0, Object)
        Me.DmsTextBox12.Size = New System.Drawing.Size(176, 24)
        Me.DmsTextBox12.Svmc = 0
        Me.DmsTextBox12.TabIndex = 22
        Me.DmsTextBox12.TabStop = False
        Me.DmsTextBox12.Type = DorleVo.DmsTextBox.DataType.Currency
        Me.DmsTextBox12.Vmc = 8
        Me.DmsTextBox12.WordWrap = False
        '
        'Label24
        '
        Me.Label24.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label24.ImageAlign = Nothing
        Me.Label24.Location = New System.Drawing.Point(20, 78)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(78, 13)
        Me.Label24.TabIndex = 9
        Me.Label24.Text = "Default Nominal "
        Me.Label24.TextAlign = "MiddleLeft"
        '
        'Label23
        '
        Me.Label23.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label23.ImageAlign = Nothing
        Me.Label23.Location = New System.Drawing.Point(20, 110)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(107, 13)
        Me.Label23.TabIndex = 8
        Me.Label23.Text = "Limited Credit Account"
        Me.Label23.TextAlign = "MiddleLeft"
        '
        'Label22
        '
        Me.Label22.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label22.ImageAlign = Nothing
        Me.Label22.Location = New System.Drawing.Point(20, 141)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(66, 13)
        Me.Label22.TabIndex = 7
        Me.Label22.Text = "Account Type"
        Me.Label22.TextAlign = "MiddleLeft"
        '
        'Label21
        '
        Me.Label21.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label21.ImageAlign = Nothing
        Me.Label21.Location = New System.Drawing.Point(20, 171)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(78, 13)
        Me.Label21.TabIndex = 6
        Me.Label21.Text = "Payment Terms:"
        Me.Label21.TextAlign = "MiddleLeft"
        '
        'DmsLookup1
        '
        Me.DmsLookup1.AllowCreate = False
        Me.DmsLookup1.Amc = 9
        Me.DmsLookup1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup1.Appearance.Options.UseFont = True
        Me.DmsLookup1.DefaultValue = ""
        Me.DmsLookup1.Description = New String() {"Open", "Closed", "Suspended", "Suspended (Auto)"}
        Me.DmsLookup1.DmsDataControl = Nothing
        Me.DmsLookup1.DmsRecordName = "SlAccount"
        Me.DmsLookup1.IsCompany = False
        Me.DmsLookup1.Location = New System.Drawing.Point(148, 14)
        Me.DmsLookup1.LookupAmc = "0"
        Me.DmsLookup1.LookupData = ""
        Me.DmsLookup1.LookupFileName = "PROFILE.TABLES"
        Me.DmsLookup1.LookupItemName = Nothing
        Me.DmsLookup1.Name = "DmsLookup1"
        Me.DmsLookup1.Size = New System.Drawing.Size(232, 24)
        Me.DmsLookup1.Svmc = 0
        Me.DmsLookup1.TabIndex = 20
        Me.DmsLookup1.TabStop = False
        Me.DmsLookup1.Value = New String() {"0", "1", "2", "3"}
        Me.DmsLookup1.Vmc = 1
        '
        'DmsTextBox11
        '
        Me.DmsTextBox11.AIPrompt = ""
        Me.DmsTextBox11.Amc = 9
        Me.DmsTextBox11.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox11.Appearance.Options.UseFont = True
        Me.DmsTextBox11.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox11.DmsDataControl = Nothing
        Me.DmsTextBox11.HintText = ""
        Me.DmsTextBox11.IsModified = False
        Me.DmsTextBox11.IsSage = False
        Me.DmsTextBox11.Location = New System.Drawing.Point(148, 46)
        Me.DmsTextBox11.MultiLine = False
        Me.DmsTextBox11.MultiLineSeperator = "ü"
        Me.DmsTextBox11.Name = "DmsTextBox11"
        Me.DmsTextBox11.Password = False
        Me.DmsTextBox11.ReadOnly = False
        Me.DmsTextBox11.RecordName = "SlAccount"
        Me.DmsTextBox11.SelectionStart = CType(0, Object)
        Me.DmsTextBox11.Size = New System.Drawing.Size(96, 24)
        Me.DmsTextBox11.Svmc = 0
        Me.DmsTextBox11.TabIndex = 21
        Me.DmsTextBox11.Type = DorleVo.DmsTextBox.DataType.NumericString
        Me.DmsTextBox11.Vmc = 7
        Me.DmsTextBox11.WordWrap = False
        '
        'Label19
        '
        Me.Label19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label19.ImageAlign = Nothing
        Me.Label19.Location = New System.Drawing.Point(20, 46)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(53, 13)
        Me.Label19.TabIndex = 2
        Me.Label19.Text = "Credit Limit"
        Me.Label19.TextAlign = "MiddleLeft"
        '
        'Label18
        '
        Me.Label18.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label18.ImageAlign = Nothing
        Me.Label18.Location = New System.Drawing.Point(20, 14)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(31, 13)
        Me.Label18.TabIndex = 0
        Me.Label18.Text = "Status"
        Me.Label18.TextAlign = "MiddleLeft"
        '
        'tabReferences
        '
        Me.tabReferences.Controls.Add(Me.DmsTextBox24)
        Me.tabReferences.Controls.Add(Me.Label37)
        Me.tabReferences.Controls.Add(Me.GroupBox1)
        Me.tabReferences.Controls.Add(Me.DmsTextBox16)
        Me.tabReferences.Controls.Add(Me.Label30)
        Me.tabReferences.Controls.Add(Me.DmsLookup6)
        Me.tabReferences.Controls.Add(Me.Label29)
        Me.tabReferences.Controls.Add(Me.DmsTextBox15)
        Me.tabReferences.Controls.Add(Me.Label28)
        Me.tabReferences.Controls.Add(Me.DmsTextBox14)
        Me.tabReferences.Controls.Add(Me.Label27)
        Me.tabReferences.Name = "tabReferences"
        Me.tabReferences.Size = New System.Drawing.Size(1326, 570)
        Me.tabReferences.Text = "References"
        '
        'DmsTextBox24
        '
        Me.DmsTextBox24.AIPrompt = ""
        Me.DmsTextBox24.Amc = 9
        Me.DmsTextBox24.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox24.Appearance.Options.UseFont = True
        Me.DmsTextBox24.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox24.DmsDataControl = Nothing
        Me.DmsTextBox24.HintText = ""
        Me.DmsTextBox24.IsModified = False
        Me.DmsTextBox24.IsSage = False
        Me.DmsTextBox24.Location = New System.Drawing.Point(128, 147)
        Me.DmsTextBox24.MultiLine = False
        Me.DmsTextBox24.MultiLineSeperator = "ü"
        Me.DmsTextBox24.Name = "DmsTextBox24"
        Me.DmsTextBox24.Password = False
        Me.DmsTextBox24.ReadOnly = False
        Me.DmsTextBox24.RecordName = "SlAccount"
        Me.DmsTextBox24.SelectionStart = CType(0, Object)
        Me.DmsTextBox24.Size = New System.Drawing.Size(192, 24)
        Me.DmsTextBox24.Svmc = 0
        Me.DmsTextBox24.TabIndex = 42
        Me.DmsTextBox24.Type = DorleVo.DmsTextBox.DataType.AlphaString
        Me.DmsTextBox24.Vmc = 24
        Me.DmsTextBox24.WordWrap = False
        '
        'Label37
        '
        Me.Label37.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.Label37.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label37.ImageAlign = Nothing
        Me.Label37.Location = New System.Drawing.Point(16, 147)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(106, 26)
        Me.Label37.TabIndex = 9
        Me.Label37.Text = "EC Vat No (Non export)"
        Me.Label37.TextAlign = "MiddleLeft"
        '
        'GroupBox1
        '
        Me.GroupBox1.Appearance.BackColor = System.Drawing.Color.AliceBlue
        Me.GroupBox1.Appearance.Options.UseBackColor = True
        Me.GroupBox1.Controls.Add(Me.DmsTextBox19)
        Me.GroupBox1.Controls.Add(Me.Label33)
        Me.GroupBox1.Controls.Add(Me.DmsTextBox18)
        Me.GroupBox1.Controls.Add(Me.Label32)
        Me.GroupBox1.Controls.Add(Me.DmsTextBox17)
        Me.GroupBox1.Controls.Add(Me.Label31)
        Me.GroupBox1.Location = New System.Drawing.Point(430, 16)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox1.Size = New System.Drawing.Size(384, 128)
        Me.GroupBox1.TabIndex = 8
        Me.GroupBox1.Text = "Bank Details"
        '
        'DmsTextBox19
        '
        Me.DmsTextBox19.AIPrompt = ""
        Me.DmsTextBox19.Amc = 9
        Me.DmsTextBox19.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox19.Appearance.Options.UseFont = True
        Me.DmsTextBox19.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox19.DmsDataControl = Nothing
        Me.DmsTextBox19.HintText = ""
        Me.DmsTextBox19.IsModified = False
        Me.DmsTextBox19.IsSage = False
        Me.DmsTextBox19.Location = New System.Drawing.Point(120, 94)
        Me.DmsTextBox19.MultiLine = False
        Me.DmsTextBox19.MultiLineSeperator = "ü"
        Me.DmsTextBox19.Name = "DmsTextBox19"
        Me.DmsTextBox19.Password = False
        Me.DmsTextBox19.ReadOnly = False
        Me.DmsTextBox19.RecordName = "SlAccount"
        Me.DmsTextBox19.SelectionStart = CType(0, Object)
        Me.DmsTextBox19.Size = New System.Drawing.Size(128, 24)
        Me.DmsTextBox19.Svmc = 0
        Me.DmsTextBox19.TabIndex = 45
        Me.DmsTextBox19.Type = DorleVo.DmsTextBox.DataType.AlphaString
        Me.DmsTextBox19.Vmc = 14
        Me.DmsTextBox19.WordWrap = False
        '
        'Label33
        '
        Me.Label33.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label33.ImageAlign = Nothing
        Me.Label33.Location = New System.Drawing.Point(8, 94)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(55, 13)
        Me.Label33.TabIndex = 11
        Me.Label33.Text = "Account No"
        Me.Label33.TextAlign = "MiddleLeft"
        '
        'DmsTextBox18
        '
        Me.DmsTextBox18.AIPrompt = ""
        Me.DmsTextBox18.Amc = 9
        Me.DmsTextBox18.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox18.Appearance.Options.UseFont = True
        Me.DmsTextBox18.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox18.DmsDataControl = Nothing
        Me.DmsTextBox18.HintText = ""
        Me.DmsTextBox18.IsModified = False
        Me.DmsTextBox18.IsSage = False
        Me.DmsTextBox18.Location = New System.Drawing.Point(120, 62)
        Me.DmsTextBox18.MultiLine = False
        Me.DmsTextBox18.MultiLineSeperator = "ü"
        Me.DmsTextBox18.Name = "DmsTextBox18"
        Me.DmsTextBox18.Password = False
        Me.DmsTextBox18.ReadOnly = False
        Me.DmsTextBox18.RecordName = "SlAccount"
        Me.DmsTextBox18.SelectionStart = CType(0, Object)
        Me.DmsTextBox18.Size = New System.Drawing.Size(128, 24)
        Me.DmsTextBox18.Svmc = 0
        Me.DmsTextBox18.TabIndex = 44
        Me.DmsTextBox18.Type = DorleVo.DmsTextBox.DataType.AlphaString
        Me.DmsTextBox18.Vmc = 13
        Me.DmsTextBox18.WordWrap = False
        '
        'Label32
        '
        Me.Label32.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label32.ImageAlign = Nothing
        Me.Label32.Location = New System.Drawing.Point(8, 62)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(48, 13)
        Me.Label32.TabIndex = 9
        Me.Label32.Text = "Sort Code"
        Me.Label32.TextAlign = "MiddleLeft"
        '
        'DmsTextBox17
        '
        Me.DmsTextBox17.AIPrompt = ""
        Me.DmsTextBox17.Amc = 9
        Me.DmsTextBox17.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox17.Appearance.Options.UseFont = True
        Me.DmsTextBox17.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox17.DmsDataControl = Nothing
        Me.DmsTextBox17.HintText = ""
        Me.DmsTextBox17.IsModified = False
        Me.DmsTextBox17.IsSage = False
        Me.DmsTextBox17.Location = New System.Drawing.Point(120, 30)
        Me.DmsTextBox17.MultiLine = False
        Me.DmsTextBox17.MultiLineSeperator = "ü"
        Me.DmsTextBox17.Name = "DmsTextBox17"
        Me.DmsTextBox17.Password = False
        Me.DmsTextBox17.ReadOnly = False
        Me.DmsTextBox17.RecordName = "SlAccount"
        Me.DmsTextBox17.SelectionStart = CType(0, Object)
        Me.DmsTextBox17.Size = New System.Drawing.Size(240, 24)
        Me.DmsTextBox17.Svmc = 0
        Me.DmsTextBox17.TabIndex = 43
        Me.DmsTextBox17.Type = DorleVo.DmsTextBox.DataType.AlphaString
        Me.DmsTextBox17.Vmc = 16
        Me.DmsTextBox17.WordWrap = False
        '
        'Label31
        '
        Me.Label31.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label31.ImageAlign = Nothing
        Me.Label31.Location = New System.Drawing.Point(8, 30)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(27, 13)
        Me.Label31.TabIndex = 7
        Me.Label31.Text = "Name"
        Me.Label31.TextAlign = "MiddleLeft"
        '
        'DmsTextBox16
        '
        Me.DmsTextBox16.AIPrompt = ""
        Me.DmsTextBox16.Amc = 9
        Me.DmsTextBox16.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox16.Appearance.Options.UseFont = True
        Me.DmsTextBox16.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox16.DmsDataControl = Nothing
        Me.DmsTextBox16.HintText = ""
        Me.DmsTextBox16.IsModified = False
        Me.DmsTextBox16.IsSage = False
        Me.DmsTextBox16.Location = New System.Drawing.Point(128, 113)
        Me.DmsTextBox16.MultiLine = False
        Me.DmsTextBox16.MultiLineSeperator = "ü"
        Me.DmsTextBox16.Name = "DmsTextBox16"
        Me.DmsTextBox16.Password = False
        Me.DmsTextBox16.ReadOnly = False
        Me.DmsTextBox16.RecordName = "SlAccount"
        Me.DmsTextBox16.SelectionStart = CType(0, Object)
        Me.DmsTextBox16.Size = New System.Drawing.Size(192, 24)
        Me.DmsTextBox16.Svmc = 0
        Me.DmsTextBox16.TabIndex = 41
        Me.DmsTextBox16.Type = DorleVo.DmsTextBox.DataType.AlphaString
        Me.DmsTextBox16.Vmc = 12
        Me.DmsTextBox16.WordWrap = False
        '
        'Label30
        '
        Me.Label30.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.Label30.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label30.ImageAlign = Nothing
        Me.Label30.Location = New System.Drawing.Point(16, 110)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(106, 26)
        Me.Label30.TabIndex = 6
        Me.Label30.Text = "EC Vat No (exports only)"
        Me.Label30.TextAlign = "MiddleLeft"
        '
        'DmsLookup6
        '
        Me.DmsLookup6.AllowCreate = True
        Me.DmsLookup6.Amc = 9
        Me.DmsLookup6.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup6.Appearance.Options.UseFont = True
        Me.DmsLookup6.DefaultValue = "1"
        Me.DmsLookup6.Description = New String() {"Not Applied For", "Applied", "Ok", "Not Ok"}
        Me.DmsLookup6.DmsDataControl = Nothing
        Me.DmsLookup6.DmsRecordName = "SlAccount"
        Me.DmsLookup6.IsCompany = False
        Me.DmsLookup6.Location = New System.Drawing.Point(128, 78)
        Me.DmsLookup6.LookupAmc = "0"
        Me.DmsLookup6.LookupData = ""
        Me.DmsLookup6.LookupFileName = "PROFILE.TABLES"
        Me.DmsLookup6.LookupItemName = Nothing
        Me.DmsLookup6.Name = "DmsLookup6"
        Me.DmsLookup6.Size = New System.Drawing.Size(227, 24)
        Me.DmsLookup6.Svmc = 0
        Me.DmsLookup6.TabIndex = 40
        Me.DmsLookup6.Value = New String() {"1", "2", "3", "4"}
        Me.DmsLookup6.Vmc = 11
        '
        'Label29
        '
        Me.Label29.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label29.ImageAlign = Nothing
        Me.Label29.Location = New System.Drawing.Point(16, 78)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(84, 13)
        Me.Label29.TabIndex = 4
        Me.Label29.Text = "Reference Status"
        Me.Label29.TextAlign = "MiddleLeft"
        '
        'DmsTextBox15
        '
        Me.DmsTextBox15.AIPrompt = ""
        Me.DmsTextBox15.Amc = 9
        Me.DmsTextBox15.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox15.Appearance.Options.UseFont = True
        Me.DmsTextBox15.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox15.DmsDataControl = Nothing
        Me.DmsTextBox15.HintText = ""
        Me.DmsTextBox15.IsModified = False
        Me.DmsTextBox15.IsSage = False
        Me.DmsTextBox15.Location = New System.Drawing.Point(128, 46)
        Me.DmsTextBox15.MultiLine = False
        Me.DmsTextBox15.MultiLineSeperator = "ü"
        Me.DmsTextBox15.Name = "DmsTextBox15"
        Me.DmsTextBox15.Password = False
        Me.DmsTextBox15.ReadOnly = False
        Me.DmsTextBox15.RecordName = "SlAccount"
        Me.DmsTextBox15.SelectionStart = CType(0, Object)
        Me.DmsTextBox15.Size = New System.Drawing.Size(104, 24)
        Me.DmsTextBox15.Svmc = 0
        Me.DmsTextBox15.TabIndex = 39
        Me.DmsTextBox15.Type = DorleVo.DmsTextBox.DataType.Date
        Me.DmsTextBox15.Vmc = 10
        Me.DmsTextBox15.WordWrap = False
        '
        'Label28
        '
        Me.Label28.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label28.ImageAlign = Nothing
        Me.Label28.Location = New System.Drawing.Point(16, 46)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(43, 13)
        Me.Label28.TabIndex = 2
        Me.Label28.Text = "Year End"
        Me.Label28.TextAlign = "MiddleLeft"
        '
        'DmsTextBox14
        '
        Me.DmsTextBox14.AIPrompt = ""
        Me.DmsTextBox14.Amc = 9
        Me.DmsTextBox14.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox14.Appearance.Options.UseFont = True
        Me.DmsTextBox14.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox14.DmsDataControl = Nothing
        Me.DmsTextBox14.HintText = ""
        Me.DmsTextBox14.IsModified = False
        Me.DmsTextBox14.IsSage = False
        Me.DmsTextBox14.Location = New System.Drawing.Point(128, 14)
        Me.DmsTextBox14.MultiLine = False
        Me.DmsTextBox14.MultiLineSeperator = "ü"
        Me.DmsTextBox14.Name = "DmsTextBox14"
        Me.DmsTextBox14.Password = False
        Me.DmsTextBox14.ReadOnly = False
        Me.DmsTextBox14.RecordName = "SlAccount"
        Me.DmsTextBox14.SelectionStart = CType(0, Object)
        Me.DmsTextBox14.Size = New System.Drawing.Size(104, 24)
        Me.DmsTextBox14.Svmc = 0
        Me.DmsTextBox14.TabIndex = 38
        Me.DmsTextBox14.Type = DorleVo.DmsTextBox.DataType.NumericString
        Me.DmsTextBox14.Vmc = 9
        Me.DmsTextBox14.WordWrap = False
        '
        'Label27
        '
        Me.Label27.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label27.ImageAlign = Nothing
        Me.Label27.Location = New System.Drawing.Point(16, 14)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(75, 13)
        Me.Label27.TabIndex = 0
        Me.Label27.Text = "Target Sales pa"
        Me.Label27.TextAlign = "MiddleLeft"
        '
        'tabTransactions
        '
        Me.tabTransactions.Controls.Add(Me.btnEmailInvoices)
        Me.tabTransactions.Controls.Add(Me.btnPrintAll)
        Me.tabTransactions.Controls.Add(Me.btnViewNominal)
        Me.tabTransactions.Controls.Add(Me.btnInvoiceNotes)
        Me.tabTransactions.Controls.Add(Me.tableTransactions)
        Me.tabTransactions.Controls.Add(Me.bthRefresh)
        Me.tabTransactions.Controls.Add(Me.Box6)
        Me.tabTransactions.Controls.Add(Me.Box5)
        Me.tabTransactions.Controls.Add(Me.Box4)
        Me.tabTransactions.Controls.Add(Me.Box3)
        Me.tabTransactions.Controls.Add(Me.Box2)
        Me.tabTransactions.Controls.Add(Me.Box1)
        Me.tabTransactions.Controls.Add(Me.Label17)
        Me.tabTransactions.Controls.Add(Me.Label16)
        Me.tabTransactions.Controls.Add(Me.Label15)
        Me.tabTransactions.Controls.Add(Me.Label14)
        Me.tabTransactions.Controls.Add(Me.Label13)
        Me.tabTransactions.Controls.Add(Me.Label7)
        Me.tabTransactions.Name = "tabTransactions"
        Me.tabTransactions.Size = New System.Drawing.Size(1326, 570)
        Me.tabTransactions.Text = "Transactions"
        '
        'btnEmailInvoices
        '
        Me.btnEmailInvoices.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnEmailInvoices.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnEmailInvoices.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnEmailInvoices.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnEmailInvoices.Appearance.Options.UseBackColor = True
        Me.btnEmailInvoices.Appearance.Options.UseFont = True
        Me.btnEmailInvoices.Appearance.Options.UseForeColor = True
        Me.btnEmailInvoices.DefaultButton = False
        Me.btnEmailInvoices.DmsDataControl = Nothing
        Me.btnEmailInvoices.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnEmailInvoices.Location = New System.Drawing.Point(1145, 499)
        Me.btnEmailInvoices.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnEmailInvoices.Name = "btnEmailInvoices"
        Me.btnEmailInvoices.Size = New System.Drawing.Size(82, 23)
        Me.btnEmailInvoices.TabIndex = 57
        Me.btnEmailInvoices.Text = "Email Invoices"
        Me.btnEmailInvoices.UseVisualStyleBackColor = False
        '
        'btnPrintAll
        '
        Me.btnPrintAll.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrintAll.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnPrintAll.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPrintAll.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnPrintAll.Appearance.Options.UseBackColor = True
        Me.btnPrintAll.Appearance.Options.UseFont = True
        Me.btnPrintAll.Appearance.Options.UseForeColor = True
        Me.btnPrintAll.DefaultButton = False
        Me.btnPrintAll.DmsDataControl = Nothing
        Me.btnPrintAll.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPrintAll.Location = New System.Drawing.Point(1238, 499)
        Me.btnPrintAll.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnPrintAll.Name = "btnPrintAll"
        Me.btnPrintAll.Size = New System.Drawing.Size(72, 23)
        Me.btnPrintAll.TabIndex = 56
        Me.btnPrintAll.Text = "Print All"
        Me.btnPrintAll.UseVisualStyleBackColor = False
        '
        'btnViewNominal
        '
        Me.btnViewNominal.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnViewNominal.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnViewNominal.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnViewNominal.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnViewNominal.Appearance.Options.UseBackColor = True
        Me.btnViewNominal.Appearance.Options.UseFont = True
        Me.btnViewNominal.Appearance.Options.UseForeColor = True
        Me.btnViewNominal.DefaultButton = False
        Me.btnViewNominal.DmsDataControl = Nothing
        Me.btnViewNominal.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnViewNominal.Location = New System.Drawing.Point(1145, 531)
        Me.btnViewNominal.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnViewNominal.Name = "btnViewNominal"
        Me.btnViewNominal.Size = New System.Drawing.Size(82, 23)
        Me.btnViewNominal.TabIndex = 54
        Me.btnViewNominal.Text = "View Nominal"
        Me.btnViewNominal.UseVisualStyleBackColor = False
        Me.btnViewNominal.Visible = False
        '
        'btnInvoiceNotes
        '
        Me.btnInvoiceNotes.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnInvoiceNotes.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnInvoiceNotes.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnInvoiceNotes.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnInvoiceNotes.Appearance.Options.UseBackColor = True
        Me.btnInvoiceNotes.Appearance.Options.UseFont = True
        Me.btnInvoiceNotes.Appearance.Options.UseForeColor = True
        Me.btnInvoiceNotes.DefaultButton = False
        Me.btnInvoiceNotes.DmsDataControl = Nothing
        Me.btnInvoiceNotes.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnInvoiceNotes.Location = New System.Drawing.Point(1238, 531)
        Me.btnInvoiceNotes.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnInvoiceNotes.Name = "btnInvoiceNotes"
        Me.btnInvoiceNotes.Size = New System.Drawing.Size(72, 23)
        Me.btnInvoiceNotes.TabIndex = 55
        Me.btnInvoiceNotes.Text = "Invoice Note"
        Me.btnInvoiceNotes.UseVisualStyleBackColor = False
        Me.btnInvoiceNotes.Visible = False
        '
        'tableTransactions
        '
        Me.tableTransactions.AllowColumnMove = False
        Me.tableTransactions.AllowSort = True
        Me.tableTransactions.AllowUpdate = False
        Me.tableTransactions.AllowUpdateOnBlur = False
        Me.tableTransactions.AlternatingRows = False
        Me.tableTransactions.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tableTransactions.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tableTransactions.Appearance.Options.UseFont = True
        Me.tableTransactions.AutoFilter = True
        Me.tableTransactions.CaptionHeight = 17
        Me.tableTransactions.CollapseColor = System.Drawing.Color.Black
        Me.tableTransactions.ComboBoxSource = Nothing
        Me.tableTransactions.Cursor = System.Windows.Forms.Cursors.Default
        Me.tableTransactions.DataMember = Nothing
        Me.tableTransactions.DataSource = Nothing
        Me.tableTransactions.DataView = Nothing
        DmsData1.NoEvents = False
        DmsData1.OperatingSilent = False
        DmsData1.SessionId = Nothing
        Me.tableTransactions.DmsDataControl = DmsData1
        Me.tableTransactions.ExpandColor = System.Drawing.Color.Black
        Me.tableTransactions.ExportInProgress = False
        Me.tableTransactions.FetchRowStyles = True
        Me.tableTransactions.FilterBar = False
        Me.tableTransactions.GroupBar = False
        Me.tableTransactions.GroupByCaption = "Drag a column header here to group by that column"
        Me.tableTransactions.GroupSummary = DorleVo.DmsReport.GroupFooterMode.Count
        Me.tableTransactions.Heading = "Report"
        Me.tableTransactions.Location = New System.Drawing.Point(9, 9)
        Me.tableTransactions.LookupDataSource = Nothing
        Me.tableTransactions.MainViewStyle = DorleVo.DmsReport.ViewStyles.Grid
        Me.tableTransactions.MarqueeStyle = Nothing
        Me.tableTransactions.MultiSelect = False
        Me.tableTransactions.Name = "tableTransactions"
        Me.tableTransactions.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.tableTransactions.ScrollTrack = False
        Me.tableTransactions.ShowSelectedCell = True
        Me.tableTransactions.Size = New System.Drawing.Size(1309, 473)
        Me.tableTransactions.SourceDataView = Nothing
        Me.tableTransactions.TabIndex = 46
        Me.tableTransactions.ToolTipController = Nothing
        Me.tableTransactions.WrapCellPointer = True
        '
        'bthRefresh
        '
        Me.bthRefresh.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.bthRefresh.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.bthRefresh.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bthRefresh.Appearance.ForeColor = System.Drawing.Color.Black
        Me.bthRefresh.Appearance.Options.UseBackColor = True
        Me.bthRefresh.Appearance.Options.UseFont = True
        Me.bthRefresh.Appearance.Options.UseForeColor = True
        Me.bthRefresh.DefaultButton = False
        Me.bthRefresh.DmsDataControl = Nothing
        Me.bthRefresh.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bthRefresh.Location = New System.Drawing.Point(776, 531)
        Me.bthRefresh.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.bthRefresh.Name = "bthRefresh"
        Me.bthRefresh.Size = New System.Drawing.Size(80, 23)
        Me.bthRefresh.TabIndex = 53
        Me.bthRefresh.Text = "Refresh"
        Me.bthRefresh.UseVisualStyleBackColor = False
        '
        'Box6
        '
        Me.Box6.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Box6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Box6.Location = New System.Drawing.Point(656, 532)
        Me.Box6.Name = "Box6"
        Me.Box6.ReadOnly = True
        Me.Box6.Size = New System.Drawing.Size(100, 21)
        Me.Box6.TabIndex = 52
        Me.Box6.TabStop = False
        Me.Box6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Box5
        '
        Me.Box5.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Box5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Box5.Location = New System.Drawing.Point(528, 532)
        Me.Box5.Name = "Box5"
        Me.Box5.ReadOnly = True
        Me.Box5.Size = New System.Drawing.Size(100, 21)
        Me.Box5.TabIndex = 51
        Me.Box5.TabStop = False
        Me.Box5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Box4
        '
        Me.Box4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Box4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Box4.Location = New System.Drawing.Point(400, 532)
        Me.Box4.Name = "Box4"
        Me.Box4.ReadOnly = True
        Me.Box4.Size = New System.Drawing.Size(100, 21)
        Me.Box4.TabIndex = 50
        Me.Box4.TabStop = False
        Me.Box4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Box3
        '
        Me.Box3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Box3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Box3.Location = New System.Drawing.Point(272, 532)
        Me.Box3.Name = "Box3"
        Me.Box3.ReadOnly = True
        Me.Box3.Size = New System.Drawing.Size(100, 21)
        Me.Box3.TabIndex = 49
        Me.Box3.TabStop = False
        Me.Box3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Box2
        '
        Me.Box2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Box2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Box2.Location = New System.Drawing.Point(136, 532)
        Me.Box2.Name = "Box2"
        Me.Box2.ReadOnly = True
        Me.Box2.Size = New System.Drawing.Size(100, 21)
        Me.Box2.TabIndex = 48
        Me.Box2.TabStop = False
        Me.Box2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Box1
        '
        Me.Box1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Box1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Box1.Location = New System.Drawing.Point(8, 532)
        Me.Box1.Name = "Box1"
        Me.Box1.ReadOnly = True
        Me.Box1.Size = New System.Drawing.Size(100, 21)
        Me.Box1.TabIndex = 47
        Me.Box1.TabStop = False
        Me.Box1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label17
        '
        Me.Label17.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label17.ImageAlign = Nothing
        Me.Label17.Location = New System.Drawing.Point(656, 508)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(37, 13)
        Me.Label17.TabIndex = 6
        Me.Label17.Text = "Current"
        Me.Label17.TextAlign = "BottomRight"
        '
        'Label16
        '
        Me.Label16.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label16.ImageAlign = Nothing
        Me.Label16.Location = New System.Drawing.Point(528, 508)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(27, 13)
        Me.Label16.TabIndex = 5
        Me.Label16.Text = "1 Mth"
        Me.Label16.TextAlign = "BottomRight"
        '
        'Label15
        '
        Me.Label15.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label15.ImageAlign = Nothing
        Me.Label15.Location = New System.Drawing.Point(400, 508)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(32, 13)
        Me.Label15.TabIndex = 4
        Me.Label15.Text = "2 Mths"
        Me.Label15.TextAlign = "BottomRight"
        '
        'Label14
        '
        Me.Label14.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label14.ImageAlign = Nothing
        Me.Label14.Location = New System.Drawing.Point(272, 508)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(43, 13)
        Me.Label14.TabIndex = 3
        Me.Label14.Text = "> 2 Mths"
        Me.Label14.TextAlign = "BottomRight"
        '
        'Label13
        '
        Me.Label13.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label13.ImageAlign = Nothing
        Me.Label13.Location = New System.Drawing.Point(136, 508)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(56, 13)
        Me.Label13.TabIndex = 2
        Me.Label13.Text = "Unallocated"
        Me.Label13.TextAlign = "BottomRight"
        '
        'Label7
        '
        Me.Label7.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label7.ImageAlign = Nothing
        Me.Label7.Location = New System.Drawing.Point(8, 508)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(19, 13)
        Me.Label7.TabIndex = 1
        Me.Label7.Text = "Due"
        Me.Label7.TextAlign = "BottomRight"
        '
        'tabClearedTransactions
        '
        Me.tabClearedTransactions.Controls.Add(Me.DmsButton1)
        Me.tabClearedTransactions.Controls.Add(Me.tblClearedTransactions)
        Me.tabClearedTransactions.Controls.Add(Me.btnDisplayCleared)
        Me.tabClearedTransactions.Controls.Add(Me.DmsTextBox21)
        Me.tabClearedTransactions.Controls.Add(Me.DmsTextBox20)
        Me.tabClearedTransactions.Controls.Add(Me.Label35)
        Me.tabClearedTransactions.Controls.Add(Me.Label34)
        Me.tabClearedTransactions.Name = "tabClearedTransactions"
        Me.tabClearedTransactions.Size = New System.Drawing.Size(1326, 570)
        Me.tabClearedTransactions.Text = "Cleared Transactions"
        '
        'DmsButton1
        '
        Me.DmsButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DmsButton1.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.DmsButton1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsButton1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.DmsButton1.Appearance.Options.UseBackColor = True
        Me.DmsButton1.Appearance.Options.UseFont = True
        Me.DmsButton1.Appearance.Options.UseForeColor = True
        Me.DmsButton1.DefaultButton = False
        Me.DmsButton1.DmsDataControl = Nothing
        Me.DmsButton1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsButton1.Location = New System.Drawing.Point(1227, 535)
        Me.DmsButton1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.DmsButton1.Name = "DmsButton1"
        Me.DmsButton1.Size = New System.Drawing.Size(82, 23)
        Me.DmsButton1.TabIndex = 59
        Me.DmsButton1.Text = "View Nominal"
        Me.DmsButton1.UseVisualStyleBackColor = False
        Me.DmsButton1.Visible = False
        '
        'tblClearedTransactions
        '
        Me.tblClearedTransactions.AllowColumnMove = False
        Me.tblClearedTransactions.AllowSort = True
        Me.tblClearedTransactions.AllowUpdate = False
        Me.tblClearedTransactions.AllowUpdateOnBlur = False
        Me.tblClearedTransactions.AlternatingRows = False
        Me.tblClearedTransactions.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tblClearedTransactions.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblClearedTransactions.Appearance.Options.UseFont = True
        Me.tblClearedTransactions.AutoFilter = True
        Me.tblClearedTransactions.CaptionHeight = 17
        Me.tblClearedTransactions.CollapseColor = System.Drawing.Color.Black
        Me.tblClearedTransactions.ComboBoxSource = Nothing
        Me.tblClearedTransactions.Cursor = System.Windows.Forms.Cursors.Default
        Me.tblClearedTransactions.DataMember = Nothing
        Me.tblClearedTransactions.DataSource = Nothing
        Me.tblClearedTransactions.DataView = Nothing
        DmsData2.NoEvents = False
        DmsData2.OperatingSilent = False
        DmsData2.SessionId = Nothing
        Me.tblClearedTransactions.DmsDataControl = DmsData2
        Me.tblClearedTransactions.ExpandColor = System.Drawing.Color.Black
        Me.tblClearedTransactions.ExportInProgress = False
        Me.tblClearedTransactions.FetchRowStyles = True
        Me.tblClearedTransactions.FilterBar = False
        Me.tblClearedTransactions.GroupBar = False
        Me.tblClearedTransactions.GroupByCaption = "Drag a column header here to group by that column"
        Me.tblClearedTransactions.GroupSummary = DorleVo.DmsReport.GroupFooterMode.Count
        Me.tblClearedTransactions.Heading = "Report"
        Me.tblClearedTransactions.Location = New System.Drawing.Point(9, 51)
        Me.tblClearedTransactions.LookupDataSource = Nothing
        Me.tblClearedTransactions.MainViewStyle = DorleVo.DmsReport.ViewStyles.Grid
        Me.tblClearedTransactions.MarqueeStyle = Nothing
        Me.tblClearedTransactions.MultiSelect = False
        Me.tblClearedTransactions.Name = "tblClearedTransactions"
        Me.tblClearedTransactions.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.tblClearedTransactions.ScrollTrack = False
        Me.tblClearedTransactions.ShowSelectedCell = True
        Me.tblClearedTransactions.Size = New System.Drawing.Size(1309, 469)
        Me.tblClearedTransactions.SourceDataView = Nothing
        Me.tblClearedTransactions.TabIndex = 6
        Me.tblClearedTransactions.ToolTipController = Nothing
        Me.tblClearedTransactions.WrapCellPointer = True
        '
        'btnDisplayCleared
        '
        Me.btnDisplayCleared.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnDisplayCleared.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDisplayCleared.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnDisplayCleared.Appearance.Options.UseBackColor = True
        Me.btnDisplayCleared.Appearance.Options.UseFont = True
        Me.btnDisplayCleared.Appearance.Options.UseForeColor = True
        Me.btnDisplayCleared.DefaultButton = False
        Me.btnDisplayCleared.DmsDataControl = Nothing
        Me.btnDisplayCleared.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDisplayCleared.Location = New System.Drawing.Point(527, 14)
        Me.btnDisplayCleared.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnDisplayCleared.Name = "btnDisplayCleared"
        Me.btnDisplayCleared.Size = New System.Drawing.Size(75, 23)
        Me.btnDisplayCleared.TabIndex = 58
        Me.btnDisplayCleared.Text = "Update"
        Me.btnDisplayCleared.UseVisualStyleBackColor = False
        '
        'DmsTextBox21
        '
        Me.DmsTextBox21.AIPrompt = ""
        Me.DmsTextBox21.Amc = 2
        Me.DmsTextBox21.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox21.Appearance.Options.UseFont = True
        Me.DmsTextBox21.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox21.DmsDataControl = Nothing
        Me.DmsTextBox21.HintText = ""
        Me.DmsTextBox21.IsModified = False
        Me.DmsTextBox21.IsSage = False
        Me.DmsTextBox21.Location = New System.Drawing.Point(337, 15)
        Me.DmsTextBox21.MultiLine = False
        Me.DmsTextBox21.MultiLineSeperator = "ü"
        Me.DmsTextBox21.Name = "DmsTextBox21"
        Me.DmsTextBox21.Password = False
        Me.DmsTextBox21.ReadOnly = False
        Me.DmsTextBox21.RecordName = "SlCleared"
        Me.DmsTextBox21.SelectionStart = CType(0, Object)
        Me.DmsTextBox21.Size = New System.Drawing.Size(136, 24)
        Me.DmsTextBox21.Svmc = 0
        Me.DmsTextBox21.TabIndex = 57
        Me.DmsTextBox21.Type = DorleVo.DmsTextBox.DataType.Date
        Me.DmsTextBox21.Vmc = 0
        Me.DmsTextBox21.WordWrap = False
        '
        'DmsTextBox20
        '
        Me.DmsTextBox20.AIPrompt = ""
        Me.DmsTextBox20.Amc = 1
        Me.DmsTextBox20.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox20.Appearance.Options.UseFont = True
        Me.DmsTextBox20.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox20.DmsDataControl = Nothing
        Me.DmsTextBox20.HintText = ""
        Me.DmsTextBox20.IsModified = False
        Me.DmsTextBox20.IsSage = False
        Me.DmsTextBox20.Location = New System.Drawing.Point(94, 14)
        Me.DmsTextBox20.MultiLine = False
        Me.DmsTextBox20.MultiLineSeperator = "ü"
        Me.DmsTextBox20.Name = "DmsTextBox20"
        Me.DmsTextBox20.Password = False
        Me.DmsTextBox20.ReadOnly = False
        Me.DmsTextBox20.RecordName = "SlCleared"
        Me.DmsTextBox20.SelectionStart = CType(0, Object)
        Me.DmsTextBox20.Size = New System.Drawing.Size(136, 24)
        Me.DmsTextBox20.Svmc = 0
        Me.DmsTextBox20.TabIndex = 56
        Me.DmsTextBox20.Type = DorleVo.DmsTextBox.DataType.Date
        Me.DmsTextBox20.Vmc = 0
        Me.DmsTextBox20.WordWrap = False
        '
        'Label35
        '
        Me.Label35.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label35.ImageAlign = Nothing
        Me.Label35.Location = New System.Drawing.Point(266, 18)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(38, 13)
        Me.Label35.TabIndex = 1
        Me.Label35.Text = "Date To"
        Me.Label35.TextAlign = "MiddleLeft"
        '
        'Label34
        '
        Me.Label34.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label34.ImageAlign = Nothing
        Me.Label34.Location = New System.Drawing.Point(16, 17)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(50, 13)
        Me.Label34.TabIndex = 0
        Me.Label34.Text = "Date From"
        Me.Label34.TextAlign = "MiddleLeft"
        '
        'tabNotes
        '
        Me.tabNotes.Controls.Add(Me.btnAddNote)
        Me.tabNotes.Controls.Add(Me.rptNotes)
        Me.tabNotes.Name = "tabNotes"
        Me.tabNotes.Size = New System.Drawing.Size(1326, 570)
        Me.tabNotes.Text = "Notes"
        '
        'btnAddNote
        '
        Me.btnAddNote.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAddNote.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnAddNote.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAddNote.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnAddNote.Appearance.Options.UseBackColor = True
        Me.btnAddNote.Appearance.Options.UseFont = True
        Me.btnAddNote.Appearance.Options.UseForeColor = True
        Me.btnAddNote.DefaultButton = False
        Me.btnAddNote.DmsDataControl = Nothing
        Me.btnAddNote.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAddNote.Location = New System.Drawing.Point(1238, 9)
        Me.btnAddNote.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnAddNote.Name = "btnAddNote"
        Me.btnAddNote.Size = New System.Drawing.Size(75, 23)
        Me.btnAddNote.TabIndex = 60
        Me.btnAddNote.Text = "Add Note"
        Me.btnAddNote.UseVisualStyleBackColor = False
        '
        'rptNotes
        '
        Me.rptNotes.AllowColumnMove = False
        Me.rptNotes.AllowSort = False
        Me.rptNotes.AllowUpdate = False
        Me.rptNotes.AllowUpdateOnBlur = False
        Me.rptNotes.AlternatingRows = False
        Me.rptNotes.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rptNotes.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rptNotes.Appearance.Options.UseFont = True
        Me.rptNotes.AutoFilter = True
        Me.rptNotes.CaptionHeight = 17
        Me.rptNotes.CollapseColor = System.Drawing.Color.Black
        Me.rptNotes.ComboBoxSource = Nothing
        Me.rptNotes.Cursor = System.Windows.Forms.Cursors.Default
        Me.rptNotes.DataMember = Nothing
        Me.rptNotes.DataSource = Nothing
        Me.rptNotes.DataView = Nothing
        DmsData3.NoEvents = False
        DmsData3.OperatingSilent = False
        DmsData3.SessionId = Nothing
        Me.rptNotes.DmsDataControl = DmsData3
        Me.rptNotes.ExpandColor = System.Drawing.Color.Black
        Me.rptNotes.ExportInProgress = False
        Me.rptNotes.FetchRowStyles = True
        Me.rptNotes.FilterBar = False
        Me.rptNotes.GroupBar = False
        Me.rptNotes.GroupByCaption = "Drag a column header here to group by that column"
        Me.rptNotes.GroupSummary = DorleVo.DmsReport.GroupFooterMode.Count
        Me.rptNotes.Heading = "Report"
        Me.rptNotes.Location = New System.Drawing.Point(9, 9)
        Me.rptNotes.LookupDataSource = Nothing
        Me.rptNotes.MainViewStyle = DorleVo.DmsReport.ViewStyles.Grid
        Me.rptNotes.MarqueeStyle = Nothing
        Me.rptNotes.MultiSelect = False
        Me.rptNotes.Name = "rptNotes"
        Me.rptNotes.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.rptNotes.ScrollTrack = False
        Me.rptNotes.ShowSelectedCell = True
        Me.rptNotes.Size = New System.Drawing.Size(1211, 552)
        Me.rptNotes.SourceDataView = Nothing
        Me.rptNotes.TabIndex = 59
        Me.rptNotes.ToolTipController = Nothing
        Me.rptNotes.WrapCellPointer = True
        '
        'tabUnconsolidatedInvoices
        '
        Me.tabUnconsolidatedInvoices.Controls.Add(Me.rptUnconsolidatedInvoices)
        Me.tabUnconsolidatedInvoices.Name = "tabUnconsolidatedInvoices"
        Me.tabUnconsolidatedInvoices.Padding = New System.Windows.Forms.Padding(3)
        Me.tabUnconsolidatedInvoices.Size = New System.Drawing.Size(1326, 570)
        Me.tabUnconsolidatedInvoices.Text = "Unconsolidated Invoices"
        '
        'rptUnconsolidatedInvoices
        '
        Me.rptUnconsolidatedInvoices.AllowColumnMove = False
        Me.rptUnconsolidatedInvoices.AllowSort = False
        Me.rptUnconsolidatedInvoices.AllowUpdate = False
        Me.rptUnconsolidatedInvoices.AllowUpdateOnBlur = False
        Me.rptUnconsolidatedInvoices.AlternatingRows = False
        Me.rptUnconsolidatedInvoices.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rptUnconsolidatedInvoices.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rptUnconsolidatedInvoices.Appearance.Options.UseFont = True
        Me.rptUnconsolidatedInvoices.AutoFilter = True
        Me.rptUnconsolidatedInvoices.CaptionHeight = 0
        Me.rptUnconsolidatedInvoices.CollapseColor = System.Drawing.Color.Empty
        Me.rptUnconsolidatedInvoices.ComboBoxSource = Nothing
        Me.rptUnconsolidatedInvoices.Cursor = System.Windows.Forms.Cursors.Default
        Me.rptUnconsolidatedInvoices.DataMember = Nothing
        Me.rptUnconsolidatedInvoices.DataSource = Nothing
        Me.rptUnconsolidatedInvoices.DataView = Nothing
        DmsData4.NoEvents = False
        DmsData4.OperatingSilent = False
        DmsData4.SessionId = Nothing
        Me.rptUnconsolidatedInvoices.DmsDataControl = DmsData4
        Me.rptUnconsolidatedInvoices.ExpandColor = System.Drawing.Color.Empty
        Me.rptUnconsolidatedInvoices.ExportInProgress = False
        Me.rptUnconsolidatedInvoices.FetchRowStyles = False
        Me.rptUnconsolidatedInvoices.FilterBar = False
        Me.rptUnconsolidatedInvoices.GroupBar = False
        Me.rptUnconsolidatedInvoices.GroupByCaption = Nothing
        Me.rptUnconsolidatedInvoices.GroupSummary = DorleVo.DmsReport.GroupFooterMode.Count
        Me.rptUnconsolidatedInvoices.Heading = Nothing
        Me.rptUnconsolidatedInvoices.Location = New System.Drawing.Point(9, 9)
        Me.rptUnconsolidatedInvoices.LookupDataSource = Nothing
        Me.rptUnconsolidatedInvoices.MainViewStyle = DorleVo.DmsReport.ViewStyles.Grid
        Me.rptUnconsolidatedInvoices.MarqueeStyle = Nothing
        Me.rptUnconsolidatedInvoices.MultiSelect = False
        Me.rptUnconsolidatedInvoices.Name = "rptUnconsolidatedInvoices"
        Me.rptUnconsolidatedInvoices.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.rptUnconsolidatedInvoices.ScrollTrack = False
        Me.rptUnconsolidatedInvoices.ShowSelectedCell = True
        Me.rptUnconsolidatedInvoices.Size = New System.Drawing.Size(1309, 552)
        Me.rptUnconsolidatedInvoices.SourceDataView = Nothing
        Me.rptUnconsolidatedInvoices.TabIndex = 66
        Me.rptUnconsolidatedInvoices.ToolTipController = Nothing
        Me.rptUnconsolidatedInvoices.WrapCellPointer = False
        '
        'txtName
        '
        Me.txtName.AIPrompt = ""
        Me.txtName.Amc = 1
        Me.txtName.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtName.Appearance.Options.UseFont = True
        Me.txtName.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtName.DmsDataControl = Nothing
        Me.txtName.Enabled = False
        Me.txtName.HintText = ""
        Me.txtName.IsModified = False
        Me.txtName.IsSage = False
        Me.txtName.Location = New System.Drawing.Point(138, 48)
        Me.txtName.MultiLine = False
        Me.txtName.MultiLineSeperator = "ü"
        Me.txtName.Name = "txtName"
        Me.txtName.Password = False
        Me.txtName.ReadOnly = False
        Me.txtName.RecordName = "SlAccount"
        Me.txtName.SelectionStart = CType(0, Object)
        Me.txtName.Size = New System.Drawing.Size(312, 24)
        Me.txtName.Svmc = 0
        Me.txtName.TabIndex = 3
        Me.txtName.Type = DorleVo.DmsTextBox.DataType.AlphaString
        Me.txtName.Vmc = 0
        Me.txtName.WordWrap = False
        '
        'Label2
        '
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label2.ImageAlign = Nothing
        Me.Label2.Location = New System.Drawing.Point(26, 48)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(27, 13)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Name"
        Me.Label2.TextAlign = Nothing
        '
        'btnNew
        '
        Me.btnNew.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnNew.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNew.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnNew.Appearance.Options.UseBackColor = True
        Me.btnNew.Appearance.Options.UseFont = True
        Me.btnNew.Appearance.Options.UseForeColor = True
        Me.btnNew.DefaultButton = False
        Me.btnNew.DmsDataControl = Nothing
        Me.btnNew.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnNew.Location = New System.Drawing.Point(489, 16)
        Me.btnNew.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnNew.Name = "btnNew"
        Me.btnNew.Size = New System.Drawing.Size(75, 23)
        Me.btnNew.TabIndex = 2
        Me.btnNew.Text = "&New"
        Me.btnNew.UseVisualStyleBackColor = False
        '
        'btnUpdate
        '
        Me.btnUpdate.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnUpdate.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnUpdate.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnUpdate.Appearance.Options.UseBackColor = True
        Me.btnUpdate.Appearance.Options.UseFont = True
        Me.btnUpdate.Appearance.Options.UseForeColor = True
        Me.btnUpdate.DefaultButton = False
        Me.btnUpdate.DmsDataControl = Nothing
        Me.btnUpdate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnUpdate.Location = New System.Drawing.Point(489, 48)
        Me.btnUpdate.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnUpdate.Name = "btnUpdate"
        Me.btnUpdate.Size = New System.Drawing.Size(75, 23)
        Me.btnUpdate.TabIndex = 67
        Me.btnUpdate.Text = "Save"
        Me.btnUpdate.UseVisualStyleBackColor = False
        '
        'frmSalesLedgerAccount
        '
        Me.Appearance.BackColor = System.Drawing.Color.AliceBlue
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(1350, 688)
        Me.Controls.Add(Me.btnUpdate)
        Me.Controls.Add(Me.btnNew)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.DmsAccountList1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtName)
        Me.IconOptions.Icon = CType(resources.GetObject("frmSalesLedgerAccount.IconOptions.Icon"), System.Drawing.Icon)
        Me.IconOptions.SvgImage = CType(resources.GetObject("frmSalesLedgerAccount.IconOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Menu = Me.MainMenu1
        Me.Name = "frmSalesLedgerAccount"
        Me.Text = "Account Enquiry [BR: 0 CO: ]"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Controls.SetChildIndex(Me.txtName, 0)
        Me.Controls.SetChildIndex(Me.Label2, 0)
        Me.Controls.SetChildIndex(Me.Label1, 0)
        Me.Controls.SetChildIndex(Me.DmsAccountList1, 0)
        Me.Controls.SetChildIndex(Me.TabControl1, 0)
        Me.Controls.SetChildIndex(Me.btnNew, 0)
        Me.Controls.SetChildIndex(Me.btnUpdate, 0)
        CType(Me.TabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.tabDetails.ResumeLayout(False)
        Me.tabDetails.PerformLayout()
        CType(Me.DmsCheckBox1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabTerms.ResumeLayout(False)
        Me.tabTerms.PerformLayout()
        CType(Me.DmsCheckBox3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabReferences.ResumeLayout(False)
        Me.tabReferences.PerformLayout()
        CType(Me.GroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.tabTransactions.ResumeLayout(False)
        Me.tabTransactions.PerformLayout()
        Me.tabClearedTransactions.ResumeLayout(False)
        Me.tabClearedTransactions.PerformLayout()
        Me.tabNotes.ResumeLayout(False)
        Me.tabUnconsolidatedInvoices.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
