Partial Class frmPurchaseLedgerAccount
    Inherits TalvoTia.frmDmsBase

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.    
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPurchaseLedgerAccount))
        Dim ClsDmsData1 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Dim ClsDmsData2 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Dim ClsDmsData3 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Dim ClsDmsData4 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Dim ClsDmsData5 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Me.Label1 = New DorleVo.DmsLabel()
        Me.DmsAccountList1 = New DorleVo.DmsAccountList()
        Me.btnNew = New DorleVo.DmsButton()
        Me.TabControl1 = New DorleVo.NavTabControl()
        Me.tabClearedTransactions = New DevExpress.XtraTab.XtraTabPage()
        Me.rptClearedTransactions = New DorleVo.DmsReport()
        Me.btnViewCleared = New DorleVo.DmsButton()
        Me.DmsTextBox24 = New DorleVo.DmsTextBox()
        Me.DmsTextBox23 = New DorleVo.DmsTextBox()
        Me.Label22 = New DorleVo.DmsLabel()
        Me.Label20 = New DorleVo.DmsLabel()
        Me.tabDetails = New DevExpress.XtraTab.XtraTabPage()
        Me.RetireAccountCheckbox = New DorleVo.DmsCheckBox()
        Me.BtnDeleteAccount = New DorleVo.DmsButton()
        Me.btnViewAudit = New DorleVo.DmsButton()
        Me.DmsTextBox11 = New DorleVo.DmsTextBox()
        Me.Label33 = New DorleVo.DmsLabel()
        Me.GroupBox1 = New DorleVo.DmsGroupControl()
        Me.DmsTextBox1 = New DorleVo.DmsTextBox()
        Me.Label23 = New DorleVo.DmsLabel()
        Me.DmsTextBox7 = New DorleVo.DmsTextBox()
        Me.Label3 = New DorleVo.DmsLabel()
        Me.DmsTextBox6 = New DorleVo.DmsTextBox()
        Me.Label6 = New DorleVo.DmsLabel()
        Me.btnGoTerms = New DorleVo.DmsButton()
        Me.DmsTextBox4 = New DorleVo.DmsTextBox()
        Me.DmsTextBox5 = New DorleVo.DmsTextBox()
        Me.DmsTextBox3 = New DorleVo.DmsTextBox()
        Me.DmsTextBox2 = New DorleVo.DmsTextBox()
        Me.DmsAddress1 = New DorleVo.DmsAddress()
        Me.Label5 = New DorleVo.DmsLabel()
        Me.Label4 = New DorleVo.DmsLabel()
        Me.TabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.DmsTextBox27 = New DorleVo.DmsTextBox()
        Me.DmsLabel1 = New DorleVo.DmsLabel()
        Me.DmsLookup3 = New DorleVo.DmsLookup()
        Me.Label35 = New DorleVo.DmsLabel()
        Me.btnResetNominalCategory = New DorleVo.DmsButton()
        Me.DmsLookup8 = New DorleVo.DmsLookup()
        Me.Label34 = New DorleVo.DmsLabel()
        Me.txtSageVat = New DorleVo.DmsTextBox()
        Me.lblSageVat = New DorleVo.DmsLabel()
        Me.txtSage200 = New DorleVo.DmsTextBox()
        Me.lblSage200 = New DorleVo.DmsLabel()
        Me.DmsCheckBox4 = New DorleVo.DmsCheckBox()
        Me.btnResetCategory = New DorleVo.DmsButton()
        Me.btnAdd = New DorleVo.DmsButton()
        Me.DmsCheckBox3 = New DorleVo.DmsCheckBox()
        Me.tableNominal = New DorleVo.DmsTable()
        Me.txtCategory = New DorleVo.DmsLookup()
        Me.DmsCheckBox1 = New DorleVo.DmsCheckBox()
        Me.DmsLookup2 = New DorleVo.DmsLookup()
        Me.Label30 = New DorleVo.DmsLabel()
        Me.txtPaymentTerms2 = New DorleVo.DmsTextBox()
        Me.Label29 = New DorleVo.DmsLabel()
        Me.txtPaymentTerms1 = New DorleVo.DmsTextBox()
        Me.txtSage = New DorleVo.DmsTextBox()
        Me.DmsTextBox10 = New DorleVo.DmsTextBox()
        Me.DmsTextBox9 = New DorleVo.DmsTextBox()
        Me.DmsTextBox8 = New DorleVo.DmsTextBox()
        Me.lblSage = New DorleVo.DmsLabel()
        Me.Label21 = New DorleVo.DmsLabel()
        Me.Label19 = New DorleVo.DmsLabel()
        Me.Label12 = New DorleVo.DmsLabel()
        Me.Label11 = New DorleVo.DmsLabel()
        Me.Label9 = New DorleVo.DmsLabel()
        Me.Label8 = New DorleVo.DmsLabel()
        Me.Label7 = New DorleVo.DmsLabel()
        Me.TabPage3 = New DevExpress.XtraTab.XtraTabPage()
        Me.btnClearBacs = New DorleVo.DmsButton()
        Me.DmsCheckBox2 = New DorleVo.DmsCheckBox()
        Me.DmsLookup1 = New DorleVo.DmsLookup()
        Me.DmsTextBox16 = New DorleVo.DmsTextBox()
        Me.DmsTextBox15 = New DorleVo.DmsTextBox()
        Me.DmsTextBox14 = New DorleVo.DmsTextBox()
        Me.DmsTextBox13 = New DorleVo.DmsTextBox()
        Me.DmsTextBox12 = New DorleVo.DmsTextBox()
        Me.Label10 = New DorleVo.DmsLabel()
        Me.Label18 = New DorleVo.DmsLabel()
        Me.Label17 = New DorleVo.DmsLabel()
        Me.Label16 = New DorleVo.DmsLabel()
        Me.Label15 = New DorleVo.DmsLabel()
        Me.Label14 = New DorleVo.DmsLabel()
        Me.tabTransactions = New DevExpress.XtraTab.XtraTabPage()
        Me.btnRefreshPurchTrans = New DorleVo.DmsButton()
        Me.DmsTextBox22 = New DorleVo.DmsTextBox()
        Me.Label13 = New DorleVo.DmsLabel()
        Me.DmsTextBox21 = New DorleVo.DmsTextBox()
        Me.Label28 = New DorleVo.DmsLabel()
        Me.DmsTextBox20 = New DorleVo.DmsTextBox()
        Me.Label27 = New DorleVo.DmsLabel()
        Me.DmsTextBox19 = New DorleVo.DmsTextBox()
        Me.Label26 = New DorleVo.DmsLabel()
        Me.DmsTextBox18 = New DorleVo.DmsTextBox()
        Me.Label25 = New DorleVo.DmsLabel()
        Me.DmsTextBox17 = New DorleVo.DmsTextBox()
        Me.Label24 = New DorleVo.DmsLabel()
        Me.tblTransactions = New DorleVo.DmsReport()
        Me.tabCyronia = New DevExpress.XtraTab.XtraTabPage()
        Me.btnTransferCyronia = New DorleVo.DmsButton()
        Me.rptCyronia = New DorleVo.DmsReport()
        Me.tabClearedCyronia = New DevExpress.XtraTab.XtraTabPage()
        Me.rptClearedCyronia = New DorleVo.DmsReport()
        Me.btnClearedCyronia = New DorleVo.DmsButton()
        Me.DmsTextBox25 = New DorleVo.DmsTextBox()
        Me.DmsTextBox26 = New DorleVo.DmsTextBox()
        Me.Label31 = New DorleVo.DmsLabel()
        Me.Label32 = New DorleVo.DmsLabel()
        Me.tbNotes = New DevExpress.XtraTab.XtraTabPage()
        Me.btnAddNote = New DorleVo.DmsButton()
        Me.rptNotes = New DorleVo.DmsReport()
        Me.txtName = New DorleVo.DmsTextBox()
        Me.Label2 = New DorleVo.DmsLabel()
        Me.btnClose = New DorleVo.DmsButton()
        Me.MainMenu1 = New System.Windows.Forms.MainMenu(Me.components)
        Me.DmsTextBox28 = New DorleVo.DmsTextBox()
        Me.DmsLabel2 = New DorleVo.DmsLabel()
        Me.BtnValidateVat = New DorleVo.DmsButton()
        CType(Me.TabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.tabClearedTransactions.SuspendLayout()
        Me.tabDetails.SuspendLayout()
        CType(Me.RetireAccountCheckbox.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        CType(Me.DmsCheckBox4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        CType(Me.DmsCheckBox2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabTransactions.SuspendLayout()
        Me.tabCyronia.SuspendLayout()
        Me.tabClearedCyronia.SuspendLayout()
        Me.tbNotes.SuspendLayout()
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
        Me.Label1.Location = New System.Drawing.Point(22, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(55, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Account No"
        Me.Label1.TextAlign = Nothing
        '
        'DmsAccountList1
        '
        Me.DmsAccountList1.AllCompanies = False
        Me.DmsAccountList1.Amc = 1
        Me.DmsAccountList1.DepartmentUsage = "ALL"
        Me.DmsAccountList1.DmsDataControl = Nothing
        Me.DmsAccountList1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsAccountList1.Location = New System.Drawing.Point(118, 16)
        Me.DmsAccountList1.MinimumSize = New System.Drawing.Size(228, 0)
        Me.DmsAccountList1.Name = "DmsAccountList1"
        Me.DmsAccountList1.RecordName = "PurchaseLedgerId"
        Me.DmsAccountList1.Size = New System.Drawing.Size(312, 24)
        Me.DmsAccountList1.Svmc = 0
        Me.DmsAccountList1.TabIndex = 1
        Me.DmsAccountList1.Type = DorleVo.DmsAccountList.AccountType.PurchaseLedger
        Me.DmsAccountList1.Vmc = 0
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
        Me.btnNew.Location = New System.Drawing.Point(454, 16)
        Me.btnNew.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnNew.Name = "btnNew"
        Me.btnNew.Size = New System.Drawing.Size(75, 23)
        Me.btnNew.TabIndex = 2
        Me.btnNew.Text = "New"
        Me.btnNew.UseVisualStyleBackColor = False
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Location = New System.Drawing.Point(9, 89)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedTabPage = Me.tabClearedTransactions
        Me.TabControl1.Size = New System.Drawing.Size(1332, 587)
        Me.TabControl1.TabIndex = 5
        Me.TabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tabDetails, Me.TabPage2, Me.TabPage3, Me.tabTransactions, Me.tabCyronia, Me.tabClearedTransactions, Me.tabClearedCyronia, Me.tbNotes})
        Me.TabControl1.TabStop = False
        '
        'tabClearedTransactions
        '
        Me.tabClearedTransactions.Controls.Add(Me.rptClearedTransactions)
        Me.tabClearedTransactions.Controls.Add(Me.btnViewCleared)
        Me.tabClearedTransactions.Controls.Add(Me.DmsTextBox24)
        Me.tabClearedTransactions.Controls.Add(Me.DmsTextBox23)
        Me.tabClearedTransactions.Controls.Add(Me.Label22)
        Me.tabClearedTransactions.Controls.Add(Me.Label20)
        Me.tabClearedTransactions.Name = "tabClearedTransactions"
        Me.tabClearedTransactions.Size = New System.Drawing.Size(1326, 559)
        Me.tabClearedTransactions.Text = "Cleared Transactions"
        '
        'rptClearedTransactions
        '
        Me.rptClearedTransactions.AllowColumnMove = False
        Me.rptClearedTransactions.AllowSort = False
        Me.rptClearedTransactions.AllowUpdate = False
        Me.rptClearedTransactions.AllowUpdateOnBlur = False
        Me.rptClearedTransactions.AlternatingRows = False
        Me.rptClearedTransactions.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rptClearedTransactions.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rptClearedTransactions.Appearance.Options.UseFont = True
        Me.rptClearedTransactions.AutoFilter = True
        Me.rptClearedTransactions.CaptionHeight = 17
        Me.rptClearedTransactions.CollapseColor = System.Drawing.Color.Black
        Me.rptClearedTransactions.ComboBoxSource = Nothing
        Me.rptClearedTransactions.Cursor = System.Windows.Forms.Cursors.Default
        Me.rptClearedTransactions.DataMember = ""
        Me.rptClearedTransactions.DataSource = Nothing
        Me.rptClearedTransactions.DataView = Nothing
        ClsDmsData1.NoEvents = False
        ClsDmsData1.OperatingSilent = False
        ClsDmsData1.SessionId = Nothing
        Me.rptClearedTransactions.DmsDataControl = ClsDmsData1
        Me.rptClearedTransactions.ExpandColor = System.Drawing.Color.Black
        Me.rptClearedTransactions.ExportInProgress = False
        Me.rptClearedTransactions.FetchRowStyles = True
        Me.rptClearedTransactions.FilterBar = False
        Me.rptClearedTransactions.GroupBar = False
        Me.rptClearedTransactions.GroupByCaption = "Drag a column header here to group by that column"
        Me.rptClearedTransactions.GroupSummary = DorleVo.DmsReport.GroupFooterMode.GroupFooter
        Me.rptClearedTransactions.Heading = "Cleared Transactions"
        Me.rptClearedTransactions.Location = New System.Drawing.Point(9, 66)
        Me.rptClearedTransactions.LookupDataSource = Nothing
        Me.rptClearedTransactions.MainViewStyle = DorleVo.DmsReport.ViewStyles.GridView
        Me.rptClearedTransactions.MarqueeStyle = Nothing
        Me.rptClearedTransactions.MultiSelect = False
        Me.rptClearedTransactions.Name = "rptClearedTransactions"
        Me.rptClearedTransactions.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.rptClearedTransactions.ScrollTrack = False
        Me.rptClearedTransactions.ShowSelectedCell = True
        Me.rptClearedTransactions.Size = New System.Drawing.Size(1307, 484)
        Me.rptClearedTransactions.SourceDataView = Nothing
        Me.rptClearedTransactions.TabIndex = 6
        Me.rptClearedTransactions.ToolTipController = Nothing
        Me.rptClearedTransactions.WrapCellPointer = True
        '
        'btnViewCleared
        '
        Me.btnViewCleared.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnViewCleared.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnViewCleared.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnViewCleared.Appearance.Options.UseBackColor = True
        Me.btnViewCleared.Appearance.Options.UseFont = True
        Me.btnViewCleared.Appearance.Options.UseForeColor = True
        Me.btnViewCleared.DefaultButton = False
        Me.btnViewCleared.DmsDataControl = Nothing
        Me.btnViewCleared.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnViewCleared.Location = New System.Drawing.Point(508, 19)
        Me.btnViewCleared.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnViewCleared.Name = "btnViewCleared"
        Me.btnViewCleared.Size = New System.Drawing.Size(75, 24)
        Me.btnViewCleared.TabIndex = 55
        Me.btnViewCleared.Text = "Search"
        Me.btnViewCleared.UseVisualStyleBackColor = False
        '
        'DmsTextBox24
        '
        Me.DmsTextBox24.AIPrompt = ""
        Me.DmsTextBox24.Amc = 5
        Me.DmsTextBox24.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox24.Appearance.Options.UseFont = True
        Me.DmsTextBox24.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox24.DmsDataControl = Nothing
        Me.DmsTextBox24.HintText = ""
        Me.DmsTextBox24.IsModified = False
        Me.DmsTextBox24.IsSage = False
        Me.DmsTextBox24.Location = New System.Drawing.Point(335, 19)
        Me.DmsTextBox24.MultiLine = False
        Me.DmsTextBox24.MultiLineSeperator = "ü"
        Me.DmsTextBox24.Name = "DmsTextBox24"
        Me.DmsTextBox24.Password = False
        Me.DmsTextBox24.ReadOnly = False
        Me.DmsTextBox24.RecordName = "Clr"
        Me.DmsTextBox24.SelectionStart = 0
        Me.DmsTextBox24.Size = New System.Drawing.Size(96, 24)
        Me.DmsTextBox24.Svmc = 0
        Me.DmsTextBox24.TabIndex = 54
        Me.DmsTextBox24.Type = DorleVo.DmsTextBox.DataType.Date
        Me.DmsTextBox24.Vmc = 0
        Me.DmsTextBox24.WordWrap = False
        '
        'DmsTextBox23
        '
        Me.DmsTextBox23.AIPrompt = ""
        Me.DmsTextBox23.Amc = 4
        Me.DmsTextBox23.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox23.Appearance.Options.UseFont = True
        Me.DmsTextBox23.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox23.DmsDataControl = Nothing
        Me.DmsTextBox23.HintText = ""
        Me.DmsTextBox23.IsModified = False
        Me.DmsTextBox23.IsSage = False
        Me.DmsTextBox23.Location = New System.Drawing.Point(112, 19)
        Me.DmsTextBox23.MultiLine = False
        Me.DmsTextBox23.MultiLineSeperator = "ü"
        Me.DmsTextBox23.Name = "DmsTextBox23"
        Me.DmsTextBox23.Password = False
        Me.DmsTextBox23.ReadOnly = False
        Me.DmsTextBox23.RecordName = "Clr"
        Me.DmsTextBox23.SelectionStart = 0
        Me.DmsTextBox23.Size = New System.Drawing.Size(96, 24)
        Me.DmsTextBox23.Svmc = 0
        Me.DmsTextBox23.TabIndex = 53
        Me.DmsTextBox23.Type = DorleVo.DmsTextBox.DataType.Date
        Me.DmsTextBox23.Vmc = 0
        Me.DmsTextBox23.WordWrap = False
        '
        'Label22
        '
        Me.Label22.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label22.ImageAlign = Nothing
        Me.Label22.Location = New System.Drawing.Point(269, 23)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(38, 13)
        Me.Label22.TabIndex = 2
        Me.Label22.Text = "Date To"
        Me.Label22.TextAlign = Nothing
        '
        'Label20
        '
        Me.Label20.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label20.ImageAlign = Nothing
        Me.Label20.Location = New System.Drawing.Point(39, 23)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(50, 13)
        Me.Label20.TabIndex = 1
        Me.Label20.Text = "Date From"
        Me.Label20.TextAlign = Nothing
        '
        'tabDetails
        '
        Me.tabDetails.Controls.Add(Me.RetireAccountCheckbox)
        Me.tabDetails.Controls.Add(Me.BtnDeleteAccount)
        Me.tabDetails.Controls.Add(Me.btnViewAudit)
        Me.tabDetails.Controls.Add(Me.DmsTextBox11)
        Me.tabDetails.Controls.Add(Me.Label33)
        Me.tabDetails.Controls.Add(Me.GroupBox1)
        Me.tabDetails.Controls.Add(Me.btnGoTerms)
        Me.tabDetails.Controls.Add(Me.DmsTextBox4)
        Me.tabDetails.Controls.Add(Me.DmsTextBox5)
        Me.tabDetails.Controls.Add(Me.DmsTextBox3)
        Me.tabDetails.Controls.Add(Me.DmsTextBox2)
        Me.tabDetails.Controls.Add(Me.DmsAddress1)
        Me.tabDetails.Controls.Add(Me.Label5)
        Me.tabDetails.Controls.Add(Me.Label4)
        Me.tabDetails.Name = "tabDetails"
        Me.tabDetails.Size = New System.Drawing.Size(1326, 559)
        Me.tabDetails.Text = "Details"
        '
        'RetireAccountCheckbox
        '
        Me.RetireAccountCheckbox.Amc = 9
        Me.RetireAccountCheckbox.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.RetireAccountCheckbox.DmsDataControl = Nothing
        Me.RetireAccountCheckbox.enabled = True
        Me.RetireAccountCheckbox.FlatStyle = Nothing
        Me.RetireAccountCheckbox.Location = New System.Drawing.Point(478, 66)
        Me.RetireAccountCheckbox.Name = "RetireAccountCheckbox"
        Me.RetireAccountCheckbox.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RetireAccountCheckbox.Properties.Appearance.Options.UseFont = True
        Me.RetireAccountCheckbox.Properties.Caption = "Retire Account?"
        Me.RetireAccountCheckbox.RecordName = "PlAccount"
        Me.RetireAccountCheckbox.Size = New System.Drawing.Size(113, 19)
        Me.RetireAccountCheckbox.Svmc = 0
        Me.RetireAccountCheckbox.TabIndex = 60
        Me.RetireAccountCheckbox.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.RetireAccountCheckbox.TextImageRelation = Nothing
        Me.RetireAccountCheckbox.UseVisualStyleBackColor = False
        Me.RetireAccountCheckbox.Visible = False
        Me.RetireAccountCheckbox.Vmc = 22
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
        Me.BtnDeleteAccount.Location = New System.Drawing.Point(478, 16)
        Me.BtnDeleteAccount.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.BtnDeleteAccount.Name = "BtnDeleteAccount"
        Me.BtnDeleteAccount.Size = New System.Drawing.Size(113, 23)
        Me.BtnDeleteAccount.TabIndex = 59
        Me.BtnDeleteAccount.Text = "Delete Account"
        Me.BtnDeleteAccount.UseVisualStyleBackColor = False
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
        Me.btnViewAudit.Location = New System.Drawing.Point(1142, 525)
        Me.btnViewAudit.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnViewAudit.Name = "btnViewAudit"
        Me.btnViewAudit.Size = New System.Drawing.Size(75, 24)
        Me.btnViewAudit.TabIndex = 14
        Me.btnViewAudit.Text = "View Audit"
        Me.btnViewAudit.UseVisualStyleBackColor = False
        '
        'DmsTextBox11
        '
        Me.DmsTextBox11.AIPrompt = ""
        Me.DmsTextBox11.Amc = 1
        Me.DmsTextBox11.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox11.Appearance.Options.UseFont = True
        Me.DmsTextBox11.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox11.DmsDataControl = Nothing
        Me.DmsTextBox11.HintText = ""
        Me.DmsTextBox11.IsModified = False
        Me.DmsTextBox11.IsSage = False
        Me.DmsTextBox11.Location = New System.Drawing.Point(128, 15)
        Me.DmsTextBox11.MultiLine = False
        Me.DmsTextBox11.MultiLineSeperator = "ü"
        Me.DmsTextBox11.Name = "DmsTextBox11"
        Me.DmsTextBox11.Password = False
        Me.DmsTextBox11.ReadOnly = False
        Me.DmsTextBox11.RecordName = "PlAccount"
        Me.DmsTextBox11.SelectionStart = 0
        Me.DmsTextBox11.Size = New System.Drawing.Size(312, 24)
        Me.DmsTextBox11.Svmc = 0
        Me.DmsTextBox11.TabIndex = 5
        Me.DmsTextBox11.TabStop = False
        Me.DmsTextBox11.Type = DorleVo.DmsTextBox.DataType.String
        Me.DmsTextBox11.Vmc = 0
        Me.DmsTextBox11.WordWrap = False
        '
        'Label33
        '
        Me.Label33.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label33.ImageAlign = Nothing
        Me.Label33.Location = New System.Drawing.Point(21, 15)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(27, 13)
        Me.Label33.TabIndex = 31
        Me.Label33.Text = "Name"
        Me.Label33.TextAlign = Nothing
        '
        'GroupBox1
        '
        Me.GroupBox1.Appearance.BackColor = System.Drawing.Color.AliceBlue
        Me.GroupBox1.Appearance.Options.UseBackColor = True
        Me.GroupBox1.Controls.Add(Me.DmsTextBox1)
        Me.GroupBox1.Controls.Add(Me.Label23)
        Me.GroupBox1.Controls.Add(Me.DmsTextBox7)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.DmsTextBox6)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Location = New System.Drawing.Point(22, 264)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox1.Size = New System.Drawing.Size(704, 112)
        Me.GroupBox1.TabIndex = 30
        Me.GroupBox1.Text = "Contacts"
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
        Me.DmsTextBox1.Location = New System.Drawing.Point(128, 64)
        Me.DmsTextBox1.MultiLine = False
        Me.DmsTextBox1.MultiLineSeperator = "ü"
        Me.DmsTextBox1.Name = "DmsTextBox1"
        Me.DmsTextBox1.Password = False
        Me.DmsTextBox1.ReadOnly = False
        Me.DmsTextBox1.RecordName = "PlAccount"
        Me.DmsTextBox1.SelectionStart = 0
        Me.DmsTextBox1.Size = New System.Drawing.Size(200, 24)
        Me.DmsTextBox1.Svmc = 0
        Me.DmsTextBox1.TabIndex = 12
        Me.DmsTextBox1.TabStop = False
        Me.DmsTextBox1.Type = DorleVo.DmsTextBox.DataType.Email
        Me.DmsTextBox1.Vmc = 10
        Me.DmsTextBox1.WordWrap = False
        '
        'Label23
        '
        Me.Label23.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label23.ImageAlign = Nothing
        Me.Label23.Location = New System.Drawing.Point(16, 64)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(102, 13)
        Me.Label23.TabIndex = 31
        Me.Label23.Text = "Purchase Order Email"
        Me.Label23.TextAlign = Nothing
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
        Me.DmsTextBox7.Location = New System.Drawing.Point(456, 32)
        Me.DmsTextBox7.MultiLine = False
        Me.DmsTextBox7.MultiLineSeperator = "ü"
        Me.DmsTextBox7.Name = "DmsTextBox7"
        Me.DmsTextBox7.Password = False
        Me.DmsTextBox7.ReadOnly = False
        Me.DmsTextBox7.RecordName = "PlAccount"
        Me.DmsTextBox7.SelectionStart = 0
        Me.DmsTextBox7.Size = New System.Drawing.Size(200, 24)
        Me.DmsTextBox7.Svmc = 0
        Me.DmsTextBox7.TabIndex = 13
        Me.DmsTextBox7.Type = DorleVo.DmsTextBox.DataType.String
        Me.DmsTextBox7.Vmc = 3
        Me.DmsTextBox7.WordWrap = False
        '
        'Label3
        '
        Me.Label3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label3.ImageAlign = Nothing
        Me.Label3.Location = New System.Drawing.Point(344, 32)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(38, 13)
        Me.Label3.TabIndex = 29
        Me.Label3.Text = "Contact"
        Me.Label3.TextAlign = Nothing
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
        Me.DmsTextBox6.Location = New System.Drawing.Point(128, 32)
        Me.DmsTextBox6.MultiLine = False
        Me.DmsTextBox6.MultiLineSeperator = "ü"
        Me.DmsTextBox6.Name = "DmsTextBox6"
        Me.DmsTextBox6.Password = False
        Me.DmsTextBox6.ReadOnly = False
        Me.DmsTextBox6.RecordName = "PlAccount"
        Me.DmsTextBox6.SelectionStart = 0
        Me.DmsTextBox6.Size = New System.Drawing.Size(200, 24)
        Me.DmsTextBox6.Svmc = 0
        Me.DmsTextBox6.TabIndex = 11
        Me.DmsTextBox6.TabStop = False
        Me.DmsTextBox6.Type = DorleVo.DmsTextBox.DataType.Email
        Me.DmsTextBox6.Vmc = 3
        Me.DmsTextBox6.WordWrap = False
        '
        'Label6
        '
        Me.Label6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label6.ImageAlign = Nothing
        Me.Label6.Location = New System.Drawing.Point(16, 32)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(71, 13)
        Me.Label6.TabIndex = 21
        Me.Label6.Text = "Accounts Email"
        Me.Label6.TextAlign = Nothing
        '
        'btnGoTerms
        '
        Me.btnGoTerms.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnGoTerms.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnGoTerms.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGoTerms.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnGoTerms.Appearance.Options.UseBackColor = True
        Me.btnGoTerms.Appearance.Options.UseFont = True
        Me.btnGoTerms.Appearance.Options.UseForeColor = True
        Me.btnGoTerms.DefaultButton = False
        Me.btnGoTerms.DmsDataControl = Nothing
        Me.btnGoTerms.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnGoTerms.Location = New System.Drawing.Point(1238, 525)
        Me.btnGoTerms.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnGoTerms.Name = "btnGoTerms"
        Me.btnGoTerms.Size = New System.Drawing.Size(75, 22)
        Me.btnGoTerms.TabIndex = 15
        Me.btnGoTerms.Text = "Terms >>>"
        Me.btnGoTerms.UseVisualStyleBackColor = False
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
        Me.DmsTextBox4.Location = New System.Drawing.Point(208, 218)
        Me.DmsTextBox4.MultiLine = False
        Me.DmsTextBox4.MultiLineSeperator = "ü"
        Me.DmsTextBox4.Name = "DmsTextBox4"
        Me.DmsTextBox4.Password = False
        Me.DmsTextBox4.ReadOnly = False
        Me.DmsTextBox4.RecordName = "PlAccount"
        Me.DmsTextBox4.SelectionStart = 0
        Me.DmsTextBox4.Size = New System.Drawing.Size(120, 24)
        Me.DmsTextBox4.Svmc = 2
        Me.DmsTextBox4.TabIndex = 10
        Me.DmsTextBox4.TabStop = False
        Me.DmsTextBox4.Type = DorleVo.DmsTextBox.DataType.String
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
        Me.DmsTextBox5.Location = New System.Drawing.Point(128, 218)
        Me.DmsTextBox5.MultiLine = False
        Me.DmsTextBox5.MultiLineSeperator = "ü"
        Me.DmsTextBox5.Name = "DmsTextBox5"
        Me.DmsTextBox5.Password = False
        Me.DmsTextBox5.ReadOnly = False
        Me.DmsTextBox5.RecordName = "PlAccount"
        Me.DmsTextBox5.SelectionStart = 0
        Me.DmsTextBox5.Size = New System.Drawing.Size(64, 24)
        Me.DmsTextBox5.Svmc = 1
        Me.DmsTextBox5.TabIndex = 9
        Me.DmsTextBox5.TabStop = False
        Me.DmsTextBox5.Type = DorleVo.DmsTextBox.DataType.String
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
        Me.DmsTextBox3.Location = New System.Drawing.Point(208, 189)
        Me.DmsTextBox3.MultiLine = False
        Me.DmsTextBox3.MultiLineSeperator = "ü"
        Me.DmsTextBox3.Name = "DmsTextBox3"
        Me.DmsTextBox3.Password = False
        Me.DmsTextBox3.ReadOnly = False
        Me.DmsTextBox3.RecordName = "PlAccount"
        Me.DmsTextBox3.SelectionStart = 0
        Me.DmsTextBox3.Size = New System.Drawing.Size(120, 24)
        Me.DmsTextBox3.Svmc = 2
        Me.DmsTextBox3.TabIndex = 8
        Me.DmsTextBox3.Type = DorleVo.DmsTextBox.DataType.String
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
        Me.DmsTextBox2.Location = New System.Drawing.Point(128, 189)
        Me.DmsTextBox2.MultiLine = False
        Me.DmsTextBox2.MultiLineSeperator = "ü"
        Me.DmsTextBox2.Name = "DmsTextBox2"
        Me.DmsTextBox2.Password = False
        Me.DmsTextBox2.ReadOnly = False
        Me.DmsTextBox2.RecordName = "PlAccount"
        Me.DmsTextBox2.SelectionStart = 0
        Me.DmsTextBox2.Size = New System.Drawing.Size(64, 24)
        Me.DmsTextBox2.Svmc = 1
        Me.DmsTextBox2.TabIndex = 7
        Me.DmsTextBox2.Type = DorleVo.DmsTextBox.DataType.String
        Me.DmsTextBox2.Vmc = 1
        Me.DmsTextBox2.WordWrap = False
        '
        'DmsAddress1
        '
        Me.DmsAddress1.Amc = 2
        Me.DmsAddress1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsAddress1.Appearance.Options.UseFont = True
        Me.DmsAddress1.DmsDataControl = Nothing
        Me.DmsAddress1.DmsRecordName = "PlAccount"
        Me.DmsAddress1.HouseNo = Nothing
        Me.DmsAddress1.Location = New System.Drawing.Point(16, 43)
        Me.DmsAddress1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DmsAddress1.Name = "DmsAddress1"
        Me.DmsAddress1.NonUK = False
        Me.DmsAddress1.PostCode = Nothing
        Me.DmsAddress1.SimplyPostCodeMessage = ""
        Me.DmsAddress1.Size = New System.Drawing.Size(312, 144)
        Me.DmsAddress1.TabIndex = 6
        Me.DmsAddress1.WholeAddress = Nothing
        '
        'Label5
        '
        Me.Label5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label5.ImageAlign = Nothing
        Me.Label5.Location = New System.Drawing.Point(22, 218)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(42, 13)
        Me.Label5.TabIndex = 20
        Me.Label5.Text = "Facsimile"
        Me.Label5.TextAlign = Nothing
        '
        'Label4
        '
        Me.Label4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label4.ImageAlign = Nothing
        Me.Label4.Location = New System.Drawing.Point(22, 194)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(50, 13)
        Me.Label4.TabIndex = 19
        Me.Label4.Text = "Telephone"
        Me.Label4.TextAlign = Nothing
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.BtnValidateVat)
        Me.TabPage2.Controls.Add(Me.DmsTextBox28)
        Me.TabPage2.Controls.Add(Me.DmsLabel2)
        Me.TabPage2.Controls.Add(Me.DmsTextBox27)
        Me.TabPage2.Controls.Add(Me.DmsLabel1)
        Me.TabPage2.Controls.Add(Me.DmsLookup3)
        Me.TabPage2.Controls.Add(Me.Label35)
        Me.TabPage2.Controls.Add(Me.btnResetNominalCategory)
        Me.TabPage2.Controls.Add(Me.DmsLookup8)
        Me.TabPage2.Controls.Add(Me.Label34)
        Me.TabPage2.Controls.Add(Me.txtSageVat)
        Me.TabPage2.Controls.Add(Me.lblSageVat)
        Me.TabPage2.Controls.Add(Me.txtSage200)
        Me.TabPage2.Controls.Add(Me.lblSage200)
        Me.TabPage2.Controls.Add(Me.DmsCheckBox4)
        Me.TabPage2.Controls.Add(Me.btnResetCategory)
        Me.TabPage2.Controls.Add(Me.btnAdd)
        Me.TabPage2.Controls.Add(Me.DmsCheckBox3)
        Me.TabPage2.Controls.Add(Me.tableNominal)
        Me.TabPage2.Controls.Add(Me.txtCategory)
        Me.TabPage2.Controls.Add(Me.DmsCheckBox1)
        Me.TabPage2.Controls.Add(Me.DmsLookup2)
        Me.TabPage2.Controls.Add(Me.Label30)
        Me.TabPage2.Controls.Add(Me.txtPaymentTerms2)
        Me.TabPage2.Controls.Add(Me.Label29)
        Me.TabPage2.Controls.Add(Me.txtPaymentTerms1)
        Me.TabPage2.Controls.Add(Me.txtSage)
        Me.TabPage2.Controls.Add(Me.DmsTextBox10)
        Me.TabPage2.Controls.Add(Me.DmsTextBox9)
        Me.TabPage2.Controls.Add(Me.DmsTextBox8)
        Me.TabPage2.Controls.Add(Me.lblSage)
        Me.TabPage2.Controls.Add(Me.Label21)
        Me.TabPage2.Controls.Add(Me.Label19)
        Me.TabPage2.Controls.Add(Me.Label12)
        Me.TabPage2.Controls.Add(Me.Label11)
        Me.TabPage2.Controls.Add(Me.Label9)
        Me.TabPage2.Controls.Add(Me.Label8)
        Me.TabPage2.Controls.Add(Me.Label7)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(1326, 559)
        Me.TabPage2.Text = "Terms"
        '
        'DmsTextBox27
        '
        Me.DmsTextBox27.AIPrompt = ""
        Me.DmsTextBox27.Amc = 9
        Me.DmsTextBox27.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox27.Appearance.Options.UseFont = True
        Me.DmsTextBox27.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox27.DmsDataControl = Nothing
        Me.DmsTextBox27.HintText = ""
        Me.DmsTextBox27.IsModified = False
        Me.DmsTextBox27.IsSage = False
        Me.DmsTextBox27.Location = New System.Drawing.Point(464, 198)
        Me.DmsTextBox27.MultiLine = False
        Me.DmsTextBox27.MultiLineSeperator = "ü"
        Me.DmsTextBox27.Name = "DmsTextBox27"
        Me.DmsTextBox27.Password = False
        Me.DmsTextBox27.ReadOnly = False
        Me.DmsTextBox27.RecordName = "PlAccount"
        Me.DmsTextBox27.SelectionStart = 0
        Me.DmsTextBox27.Size = New System.Drawing.Size(112, 24)
        Me.DmsTextBox27.Svmc = 0
        Me.DmsTextBox27.TabIndex = 36
        Me.DmsTextBox27.TabStop = False
        Me.DmsTextBox27.Type = DorleVo.DmsTextBox.DataType.Number
        Me.DmsTextBox27.Vmc = 23
        Me.DmsTextBox27.WordWrap = False
        '
        'DmsLabel1
        '
        Me.DmsLabel1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel1.ImageAlign = Nothing
        Me.DmsLabel1.Location = New System.Drawing.Point(336, 198)
        Me.DmsLabel1.Name = "DmsLabel1"
        Me.DmsLabel1.Size = New System.Drawing.Size(53, 13)
        Me.DmsLabel1.TabIndex = 35
        Me.DmsLabel1.Text = "Credit Limit"
        Me.DmsLabel1.TextAlign = Nothing
        '
        'DmsLookup3
        '
        Me.DmsLookup3.AllowCreate = False
        Me.DmsLookup3.Amc = 9
        Me.DmsLookup3.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup3.Appearance.Options.UseFont = True
        Me.DmsLookup3.DefaultValue = Nothing
        Me.DmsLookup3.Description = Nothing
        Me.DmsLookup3.DmsDataControl = Nothing
        Me.DmsLookup3.DmsRecordName = "PlAccount"
        Me.DmsLookup3.IsCompany = False
        Me.DmsLookup3.Location = New System.Drawing.Point(408, 302)
        Me.DmsLookup3.LookupAmc = "1"
        Me.DmsLookup3.LookupData = ""
        Me.DmsLookup3.LookupFileName = "PROFILE.TABLES"
        Me.DmsLookup3.LookupItemName = "PARTS.DISCOUNT.TABLES.DESCRIPTION"
        Me.DmsLookup3.Name = "DmsLookup3"
        Me.DmsLookup3.Size = New System.Drawing.Size(163, 24)
        Me.DmsLookup3.Svmc = 0
        Me.DmsLookup3.TabIndex = 26
        Me.DmsLookup3.Value = Nothing
        Me.DmsLookup3.Vmc = 20
        '
        'Label35
        '
        Me.Label35.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label35.ImageAlign = Nothing
        Me.Label35.Location = New System.Drawing.Point(245, 306)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(150, 13)
        Me.Label35.TabIndex = 34
        Me.Label35.Text = "Parts Purchases Discount Table"
        Me.Label35.TextAlign = "MiddleLeft"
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
        Me.btnResetNominalCategory.Location = New System.Drawing.Point(366, 398)
        Me.btnResetNominalCategory.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnResetNominalCategory.Name = "btnResetNominalCategory"
        Me.btnResetNominalCategory.Size = New System.Drawing.Size(75, 23)
        Me.btnResetNominalCategory.TabIndex = 31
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
        Me.DmsLookup8.DmsRecordName = "PlAccount"
        Me.DmsLookup8.IsCompany = False
        Me.DmsLookup8.Location = New System.Drawing.Point(150, 398)
        Me.DmsLookup8.LookupAmc = "1"
        Me.DmsLookup8.LookupData = ""
        Me.DmsLookup8.LookupFileName = "PROFILE.TABLES"
        Me.DmsLookup8.LookupItemName = "PL.NOMINAL.CATEGORY"
        Me.DmsLookup8.Name = "DmsLookup8"
        Me.DmsLookup8.Size = New System.Drawing.Size(200, 24)
        Me.DmsLookup8.Svmc = 0
        Me.DmsLookup8.TabIndex = 30
        Me.DmsLookup8.Value = Nothing
        Me.DmsLookup8.Vmc = 21
        '
        'Label34
        '
        Me.Label34.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label34.ImageAlign = Nothing
        Me.Label34.Location = New System.Drawing.Point(22, 398)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(85, 13)
        Me.Label34.TabIndex = 31
        Me.Label34.Text = "Nominal Category"
        Me.Label34.TextAlign = "MiddleLeft"
        '
        'txtSageVat
        '
        Me.txtSageVat.AIPrompt = ""
        Me.txtSageVat.Amc = 9
        Me.txtSageVat.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSageVat.Appearance.Options.UseFont = True
        Me.txtSageVat.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtSageVat.DmsDataControl = Nothing
        Me.txtSageVat.HintText = ""
        Me.txtSageVat.IsModified = False
        Me.txtSageVat.IsSage = False
        Me.txtSageVat.Location = New System.Drawing.Point(150, 498)
        Me.txtSageVat.MultiLine = False
        Me.txtSageVat.MultiLineSeperator = "ü"
        Me.txtSageVat.Name = "txtSageVat"
        Me.txtSageVat.Password = False
        Me.txtSageVat.ReadOnly = False
        Me.txtSageVat.RecordName = "PlAccount"
        Me.txtSageVat.SelectionStart = 0
        Me.txtSageVat.Size = New System.Drawing.Size(144, 24)
        Me.txtSageVat.Svmc = 0
        Me.txtSageVat.TabIndex = 34
        Me.txtSageVat.Type = DorleVo.DmsTextBox.DataType.String
        Me.txtSageVat.Visible = False
        Me.txtSageVat.Vmc = 19
        Me.txtSageVat.WordWrap = False
        '
        'lblSageVat
        '
        Me.lblSageVat.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSageVat.ImageAlign = Nothing
        Me.lblSageVat.Location = New System.Drawing.Point(22, 498)
        Me.lblSageVat.Name = "lblSageVat"
        Me.lblSageVat.Size = New System.Drawing.Size(74, 13)
        Me.lblSageVat.TabIndex = 29
        Me.lblSageVat.Text = "Sage VAT Code"
        Me.lblSageVat.TextAlign = Nothing
        Me.lblSageVat.Visible = False
        '
        'txtSage200
        '
        Me.txtSage200.AIPrompt = ""
        Me.txtSage200.Amc = 9
        Me.txtSage200.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSage200.Appearance.Options.UseFont = True
        Me.txtSage200.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtSage200.DmsDataControl = Nothing
        Me.txtSage200.HintText = ""
        Me.txtSage200.IsModified = False
        Me.txtSage200.IsSage = False
        Me.txtSage200.Location = New System.Drawing.Point(150, 466)
        Me.txtSage200.MultiLine = False
        Me.txtSage200.MultiLineSeperator = "ü"
        Me.txtSage200.Name = "txtSage200"
        Me.txtSage200.Password = False
        Me.txtSage200.ReadOnly = False
        Me.txtSage200.RecordName = "PlAccount"
        Me.txtSage200.SelectionStart = 0
        Me.txtSage200.Size = New System.Drawing.Size(144, 24)
        Me.txtSage200.Svmc = 0
        Me.txtSage200.TabIndex = 33
        Me.txtSage200.Type = DorleVo.DmsTextBox.DataType.String
        Me.txtSage200.Visible = False
        Me.txtSage200.Vmc = 20
        Me.txtSage200.WordWrap = False
        '
        'lblSage200
        '
        Me.lblSage200.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSage200.ImageAlign = Nothing
        Me.lblSage200.Location = New System.Drawing.Point(22, 466)
        Me.lblSage200.Name = "lblSage200"
        Me.lblSage200.Size = New System.Drawing.Size(103, 13)
        Me.lblSage200.TabIndex = 27
        Me.lblSage200.Text = "Sage 200 Account No"
        Me.lblSage200.TextAlign = Nothing
        Me.lblSage200.Visible = False
        '
        'DmsCheckBox4
        '
        Me.DmsCheckBox4.Amc = 9
        Me.DmsCheckBox4.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox4.DmsDataControl = Nothing
        Me.DmsCheckBox4.enabled = True
        Me.DmsCheckBox4.FlatStyle = "Flat"
        Me.DmsCheckBox4.Location = New System.Drawing.Point(18, 166)
        Me.DmsCheckBox4.Name = "DmsCheckBox4"
        Me.DmsCheckBox4.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox4.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox4.Properties.Caption = "Variable Payment Terms"
        Me.DmsCheckBox4.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox4.RecordName = "PlAccount"
        Me.DmsCheckBox4.Size = New System.Drawing.Size(148, 19)
        Me.DmsCheckBox4.Svmc = 0
        Me.DmsCheckBox4.TabIndex = 21
        Me.DmsCheckBox4.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DmsCheckBox4.TextImageRelation = Nothing
        Me.DmsCheckBox4.UseVisualStyleBackColor = False
        Me.DmsCheckBox4.Vmc = 18
        '
        'btnResetCategory
        '
        Me.btnResetCategory.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnResetCategory.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnResetCategory.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnResetCategory.Appearance.Options.UseBackColor = True
        Me.btnResetCategory.Appearance.Options.UseFont = True
        Me.btnResetCategory.Appearance.Options.UseForeColor = True
        Me.btnResetCategory.DefaultButton = False
        Me.btnResetCategory.DmsDataControl = Nothing
        Me.btnResetCategory.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnResetCategory.Location = New System.Drawing.Point(590, 335)
        Me.btnResetCategory.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnResetCategory.Name = "btnResetCategory"
        Me.btnResetCategory.Size = New System.Drawing.Size(75, 23)
        Me.btnResetCategory.TabIndex = 28
        Me.btnResetCategory.Text = "Reset"
        Me.btnResetCategory.UseVisualStyleBackColor = False
        '
        'btnAdd
        '
        Me.btnAdd.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnAdd.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAdd.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnAdd.Appearance.Options.UseBackColor = True
        Me.btnAdd.Appearance.Options.UseFont = True
        Me.btnAdd.Appearance.Options.UseForeColor = True
        Me.btnAdd.DefaultButton = False
        Me.btnAdd.DmsDataControl = Nothing
        Me.btnAdd.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAdd.Location = New System.Drawing.Point(414, 100)
        Me.btnAdd.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(75, 23)
        Me.btnAdd.TabIndex = 18
        Me.btnAdd.Text = "Add"
        Me.btnAdd.UseVisualStyleBackColor = False
        '
        'DmsCheckBox3
        '
        Me.DmsCheckBox3.Amc = 7
        Me.DmsCheckBox3.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.DmsCheckBox3.DmsDataControl = Nothing
        Me.DmsCheckBox3.enabled = True
        Me.DmsCheckBox3.FlatStyle = "Flat"
        Me.DmsCheckBox3.Location = New System.Drawing.Point(414, 19)
        Me.DmsCheckBox3.Name = "DmsCheckBox3"
        Me.DmsCheckBox3.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox3.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox3.Properties.Caption = "Restrict to these only"
        Me.DmsCheckBox3.RecordName = "PlAccount"
        Me.DmsCheckBox3.Size = New System.Drawing.Size(136, 19)
        Me.DmsCheckBox3.Svmc = 0
        Me.DmsCheckBox3.TabIndex = 17
        Me.DmsCheckBox3.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DmsCheckBox3.TextImageRelation = Nothing
        Me.DmsCheckBox3.UseVisualStyleBackColor = False
        Me.DmsCheckBox3.Vmc = 0
        '
        'tableNominal
        '
        Me.tableNominal.AllowManualSort = False
        Me.tableNominal.AllowMultiSelect = False
        Me.tableNominal.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tableNominal.Appearance.Options.UseFont = True
        Me.tableNominal.Backcolor = System.Drawing.Color.Empty
        Me.tableNominal.Checked = False
        Me.tableNominal.Cols = 0
        Me.tableNominal.ColumnAutoSize = True
        Me.tableNominal.DmsDataControl = Nothing
        Me.tableNominal.Location = New System.Drawing.Point(150, 19)
        Me.tableNominal.Name = "tableNominal"
        Me.tableNominal.NoRefresh = False
        Me.tableNominal.Size = New System.Drawing.Size(248, 104)
        Me.tableNominal.TabIndex = 16
        Me.tableNominal.TableStyle = DorleVo.DmsTable.Style.ReadWrite
        '
        'txtCategory
        '
        Me.txtCategory.AllowCreate = True
        Me.txtCategory.Amc = 11
        Me.txtCategory.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCategory.Appearance.Options.UseFont = True
        Me.txtCategory.DefaultValue = Nothing
        Me.txtCategory.Description = Nothing
        Me.txtCategory.DmsDataControl = Nothing
        Me.txtCategory.DmsRecordName = "PlAccount"
        Me.txtCategory.IsCompany = False
        Me.txtCategory.Location = New System.Drawing.Point(150, 366)
        Me.txtCategory.LookupAmc = "1"
        Me.txtCategory.LookupData = ""
        Me.txtCategory.LookupFileName = "PROFILE.TABLES"
        Me.txtCategory.LookupItemName = Nothing
        Me.txtCategory.Name = "txtCategory"
        Me.txtCategory.Size = New System.Drawing.Size(456, 24)
        Me.txtCategory.Svmc = 0
        Me.txtCategory.TabIndex = 29
        Me.txtCategory.Value = Nothing
        Me.txtCategory.Vmc = 0
        '
        'DmsCheckBox1
        '
        Me.DmsCheckBox1.Amc = 4
        Me.DmsCheckBox1.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox1.DmsDataControl = Nothing
        Me.DmsCheckBox1.enabled = True
        Me.DmsCheckBox1.FlatStyle = "Flat"
        Me.DmsCheckBox1.Location = New System.Drawing.Point(18, 302)
        Me.DmsCheckBox1.Name = "DmsCheckBox1"
        Me.DmsCheckBox1.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox1.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox1.Properties.Caption = "Order Nos Required"
        Me.DmsCheckBox1.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox1.RecordName = "PlAccount"
        Me.DmsCheckBox1.Size = New System.Drawing.Size(148, 19)
        Me.DmsCheckBox1.Svmc = 0
        Me.DmsCheckBox1.TabIndex = 25
        Me.DmsCheckBox1.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DmsCheckBox1.TextImageRelation = Nothing
        Me.DmsCheckBox1.UseVisualStyleBackColor = False
        Me.DmsCheckBox1.Vmc = 6
        '
        'DmsLookup2
        '
        Me.DmsLookup2.AllowCreate = False
        Me.DmsLookup2.Amc = 9
        Me.DmsLookup2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup2.Appearance.Options.UseFont = True
        Me.DmsLookup2.DefaultValue = "8"
        Me.DmsLookup2.Description = New String() {"Parts Department Only", "Service Department Only", "Sales Department Only", "Accounts Department Only", "Parts & Sales Departments Only", "Parts & Service Departments Only", "Service & Sales Departments Only", "All Departments"}
        Me.DmsLookup2.DmsDataControl = Nothing
        Me.DmsLookup2.DmsRecordName = "PlAccount"
        Me.DmsLookup2.IsCompany = False
        Me.DmsLookup2.Location = New System.Drawing.Point(150, 334)
        Me.DmsLookup2.LookupAmc = "0"
        Me.DmsLookup2.LookupData = ""
        Me.DmsLookup2.LookupFileName = "PROFILE.TABLES"
        Me.DmsLookup2.LookupItemName = Nothing
        Me.DmsLookup2.Name = "DmsLookup2"
        Me.DmsLookup2.Size = New System.Drawing.Size(421, 24)
        Me.DmsLookup2.Svmc = 0
        Me.DmsLookup2.TabIndex = 27
        Me.DmsLookup2.Value = New String() {"1", "2", "3", "4", "5", "6", "7", "8"}
        Me.DmsLookup2.Vmc = 2
        '
        'Label30
        '
        Me.Label30.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label30.ImageAlign = Nothing
        Me.Label30.Location = New System.Drawing.Point(374, 137)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(150, 13)
        Me.Label30.TabIndex = 18
        Me.Label30.Text = "Day, of month following invoice"
        Me.Label30.TextAlign = Nothing
        '
        'txtPaymentTerms2
        '
        Me.txtPaymentTerms2.AIPrompt = ""
        Me.txtPaymentTerms2.Amc = 2
        Me.txtPaymentTerms2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPaymentTerms2.Appearance.Options.UseFont = True
        Me.txtPaymentTerms2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtPaymentTerms2.DmsDataControl = Nothing
        Me.txtPaymentTerms2.HintText = ""
        Me.txtPaymentTerms2.IsModified = False
        Me.txtPaymentTerms2.IsSage = False
        Me.txtPaymentTerms2.Location = New System.Drawing.Point(318, 134)
        Me.txtPaymentTerms2.MultiLine = False
        Me.txtPaymentTerms2.MultiLineSeperator = "ü"
        Me.txtPaymentTerms2.Name = "txtPaymentTerms2"
        Me.txtPaymentTerms2.Password = False
        Me.txtPaymentTerms2.ReadOnly = False
        Me.txtPaymentTerms2.RecordName = "PaymentTerms"
        Me.txtPaymentTerms2.SelectionStart = 0
        Me.txtPaymentTerms2.Size = New System.Drawing.Size(48, 24)
        Me.txtPaymentTerms2.Svmc = 0
        Me.txtPaymentTerms2.TabIndex = 20
        Me.txtPaymentTerms2.Type = DorleVo.DmsTextBox.DataType.Integer
        Me.txtPaymentTerms2.Vmc = 0
        Me.txtPaymentTerms2.WordWrap = False
        '
        'Label29
        '
        Me.Label29.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label29.ImageAlign = Nothing
        Me.Label29.Location = New System.Drawing.Point(214, 134)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(37, 13)
        Me.Label29.TabIndex = 16
        Me.Label29.Text = "Days or"
        Me.Label29.TextAlign = Nothing
        '
        'txtPaymentTerms1
        '
        Me.txtPaymentTerms1.AIPrompt = ""
        Me.txtPaymentTerms1.Amc = 1
        Me.txtPaymentTerms1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPaymentTerms1.Appearance.Options.UseFont = True
        Me.txtPaymentTerms1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtPaymentTerms1.DmsDataControl = Nothing
        Me.txtPaymentTerms1.HintText = ""
        Me.txtPaymentTerms1.IsModified = False
        Me.txtPaymentTerms1.IsSage = False
        Me.txtPaymentTerms1.Location = New System.Drawing.Point(150, 134)
        Me.txtPaymentTerms1.MultiLine = False
        Me.txtPaymentTerms1.MultiLineSeperator = "ü"
        Me.txtPaymentTerms1.Name = "txtPaymentTerms1"
        Me.txtPaymentTerms1.Password = False
        Me.txtPaymentTerms1.ReadOnly = False
        Me.txtPaymentTerms1.RecordName = "PaymentTerms"
        Me.txtPaymentTerms1.SelectionStart = 0
        Me.txtPaymentTerms1.Size = New System.Drawing.Size(48, 24)
        Me.txtPaymentTerms1.Svmc = 0
        Me.txtPaymentTerms1.TabIndex = 19
        Me.txtPaymentTerms1.Type = DorleVo.DmsTextBox.DataType.Integer
        Me.txtPaymentTerms1.Vmc = 0
        Me.txtPaymentTerms1.WordWrap = False
        '
        'txtSage
        '
        Me.txtSage.AIPrompt = ""
        Me.txtSage.Amc = 9
        Me.txtSage.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSage.Appearance.Options.UseFont = True
        Me.txtSage.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtSage.DmsDataControl = Nothing
        Me.txtSage.HintText = ""
        Me.txtSage.IsModified = False
        Me.txtSage.IsSage = False
        Me.txtSage.Location = New System.Drawing.Point(150, 434)
        Me.txtSage.MultiLine = False
        Me.txtSage.MultiLineSeperator = "ü"
        Me.txtSage.Name = "txtSage"
        Me.txtSage.Password = False
        Me.txtSage.ReadOnly = False
        Me.txtSage.RecordName = "PlAccount"
        Me.txtSage.SelectionStart = 0
        Me.txtSage.Size = New System.Drawing.Size(144, 24)
        Me.txtSage.Svmc = 0
        Me.txtSage.TabIndex = 32
        Me.txtSage.Type = DorleVo.DmsTextBox.DataType.String
        Me.txtSage.Visible = False
        Me.txtSage.Vmc = 18
        Me.txtSage.WordWrap = False
        '
        'DmsTextBox10
        '
        Me.DmsTextBox10.AIPrompt = ""
        Me.DmsTextBox10.Amc = 9
        Me.DmsTextBox10.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox10.Appearance.Options.UseFont = True
        Me.DmsTextBox10.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox10.DmsDataControl = Nothing
        Me.DmsTextBox10.HintText = ""
        Me.DmsTextBox10.IsModified = False
        Me.DmsTextBox10.IsSage = False
        Me.DmsTextBox10.Location = New System.Drawing.Point(150, 262)
        Me.DmsTextBox10.MultiLine = False
        Me.DmsTextBox10.MultiLineSeperator = "ü"
        Me.DmsTextBox10.Name = "DmsTextBox10"
        Me.DmsTextBox10.Password = False
        Me.DmsTextBox10.ReadOnly = False
        Me.DmsTextBox10.RecordName = "PlAccount"
        Me.DmsTextBox10.SelectionStart = 0
        Me.DmsTextBox10.Size = New System.Drawing.Size(144, 24)
        Me.DmsTextBox10.Svmc = 0
        Me.DmsTextBox10.TabIndex = 24
        Me.DmsTextBox10.Type = DorleVo.DmsTextBox.DataType.String
        Me.DmsTextBox10.Vmc = 12
        Me.DmsTextBox10.WordWrap = False
        '
        'DmsTextBox9
        '
        Me.DmsTextBox9.AIPrompt = ""
        Me.DmsTextBox9.Amc = 9
        Me.DmsTextBox9.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox9.Appearance.Options.UseFont = True
        Me.DmsTextBox9.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox9.DmsDataControl = Nothing
        Me.DmsTextBox9.HintText = ""
        Me.DmsTextBox9.IsModified = False
        Me.DmsTextBox9.IsSage = False
        Me.DmsTextBox9.Location = New System.Drawing.Point(150, 230)
        Me.DmsTextBox9.MultiLine = False
        Me.DmsTextBox9.MultiLineSeperator = "ü"
        Me.DmsTextBox9.Name = "DmsTextBox9"
        Me.DmsTextBox9.Password = False
        Me.DmsTextBox9.ReadOnly = False
        Me.DmsTextBox9.RecordName = "PlAccount"
        Me.DmsTextBox9.SelectionStart = 0
        Me.DmsTextBox9.Size = New System.Drawing.Size(112, 24)
        Me.DmsTextBox9.Svmc = 0
        Me.DmsTextBox9.TabIndex = 23
        Me.DmsTextBox9.TabStop = False
        Me.DmsTextBox9.Type = DorleVo.DmsTextBox.DataType.Number
        Me.DmsTextBox9.Vmc = 9
        Me.DmsTextBox9.WordWrap = False
        '
        'DmsTextBox8
        '
        Me.DmsTextBox8.AIPrompt = ""
        Me.DmsTextBox8.Amc = 9
        Me.DmsTextBox8.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox8.Appearance.Options.UseFont = True
        Me.DmsTextBox8.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox8.DmsDataControl = Nothing
        Me.DmsTextBox8.HintText = ""
        Me.DmsTextBox8.IsModified = False
        Me.DmsTextBox8.IsSage = False
        Me.DmsTextBox8.Location = New System.Drawing.Point(150, 198)
        Me.DmsTextBox8.MultiLine = False
        Me.DmsTextBox8.MultiLineSeperator = "ü"
        Me.DmsTextBox8.Name = "DmsTextBox8"
        Me.DmsTextBox8.Password = False
        Me.DmsTextBox8.ReadOnly = False
        Me.DmsTextBox8.RecordName = "PlAccount"
        Me.DmsTextBox8.SelectionStart = 0
        Me.DmsTextBox8.Size = New System.Drawing.Size(88, 24)
        Me.DmsTextBox8.Svmc = 0
        Me.DmsTextBox8.TabIndex = 22
        Me.DmsTextBox8.Type = DorleVo.DmsTextBox.DataType.Number
        Me.DmsTextBox8.Vmc = 4
        Me.DmsTextBox8.WordWrap = False
        '
        'lblSage
        '
        Me.lblSage.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSage.ImageAlign = Nothing
        Me.lblSage.Location = New System.Drawing.Point(22, 434)
        Me.lblSage.Name = "lblSage"
        Me.lblSage.Size = New System.Drawing.Size(97, 13)
        Me.lblSage.TabIndex = 10
        Me.lblSage.Text = "Sage 50 Account No"
        Me.lblSage.TextAlign = Nothing
        Me.lblSage.Visible = False
        '
        'Label21
        '
        Me.Label21.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label21.ImageAlign = Nothing
        Me.Label21.Location = New System.Drawing.Point(22, 366)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(45, 13)
        Me.Label21.TabIndex = 9
        Me.Label21.Text = "Category"
        Me.Label21.TextAlign = Nothing
        '
        'Label19
        '
        Me.Label19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label19.ImageAlign = Nothing
        Me.Label19.Location = New System.Drawing.Point(22, 334)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(90, 13)
        Me.Label19.TabIndex = 7
        Me.Label19.Text = "Department Usage"
        Me.Label19.TextAlign = Nothing
        '
        'Label12
        '
        Me.Label12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label12.ImageAlign = Nothing
        Me.Label12.Location = New System.Drawing.Point(22, 262)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(113, 13)
        Me.Label12.TabIndex = 5
        Me.Label12.Text = "EC Vat No (for Imports)"
        Me.Label12.TextAlign = Nothing
        '
        'Label11
        '
        Me.Label11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label11.ImageAlign = Nothing
        Me.Label11.Location = New System.Drawing.Point(22, 230)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(84, 13)
        Me.Label11.TabIndex = 4
        Me.Label11.Text = "Target Purchases"
        Me.Label11.TextAlign = Nothing
        '
        'Label9
        '
        Me.Label9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label9.ImageAlign = Nothing
        Me.Label9.Location = New System.Drawing.Point(22, 198)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(96, 13)
        Me.Label9.TabIndex = 2
        Me.Label9.Text = "Settlement Discount"
        Me.Label9.TextAlign = Nothing
        '
        'Label8
        '
        Me.Label8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label8.ImageAlign = Nothing
        Me.Label8.Location = New System.Drawing.Point(22, 134)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(74, 13)
        Me.Label8.TabIndex = 1
        Me.Label8.Text = "Payment Terms"
        Me.Label8.TextAlign = Nothing
        '
        'Label7
        '
        Me.Label7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label7.ImageAlign = Nothing
        Me.Label7.Location = New System.Drawing.Point(22, 19)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(78, 13)
        Me.Label7.TabIndex = 0
        Me.Label7.Text = "Default Nominal "
        Me.Label7.TextAlign = Nothing
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.btnClearBacs)
        Me.TabPage3.Controls.Add(Me.DmsCheckBox2)
        Me.TabPage3.Controls.Add(Me.DmsLookup1)
        Me.TabPage3.Controls.Add(Me.DmsTextBox16)
        Me.TabPage3.Controls.Add(Me.DmsTextBox15)
        Me.TabPage3.Controls.Add(Me.DmsTextBox14)
        Me.TabPage3.Controls.Add(Me.DmsTextBox13)
        Me.TabPage3.Controls.Add(Me.DmsTextBox12)
        Me.TabPage3.Controls.Add(Me.Label10)
        Me.TabPage3.Controls.Add(Me.Label18)
        Me.TabPage3.Controls.Add(Me.Label17)
        Me.TabPage3.Controls.Add(Me.Label16)
        Me.TabPage3.Controls.Add(Me.Label15)
        Me.TabPage3.Controls.Add(Me.Label14)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(1326, 559)
        Me.TabPage3.Text = "Payment Details"
        '
        'btnClearBacs
        '
        Me.btnClearBacs.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnClearBacs.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClearBacs.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnClearBacs.Appearance.Options.UseBackColor = True
        Me.btnClearBacs.Appearance.Options.UseFont = True
        Me.btnClearBacs.Appearance.Options.UseForeColor = True
        Me.btnClearBacs.DefaultButton = False
        Me.btnClearBacs.DmsDataControl = Nothing
        Me.btnClearBacs.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnClearBacs.Location = New System.Drawing.Point(336, 177)
        Me.btnClearBacs.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnClearBacs.Name = "btnClearBacs"
        Me.btnClearBacs.Size = New System.Drawing.Size(75, 23)
        Me.btnClearBacs.TabIndex = 42
        Me.btnClearBacs.Text = "Clear Bank"
        Me.btnClearBacs.UseVisualStyleBackColor = False
        '
        'DmsCheckBox2
        '
        Me.DmsCheckBox2.Amc = 12
        Me.DmsCheckBox2.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox2.DmsDataControl = Nothing
        Me.DmsCheckBox2.enabled = True
        Me.DmsCheckBox2.FlatStyle = "Flat"
        Me.DmsCheckBox2.Location = New System.Drawing.Point(16, 208)
        Me.DmsCheckBox2.Name = "DmsCheckBox2"
        Me.DmsCheckBox2.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox2.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox2.Properties.Caption = "Payment by DD"
        Me.DmsCheckBox2.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox2.RecordName = "PlAccount"
        Me.DmsCheckBox2.Size = New System.Drawing.Size(136, 19)
        Me.DmsCheckBox2.Svmc = 0
        Me.DmsCheckBox2.TabIndex = 41
        Me.DmsCheckBox2.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DmsCheckBox2.TextImageRelation = Nothing
        Me.DmsCheckBox2.UseVisualStyleBackColor = False
        Me.DmsCheckBox2.Vmc = 0
        '
        'DmsLookup1
        '
        Me.DmsLookup1.AllowCreate = False
        Me.DmsLookup1.Amc = 9
        Me.DmsLookup1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup1.Appearance.Options.UseFont = True
        Me.DmsLookup1.DefaultValue = "0"
        Me.DmsLookup1.Description = New String() {"Payment on Demand", "Priority 1", "Priority 2", "Priority 3", "Priority 4", "Priority 5", "Priority 6", "Priority 7", "Priority 8"}
        Me.DmsLookup1.DmsDataControl = Nothing
        Me.DmsLookup1.DmsRecordName = "PlAccount"
        Me.DmsLookup1.IsCompany = False
        Me.DmsLookup1.Location = New System.Drawing.Point(136, 16)
        Me.DmsLookup1.LookupAmc = "0"
        Me.DmsLookup1.LookupData = ""
        Me.DmsLookup1.LookupFileName = "PROFILE.TABLES"
        Me.DmsLookup1.LookupItemName = Nothing
        Me.DmsLookup1.Name = "DmsLookup1"
        Me.DmsLookup1.Size = New System.Drawing.Size(256, 24)
        Me.DmsLookup1.Svmc = 0
        Me.DmsLookup1.TabIndex = 35
        Me.DmsLookup1.Value = New String() {"0", "1", "2", "3", "4", "5", "6", "7", "8"}
        Me.DmsLookup1.Vmc = 1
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
        Me.DmsTextBox16.Location = New System.Drawing.Point(136, 176)
        Me.DmsTextBox16.MultiLine = False
        Me.DmsTextBox16.MultiLineSeperator = "ü"
        Me.DmsTextBox16.Name = "DmsTextBox16"
        Me.DmsTextBox16.Password = False
        Me.DmsTextBox16.ReadOnly = False
        Me.DmsTextBox16.RecordName = "PlAccount"
        Me.DmsTextBox16.SelectionStart = 0
        Me.DmsTextBox16.Size = New System.Drawing.Size(96, 24)
        Me.DmsTextBox16.Svmc = 0
        Me.DmsTextBox16.TabIndex = 40
        Me.DmsTextBox16.Type = DorleVo.DmsTextBox.DataType.String
        Me.DmsTextBox16.Vmc = 17
        Me.DmsTextBox16.WordWrap = False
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
        Me.DmsTextBox15.Location = New System.Drawing.Point(136, 144)
        Me.DmsTextBox15.MultiLine = False
        Me.DmsTextBox15.MultiLineSeperator = "ü"
        Me.DmsTextBox15.Name = "DmsTextBox15"
        Me.DmsTextBox15.Password = False
        Me.DmsTextBox15.ReadOnly = False
        Me.DmsTextBox15.RecordName = "PlAccount"
        Me.DmsTextBox15.SelectionStart = 0
        Me.DmsTextBox15.Size = New System.Drawing.Size(32, 24)
        Me.DmsTextBox15.Svmc = 0
        Me.DmsTextBox15.TabIndex = 39
        Me.DmsTextBox15.Type = DorleVo.DmsTextBox.DataType.Integer
        Me.DmsTextBox15.Vmc = 15
        Me.DmsTextBox15.WordWrap = False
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
        Me.DmsTextBox14.Location = New System.Drawing.Point(136, 112)
        Me.DmsTextBox14.MultiLine = False
        Me.DmsTextBox14.MultiLineSeperator = "ü"
        Me.DmsTextBox14.Name = "DmsTextBox14"
        Me.DmsTextBox14.Password = False
        Me.DmsTextBox14.ReadOnly = False
        Me.DmsTextBox14.RecordName = "PlAccount"
        Me.DmsTextBox14.SelectionStart = 0
        Me.DmsTextBox14.Size = New System.Drawing.Size(96, 24)
        Me.DmsTextBox14.Svmc = 0
        Me.DmsTextBox14.TabIndex = 38
        Me.DmsTextBox14.Type = DorleVo.DmsTextBox.DataType.String
        Me.DmsTextBox14.Vmc = 14
        Me.DmsTextBox14.WordWrap = False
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
        Me.DmsTextBox13.Location = New System.Drawing.Point(136, 80)
        Me.DmsTextBox13.MultiLine = False
        Me.DmsTextBox13.MultiLineSeperator = "ü"
        Me.DmsTextBox13.Name = "DmsTextBox13"
        Me.DmsTextBox13.Password = False
        Me.DmsTextBox13.ReadOnly = False
        Me.DmsTextBox13.RecordName = "PlAccount"
        Me.DmsTextBox13.SelectionStart = 0
        Me.DmsTextBox13.Size = New System.Drawing.Size(96, 24)
        Me.DmsTextBox13.Svmc = 0
        Me.DmsTextBox13.TabIndex = 37
        Me.DmsTextBox13.Type = DorleVo.DmsTextBox.DataType.String
        Me.DmsTextBox13.Vmc = 13
        Me.DmsTextBox13.WordWrap = False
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
        Me.DmsTextBox12.Location = New System.Drawing.Point(136, 48)
        Me.DmsTextBox12.MultiLine = False
        Me.DmsTextBox12.MultiLineSeperator = "ü"
        Me.DmsTextBox12.Name = "DmsTextBox12"
        Me.DmsTextBox12.Password = False
        Me.DmsTextBox12.ReadOnly = False
        Me.DmsTextBox12.RecordName = "PlAccount"
        Me.DmsTextBox12.SelectionStart = 0
        Me.DmsTextBox12.Size = New System.Drawing.Size(256, 24)
        Me.DmsTextBox12.Svmc = 0
        Me.DmsTextBox12.TabIndex = 36
        Me.DmsTextBox12.Type = DorleVo.DmsTextBox.DataType.String
        Me.DmsTextBox12.Vmc = 16
        Me.DmsTextBox12.WordWrap = False
        '
        'Label10
        '
        Me.Label10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label10.ImageAlign = Nothing
        Me.Label10.Location = New System.Drawing.Point(16, 16)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(79, 13)
        Me.Label10.TabIndex = 17
        Me.Label10.Text = "Payment Priority"
        Me.Label10.TextAlign = Nothing
        '
        'Label18
        '
        Me.Label18.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label18.ImageAlign = Nothing
        Me.Label18.Location = New System.Drawing.Point(16, 176)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(92, 13)
        Me.Label18.TabIndex = 16
        Me.Label18.Text = "BACS Payment Ref"
        Me.Label18.TextAlign = Nothing
        '
        'Label17
        '
        Me.Label17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label17.ImageAlign = Nothing
        Me.Label17.Location = New System.Drawing.Point(16, 144)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(66, 13)
        Me.Label17.TabIndex = 15
        Me.Label17.Text = "Account Type"
        Me.Label17.TextAlign = Nothing
        '
        'Label16
        '
        Me.Label16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label16.ImageAlign = Nothing
        Me.Label16.Location = New System.Drawing.Point(16, 112)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(55, 13)
        Me.Label16.TabIndex = 14
        Me.Label16.Text = "Account No"
        Me.Label16.TextAlign = Nothing
        '
        'Label15
        '
        Me.Label15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label15.ImageAlign = Nothing
        Me.Label15.Location = New System.Drawing.Point(16, 80)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(48, 13)
        Me.Label15.TabIndex = 13
        Me.Label15.Text = "Sort Code"
        Me.Label15.TextAlign = Nothing
        '
        'Label14
        '
        Me.Label14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label14.ImageAlign = Nothing
        Me.Label14.Location = New System.Drawing.Point(16, 48)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(53, 13)
        Me.Label14.TabIndex = 12
        Me.Label14.Text = "Bank Name"
        Me.Label14.TextAlign = Nothing
        '
        'tabTransactions
        '
        Me.tabTransactions.Controls.Add(Me.btnRefreshPurchTrans)
        Me.tabTransactions.Controls.Add(Me.DmsTextBox22)
        Me.tabTransactions.Controls.Add(Me.Label13)
        Me.tabTransactions.Controls.Add(Me.DmsTextBox21)
        Me.tabTransactions.Controls.Add(Me.Label28)
        Me.tabTransactions.Controls.Add(Me.DmsTextBox20)
        Me.tabTransactions.Controls.Add(Me.Label27)
        Me.tabTransactions.Controls.Add(Me.DmsTextBox19)
        Me.tabTransactions.Controls.Add(Me.Label26)
        Me.tabTransactions.Controls.Add(Me.DmsTextBox18)
        Me.tabTransactions.Controls.Add(Me.Label25)
        Me.tabTransactions.Controls.Add(Me.DmsTextBox17)
        Me.tabTransactions.Controls.Add(Me.Label24)
        Me.tabTransactions.Controls.Add(Me.tblTransactions)
        Me.tabTransactions.Name = "tabTransactions"
        Me.tabTransactions.Size = New System.Drawing.Size(1326, 559)
        Me.tabTransactions.Text = "Transactions"
        '
        'btnRefreshPurchTrans
        '
        Me.btnRefreshPurchTrans.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnRefreshPurchTrans.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnRefreshPurchTrans.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRefreshPurchTrans.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnRefreshPurchTrans.Appearance.Options.UseBackColor = True
        Me.btnRefreshPurchTrans.Appearance.Options.UseFont = True
        Me.btnRefreshPurchTrans.Appearance.Options.UseForeColor = True
        Me.btnRefreshPurchTrans.DefaultButton = False
        Me.btnRefreshPurchTrans.DmsDataControl = Nothing
        Me.btnRefreshPurchTrans.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnRefreshPurchTrans.Location = New System.Drawing.Point(1254, 492)
        Me.btnRefreshPurchTrans.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnRefreshPurchTrans.Name = "btnRefreshPurchTrans"
        Me.btnRefreshPurchTrans.Size = New System.Drawing.Size(64, 23)
        Me.btnRefreshPurchTrans.TabIndex = 44
        Me.btnRefreshPurchTrans.Text = "Refresh"
        Me.btnRefreshPurchTrans.UseVisualStyleBackColor = False
        '
        'DmsTextBox22
        '
        Me.DmsTextBox22.AIPrompt = ""
        Me.DmsTextBox22.Amc = 6
        Me.DmsTextBox22.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.DmsTextBox22.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox22.Appearance.Options.UseFont = True
        Me.DmsTextBox22.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox22.DmsDataControl = Nothing
        Me.DmsTextBox22.Enabled = False
        Me.DmsTextBox22.HintText = ""
        Me.DmsTextBox22.IsModified = False
        Me.DmsTextBox22.IsSage = False
        Me.DmsTextBox22.Location = New System.Drawing.Point(848, 525)
        Me.DmsTextBox22.MultiLine = False
        Me.DmsTextBox22.MultiLineSeperator = "ü"
        Me.DmsTextBox22.Name = "DmsTextBox22"
        Me.DmsTextBox22.Password = False
        Me.DmsTextBox22.ReadOnly = False
        Me.DmsTextBox22.RecordName = "Age"
        Me.DmsTextBox22.SelectionStart = 0
        Me.DmsTextBox22.Size = New System.Drawing.Size(80, 24)
        Me.DmsTextBox22.Svmc = 0
        Me.DmsTextBox22.TabIndex = 50
        Me.DmsTextBox22.Type = DorleVo.DmsTextBox.DataType.Number
        Me.DmsTextBox22.Vmc = 0
        Me.DmsTextBox22.WordWrap = False
        '
        'Label13
        '
        Me.Label13.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label13.ImageAlign = Nothing
        Me.Label13.Location = New System.Drawing.Point(800, 525)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(39, 13)
        Me.Label13.TabIndex = 12
        Me.Label13.Text = "UnAlloc."
        Me.Label13.TextAlign = Nothing
        '
        'DmsTextBox21
        '
        Me.DmsTextBox21.AIPrompt = ""
        Me.DmsTextBox21.Amc = 5
        Me.DmsTextBox21.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.DmsTextBox21.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox21.Appearance.Options.UseFont = True
        Me.DmsTextBox21.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox21.DmsDataControl = Nothing
        Me.DmsTextBox21.Enabled = False
        Me.DmsTextBox21.HintText = ""
        Me.DmsTextBox21.IsModified = False
        Me.DmsTextBox21.IsSage = False
        Me.DmsTextBox21.Location = New System.Drawing.Point(696, 528)
        Me.DmsTextBox21.MultiLine = False
        Me.DmsTextBox21.MultiLineSeperator = "ü"
        Me.DmsTextBox21.Name = "DmsTextBox21"
        Me.DmsTextBox21.Password = False
        Me.DmsTextBox21.ReadOnly = False
        Me.DmsTextBox21.RecordName = "Age"
        Me.DmsTextBox21.SelectionStart = 0
        Me.DmsTextBox21.Size = New System.Drawing.Size(80, 23)
        Me.DmsTextBox21.Svmc = 0
        Me.DmsTextBox21.TabIndex = 49
        Me.DmsTextBox21.Type = DorleVo.DmsTextBox.DataType.Number
        Me.DmsTextBox21.Vmc = 0
        Me.DmsTextBox21.WordWrap = False
        '
        'Label28
        '
        Me.Label28.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label28.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label28.ImageAlign = Nothing
        Me.Label28.Location = New System.Drawing.Point(648, 528)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(24, 13)
        Me.Label28.TabIndex = 10
        Me.Label28.Text = "Total"
        Me.Label28.TextAlign = Nothing
        '
        'DmsTextBox20
        '
        Me.DmsTextBox20.AIPrompt = ""
        Me.DmsTextBox20.Amc = 1
        Me.DmsTextBox20.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.DmsTextBox20.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox20.Appearance.Options.UseFont = True
        Me.DmsTextBox20.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox20.DmsDataControl = Nothing
        Me.DmsTextBox20.Enabled = False
        Me.DmsTextBox20.HintText = ""
        Me.DmsTextBox20.IsModified = False
        Me.DmsTextBox20.IsSage = False
        Me.DmsTextBox20.Location = New System.Drawing.Point(544, 528)
        Me.DmsTextBox20.MultiLine = False
        Me.DmsTextBox20.MultiLineSeperator = "ü"
        Me.DmsTextBox20.Name = "DmsTextBox20"
        Me.DmsTextBox20.Password = False
        Me.DmsTextBox20.ReadOnly = False
        Me.DmsTextBox20.RecordName = "Age"
        Me.DmsTextBox20.SelectionStart = 0
        Me.DmsTextBox20.Size = New System.Drawing.Size(80, 23)
        Me.DmsTextBox20.Svmc = 0
        Me.DmsTextBox20.TabIndex = 48
        Me.DmsTextBox20.Type = DorleVo.DmsTextBox.DataType.Number
        Me.DmsTextBox20.Vmc = 0
        Me.DmsTextBox20.WordWrap = False
        '
        'Label27
        '
        Me.Label27.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label27.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label27.ImageAlign = Nothing
        Me.Label27.Location = New System.Drawing.Point(488, 528)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(37, 13)
        Me.Label27.TabIndex = 8
        Me.Label27.Text = "Current"
        Me.Label27.TextAlign = Nothing
        '
        'DmsTextBox19
        '
        Me.DmsTextBox19.AIPrompt = ""
        Me.DmsTextBox19.Amc = 2
        Me.DmsTextBox19.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.DmsTextBox19.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox19.Appearance.Options.UseFont = True
        Me.DmsTextBox19.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox19.DmsDataControl = Nothing
        Me.DmsTextBox19.Enabled = False
        Me.DmsTextBox19.HintText = ""
        Me.DmsTextBox19.IsModified = False
        Me.DmsTextBox19.IsSage = False
        Me.DmsTextBox19.Location = New System.Drawing.Point(376, 528)
        Me.DmsTextBox19.MultiLine = False
        Me.DmsTextBox19.MultiLineSeperator = "ü"
        Me.DmsTextBox19.Name = "DmsTextBox19"
        Me.DmsTextBox19.Password = False
        Me.DmsTextBox19.ReadOnly = False
        Me.DmsTextBox19.RecordName = "Age"
        Me.DmsTextBox19.SelectionStart = 0
        Me.DmsTextBox19.Size = New System.Drawing.Size(80, 23)
        Me.DmsTextBox19.Svmc = 0
        Me.DmsTextBox19.TabIndex = 47
        Me.DmsTextBox19.Type = DorleVo.DmsTextBox.DataType.Number
        Me.DmsTextBox19.Vmc = 0
        Me.DmsTextBox19.WordWrap = False
        '
        'Label26
        '
        Me.Label26.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label26.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label26.ImageAlign = Nothing
        Me.Label26.Location = New System.Drawing.Point(320, 528)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(27, 13)
        Me.Label26.TabIndex = 6
        Me.Label26.Text = "1 Mth"
        Me.Label26.TextAlign = Nothing
        '
        'DmsTextBox18
        '
        Me.DmsTextBox18.AIPrompt = ""
        Me.DmsTextBox18.Amc = 3
        Me.DmsTextBox18.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.DmsTextBox18.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox18.Appearance.Options.UseFont = True
        Me.DmsTextBox18.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox18.DmsDataControl = Nothing
        Me.DmsTextBox18.Enabled = False
        Me.DmsTextBox18.HintText = ""
        Me.DmsTextBox18.IsModified = False
        Me.DmsTextBox18.IsSage = False
        Me.DmsTextBox18.Location = New System.Drawing.Point(216, 528)
        Me.DmsTextBox18.MultiLine = False
        Me.DmsTextBox18.MultiLineSeperator = "ü"
        Me.DmsTextBox18.Name = "DmsTextBox18"
        Me.DmsTextBox18.Password = False
        Me.DmsTextBox18.ReadOnly = False
        Me.DmsTextBox18.RecordName = "Age"
        Me.DmsTextBox18.SelectionStart = 0
        Me.DmsTextBox18.Size = New System.Drawing.Size(80, 23)
        Me.DmsTextBox18.Svmc = 0
        Me.DmsTextBox18.TabIndex = 46
        Me.DmsTextBox18.Type = DorleVo.DmsTextBox.DataType.Number
        Me.DmsTextBox18.Vmc = 0
        Me.DmsTextBox18.WordWrap = False
        '
        'Label25
        '
        Me.Label25.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label25.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label25.ImageAlign = Nothing
        Me.Label25.Location = New System.Drawing.Point(160, 528)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(32, 13)
        Me.Label25.TabIndex = 4
        Me.Label25.Text = "2 Mths"
        Me.Label25.TextAlign = Nothing
        '
        'DmsTextBox17
        '
        Me.DmsTextBox17.AIPrompt = ""
        Me.DmsTextBox17.Amc = 4
        Me.DmsTextBox17.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.DmsTextBox17.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox17.Appearance.Options.UseFont = True
        Me.DmsTextBox17.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox17.DmsDataControl = Nothing
        Me.DmsTextBox17.Enabled = False
        Me.DmsTextBox17.HintText = ""
        Me.DmsTextBox17.IsModified = False
        Me.DmsTextBox17.IsSage = False
        Me.DmsTextBox17.Location = New System.Drawing.Point(64, 528)
        Me.DmsTextBox17.MultiLine = False
        Me.DmsTextBox17.MultiLineSeperator = "ü"
        Me.DmsTextBox17.Name = "DmsTextBox17"
        Me.DmsTextBox17.Password = False
        Me.DmsTextBox17.ReadOnly = False
        Me.DmsTextBox17.RecordName = "Age"
        Me.DmsTextBox17.SelectionStart = 0
        Me.DmsTextBox17.Size = New System.Drawing.Size(80, 23)
        Me.DmsTextBox17.Svmc = 0
        Me.DmsTextBox17.TabIndex = 45
        Me.DmsTextBox17.Type = DorleVo.DmsTextBox.DataType.Number
        Me.DmsTextBox17.Vmc = 0
        Me.DmsTextBox17.WordWrap = False
        '
        'Label24
        '
        Me.Label24.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label24.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label24.ImageAlign = Nothing
        Me.Label24.Location = New System.Drawing.Point(8, 528)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(43, 13)
        Me.Label24.TabIndex = 2
        Me.Label24.Text = "> 2 Mths"
        Me.Label24.TextAlign = Nothing
        '
        'tblTransactions
        '
        Me.tblTransactions.AllowColumnMove = False
        Me.tblTransactions.AllowSort = True
        Me.tblTransactions.AllowUpdate = False
        Me.tblTransactions.AllowUpdateOnBlur = False
        Me.tblTransactions.AlternatingRows = True
        Me.tblTransactions.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tblTransactions.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblTransactions.Appearance.Options.UseFont = True
        Me.tblTransactions.AutoFilter = True
        Me.tblTransactions.CaptionHeight = 17
        Me.tblTransactions.CollapseColor = System.Drawing.Color.Black
        Me.tblTransactions.ComboBoxSource = Nothing
        Me.tblTransactions.Cursor = System.Windows.Forms.Cursors.Default
        Me.tblTransactions.DataMember = ""
        Me.tblTransactions.DataSource = Nothing
        Me.tblTransactions.DataView = Nothing
        ClsDmsData2.NoEvents = False
        ClsDmsData2.OperatingSilent = False
        ClsDmsData2.SessionId = Nothing
        Me.tblTransactions.DmsDataControl = ClsDmsData2
        Me.tblTransactions.ExpandColor = System.Drawing.Color.Black
        Me.tblTransactions.ExportInProgress = False
        Me.tblTransactions.FetchRowStyles = True
        Me.tblTransactions.FilterBar = False
        Me.tblTransactions.GroupBar = False
        Me.tblTransactions.GroupByCaption = "Drag a column header here to group by that column"
        Me.tblTransactions.GroupSummary = DorleVo.DmsReport.GroupFooterMode.GroupFooter
        Me.tblTransactions.Heading = "Report"
        Me.tblTransactions.Location = New System.Drawing.Point(9, 9)
        Me.tblTransactions.LookupDataSource = Nothing
        Me.tblTransactions.MainViewStyle = DorleVo.DmsReport.ViewStyles.GridView
        Me.tblTransactions.MarqueeStyle = Nothing
        Me.tblTransactions.MultiSelect = False
        Me.tblTransactions.Name = "tblTransactions"
        Me.tblTransactions.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.tblTransactions.ScrollTrack = False
        Me.tblTransactions.ShowSelectedCell = True
        Me.tblTransactions.Size = New System.Drawing.Size(1307, 476)
        Me.tblTransactions.SourceDataView = Nothing
        Me.tblTransactions.TabIndex = 43
        Me.tblTransactions.ToolTipController = Nothing
        Me.tblTransactions.WrapCellPointer = True
        '
        'tabCyronia
        '
        Me.tabCyronia.Controls.Add(Me.btnTransferCyronia)
        Me.tabCyronia.Controls.Add(Me.rptCyronia)
        Me.tabCyronia.Name = "tabCyronia"
        Me.tabCyronia.Size = New System.Drawing.Size(1326, 559)
        Me.tabCyronia.Text = "CYRONIA"
        '
        'btnTransferCyronia
        '
        Me.btnTransferCyronia.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnTransferCyronia.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnTransferCyronia.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTransferCyronia.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnTransferCyronia.Appearance.Options.UseBackColor = True
        Me.btnTransferCyronia.Appearance.Options.UseFont = True
        Me.btnTransferCyronia.Appearance.Options.UseForeColor = True
        Me.btnTransferCyronia.DefaultButton = False
        Me.btnTransferCyronia.DmsDataControl = Nothing
        Me.btnTransferCyronia.Enabled = False
        Me.btnTransferCyronia.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnTransferCyronia.Location = New System.Drawing.Point(1238, 24)
        Me.btnTransferCyronia.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnTransferCyronia.Name = "btnTransferCyronia"
        Me.btnTransferCyronia.Size = New System.Drawing.Size(75, 23)
        Me.btnTransferCyronia.TabIndex = 52
        Me.btnTransferCyronia.Text = "Transfer"
        Me.btnTransferCyronia.UseVisualStyleBackColor = False
        '
        'rptCyronia
        '
        Me.rptCyronia.AllowColumnMove = False
        Me.rptCyronia.AllowSort = True
        Me.rptCyronia.AllowUpdate = False
        Me.rptCyronia.AllowUpdateOnBlur = False
        Me.rptCyronia.AlternatingRows = True
        Me.rptCyronia.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rptCyronia.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rptCyronia.Appearance.Options.UseFont = True
        Me.rptCyronia.AutoFilter = True
        Me.rptCyronia.CaptionHeight = 17
        Me.rptCyronia.CollapseColor = System.Drawing.Color.Black
        Me.rptCyronia.ComboBoxSource = Nothing
        Me.rptCyronia.Cursor = System.Windows.Forms.Cursors.Default
        Me.rptCyronia.DataMember = ""
        Me.rptCyronia.DataSource = Nothing
        Me.rptCyronia.DataView = Nothing
        ClsDmsData3.NoEvents = False
        ClsDmsData3.OperatingSilent = False
        ClsDmsData3.SessionId = Nothing
        Me.rptCyronia.DmsDataControl = ClsDmsData3
        Me.rptCyronia.ExpandColor = System.Drawing.Color.Black
        Me.rptCyronia.ExportInProgress = False
        Me.rptCyronia.FetchRowStyles = True
        Me.rptCyronia.FilterBar = False
        Me.rptCyronia.GroupBar = False
        Me.rptCyronia.GroupByCaption = "Drag a column header here to group by that column"
        Me.rptCyronia.GroupSummary = DorleVo.DmsReport.GroupFooterMode.GroupFooter
        Me.rptCyronia.Heading = "Report"
        Me.rptCyronia.Location = New System.Drawing.Point(9, 9)
        Me.rptCyronia.LookupDataSource = Nothing
        Me.rptCyronia.MainViewStyle = DorleVo.DmsReport.ViewStyles.GridView
        Me.rptCyronia.MarqueeStyle = Nothing
        Me.rptCyronia.MultiSelect = False
        Me.rptCyronia.Name = "rptCyronia"
        Me.rptCyronia.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.rptCyronia.ScrollTrack = False
        Me.rptCyronia.ShowSelectedCell = True
        Me.rptCyronia.Size = New System.Drawing.Size(1218, 539)
        Me.rptCyronia.SourceDataView = Nothing
        Me.rptCyronia.TabIndex = 51
        Me.rptCyronia.ToolTipController = Nothing
        Me.rptCyronia.WrapCellPointer = True
        '
        'tabClearedCyronia
        '
        Me.tabClearedCyronia.Controls.Add(Me.rptClearedCyronia)
        Me.tabClearedCyronia.Controls.Add(Me.btnClearedCyronia)
        Me.tabClearedCyronia.Controls.Add(Me.DmsTextBox25)
        Me.tabClearedCyronia.Controls.Add(Me.DmsTextBox26)
        Me.tabClearedCyronia.Controls.Add(Me.Label31)
        Me.tabClearedCyronia.Controls.Add(Me.Label32)
        Me.tabClearedCyronia.Name = "tabClearedCyronia"
        Me.tabClearedCyronia.Size = New System.Drawing.Size(1326, 559)
        Me.tabClearedCyronia.Text = "Cleared Cyronia"
        '
        'rptClearedCyronia
        '
        Me.rptClearedCyronia.AllowColumnMove = False
        Me.rptClearedCyronia.AllowSort = False
        Me.rptClearedCyronia.AllowUpdate = False
        Me.rptClearedCyronia.AllowUpdateOnBlur = False
        Me.rptClearedCyronia.AlternatingRows = False
        Me.rptClearedCyronia.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rptClearedCyronia.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rptClearedCyronia.Appearance.Options.UseFont = True
        Me.rptClearedCyronia.AutoFilter = True
        Me.rptClearedCyronia.CaptionHeight = 17
        Me.rptClearedCyronia.CollapseColor = System.Drawing.Color.Black
        Me.rptClearedCyronia.ComboBoxSource = Nothing
        Me.rptClearedCyronia.Cursor = System.Windows.Forms.Cursors.Default
        Me.rptClearedCyronia.DataMember = ""
        Me.rptClearedCyronia.DataSource = Nothing
        Me.rptClearedCyronia.DataView = Nothing
        ClsDmsData4.NoEvents = False
        ClsDmsData4.OperatingSilent = False
        ClsDmsData4.SessionId = Nothing
        Me.rptClearedCyronia.DmsDataControl = ClsDmsData4
        Me.rptClearedCyronia.ExpandColor = System.Drawing.Color.Black
        Me.rptClearedCyronia.ExportInProgress = False
        Me.rptClearedCyronia.FetchRowStyles = True
        Me.rptClearedCyronia.FilterBar = False
        Me.rptClearedCyronia.GroupBar = False
        Me.rptClearedCyronia.GroupByCaption = "Drag a column header here to group by that column"
        Me.rptClearedCyronia.GroupSummary = DorleVo.DmsReport.GroupFooterMode.GroupFooter
        Me.rptClearedCyronia.Heading = "Report"
        Me.rptClearedCyronia.Location = New System.Drawing.Point(8, 66)
        Me.rptClearedCyronia.LookupDataSource = Nothing
        Me.rptClearedCyronia.MainViewStyle = DorleVo.DmsReport.ViewStyles.GridView
        Me.rptClearedCyronia.MarqueeStyle = Nothing
        Me.rptClearedCyronia.MultiSelect = False
        Me.rptClearedCyronia.Name = "rptClearedCyronia"
        Me.rptClearedCyronia.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.rptClearedCyronia.ScrollTrack = False
        Me.rptClearedCyronia.ShowSelectedCell = True
        Me.rptClearedCyronia.Size = New System.Drawing.Size(1307, 484)
        Me.rptClearedCyronia.SourceDataView = Nothing
        Me.rptClearedCyronia.TabIndex = 11
        Me.rptClearedCyronia.ToolTipController = Nothing
        Me.rptClearedCyronia.WrapCellPointer = True
        '
        'btnClearedCyronia
        '
        Me.btnClearedCyronia.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnClearedCyronia.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClearedCyronia.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnClearedCyronia.Appearance.Options.UseBackColor = True
        Me.btnClearedCyronia.Appearance.Options.UseFont = True
        Me.btnClearedCyronia.Appearance.Options.UseForeColor = True
        Me.btnClearedCyronia.DefaultButton = False
        Me.btnClearedCyronia.DmsDataControl = Nothing
        Me.btnClearedCyronia.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnClearedCyronia.Location = New System.Drawing.Point(508, 19)
        Me.btnClearedCyronia.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnClearedCyronia.Name = "btnClearedCyronia"
        Me.btnClearedCyronia.Size = New System.Drawing.Size(75, 23)
        Me.btnClearedCyronia.TabIndex = 58
        Me.btnClearedCyronia.Text = "Search"
        Me.btnClearedCyronia.UseVisualStyleBackColor = False
        '
        'DmsTextBox25
        '
        Me.DmsTextBox25.AIPrompt = ""
        Me.DmsTextBox25.Amc = 4
        Me.DmsTextBox25.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox25.Appearance.Options.UseFont = True
        Me.DmsTextBox25.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox25.DmsDataControl = Nothing
        Me.DmsTextBox25.HintText = ""
        Me.DmsTextBox25.IsModified = False
        Me.DmsTextBox25.IsSage = False
        Me.DmsTextBox25.Location = New System.Drawing.Point(335, 19)
        Me.DmsTextBox25.MultiLine = False
        Me.DmsTextBox25.MultiLineSeperator = "ü"
        Me.DmsTextBox25.Name = "DmsTextBox25"
        Me.DmsTextBox25.Password = False
        Me.DmsTextBox25.ReadOnly = False
        Me.DmsTextBox25.RecordName = "ClrCyronia"
        Me.DmsTextBox25.SelectionStart = 0
        Me.DmsTextBox25.Size = New System.Drawing.Size(96, 24)
        Me.DmsTextBox25.Svmc = 0
        Me.DmsTextBox25.TabIndex = 57
        Me.DmsTextBox25.Type = DorleVo.DmsTextBox.DataType.Date
        Me.DmsTextBox25.Vmc = 0
        Me.DmsTextBox25.WordWrap = False
        '
        'DmsTextBox26
        '
        Me.DmsTextBox26.AIPrompt = ""
        Me.DmsTextBox26.Amc = 3
        Me.DmsTextBox26.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox26.Appearance.Options.UseFont = True
        Me.DmsTextBox26.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox26.DmsDataControl = Nothing
        Me.DmsTextBox26.HintText = ""
        Me.DmsTextBox26.IsModified = False
        Me.DmsTextBox26.IsSage = False
        Me.DmsTextBox26.Location = New System.Drawing.Point(112, 19)
        Me.DmsTextBox26.MultiLine = False
        Me.DmsTextBox26.MultiLineSeperator = "ü"
        Me.DmsTextBox26.Name = "DmsTextBox26"
        Me.DmsTextBox26.Password = False
        Me.DmsTextBox26.ReadOnly = False
        Me.DmsTextBox26.RecordName = "ClrCyronia"
        Me.DmsTextBox26.SelectionStart = 0
        Me.DmsTextBox26.Size = New System.Drawing.Size(96, 23)
        Me.DmsTextBox26.Svmc = 0
        Me.DmsTextBox26.TabIndex = 56
        Me.DmsTextBox26.Type = DorleVo.DmsTextBox.DataType.Date
        Me.DmsTextBox26.Vmc = 0
        Me.DmsTextBox26.WordWrap = False
        '
        'Label31
        '
        Me.Label31.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label31.ImageAlign = Nothing
        Me.Label31.Location = New System.Drawing.Point(269, 23)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(38, 13)
        Me.Label31.TabIndex = 7
        Me.Label31.Text = "Date To"
        Me.Label31.TextAlign = Nothing
        '
        'Label32
        '
        Me.Label32.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label32.ImageAlign = Nothing
        Me.Label32.Location = New System.Drawing.Point(39, 23)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(50, 13)
        Me.Label32.TabIndex = 6
        Me.Label32.Text = "Date From"
        Me.Label32.TextAlign = Nothing
        '
        'tbNotes
        '
        Me.tbNotes.Controls.Add(Me.btnAddNote)
        Me.tbNotes.Controls.Add(Me.rptNotes)
        Me.tbNotes.Name = "tbNotes"
        Me.tbNotes.Size = New System.Drawing.Size(1326, 559)
        Me.tbNotes.Text = "Notes"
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
        Me.btnAddNote.Location = New System.Drawing.Point(1234, 15)
        Me.btnAddNote.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnAddNote.Name = "btnAddNote"
        Me.btnAddNote.Size = New System.Drawing.Size(75, 23)
        Me.btnAddNote.TabIndex = 61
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
        ClsDmsData5.NoEvents = False
        ClsDmsData5.OperatingSilent = False
        ClsDmsData5.SessionId = Nothing
        Me.rptNotes.DmsDataControl = ClsDmsData5
        Me.rptNotes.ExpandColor = System.Drawing.Color.Black
        Me.rptNotes.ExportInProgress = False
        Me.rptNotes.FetchRowStyles = True
        Me.rptNotes.FilterBar = False
        Me.rptNotes.GroupBar = False
        Me.rptNotes.GroupByCaption = "Drag a column header here to group by that column"
        Me.rptNotes.GroupSummary = DorleVo.DmsReport.GroupFooterMode.GroupFooter
        Me.rptNotes.Heading = "Report"
        Me.rptNotes.Location = New System.Drawing.Point(3, 3)
        Me.rptNotes.LookupDataSource = Nothing
        Me.rptNotes.MainViewStyle = DorleVo.DmsReport.ViewStyles.GridView
        Me.rptNotes.MarqueeStyle = Nothing
        Me.rptNotes.MultiSelect = False
        Me.rptNotes.Name = "rptNotes"
        Me.rptNotes.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.rptNotes.ScrollTrack = False
        Me.rptNotes.ShowSelectedCell = True
        Me.rptNotes.Size = New System.Drawing.Size(1211, 552)
        Me.rptNotes.SourceDataView = Nothing
        Me.rptNotes.TabIndex = 60
        Me.rptNotes.ToolTipController = Nothing
        Me.rptNotes.WrapCellPointer = True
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
        Me.txtName.Location = New System.Drawing.Point(118, 48)
        Me.txtName.MultiLine = False
        Me.txtName.MultiLineSeperator = "ü"
        Me.txtName.Name = "txtName"
        Me.txtName.Password = False
        Me.txtName.ReadOnly = False
        Me.txtName.RecordName = "PlAccount"
        Me.txtName.SelectionStart = 0
        Me.txtName.Size = New System.Drawing.Size(312, 24)
        Me.txtName.Svmc = 0
        Me.txtName.TabIndex = 3
        Me.txtName.TabStop = False
        Me.txtName.Type = DorleVo.DmsTextBox.DataType.String
        Me.txtName.Vmc = 0
        Me.txtName.WordWrap = False
        '
        'Label2
        '
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label2.ImageAlign = Nothing
        Me.Label2.Location = New System.Drawing.Point(22, 48)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(27, 13)
        Me.Label2.TabIndex = 23
        Me.Label2.Text = "Name"
        Me.Label2.TextAlign = Nothing
        '
        'btnClose
        '
        Me.btnClose.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnClose.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClose.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnClose.Appearance.Options.UseBackColor = True
        Me.btnClose.Appearance.Options.UseFont = True
        Me.btnClose.Appearance.Options.UseForeColor = True
        Me.btnClose.DefaultButton = False
        Me.btnClose.DmsDataControl = Nothing
        Me.btnClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnClose.Location = New System.Drawing.Point(454, 49)
        Me.btnClose.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 23)
        Me.btnClose.TabIndex = 4
        Me.btnClose.Text = "Save"
        Me.btnClose.UseVisualStyleBackColor = False
        '
        'DmsTextBox28
        '
        Me.DmsTextBox28.AIPrompt = ""
        Me.DmsTextBox28.Amc = 9
        Me.DmsTextBox28.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox28.Appearance.Options.UseFont = True
        Me.DmsTextBox28.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox28.DmsDataControl = Nothing
        Me.DmsTextBox28.HintText = ""
        Me.DmsTextBox28.IsModified = False
        Me.DmsTextBox28.IsSage = False
        Me.DmsTextBox28.Location = New System.Drawing.Point(464, 230)
        Me.DmsTextBox28.MultiLine = False
        Me.DmsTextBox28.MultiLineSeperator = "ü"
        Me.DmsTextBox28.Name = "DmsTextBox28"
        Me.DmsTextBox28.Password = False
        Me.DmsTextBox28.ReadOnly = False
        Me.DmsTextBox28.RecordName = "PlAccount"
        Me.DmsTextBox28.SelectionStart = 0
        Me.DmsTextBox28.Size = New System.Drawing.Size(112, 24)
        Me.DmsTextBox28.Svmc = 0
        Me.DmsTextBox28.TabIndex = 38
        Me.DmsTextBox28.Type = DorleVo.DmsTextBox.DataType.String
        Me.DmsTextBox28.Vmc = 24
        Me.DmsTextBox28.WordWrap = False
        '
        'DmsLabel2
        '
        Me.DmsLabel2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel2.ImageAlign = Nothing
        Me.DmsLabel2.Location = New System.Drawing.Point(336, 230)
        Me.DmsLabel2.Name = "DmsLabel2"
        Me.DmsLabel2.Size = New System.Drawing.Size(71, 13)
        Me.DmsLabel2.TabIndex = 37
        Me.DmsLabel2.Text = "HMRC VAT No."
        Me.DmsLabel2.TextAlign = Nothing
        '
        'BtnValidateVat
        '
        Me.BtnValidateVat.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.BtnValidateVat.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnValidateVat.Appearance.ForeColor = System.Drawing.Color.Black
        Me.BtnValidateVat.Appearance.Options.UseBackColor = True
        Me.BtnValidateVat.Appearance.Options.UseFont = True
        Me.BtnValidateVat.Appearance.Options.UseForeColor = True
        Me.BtnValidateVat.DefaultButton = False
        Me.BtnValidateVat.DmsDataControl = Nothing
        Me.BtnValidateVat.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnValidateVat.Location = New System.Drawing.Point(590, 231)
        Me.BtnValidateVat.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.BtnValidateVat.Name = "BtnValidateVat"
        Me.BtnValidateVat.Size = New System.Drawing.Size(75, 23)
        Me.BtnValidateVat.TabIndex = 39
        Me.BtnValidateVat.Text = "Validate"
        Me.BtnValidateVat.UseVisualStyleBackColor = False
        '
        'frmPurchaseLedgerAccount
        '
        Me.Appearance.BackColor = System.Drawing.Color.White
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(1350, 688)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.txtName)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.btnNew)
        Me.Controls.Add(Me.DmsAccountList1)
        Me.Controls.Add(Me.Label1)
        Me.IconOptions.Icon = CType(resources.GetObject("frmPurchaseLedgerAccount.IconOptions.Icon"), System.Drawing.Icon)
        Me.IconOptions.SvgImage = CType(resources.GetObject("frmPurchaseLedgerAccount.IconOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Menu = Me.MainMenu1
        Me.Name = "frmPurchaseLedgerAccount"
        Me.Text = "Supplier Account [BR: 0 CO: ]"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Controls.SetChildIndex(Me.Label1, 0)
        Me.Controls.SetChildIndex(Me.DmsAccountList1, 0)
        Me.Controls.SetChildIndex(Me.btnNew, 0)
        Me.Controls.SetChildIndex(Me.TabControl1, 0)
        Me.Controls.SetChildIndex(Me.Label2, 0)
        Me.Controls.SetChildIndex(Me.txtName, 0)
        Me.Controls.SetChildIndex(Me.btnClose, 0)
        CType(Me.TabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.tabClearedTransactions.ResumeLayout(False)
        Me.tabClearedTransactions.PerformLayout()
        Me.tabDetails.ResumeLayout(False)
        Me.tabDetails.PerformLayout()
        CType(Me.RetireAccountCheckbox.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.DmsCheckBox4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        CType(Me.DmsCheckBox2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabTransactions.ResumeLayout(False)
        Me.tabTransactions.PerformLayout()
        Me.tabCyronia.ResumeLayout(False)
        Me.tabClearedCyronia.ResumeLayout(False)
        Me.tabClearedCyronia.PerformLayout()
        Me.tbNotes.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
