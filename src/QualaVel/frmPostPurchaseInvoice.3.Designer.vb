Partial Class frmPostPurchaseInvoice
    Inherits TalvoTia.frmDmsBase

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPostPurchaseInvoice))
        Dim clsDmsData6 As DorleVo.clsDmsData = New DorleVo.clsDmsData
        Me.Label1 = New DorleVo.DmsLabel
        Me.DmsAccountList1 = New DorleVo.DmsAccountList
        Me.Label2 = New DorleVo.DmsLabel
        Me.txtInvNo = New DorleVo.DmsTextBox
        Me.DmsTextBox2 = New DorleVo.DmsTextBox
        Me.Label3 = New DorleVo.DmsLabel
        Me.txtDate = New DorleVo.DmsTextBox
        Me.Label4 = New DorleVo.DmsLabel
        Me.DmsTextBox4 = New DorleVo.DmsTextBox
        Me.Label5 = New DorleVo.DmsLabel
        Me.Label6 = New DorleVo.DmsLabel
        Me.Label7 = New DorleVo.DmsLabel
        Me.DmsLookup1 = New DorleVo.DmsLookup
        Me.DmsTextBox6 = New DorleVo.DmsTextBox
        Me.Label8 = New DorleVo.DmsLabel
        Me.TabControl1 = New DevExpress.XtraTab.XtraTabControl
        Me.tabVehicle = New DevExpress.XtraTab.XtraTabPage
        Me.Label34 = New DorleVo.DmsLabel
        Me.btnStockPlan = New DorleVo.DmsButton
        Me.txtNargin = New DorleVo.DmsLookup
        Me.lblMargin = New DorleVo.DmsLabel
        Me.btnReprice = New DorleVo.DmsButton
        Me.chkSelfBilling = New System.Windows.Forms.CheckBox
        Me.btnAutoAllocateVehicle = New DorleVo.DmsButton
        Me.rptVehicle = New DorleVo.DmsReport
        Me.DmsTextBox1 = New DorleVo.DmsTextBox
        Me.tabDealerOptions = New DevExpress.XtraTab.XtraTabPage
        Me.txtOptToPost = New DorleVo.DmsTextBox
        Me.Label30 = New DorleVo.DmsLabel
        Me.Label31 = New DorleVo.DmsLabel
        Me.txtOptPostToDate = New DorleVo.DmsTextBox
        Me.Label32 = New DorleVo.DmsLabel
        Me.txtOptEstCost = New DorleVo.DmsTextBox
        Me.Label33 = New DorleVo.DmsLabel
        Me.txtOptionDesc = New DorleVo.DmsTextBox
        Me.tblOptions = New DorleVo.DmsTable
        Me.tabWarranty = New DevExpress.XtraTab.XtraTabPage
        Me.DmsTextBox11 = New DorleVo.DmsTextBox
        Me.Label14 = New DorleVo.DmsLabel
        Me.DmsTextBox10 = New DorleVo.DmsTextBox
        Me.Label13 = New DorleVo.DmsLabel
        Me.Label12 = New DorleVo.DmsLabel
        Me.DmsTextBox9 = New DorleVo.DmsTextBox
        Me.Label11 = New DorleVo.DmsLabel
        Me.DmsTextBox8 = New DorleVo.DmsTextBox
        Me.Label10 = New DorleVo.DmsLabel
        Me.DmsTextBox7 = New DorleVo.DmsTextBox
        Me.tabRFL = New DevExpress.XtraTab.XtraTabPage
        Me.DmsTextBox16 = New DorleVo.DmsTextBox
        Me.Label19 = New DorleVo.DmsLabel
        Me.DmsTextBox15 = New DorleVo.DmsTextBox
        Me.Label18 = New DorleVo.DmsLabel
        Me.DmsTextBox14 = New DorleVo.DmsTextBox
        Me.Label17 = New DorleVo.DmsLabel
        Me.DmsTextBox13 = New DorleVo.DmsTextBox
        Me.Label16 = New DorleVo.DmsLabel
        Me.DmsTextBox12 = New DorleVo.DmsTextBox
        Me.Label15 = New DorleVo.DmsLabel
        Me.tabPlates = New DevExpress.XtraTab.XtraTabPage
        Me.DmsTextBox18 = New DorleVo.DmsTextBox
        Me.DmsTextBox17 = New DorleVo.DmsTextBox
        Me.Label21 = New DorleVo.DmsLabel
        Me.Label20 = New DorleVo.DmsLabel
        Me.tabFuel = New DevExpress.XtraTab.XtraTabPage
        Me.DmsTextBox19 = New DorleVo.DmsTextBox
        Me.DmsTextBox20 = New DorleVo.DmsTextBox
        Me.Label22 = New DorleVo.DmsLabel
        Me.Label23 = New DorleVo.DmsLabel
        Me.tabSundry = New DevExpress.XtraTab.XtraTabPage
        Me.DmsTextBox21 = New DorleVo.DmsTextBox
        Me.DmsTextBox22 = New DorleVo.DmsTextBox
        Me.Label24 = New DorleVo.DmsLabel
        Me.Label25 = New DorleVo.DmsLabel
        Me.tabPrep = New DevExpress.XtraTab.XtraTabPage
        Me.DmsLookup2 = New DorleVo.DmsLookup
        Me.DmsLabel1 = New DorleVo.DmsLabel
        Me.DmsTextBox23 = New DorleVo.DmsTextBox
        Me.DmsTextBox24 = New DorleVo.DmsTextBox
        Me.Label26 = New DorleVo.DmsLabel
        Me.Label27 = New DorleVo.DmsLabel
        Me.tabPDI = New DevExpress.XtraTab.XtraTabPage
        Me.DmsTextBox25 = New DorleVo.DmsTextBox
        Me.DmsTextBox26 = New DorleVo.DmsTextBox
        Me.Label28 = New DorleVo.DmsLabel
        Me.Label29 = New DorleVo.DmsLabel
        Me.label9 = New DorleVo.DmsLabel
        Me.btnPost = New DorleVo.DmsButton
        Me.btnCancel = New DorleVo.DmsButton
        Me.lblInvoiceNote = New DorleVo.DmsLabel
        Me.txtPaymentDueDate = New DorleVo.DmsTextBox
        Me.lblPaymentDueDate = New DorleVo.DmsLabel
        Me.btnLookup = New DorleVo.DmsButton
        Me.lblClosedDeal = New DorleVo.DmsLabel
        Me.txtVat = New DorleVo.DmsTextBox
        Me.txtInvoiceDate = New DorleVo.DmsTextBox
        Me.DmsLabel3 = New DorleVo.DmsLabel
        CType(Me.TabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.tabVehicle.SuspendLayout()
        Me.tabDealerOptions.SuspendLayout()
        Me.tabWarranty.SuspendLayout()
        Me.tabRFL.SuspendLayout()
        Me.tabPlates.SuspendLayout()
        Me.tabFuel.SuspendLayout()
        Me.tabSundry.SuspendLayout()
        Me.tabPrep.SuspendLayout()
        Me.tabPDI.SuspendLayout()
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
        Me.Label1.Size = New System.Drawing.Size(38, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Supplier"
        Me.Label1.TextAlign = Nothing
        '
        'DmsAccountList1
        '
        Me.DmsAccountList1.AllCompanies = False
        Me.DmsAccountList1.Amc = 2
        Me.DmsAccountList1.DepartmentUsage = "ALL"
        Me.DmsAccountList1.DmsDataControl = Nothing
        Me.DmsAccountList1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsAccountList1.Location = New System.Drawing.Point(120, 24)
        Me.DmsAccountList1.MinimumSize = New System.Drawing.Size(228, 0)
        Me.DmsAccountList1.Name = "DmsAccountList1"
        Me.DmsAccountList1.RecordName = "Data"
        Me.DmsAccountList1.Size = New System.Drawing.Size(312, 24)
        Me.DmsAccountList1.Svmc = 0
        Me.DmsAccountList1.TabIndex = 20
        Me.DmsAccountList1.Type = DorleVo.DmsAccountList.AccountType.Suppliers
        Me.DmsAccountList1.Vmc = 0
        '
        'Label2
        '
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label2.ImageAlign = Nothing
        Me.Label2.Location = New System.Drawing.Point(16, 56)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(51, 13)
        Me.Label2.TabIndex = 21
        Me.Label2.Text = "Invoice No"
        Me.Label2.TextAlign = Nothing
        '
        'txtInvNo
        '
        Me.txtInvNo.AIPrompt = ""
        Me.txtInvNo.Amc = 3
        Me.txtInvNo.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtInvNo.Appearance.Options.UseFont = True
        Me.txtInvNo.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtInvNo.DmsDataControl = Nothing
        Me.txtInvNo.HintText = ""
        Me.txtInvNo.IsModified = False
        Me.txtInvNo.IsSage = False
        Me.txtInvNo.Location = New System.Drawing.Point(120, 56)
        Me.txtInvNo.MultiLine = False
        Me.txtInvNo.MultiLineSeperator = "ü"
        Me.txtInvNo.Name = "txtInvNo"
        Me.txtInvNo.Password = False
        Me.txtInvNo.ReadOnly = False
        Me.txtInvNo.RecordName = "Data"
        Me.txtInvNo.SelectionStart = 0
        Me.txtInvNo.Size = New System.Drawing.Size(136, 24)
        Me.txtInvNo.Svmc = 0
        Me.txtInvNo.TabIndex = 22
        Me.txtInvNo.Type = DorleVo.DmsTextBox.DataType.Text
        Me.txtInvNo.Vmc = 0
        Me.txtInvNo.WordWrap = False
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
        Me.DmsTextBox2.Location = New System.Drawing.Point(120, 88)
        Me.DmsTextBox2.MultiLine = False
        Me.DmsTextBox2.MultiLineSeperator = "ü"
        Me.DmsTextBox2.Name = "DmsTextBox2"
        Me.DmsTextBox2.Password = False
        Me.DmsTextBox2.ReadOnly = False
        Me.DmsTextBox2.RecordName = "Data"
        Me.DmsTextBox2.SelectionStart = 0
        Me.DmsTextBox2.Size = New System.Drawing.Size(136, 24)
        Me.DmsTextBox2.Svmc = 0
        Me.DmsTextBox2.TabIndex = 24
        Me.DmsTextBox2.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox2.Vmc = 0
        Me.DmsTextBox2.WordWrap = False
        '
        'Label3
        '
        Me.Label3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label3.ImageAlign = Nothing
        Me.Label3.Location = New System.Drawing.Point(16, 88)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(86, 13)
        Me.Label3.TabIndex = 23
        Me.Label3.Text = "Delivery Note Ref"
        Me.Label3.TextAlign = Nothing
        '
        'txtDate
        '
        Me.txtDate.AIPrompt = ""
        Me.txtDate.Amc = 5
        Me.txtDate.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDate.Appearance.Options.UseFont = True
        Me.txtDate.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtDate.DmsDataControl = Nothing
        Me.txtDate.HintText = ""
        Me.txtDate.IsModified = False
        Me.txtDate.IsSage = False
        Me.txtDate.Location = New System.Drawing.Point(120, 120)
        Me.txtDate.MultiLine = False
        Me.txtDate.MultiLineSeperator = "ü"
        Me.txtDate.Name = "txtDate"
        Me.txtDate.Password = False
        Me.txtDate.ReadOnly = False
        Me.txtDate.RecordName = "Data"
        Me.txtDate.SelectionStart = 0
        Me.txtDate.Size = New System.Drawing.Size(112, 24)
        Me.txtDate.Svmc = 0
        Me.txtDate.TabIndex = 26
        Me.txtDate.Type = DorleVo.DmsTextBox.DataType.DateType
        Me.txtDate.Vmc = 0
        Me.txtDate.WordWrap = False
        '
        'Label4
        '
        Me.Label4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label4.ImageAlign = Nothing
        Me.Label4.Location = New System.Drawing.Point(16, 120)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(23, 13)
        Me.Label4.TabIndex = 25
        Me.Label4.Text = "Date"
        Me.Label4.TextAlign = Nothing
        '
        'DmsTextBox4
        '
        Me.DmsTextBox4.AIPrompt = ""
        Me.DmsTextBox4.Amc = 6
        Me.DmsTextBox4.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox4.Appearance.Options.UseFont = True
        Me.DmsTextBox4.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox4.DmsDataControl = Nothing
        Me.DmsTextBox4.HintText = ""
        Me.DmsTextBox4.IsModified = False
        Me.DmsTextBox4.IsSage = False
        Me.DmsTextBox4.Location = New System.Drawing.Point(120, 152)
        Me.DmsTextBox4.MultiLine = False
        Me.DmsTextBox4.MultiLineSeperator = "ü"
        Me.DmsTextBox4.Name = "DmsTextBox4"
        Me.DmsTextBox4.Password = False
        Me.DmsTextBox4.ReadOnly = False
        Me.DmsTextBox4.RecordName = "Data"
        Me.DmsTextBox4.SelectionStart = 0
        Me.DmsTextBox4.Size = New System.Drawing.Size(88, 24)
        Me.DmsTextBox4.Svmc = 0
        Me.DmsTextBox4.TabIndex = 28
        Me.DmsTextBox4.Type = DorleVo.DmsTextBox.DataType.Decimal
        Me.DmsTextBox4.Vmc = 0
        Me.DmsTextBox4.WordWrap = False
        '
        'Label5
        '
        Me.Label5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label5.ImageAlign = Nothing
        Me.Label5.Location = New System.Drawing.Point(16, 152)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(45, 13)
        Me.Label5.TabIndex = 27
        Me.Label5.Text = "Inv Value"
        Me.Label5.TextAlign = Nothing
        '
        'Label6
        '
        Me.Label6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label6.ImageAlign = Nothing
        Me.Label6.Location = New System.Drawing.Point(16, 184)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(19, 13)
        Me.Label6.TabIndex = 29
        Me.Label6.Text = "VAT"
        Me.Label6.TextAlign = Nothing
        '
        'Label7
        '
        Me.Label7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label7.ImageAlign = Nothing
        Me.Label7.Location = New System.Drawing.Point(16, 216)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(71, 13)
        Me.Label7.TabIndex = 31
        Me.Label7.Text = "Hold Payment?"
        Me.Label7.TextAlign = Nothing
        '
        'DmsLookup1
        '
        Me.DmsLookup1.AllowCreate = False
        Me.DmsLookup1.Amc = 8
        Me.DmsLookup1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup1.Appearance.Options.UseFont = True
        Me.DmsLookup1.CacheResults = False
        Me.DmsLookup1.DefaultValue = "0"
        Me.DmsLookup1.Description = New String() {"No", "Yes"}
        Me.DmsLookup1.DmsDataControl = Nothing
        Me.DmsLookup1.DmsRecordName = "Data"
        Me.DmsLookup1.IsCompany = False
        Me.DmsLookup1.Location = New System.Drawing.Point(120, 216)
        Me.DmsLookup1.LookupAmc = "0"
        Me.DmsLookup1.LookupData = ""
        Me.DmsLookup1.LookupFileName = "PROFILE.TABLES"
        Me.DmsLookup1.LookupItemName = Nothing
        Me.DmsLookup1.Name = "DmsLookup1"
        Me.DmsLookup1.Size = New System.Drawing.Size(80, 24)
        Me.DmsLookup1.Svmc = 0
        Me.DmsLookup1.TabIndex = 32
        Me.DmsLookup1.Value = New String() {"0", "1"}
        Me.DmsLookup1.Vmc = 0
        '
        'DmsTextBox6
        '
        Me.DmsTextBox6.AIPrompt = ""
        Me.DmsTextBox6.Amc = 9
        Me.DmsTextBox6.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox6.Appearance.Options.UseFont = True
        Me.DmsTextBox6.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox6.DmsDataControl = Nothing
        Me.DmsTextBox6.HintText = ""
        Me.DmsTextBox6.IsModified = False
        Me.DmsTextBox6.IsSage = False
        Me.DmsTextBox6.Location = New System.Drawing.Point(120, 248)
        Me.DmsTextBox6.MultiLine = False
        Me.DmsTextBox6.MultiLineSeperator = "ü"
        Me.DmsTextBox6.Name = "DmsTextBox6"
        Me.DmsTextBox6.Password = False
        Me.DmsTextBox6.ReadOnly = False
        Me.DmsTextBox6.RecordName = "Data"
        Me.DmsTextBox6.SelectionStart = 0
        Me.DmsTextBox6.Size = New System.Drawing.Size(248, 24)
        Me.DmsTextBox6.Svmc = 0
        Me.DmsTextBox6.TabIndex = 34
        Me.DmsTextBox6.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox6.Vmc = 0
        Me.DmsTextBox6.WordWrap = False
        '
        'Label8
        '
        Me.Label8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label8.ImageAlign = Nothing
        Me.Label8.Location = New System.Drawing.Point(16, 248)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(23, 13)
        Me.Label8.TabIndex = 33
        Me.Label8.Text = "Note"
        Me.Label8.TextAlign = Nothing
        '
        'TabControl1
        '
        Me.TabControl1.Location = New System.Drawing.Point(16, 304)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedTabPage = Me.tabVehicle
        Me.TabControl1.Size = New System.Drawing.Size(616, 256)
        Me.TabControl1.TabIndex = 35
        Me.TabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tabVehicle, Me.tabDealerOptions, Me.tabWarranty, Me.tabRFL, Me.tabPlates, Me.tabFuel, Me.tabSundry, Me.tabPrep, Me.tabPDI})
        '
        'tabVehicle
        '
        Me.tabVehicle.Controls.Add(Me.Label34)
        Me.tabVehicle.Controls.Add(Me.btnStockPlan)
        Me.tabVehicle.Controls.Add(Me.txtNargin)
        Me.tabVehicle.Controls.Add(Me.lblMargin)
        Me.tabVehicle.Controls.Add(Me.btnReprice)
        Me.tabVehicle.Controls.Add(Me.chkSelfBilling)
        Me.tabVehicle.Controls.Add(Me.btnAutoAllocateVehicle)
        Me.tabVehicle.Controls.Add(Me.rptVehicle)
        Me.tabVehicle.Controls.Add(Me.DmsTextBox1)
        Me.tabVehicle.Name = "tabVehicle"
        Me.tabVehicle.Size = New System.Drawing.Size(610, 228)
        Me.tabVehicle.Text = "Vehicle"
        '
        'Label34
        '
        Me.Label34.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label34.ImageAlign = Nothing
        Me.Label34.Location = New System.Drawing.Point(8, 160)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(82, 13)
        Me.Label34.TabIndex = 7
        Me.Label34.Text = "Chassis/Serial No"
        Me.Label34.TextAlign = Nothing
        '
        'btnStockPlan
        '
        Me.btnStockPlan.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnStockPlan.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnStockPlan.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnStockPlan.Appearance.Options.UseBackColor = True
        Me.btnStockPlan.Appearance.Options.UseFont = True
        Me.btnStockPlan.Appearance.Options.UseForeColor = True
        Me.btnStockPlan.DefaultButton = False
        Me.btnStockPlan.DmsDataControl = Nothing
        Me.btnStockPlan.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnStockPlan.Location = New System.Drawing.Point(496, 96)
        Me.btnStockPlan.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnStockPlan.Name = "btnStockPlan"
        Me.btnStockPlan.Size = New System.Drawing.Size(88, 23)
        Me.btnStockPlan.TabIndex = 6
        Me.btnStockPlan.Text = "Stock Plan"
        Me.btnStockPlan.UseVisualStyleBackColor = False
        '
        'txtNargin
        '
        Me.txtNargin.AllowCreate = False
        Me.txtNargin.Amc = 93
        Me.txtNargin.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNargin.Appearance.Options.UseFont = True
        Me.txtNargin.CacheResults = False
        Me.txtNargin.DefaultValue = Nothing
        Me.txtNargin.Description = New String() {"Qualifying", "Margin"}
        Me.txtNargin.DmsDataControl = Nothing
        Me.txtNargin.DmsRecordName = "Vehicle"
        Me.txtNargin.Enabled = False
        Me.txtNargin.IsCompany = False
        Me.txtNargin.Location = New System.Drawing.Point(408, 192)
        Me.txtNargin.LookupAmc = "0"
        Me.txtNargin.LookupData = ""
        Me.txtNargin.LookupFileName = "PROFILE.TABLES"
        Me.txtNargin.LookupItemName = Nothing
        Me.txtNargin.Name = "txtNargin"
        Me.txtNargin.Size = New System.Drawing.Size(192, 24)
        Me.txtNargin.Svmc = 0
        Me.txtNargin.TabIndex = 5
        Me.txtNargin.Value = New String() {"0", "1"}
        Me.txtNargin.Vmc = 0
        '
        'lblMargin
        '
        Me.lblMargin.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblMargin.ImageAlign = Nothing
        Me.lblMargin.Location = New System.Drawing.Point(296, 200)
        Me.lblMargin.Name = "lblMargin"
        Me.lblMargin.Size = New System.Drawing.Size(60, 13)
        Me.lblMargin.TabIndex = 4
        Me.lblMargin.Text = "Vehicle Type"
        Me.lblMargin.TextAlign = Nothing
        '
        'btnReprice
        '
        Me.btnReprice.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnReprice.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnReprice.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnReprice.Appearance.Options.UseBackColor = True
        Me.btnReprice.Appearance.Options.UseFont = True
        Me.btnReprice.Appearance.Options.UseForeColor = True
        Me.btnReprice.DefaultButton = False
        Me.btnReprice.DmsDataControl = Nothing
        Me.btnReprice.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnReprice.Location = New System.Drawing.Point(496, 56)
        Me.btnReprice.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnReprice.Name = "btnReprice"
        Me.btnReprice.Size = New System.Drawing.Size(88, 23)
        Me.btnReprice.TabIndex = 3
        Me.btnReprice.Text = "Reprice"
        Me.btnReprice.UseVisualStyleBackColor = False
        '
        'chkSelfBilling
        '
        Me.chkSelfBilling.Location = New System.Drawing.Point(8, 200)
        Me.chkSelfBilling.Name = "chkSelfBilling"
        Me.chkSelfBilling.Size = New System.Drawing.Size(256, 24)
        Me.chkSelfBilling.TabIndex = 2
        Me.chkSelfBilling.Text = "Print Self Billing Invoice"
        '
        'btnAutoAllocateVehicle
        '
        Me.btnAutoAllocateVehicle.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnAutoAllocateVehicle.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAutoAllocateVehicle.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnAutoAllocateVehicle.Appearance.Options.UseBackColor = True
        Me.btnAutoAllocateVehicle.Appearance.Options.UseFont = True
        Me.btnAutoAllocateVehicle.Appearance.Options.UseForeColor = True
        Me.btnAutoAllocateVehicle.DefaultButton = False
        Me.btnAutoAllocateVehicle.DmsDataControl = Nothing
        Me.btnAutoAllocateVehicle.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAutoAllocateVehicle.Location = New System.Drawing.Point(496, 16)
        Me.btnAutoAllocateVehicle.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnAutoAllocateVehicle.Name = "btnAutoAllocateVehicle"
        Me.btnAutoAllocateVehicle.Size = New System.Drawing.Size(88, 23)
        Me.btnAutoAllocateVehicle.TabIndex = 1
        Me.btnAutoAllocateVehicle.Text = "Auto Allocate"
        Me.btnAutoAllocateVehicle.UseVisualStyleBackColor = False
        '
        'rptVehicle
        '
        Me.rptVehicle.AllowColumnMove = False
        Me.rptVehicle.AllowSort = True
        Me.rptVehicle.AllowUpdate = True
        Me.rptVehicle.AllowUpdateOnBlur = False
        Me.rptVehicle.AlternatingRows = False
        Me.rptVehicle.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rptVehicle.Appearance.Options.UseFont = True
        Me.rptVehicle.AutoFilter = True
        Me.rptVehicle.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.rptVehicle.CacheResults = False
        Me.rptVehicle.CaptionHeight = 17
        Me.rptVehicle.CollapseColor = System.Drawing.Color.Black
        Me.rptVehicle.ComboBoxSource = Nothing
        Me.rptVehicle.Cursor = System.Windows.Forms.Cursors.Default
        Me.rptVehicle.DataMember = ""
        Me.rptVehicle.DataSource = Nothing
        Me.rptVehicle.DataView = Nothing
        Me.rptVehicle.DisableDefaultRightClick = False
        clsDmsData6.NoEvents = False
        clsDmsData6.OperatingSilent = False
        clsDmsData6.SessionId = Nothing
        Me.rptVehicle.DmsDataControl = clsDmsData6
        Me.rptVehicle.ExpandColor = System.Drawing.Color.Black
        Me.rptVehicle.ExportInProgress = False
        Me.rptVehicle.FetchRowStyles = True
        Me.rptVehicle.FilterBar = False
        Me.rptVehicle.GroupBar = False
        Me.rptVehicle.GroupByCaption = "Drag a column header here to group by that column"
        Me.rptVehicle.GroupSummary = DorleVo.DmsReport.GroupFooterMode.Off
        Me.rptVehicle.Heading = "Report"
        Me.rptVehicle.Location = New System.Drawing.Point(8, 8)
        Me.rptVehicle.LookupDataSource = Nothing
        Me.rptVehicle.MainViewStyle = DorleVo.DmsReport.ViewStyles.ViewXtraGrid
        Me.rptVehicle.MarqueeStyle = Nothing
        Me.rptVehicle.MultiSelect = False
        Me.rptVehicle.Name = "rptVehicle"
        Me.rptVehicle.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.rptVehicle.ScrollTrack = False
        Me.rptVehicle.ShowSelectedCell = True
        Me.rptVehicle.Size = New System.Drawing.Size(456, 144)
        Me.rptVehicle.SourceDataView = Nothing
        Me.rptVehicle.TabIndex = 0
        Me.rptVehicle.ToolTipController = Nothing
        Me.rptVehicle.WrapCellPointer = True
        '
        'DmsTextBox1
        '
        Me.DmsTextBox1.AIPrompt = ""
        Me.DmsTextBox1.Amc = 23
        Me.DmsTextBox1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox1.Appearance.Options.UseFont = True
        Me.DmsTextBox1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox1.DmsDataControl = Nothing
        Me.DmsTextBox1.HintText = ""
        Me.DmsTextBox1.IsModified = False
        Me.DmsTextBox1.IsSage = False
        Me.DmsTextBox1.Location = New System.Drawing.Point(120, 160)
        Me.DmsTextBox1.MultiLine = False
        Me.DmsTextBox1.MultiLineSeperator = "ü"
        Me.DmsTextBox1.Name = "DmsTextBox1"
        Me.DmsTextBox1.Password = False
        Me.DmsTextBox1.ReadOnly = False
        Me.DmsTextBox1.RecordName = "Data"
        Me.DmsTextBox1.SelectionStart = 0
        Me.DmsTextBox1.Size = New System.Drawing.Size(248, 24)
        Me.DmsTextBox1.Svmc = 0
        Me.DmsTextBox1.TabIndex = 40
        Me.DmsTextBox1.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox1.Vmc = 0
        Me.DmsTextBox1.WordWrap = False
        '
        'tabDealerOptions
        '
        Me.tabDealerOptions.Controls.Add(Me.txtOptToPost)
        Me.tabDealerOptions.Controls.Add(Me.Label30)
        Me.tabDealerOptions.Controls.Add(Me.Label31)
        Me.tabDealerOptions.Controls.Add(Me.txtOptPostToDate)
        Me.tabDealerOptions.Controls.Add(Me.Label32)
        Me.tabDealerOptions.Controls.Add(Me.txtOptEstCost)
        Me.tabDealerOptions.Controls.Add(Me.Label33)
        Me.tabDealerOptions.Controls.Add(Me.txtOptionDesc)
        Me.tabDealerOptions.Controls.Add(Me.tblOptions)
        Me.tabDealerOptions.Name = "tabDealerOptions"
        Me.tabDealerOptions.Size = New System.Drawing.Size(610, 228)
        Me.tabDealerOptions.Text = "Dealer Options"
        '
        'txtOptToPost
        '
        Me.txtOptToPost.AIPrompt = ""
        Me.txtOptToPost.Amc = 11
        Me.txtOptToPost.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOptToPost.Appearance.Options.UseFont = True
        Me.txtOptToPost.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtOptToPost.DmsDataControl = Nothing
        Me.txtOptToPost.HintText = ""
        Me.txtOptToPost.IsModified = False
        Me.txtOptToPost.IsSage = False
        Me.txtOptToPost.Location = New System.Drawing.Point(312, 112)
        Me.txtOptToPost.MultiLine = False
        Me.txtOptToPost.MultiLineSeperator = "ü"
        Me.txtOptToPost.Name = "txtOptToPost"
        Me.txtOptToPost.Password = False
        Me.txtOptToPost.ReadOnly = False
        Me.txtOptToPost.RecordName = "Data"
        Me.txtOptToPost.SelectionStart = 0
        Me.txtOptToPost.Size = New System.Drawing.Size(88, 24)
        Me.txtOptToPost.Svmc = 1
        Me.txtOptToPost.TabIndex = 15
        Me.txtOptToPost.Type = DorleVo.DmsTextBox.DataType.Decimal
        Me.txtOptToPost.Vmc = 2
        Me.txtOptToPost.WordWrap = False
        '
        'Label30
        '
        Me.Label30.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label30.ImageAlign = Nothing
        Me.Label30.Location = New System.Drawing.Point(176, 112)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(36, 13)
        Me.Label30.TabIndex = 14
        Me.Label30.Text = "To Post"
        Me.Label30.TextAlign = Nothing
        '
        'Label31
        '
        Me.Label31.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label31.ImageAlign = Nothing
        Me.Label31.Location = New System.Drawing.Point(176, 80)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(72, 13)
        Me.Label31.TabIndex = 13
        Me.Label31.Text = "Posted to Date"
        Me.Label31.TextAlign = Nothing
        '
        'txtOptPostToDate
        '
        Me.txtOptPostToDate.AIPrompt = ""
        Me.txtOptPostToDate.Amc = 62
        Me.txtOptPostToDate.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOptPostToDate.Appearance.Options.UseFont = True
        Me.txtOptPostToDate.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtOptPostToDate.DmsDataControl = Nothing
        Me.txtOptPostToDate.Enabled = False
        Me.txtOptPostToDate.HintText = ""
        Me.txtOptPostToDate.IsModified = False
        Me.txtOptPostToDate.IsSage = False
        Me.txtOptPostToDate.Location = New System.Drawing.Point(312, 80)
        Me.txtOptPostToDate.MultiLine = False
        Me.txtOptPostToDate.MultiLineSeperator = "ü"
        Me.txtOptPostToDate.Name = "txtOptPostToDate"
        Me.txtOptPostToDate.Password = False
        Me.txtOptPostToDate.ReadOnly = False
        Me.txtOptPostToDate.RecordName = "Vehicle"
        Me.txtOptPostToDate.SelectionStart = 0
        Me.txtOptPostToDate.Size = New System.Drawing.Size(88, 24)
        Me.txtOptPostToDate.Svmc = 0
        Me.txtOptPostToDate.TabIndex = 12
        Me.txtOptPostToDate.Type = DorleVo.DmsTextBox.DataType.Decimal
        Me.txtOptPostToDate.Vmc = 1
        Me.txtOptPostToDate.WordWrap = False
        '
        'Label32
        '
        Me.Label32.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label32.ImageAlign = Nothing
        Me.Label32.Location = New System.Drawing.Point(176, 48)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(72, 13)
        Me.Label32.TabIndex = 11
        Me.Label32.Text = "Estimated Cost"
        Me.Label32.TextAlign = Nothing
        '
        'txtOptEstCost
        '
        Me.txtOptEstCost.AIPrompt = ""
        Me.txtOptEstCost.Amc = 61
        Me.txtOptEstCost.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOptEstCost.Appearance.Options.UseFont = True
        Me.txtOptEstCost.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtOptEstCost.DmsDataControl = Nothing
        Me.txtOptEstCost.Enabled = False
        Me.txtOptEstCost.HintText = ""
        Me.txtOptEstCost.IsModified = False
        Me.txtOptEstCost.IsSage = False
        Me.txtOptEstCost.Location = New System.Drawing.Point(312, 48)
        Me.txtOptEstCost.MultiLine = False
        Me.txtOptEstCost.MultiLineSeperator = "ü"
        Me.txtOptEstCost.Name = "txtOptEstCost"
        Me.txtOptEstCost.Password = False
        Me.txtOptEstCost.ReadOnly = False
        Me.txtOptEstCost.RecordName = "Vehicle"
        Me.txtOptEstCost.SelectionStart = 0
        Me.txtOptEstCost.Size = New System.Drawing.Size(88, 24)
        Me.txtOptEstCost.Svmc = 0
        Me.txtOptEstCost.TabIndex = 10
        Me.txtOptEstCost.Type = DorleVo.DmsTextBox.DataType.Decimal
        Me.txtOptEstCost.Vmc = 1
        Me.txtOptEstCost.WordWrap = False
        '
        'Label33
        '
        Me.Label33.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label33.ImageAlign = Nothing
        Me.Label33.Location = New System.Drawing.Point(176, 16)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(88, 13)
        Me.Label33.TabIndex = 9
        Me.Label33.Text = "Option Description"
        Me.Label33.TextAlign = Nothing
        '
        'txtOptionDesc
        '
        Me.txtOptionDesc.AIPrompt = ""
        Me.txtOptionDesc.Amc = 60
        Me.txtOptionDesc.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOptionDesc.Appearance.Options.UseFont = True
        Me.txtOptionDesc.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtOptionDesc.DmsDataControl = Nothing
        Me.txtOptionDesc.Enabled = False
        Me.txtOptionDesc.HintText = ""
        Me.txtOptionDesc.IsModified = False
        Me.txtOptionDesc.IsSage = False
        Me.txtOptionDesc.Location = New System.Drawing.Point(312, 16)
        Me.txtOptionDesc.MultiLine = False
        Me.txtOptionDesc.MultiLineSeperator = "ü"
        Me.txtOptionDesc.Name = "txtOptionDesc"
        Me.txtOptionDesc.Password = False
        Me.txtOptionDesc.ReadOnly = False
        Me.txtOptionDesc.RecordName = "Vehicle"
        Me.txtOptionDesc.SelectionStart = 0
        Me.txtOptionDesc.Size = New System.Drawing.Size(312, 24)
        Me.txtOptionDesc.Svmc = 0
        Me.txtOptionDesc.TabIndex = 8
        Me.txtOptionDesc.Type = DorleVo.DmsTextBox.DataType.Text
        Me.txtOptionDesc.Vmc = 1
        Me.txtOptionDesc.WordWrap = False
        '
        'tblOptions
        '
        Me.tblOptions.AllowManualSort = False
        Me.tblOptions.AllowMultiSelect = False
        Me.tblOptions.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblOptions.Appearance.Options.UseFont = True
        Me.tblOptions.Backcolor = System.Drawing.Color.Empty
        Me.tblOptions.CacheResults = False
        Me.tblOptions.Checked = False
        Me.tblOptions.Cols = 0
        Me.tblOptions.ColumnAutoSize = True
        Me.tblOptions.DmsDataControl = Nothing
        Me.tblOptions.Location = New System.Drawing.Point(8, 8)
        Me.tblOptions.Name = "tblOptions"
        Me.tblOptions.NoRefresh = False
        Me.tblOptions.Size = New System.Drawing.Size(160, 184)
        Me.tblOptions.TabIndex = 0
        Me.tblOptions.TableStyle = DorleVo.DmsTable.Style.ColumnHeader
        '
        'tabWarranty
        '
        Me.tabWarranty.Controls.Add(Me.DmsTextBox11)
        Me.tabWarranty.Controls.Add(Me.Label14)
        Me.tabWarranty.Controls.Add(Me.DmsTextBox10)
        Me.tabWarranty.Controls.Add(Me.Label13)
        Me.tabWarranty.Controls.Add(Me.Label12)
        Me.tabWarranty.Controls.Add(Me.DmsTextBox9)
        Me.tabWarranty.Controls.Add(Me.Label11)
        Me.tabWarranty.Controls.Add(Me.DmsTextBox8)
        Me.tabWarranty.Controls.Add(Me.Label10)
        Me.tabWarranty.Controls.Add(Me.DmsTextBox7)
        Me.tabWarranty.Name = "tabWarranty"
        Me.tabWarranty.Size = New System.Drawing.Size(610, 228)
        Me.tabWarranty.Text = "Warranty"
        '
        'DmsTextBox11
        '
        Me.DmsTextBox11.AIPrompt = ""
        Me.DmsTextBox11.Amc = 18
        Me.DmsTextBox11.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox11.Appearance.Options.UseFont = True
        Me.DmsTextBox11.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox11.DmsDataControl = Nothing
        Me.DmsTextBox11.HintText = ""
        Me.DmsTextBox11.IsModified = False
        Me.DmsTextBox11.IsSage = False
        Me.DmsTextBox11.Location = New System.Drawing.Point(152, 160)
        Me.DmsTextBox11.MultiLine = False
        Me.DmsTextBox11.MultiLineSeperator = "ü"
        Me.DmsTextBox11.Name = "DmsTextBox11"
        Me.DmsTextBox11.Password = False
        Me.DmsTextBox11.ReadOnly = False
        Me.DmsTextBox11.RecordName = "Data"
        Me.DmsTextBox11.SelectionStart = 0
        Me.DmsTextBox11.Size = New System.Drawing.Size(208, 24)
        Me.DmsTextBox11.Svmc = 0
        Me.DmsTextBox11.TabIndex = 9
        Me.DmsTextBox11.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox11.Vmc = 3
        Me.DmsTextBox11.WordWrap = False
        '
        'Label14
        '
        Me.Label14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label14.ImageAlign = Nothing
        Me.Label14.Location = New System.Drawing.Point(16, 160)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(43, 13)
        Me.Label14.TabIndex = 8
        Me.Label14.Text = "Policy No"
        Me.Label14.TextAlign = Nothing
        '
        'DmsTextBox10
        '
        Me.DmsTextBox10.AIPrompt = ""
        Me.DmsTextBox10.Amc = 11
        Me.DmsTextBox10.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox10.Appearance.Options.UseFont = True
        Me.DmsTextBox10.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox10.DmsDataControl = Nothing
        Me.DmsTextBox10.HintText = ""
        Me.DmsTextBox10.IsModified = False
        Me.DmsTextBox10.IsSage = False
        Me.DmsTextBox10.Location = New System.Drawing.Point(152, 128)
        Me.DmsTextBox10.MultiLine = False
        Me.DmsTextBox10.MultiLineSeperator = "ü"
        Me.DmsTextBox10.Name = "DmsTextBox10"
        Me.DmsTextBox10.Password = False
        Me.DmsTextBox10.ReadOnly = False
        Me.DmsTextBox10.RecordName = "Data"
        Me.DmsTextBox10.SelectionStart = 0
        Me.DmsTextBox10.Size = New System.Drawing.Size(88, 24)
        Me.DmsTextBox10.Svmc = 0
        Me.DmsTextBox10.TabIndex = 7
        Me.DmsTextBox10.Type = DorleVo.DmsTextBox.DataType.Decimal
        Me.DmsTextBox10.Vmc = 3
        Me.DmsTextBox10.WordWrap = False
        '
        'Label13
        '
        Me.Label13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label13.ImageAlign = Nothing
        Me.Label13.Location = New System.Drawing.Point(16, 128)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(36, 13)
        Me.Label13.TabIndex = 6
        Me.Label13.Text = "To Post"
        Me.Label13.TextAlign = Nothing
        '
        'Label12
        '
        Me.Label12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label12.ImageAlign = Nothing
        Me.Label12.Location = New System.Drawing.Point(16, 96)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(72, 13)
        Me.Label12.TabIndex = 5
        Me.Label12.Text = "Posted to Date"
        Me.Label12.TextAlign = Nothing
        '
        'DmsTextBox9
        '
        Me.DmsTextBox9.AIPrompt = ""
        Me.DmsTextBox9.Amc = 68
        Me.DmsTextBox9.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox9.Appearance.Options.UseFont = True
        Me.DmsTextBox9.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox9.DmsDataControl = Nothing
        Me.DmsTextBox9.Enabled = False
        Me.DmsTextBox9.HintText = ""
        Me.DmsTextBox9.IsModified = False
        Me.DmsTextBox9.IsSage = False
        Me.DmsTextBox9.Location = New System.Drawing.Point(152, 96)
        Me.DmsTextBox9.MultiLine = False
        Me.DmsTextBox9.MultiLineSeperator = "ü"
        Me.DmsTextBox9.Name = "DmsTextBox9"
        Me.DmsTextBox9.Password = False
        Me.DmsTextBox9.ReadOnly = False
        Me.DmsTextBox9.RecordName = "Vehicle"
        Me.DmsTextBox9.SelectionStart = 0
        Me.DmsTextBox9.Size = New System.Drawing.Size(88, 24)
        Me.DmsTextBox9.Svmc = 0
        Me.DmsTextBox9.TabIndex = 4
        Me.DmsTextBox9.Type = DorleVo.DmsTextBox.DataType.Decimal
        Me.DmsTextBox9.Vmc = 0
        Me.DmsTextBox9.WordWrap = False
        '
        'Label11
        '
        Me.Label11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label11.ImageAlign = Nothing
        Me.Label11.Location = New System.Drawing.Point(16, 64)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(72, 13)
        Me.Label11.TabIndex = 3
        Me.Label11.Text = "Estimated Cost"
        Me.Label11.TextAlign = Nothing
        '
        'DmsTextBox8
        '
        Me.DmsTextBox8.AIPrompt = ""
        Me.DmsTextBox8.Amc = 67
        Me.DmsTextBox8.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox8.Appearance.Options.UseFont = True
        Me.DmsTextBox8.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox8.DmsDataControl = Nothing
        Me.DmsTextBox8.Enabled = False
        Me.DmsTextBox8.HintText = ""
        Me.DmsTextBox8.IsModified = False
        Me.DmsTextBox8.IsSage = False
        Me.DmsTextBox8.Location = New System.Drawing.Point(152, 64)
        Me.DmsTextBox8.MultiLine = False
        Me.DmsTextBox8.MultiLineSeperator = "ü"
        Me.DmsTextBox8.Name = "DmsTextBox8"
        Me.DmsTextBox8.Password = False
        Me.DmsTextBox8.ReadOnly = False
        Me.DmsTextBox8.RecordName = "Vehicle"
        Me.DmsTextBox8.SelectionStart = 0
        Me.DmsTextBox8.Size = New System.Drawing.Size(88, 24)
        Me.DmsTextBox8.Svmc = 0
        Me.DmsTextBox8.TabIndex = 2
        Me.DmsTextBox8.Type = DorleVo.DmsTextBox.DataType.Decimal
        Me.DmsTextBox8.Vmc = 0
        Me.DmsTextBox8.WordWrap = False
        '
        'Label10
        '
        Me.Label10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label10.ImageAlign = Nothing
        Me.Label10.Location = New System.Drawing.Point(16, 32)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(102, 13)
        Me.Label10.TabIndex = 1
        Me.Label10.Text = "Warranty Description"
        Me.Label10.TextAlign = Nothing
        '
        'DmsTextBox7
        '
        Me.DmsTextBox7.AIPrompt = ""
        Me.DmsTextBox7.Amc = 66
        Me.DmsTextBox7.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox7.Appearance.Options.UseFont = True
        Me.DmsTextBox7.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox7.DmsDataControl = Nothing
        Me.DmsTextBox7.Enabled = False
        Me.DmsTextBox7.HintText = ""
        Me.DmsTextBox7.IsModified = False
        Me.DmsTextBox7.IsSage = False
        Me.DmsTextBox7.Location = New System.Drawing.Point(152, 32)
        Me.DmsTextBox7.MultiLine = False
        Me.DmsTextBox7.MultiLineSeperator = "ü"
        Me.DmsTextBox7.Name = "DmsTextBox7"
        Me.DmsTextBox7.Password = False
        Me.DmsTextBox7.ReadOnly = False
        Me.DmsTextBox7.RecordName = "Vehicle"
        Me.DmsTextBox7.SelectionStart = 0
        Me.DmsTextBox7.Size = New System.Drawing.Size(312, 24)
        Me.DmsTextBox7.Svmc = 0
        Me.DmsTextBox7.TabIndex = 0
        Me.DmsTextBox7.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox7.Vmc = 0
        Me.DmsTextBox7.WordWrap = False
        '
        'tabRFL
        '
        Me.tabRFL.Controls.Add(Me.DmsTextBox16)
        Me.tabRFL.Controls.Add(Me.Label19)
        Me.tabRFL.Controls.Add(Me.DmsTextBox15)
        Me.tabRFL.Controls.Add(Me.Label18)
        Me.tabRFL.Controls.Add(Me.DmsTextBox14)
        Me.tabRFL.Controls.Add(Me.Label17)
        Me.tabRFL.Controls.Add(Me.DmsTextBox13)
        Me.tabRFL.Controls.Add(Me.Label16)
        Me.tabRFL.Controls.Add(Me.DmsTextBox12)
        Me.tabRFL.Controls.Add(Me.Label15)
        Me.tabRFL.Name = "tabRFL"
        Me.tabRFL.Size = New System.Drawing.Size(610, 228)
        Me.tabRFL.Text = "Road Fund Licence"
        '
        'DmsTextBox16
        '
        Me.DmsTextBox16.AIPrompt = ""
        Me.DmsTextBox16.Amc = 19
        Me.DmsTextBox16.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox16.Appearance.Options.UseFont = True
        Me.DmsTextBox16.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox16.DmsDataControl = Nothing
        Me.DmsTextBox16.HintText = ""
        Me.DmsTextBox16.IsModified = False
        Me.DmsTextBox16.IsSage = False
        Me.DmsTextBox16.Location = New System.Drawing.Point(144, 152)
        Me.DmsTextBox16.MultiLine = False
        Me.DmsTextBox16.MultiLineSeperator = "ü"
        Me.DmsTextBox16.Name = "DmsTextBox16"
        Me.DmsTextBox16.Password = False
        Me.DmsTextBox16.ReadOnly = False
        Me.DmsTextBox16.RecordName = "Data"
        Me.DmsTextBox16.SelectionStart = 0
        Me.DmsTextBox16.Size = New System.Drawing.Size(112, 24)
        Me.DmsTextBox16.Svmc = 0
        Me.DmsTextBox16.TabIndex = 9
        Me.DmsTextBox16.Type = DorleVo.DmsTextBox.DataType.Date
        Me.DmsTextBox16.Vmc = 4
        Me.DmsTextBox16.WordWrap = False
        '
        'Label19
        '
        Me.Label19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label19.ImageAlign = Nothing
        Me.Label19.Location = New System.Drawing.Point(16, 152)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(84, 13)
        Me.Label19.TabIndex = 8
        Me.Label19.Text = "Registration Date"
        Me.Label19.TextAlign = Nothing
        '
        'DmsTextBox15
        '
        Me.DmsTextBox15.AIPrompt = ""
        Me.DmsTextBox15.Amc = 11
        Me.DmsTextBox15.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox15.Appearance.Options.UseFont = True
        Me.DmsTextBox15.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox15.DmsDataControl = Nothing
        Me.DmsTextBox15.HintText = ""
        Me.DmsTextBox15.IsModified = False
        Me.DmsTextBox15.IsSage = False
        Me.DmsTextBox15.Location = New System.Drawing.Point(144, 120)
        Me.DmsTextBox15.MultiLine = False
        Me.DmsTextBox15.MultiLineSeperator = "ü"
        Me.DmsTextBox15.Name = "DmsTextBox15"
        Me.DmsTextBox15.Password = False
        Me.DmsTextBox15.ReadOnly = False
        Me.DmsTextBox15.RecordName = "Data"
        Me.DmsTextBox15.SelectionStart = 0
        Me.DmsTextBox15.Size = New System.Drawing.Size(88, 24)
        Me.DmsTextBox15.Svmc = 0
        Me.DmsTextBox15.TabIndex = 7
        Me.DmsTextBox15.Type = DorleVo.DmsTextBox.DataType.Decimal
        Me.DmsTextBox15.Vmc = 4
        Me.DmsTextBox15.WordWrap = False
        '
        'Label18
        '
        Me.Label18.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label18.ImageAlign = Nothing
        Me.Label18.Location = New System.Drawing.Point(16, 120)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(36, 13)
        Me.Label18.TabIndex = 6
        Me.Label18.Text = "To Post"
        Me.Label18.TextAlign = Nothing
        '
        'DmsTextBox14
        '
        Me.DmsTextBox14.AIPrompt = ""
        Me.DmsTextBox14.Amc = 65
        Me.DmsTextBox14.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox14.Appearance.Options.UseFont = True
        Me.DmsTextBox14.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox14.DmsDataControl = Nothing
        Me.DmsTextBox14.Enabled = False
        Me.DmsTextBox14.HintText = ""
        Me.DmsTextBox14.IsModified = False
        Me.DmsTextBox14.IsSage = False
        Me.DmsTextBox14.Location = New System.Drawing.Point(144, 88)
        Me.DmsTextBox14.MultiLine = False
        Me.DmsTextBox14.MultiLineSeperator = "ü"
        Me.DmsTextBox14.Name = "DmsTextBox14"
        Me.DmsTextBox14.Password = False
        Me.DmsTextBox14.ReadOnly = False
        Me.DmsTextBox14.RecordName = "Vehicle"
        Me.DmsTextBox14.SelectionStart = 0
        Me.DmsTextBox14.Size = New System.Drawing.Size(88, 24)
        Me.DmsTextBox14.Svmc = 0
        Me.DmsTextBox14.TabIndex = 5
        Me.DmsTextBox14.Type = DorleVo.DmsTextBox.DataType.Decimal
        Me.DmsTextBox14.Vmc = 0
        Me.DmsTextBox14.WordWrap = False
        '
        'Label17
        '
        Me.Label17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label17.ImageAlign = Nothing
        Me.Label17.Location = New System.Drawing.Point(16, 88)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(74, 13)
        Me.Label17.TabIndex = 4
        Me.Label17.Text = "Posted To Date"
        Me.Label17.TextAlign = Nothing
        '
        'DmsTextBox13
        '
        Me.DmsTextBox13.AIPrompt = ""
        Me.DmsTextBox13.Amc = 64
        Me.DmsTextBox13.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox13.Appearance.Options.UseFont = True
        Me.DmsTextBox13.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox13.DmsDataControl = Nothing
        Me.DmsTextBox13.Enabled = False
        Me.DmsTextBox13.HintText = ""
        Me.DmsTextBox13.IsModified = False
        Me.DmsTextBox13.IsSage = False
        Me.DmsTextBox13.Location = New System.Drawing.Point(144, 56)
        Me.DmsTextBox13.MultiLine = False
        Me.DmsTextBox13.MultiLineSeperator = "ü"
        Me.DmsTextBox13.Name = "DmsTextBox13"
        Me.DmsTextBox13.Password = False
        Me.DmsTextBox13.ReadOnly = False
        Me.DmsTextBox13.RecordName = "Vehicle"
        Me.DmsTextBox13.SelectionStart = 0
        Me.DmsTextBox13.Size = New System.Drawing.Size(88, 24)
        Me.DmsTextBox13.Svmc = 0
        Me.DmsTextBox13.TabIndex = 3
        Me.DmsTextBox13.Type = DorleVo.DmsTextBox.DataType.Decimal
        Me.DmsTextBox13.Vmc = 0
        Me.DmsTextBox13.WordWrap = False
        '
        'Label16
        '
        Me.Label16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label16.ImageAlign = Nothing
        Me.Label16.Location = New System.Drawing.Point(16, 56)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(70, 13)
        Me.Label16.TabIndex = 2
        Me.Label16.Text = "Expected Cost"
        Me.Label16.TextAlign = Nothing
        '
        'DmsTextBox12
        '
        Me.DmsTextBox12.AIPrompt = ""
        Me.DmsTextBox12.Amc = 63
        Me.DmsTextBox12.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox12.Appearance.Options.UseFont = True
        Me.DmsTextBox12.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox12.DmsDataControl = Nothing
        Me.DmsTextBox12.Enabled = False
        Me.DmsTextBox12.HintText = ""
        Me.DmsTextBox12.IsModified = False
        Me.DmsTextBox12.IsSage = False
        Me.DmsTextBox12.Location = New System.Drawing.Point(144, 24)
        Me.DmsTextBox12.MultiLine = False
        Me.DmsTextBox12.MultiLineSeperator = "ü"
        Me.DmsTextBox12.Name = "DmsTextBox12"
        Me.DmsTextBox12.Password = False
        Me.DmsTextBox12.ReadOnly = False
        Me.DmsTextBox12.RecordName = "Vehicle"
        Me.DmsTextBox12.SelectionStart = 0
        Me.DmsTextBox12.Size = New System.Drawing.Size(208, 24)
        Me.DmsTextBox12.Svmc = 0
        Me.DmsTextBox12.TabIndex = 1
        Me.DmsTextBox12.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox12.Vmc = 0
        Me.DmsTextBox12.WordWrap = False
        '
        'Label15
        '
        Me.Label15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label15.ImageAlign = Nothing
        Me.Label15.Location = New System.Drawing.Point(16, 24)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(93, 13)
        Me.Label15.TabIndex = 0
        Me.Label15.Text = "Road Fund Licence "
        Me.Label15.TextAlign = Nothing
        '
        'tabPlates
        '
        Me.tabPlates.Controls.Add(Me.DmsTextBox18)
        Me.tabPlates.Controls.Add(Me.DmsTextBox17)
        Me.tabPlates.Controls.Add(Me.Label21)
        Me.tabPlates.Controls.Add(Me.Label20)
        Me.tabPlates.Name = "tabPlates"
        Me.tabPlates.Size = New System.Drawing.Size(610, 228)
        Me.tabPlates.Text = "No Plates"
        '
        'DmsTextBox18
        '
        Me.DmsTextBox18.AIPrompt = ""
        Me.DmsTextBox18.Amc = 11
        Me.DmsTextBox18.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox18.Appearance.Options.UseFont = True
        Me.DmsTextBox18.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox18.DmsDataControl = Nothing
        Me.DmsTextBox18.HintText = ""
        Me.DmsTextBox18.IsModified = False
        Me.DmsTextBox18.IsSage = False
        Me.DmsTextBox18.Location = New System.Drawing.Point(144, 56)
        Me.DmsTextBox18.MultiLine = False
        Me.DmsTextBox18.MultiLineSeperator = "ü"
        Me.DmsTextBox18.Name = "DmsTextBox18"
        Me.DmsTextBox18.Password = False
        Me.DmsTextBox18.ReadOnly = False
        Me.DmsTextBox18.RecordName = "Data"
        Me.DmsTextBox18.SelectionStart = 0
        Me.DmsTextBox18.Size = New System.Drawing.Size(96, 24)
        Me.DmsTextBox18.Svmc = 0
        Me.DmsTextBox18.TabIndex = 3
        Me.DmsTextBox18.Type = DorleVo.DmsTextBox.DataType.Decimal
        Me.DmsTextBox18.Vmc = 5
        Me.DmsTextBox18.WordWrap = False
        '
        'DmsTextBox17
        '
        Me.DmsTextBox17.AIPrompt = ""
        Me.DmsTextBox17.Amc = 69
        Me.DmsTextBox17.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox17.Appearance.Options.UseFont = True
        Me.DmsTextBox17.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox17.DmsDataControl = Nothing
        Me.DmsTextBox17.Enabled = False
        Me.DmsTextBox17.HintText = ""
        Me.DmsTextBox17.IsModified = False
        Me.DmsTextBox17.IsSage = False
        Me.DmsTextBox17.Location = New System.Drawing.Point(144, 24)
        Me.DmsTextBox17.MultiLine = False
        Me.DmsTextBox17.MultiLineSeperator = "ü"
        Me.DmsTextBox17.Name = "DmsTextBox17"
        Me.DmsTextBox17.Password = False
        Me.DmsTextBox17.ReadOnly = False
        Me.DmsTextBox17.RecordName = "Vehicle"
        Me.DmsTextBox17.SelectionStart = 0
        Me.DmsTextBox17.Size = New System.Drawing.Size(96, 24)
        Me.DmsTextBox17.Svmc = 0
        Me.DmsTextBox17.TabIndex = 2
        Me.DmsTextBox17.Type = DorleVo.DmsTextBox.DataType.Decimal
        Me.DmsTextBox17.Vmc = 0
        Me.DmsTextBox17.WordWrap = False
        '
        'Label21
        '
        Me.Label21.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label21.ImageAlign = Nothing
        Me.Label21.Location = New System.Drawing.Point(16, 56)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(36, 13)
        Me.Label21.TabIndex = 1
        Me.Label21.Text = "To Post"
        Me.Label21.TextAlign = Nothing
        '
        'Label20
        '
        Me.Label20.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label20.ImageAlign = Nothing
        Me.Label20.Location = New System.Drawing.Point(16, 24)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(74, 13)
        Me.Label20.TabIndex = 0
        Me.Label20.Text = "Posted To Date"
        Me.Label20.TextAlign = Nothing
        '
        'tabFuel
        '
        Me.tabFuel.Controls.Add(Me.DmsTextBox19)
        Me.tabFuel.Controls.Add(Me.DmsTextBox20)
        Me.tabFuel.Controls.Add(Me.Label22)
        Me.tabFuel.Controls.Add(Me.Label23)
        Me.tabFuel.Name = "tabFuel"
        Me.tabFuel.Size = New System.Drawing.Size(610, 228)
        Me.tabFuel.Text = "Fuel"
        '
        'DmsTextBox19
        '
        Me.DmsTextBox19.AIPrompt = ""
        Me.DmsTextBox19.Amc = 11
        Me.DmsTextBox19.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox19.Appearance.Options.UseFont = True
        Me.DmsTextBox19.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox19.DmsDataControl = Nothing
        Me.DmsTextBox19.HintText = ""
        Me.DmsTextBox19.IsModified = False
        Me.DmsTextBox19.IsSage = False
        Me.DmsTextBox19.Location = New System.Drawing.Point(144, 48)
        Me.DmsTextBox19.MultiLine = False
        Me.DmsTextBox19.MultiLineSeperator = "ü"
        Me.DmsTextBox19.Name = "DmsTextBox19"
        Me.DmsTextBox19.Password = False
        Me.DmsTextBox19.ReadOnly = False
        Me.DmsTextBox19.RecordName = "Data"
        Me.DmsTextBox19.SelectionStart = 0
        Me.DmsTextBox19.Size = New System.Drawing.Size(96, 24)
        Me.DmsTextBox19.Svmc = 0
        Me.DmsTextBox19.TabIndex = 7
        Me.DmsTextBox19.Type = DorleVo.DmsTextBox.DataType.Decimal
        Me.DmsTextBox19.Vmc = 6
        Me.DmsTextBox19.WordWrap = False
        '
        'DmsTextBox20
        '
        Me.DmsTextBox20.AIPrompt = ""
        Me.DmsTextBox20.Amc = 70
        Me.DmsTextBox20.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox20.Appearance.Options.UseFont = True
        Me.DmsTextBox20.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox20.DmsDataControl = Nothing
        Me.DmsTextBox20.Enabled = False
        Me.DmsTextBox20.HintText = ""
        Me.DmsTextBox20.IsModified = False
        Me.DmsTextBox20.IsSage = False
        Me.DmsTextBox20.Location = New System.Drawing.Point(144, 16)
        Me.DmsTextBox20.MultiLine = False
        Me.DmsTextBox20.MultiLineSeperator = "ü"
        Me.DmsTextBox20.Name = "DmsTextBox20"
        Me.DmsTextBox20.Password = False
        Me.DmsTextBox20.ReadOnly = False
        Me.DmsTextBox20.RecordName = "Vehicle"
        Me.DmsTextBox20.SelectionStart = 0
        Me.DmsTextBox20.Size = New System.Drawing.Size(96, 24)
        Me.DmsTextBox20.Svmc = 0
        Me.DmsTextBox20.TabIndex = 6
        Me.DmsTextBox20.Type = DorleVo.DmsTextBox.DataType.Decimal
        Me.DmsTextBox20.Vmc = 0
        Me.DmsTextBox20.WordWrap = False
        '
        'Label22
        '
        Me.Label22.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label22.ImageAlign = Nothing
        Me.Label22.Location = New System.Drawing.Point(16, 48)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(36, 13)
        Me.Label22.TabIndex = 5
        Me.Label22.Text = "To Post"
        Me.Label22.TextAlign = Nothing
        '
        'Label23
        '
        Me.Label23.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label23.ImageAlign = Nothing
        Me.Label23.Location = New System.Drawing.Point(16, 16)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(74, 13)
        Me.Label23.TabIndex = 4
        Me.Label23.Text = "Posted To Date"
        Me.Label23.TextAlign = Nothing
        '
        'tabSundry
        '
        Me.tabSundry.Controls.Add(Me.DmsTextBox21)
        Me.tabSundry.Controls.Add(Me.DmsTextBox22)
        Me.tabSundry.Controls.Add(Me.Label24)
        Me.tabSundry.Controls.Add(Me.Label25)
        Me.tabSundry.Name = "tabSundry"
        Me.tabSundry.Size = New System.Drawing.Size(610, 228)
        Me.tabSundry.Text = "Sundry Costs"
        '
        'DmsTextBox21
        '
        Me.DmsTextBox21.AIPrompt = ""
        Me.DmsTextBox21.Amc = 11
        Me.DmsTextBox21.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox21.Appearance.Options.UseFont = True
        Me.DmsTextBox21.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox21.DmsDataControl = Nothing
        Me.DmsTextBox21.HintText = ""
        Me.DmsTextBox21.IsModified = False
        Me.DmsTextBox21.IsSage = False
        Me.DmsTextBox21.Location = New System.Drawing.Point(144, 48)
        Me.DmsTextBox21.MultiLine = False
        Me.DmsTextBox21.MultiLineSeperator = "ü"
        Me.DmsTextBox21.Name = "DmsTextBox21"
        Me.DmsTextBox21.Password = False
        Me.DmsTextBox21.ReadOnly = False
        Me.DmsTextBox21.RecordName = "Data"
        Me.DmsTextBox21.SelectionStart = 0
        Me.DmsTextBox21.Size = New System.Drawing.Size(96, 24)
        Me.DmsTextBox21.Svmc = 0
        Me.DmsTextBox21.TabIndex = 11
        Me.DmsTextBox21.Type = DorleVo.DmsTextBox.DataType.Decimal
        Me.DmsTextBox21.Vmc = 7
        Me.DmsTextBox21.WordWrap = False
        '
        'DmsTextBox22
        '
        Me.DmsTextBox22.AIPrompt = ""
        Me.DmsTextBox22.Amc = 71
        Me.DmsTextBox22.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox22.Appearance.Options.UseFont = True
        Me.DmsTextBox22.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox22.DmsDataControl = Nothing
        Me.DmsTextBox22.Enabled = False
        Me.DmsTextBox22.HintText = ""
        Me.DmsTextBox22.IsModified = False
        Me.DmsTextBox22.IsSage = False
        Me.DmsTextBox22.Location = New System.Drawing.Point(144, 16)
        Me.DmsTextBox22.MultiLine = False
        Me.DmsTextBox22.MultiLineSeperator = "ü"
        Me.DmsTextBox22.Name = "DmsTextBox22"
        Me.DmsTextBox22.Password = False
        Me.DmsTextBox22.ReadOnly = False
        Me.DmsTextBox22.RecordName = "Vehicle"
        Me.DmsTextBox22.SelectionStart = 0
        Me.DmsTextBox22.Size = New System.Drawing.Size(96, 24)
        Me.DmsTextBox22.Svmc = 0
        Me.DmsTextBox22.TabIndex = 10
        Me.DmsTextBox22.Type = DorleVo.DmsTextBox.DataType.Decimal
        Me.DmsTextBox22.Vmc = 0
        Me.DmsTextBox22.WordWrap = False
        '
        'Label24
        '
        Me.Label24.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label24.ImageAlign = Nothing
        Me.Label24.Location = New System.Drawing.Point(16, 48)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(36, 13)
        Me.Label24.TabIndex = 9
        Me.Label24.Text = "To Post"
        Me.Label24.TextAlign = Nothing
        '
        'Label25
        '
        Me.Label25.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label25.ImageAlign = Nothing
        Me.Label25.Location = New System.Drawing.Point(16, 16)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(74, 13)
        Me.Label25.TabIndex = 8
        Me.Label25.Text = "Posted To Date"
        Me.Label25.TextAlign = Nothing
        '
        'tabPrep
        '
        Me.tabPrep.Controls.Add(Me.DmsLookup2)
        Me.tabPrep.Controls.Add(Me.DmsLabel1)
        Me.tabPrep.Controls.Add(Me.DmsTextBox23)
        Me.tabPrep.Controls.Add(Me.DmsTextBox24)
        Me.tabPrep.Controls.Add(Me.Label26)
        Me.tabPrep.Controls.Add(Me.Label27)
        Me.tabPrep.Name = "tabPrep"
        Me.tabPrep.Size = New System.Drawing.Size(610, 228)
        Me.tabPrep.Text = "Prep/Cleaning"
        '
        'DmsLookup2
        '
        Me.DmsLookup2.AllowCreate = True
        Me.DmsLookup2.Amc = 25
        Me.DmsLookup2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup2.Appearance.Options.UseFont = True
        Me.DmsLookup2.CacheResults = False
        Me.DmsLookup2.DefaultValue = "1"
        Me.DmsLookup2.Description = Nothing
        Me.DmsLookup2.DmsDataControl = Nothing
        Me.DmsLookup2.DmsRecordName = "Data"
        Me.DmsLookup2.IsCompany = False
        Me.DmsLookup2.Location = New System.Drawing.Point(144, 78)
        Me.DmsLookup2.LookupAmc = "1"
        Me.DmsLookup2.LookupData = ""
        Me.DmsLookup2.LookupFileName = "PROFILE.TABLES"
        Me.DmsLookup2.LookupItemName = "PURCHASE.ORDER.CATEGORY"
        Me.DmsLookup2.Name = "DmsLookup2"
        Me.DmsLookup2.Size = New System.Drawing.Size(386, 24)
        Me.DmsLookup2.Svmc = 0
        Me.DmsLookup2.TabIndex = 17
        Me.DmsLookup2.Value = Nothing
        Me.DmsLookup2.Vmc = 0
        '
        'DmsLabel1
        '
        Me.DmsLabel1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel1.ImageAlign = Nothing
        Me.DmsLabel1.Location = New System.Drawing.Point(16, 78)
        Me.DmsLabel1.Name = "DmsLabel1"
        Me.DmsLabel1.Size = New System.Drawing.Size(45, 13)
        Me.DmsLabel1.TabIndex = 16
        Me.DmsLabel1.Text = "Category"
        Me.DmsLabel1.TextAlign = Nothing
        '
        'DmsTextBox23
        '
        Me.DmsTextBox23.AIPrompt = ""
        Me.DmsTextBox23.Amc = 11
        Me.DmsTextBox23.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox23.Appearance.Options.UseFont = True
        Me.DmsTextBox23.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox23.DmsDataControl = Nothing
        Me.DmsTextBox23.HintText = ""
        Me.DmsTextBox23.IsModified = False
        Me.DmsTextBox23.IsSage = False
        Me.DmsTextBox23.Location = New System.Drawing.Point(144, 48)
        Me.DmsTextBox23.MultiLine = False
        Me.DmsTextBox23.MultiLineSeperator = "ü"
        Me.DmsTextBox23.Name = "DmsTextBox23"
        Me.DmsTextBox23.Password = False
        Me.DmsTextBox23.ReadOnly = False
        Me.DmsTextBox23.RecordName = "Data"
        Me.DmsTextBox23.SelectionStart = 0
        Me.DmsTextBox23.Size = New System.Drawing.Size(96, 24)
        Me.DmsTextBox23.Svmc = 0
        Me.DmsTextBox23.TabIndex = 15
        Me.DmsTextBox23.Type = DorleVo.DmsTextBox.DataType.Decimal
        Me.DmsTextBox23.Vmc = 8
        Me.DmsTextBox23.WordWrap = False
        '
        'DmsTextBox24
        '
        Me.DmsTextBox24.AIPrompt = ""
        Me.DmsTextBox24.Amc = 72
        Me.DmsTextBox24.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox24.Appearance.Options.UseFont = True
        Me.DmsTextBox24.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox24.DmsDataControl = Nothing
        Me.DmsTextBox24.Enabled = False
        Me.DmsTextBox24.HintText = ""
        Me.DmsTextBox24.IsModified = False
        Me.DmsTextBox24.IsSage = False
        Me.DmsTextBox24.Location = New System.Drawing.Point(144, 16)
        Me.DmsTextBox24.MultiLine = False
        Me.DmsTextBox24.MultiLineSeperator = "ü"
        Me.DmsTextBox24.Name = "DmsTextBox24"
        Me.DmsTextBox24.Password = False
        Me.DmsTextBox24.ReadOnly = False
        Me.DmsTextBox24.RecordName = "Vehicle"
        Me.DmsTextBox24.SelectionStart = 0
        Me.DmsTextBox24.Size = New System.Drawing.Size(96, 24)
        Me.DmsTextBox24.Svmc = 0
        Me.DmsTextBox24.TabIndex = 14
        Me.DmsTextBox24.Type = DorleVo.DmsTextBox.DataType.Decimal
        Me.DmsTextBox24.Vmc = 0
        Me.DmsTextBox24.WordWrap = False
        '
        'Label26
        '
        Me.Label26.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label26.ImageAlign = Nothing
        Me.Label26.Location = New System.Drawing.Point(16, 48)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(36, 13)
        Me.Label26.TabIndex = 13
        Me.Label26.Text = "To Post"
        Me.Label26.TextAlign = Nothing
        '
        'Label27
        '
        Me.Label27.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label27.ImageAlign = Nothing
        Me.Label27.Location = New System.Drawing.Point(16, 16)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(74, 13)
        Me.Label27.TabIndex = 12
        Me.Label27.Text = "Posted To Date"
        Me.Label27.TextAlign = Nothing
        '
        'tabPDI
        '
        Me.tabPDI.Controls.Add(Me.DmsTextBox25)
        Me.tabPDI.Controls.Add(Me.DmsTextBox26)
        Me.tabPDI.Controls.Add(Me.Label28)
        Me.tabPDI.Controls.Add(Me.Label29)
        Me.tabPDI.Name = "tabPDI"
        Me.tabPDI.Size = New System.Drawing.Size(610, 228)
        Me.tabPDI.Text = "PDI Cost"
        '
        'DmsTextBox25
        '
        Me.DmsTextBox25.AIPrompt = ""
        Me.DmsTextBox25.Amc = 11
        Me.DmsTextBox25.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox25.Appearance.Options.UseFont = True
        Me.DmsTextBox25.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox25.DmsDataControl = Nothing
        Me.DmsTextBox25.HintText = ""
        Me.DmsTextBox25.IsModified = False
        Me.DmsTextBox25.IsSage = False
        Me.DmsTextBox25.Location = New System.Drawing.Point(144, 48)
        Me.DmsTextBox25.MultiLine = False
        Me.DmsTextBox25.MultiLineSeperator = "ü"
        Me.DmsTextBox25.Name = "DmsTextBox25"
        Me.DmsTextBox25.Password = False
        Me.DmsTextBox25.ReadOnly = False
        Me.DmsTextBox25.RecordName = "Data"
        Me.DmsTextBox25.SelectionStart = 0
        Me.DmsTextBox25.Size = New System.Drawing.Size(96, 24)
        Me.DmsTextBox25.Svmc = 0
        Me.DmsTextBox25.TabIndex = 15
        Me.DmsTextBox25.Type = DorleVo.DmsTextBox.DataType.Decimal
        Me.DmsTextBox25.Vmc = 9
        Me.DmsTextBox25.WordWrap = False
        '
        'DmsTextBox26
        '
        Me.DmsTextBox26.AIPrompt = ""
        Me.DmsTextBox26.Amc = 73
        Me.DmsTextBox26.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox26.Appearance.Options.UseFont = True
        Me.DmsTextBox26.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox26.DmsDataControl = Nothing
        Me.DmsTextBox26.Enabled = False
        Me.DmsTextBox26.HintText = ""
        Me.DmsTextBox26.IsModified = False
        Me.DmsTextBox26.IsSage = False
        Me.DmsTextBox26.Location = New System.Drawing.Point(144, 16)
        Me.DmsTextBox26.MultiLine = False
        Me.DmsTextBox26.MultiLineSeperator = "ü"
        Me.DmsTextBox26.Name = "DmsTextBox26"
        Me.DmsTextBox26.Password = False
        Me.DmsTextBox26.ReadOnly = False
        Me.DmsTextBox26.RecordName = "Vehicle"
        Me.DmsTextBox26.SelectionStart = 0
        Me.DmsTextBox26.Size = New System.Drawing.Size(96, 24)
        Me.DmsTextBox26.Svmc = 0
        Me.DmsTextBox26.TabIndex = 14
        Me.DmsTextBox26.Type = DorleVo.DmsTextBox.DataType.Decimal
        Me.DmsTextBox26.Vmc = 0
        Me.DmsTextBox26.WordWrap = False
        '
        'Label28
        '
        Me.Label28.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label28.ImageAlign = Nothing
        Me.Label28.Location = New System.Drawing.Point(16, 48)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(36, 13)
        Me.Label28.TabIndex = 13
        Me.Label28.Text = "To Post"
        Me.Label28.TextAlign = Nothing
        '
        'Label29
        '
        Me.Label29.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label29.ImageAlign = Nothing
        Me.Label29.Location = New System.Drawing.Point(16, 16)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(74, 13)
        Me.Label29.TabIndex = 12
        Me.Label29.Text = "Posted To Date"
        Me.Label29.TextAlign = Nothing
        '
        'label9
        '
        Me.label9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.label9.ImageAlign = Nothing
        Me.label9.Location = New System.Drawing.Point(16, 280)
        Me.label9.Name = "label9"
        Me.label9.Size = New System.Drawing.Size(68, 13)
        Me.label9.TabIndex = 36
        Me.label9.Text = "Allocate Costs"
        Me.label9.TextAlign = Nothing
        '
        'btnPost
        '
        Me.btnPost.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnPost.Appearance.BorderColor = System.Drawing.Color.SeaGreen
        Me.btnPost.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPost.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnPost.Appearance.Options.UseBackColor = True
        Me.btnPost.Appearance.Options.UseBorderColor = True
        Me.btnPost.Appearance.Options.UseFont = True
        Me.btnPost.Appearance.Options.UseForeColor = True
        Me.btnPost.AppearanceHovered.BackColor = System.Drawing.Color.SeaGreen
        Me.btnPost.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.btnPost.AppearanceHovered.Options.UseBackColor = True
        Me.btnPost.AppearanceHovered.Options.UseForeColor = True
        Me.btnPost.DefaultButton = True
        Me.btnPost.DmsDataControl = Nothing
        Me.btnPost.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPost.Location = New System.Drawing.Point(432, 264)
        Me.btnPost.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnPost.Name = "btnPost"
        Me.btnPost.Size = New System.Drawing.Size(75, 23)
        Me.btnPost.TabIndex = 37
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
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.DmsDataControl = Nothing
        Me.btnCancel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCancel.Location = New System.Drawing.Point(528, 264)
        Me.btnCancel.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 38
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'lblInvoiceNote
        '
        Me.lblInvoiceNote.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblInvoiceNote.ImageAlign = Nothing
        Me.lblInvoiceNote.Location = New System.Drawing.Point(224, 152)
        Me.lblInvoiceNote.Name = "lblInvoiceNote"
        Me.lblInvoiceNote.Size = New System.Drawing.Size(87, 13)
        Me.lblInvoiceNote.TabIndex = 39
        Me.lblInvoiceNote.Text = "(excluding V.A.T.)"
        Me.lblInvoiceNote.TextAlign = Nothing
        '
        'txtPaymentDueDate
        '
        Me.txtPaymentDueDate.AIPrompt = ""
        Me.txtPaymentDueDate.Amc = 15
        Me.txtPaymentDueDate.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPaymentDueDate.Appearance.Options.UseFont = True
        Me.txtPaymentDueDate.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtPaymentDueDate.DmsDataControl = Nothing
        Me.txtPaymentDueDate.HintText = ""
        Me.txtPaymentDueDate.IsModified = False
        Me.txtPaymentDueDate.IsSage = False
        Me.txtPaymentDueDate.Location = New System.Drawing.Point(376, 88)
        Me.txtPaymentDueDate.MultiLine = False
        Me.txtPaymentDueDate.MultiLineSeperator = "ü"
        Me.txtPaymentDueDate.Name = "txtPaymentDueDate"
        Me.txtPaymentDueDate.Password = False
        Me.txtPaymentDueDate.ReadOnly = False
        Me.txtPaymentDueDate.RecordName = "Data"
        Me.txtPaymentDueDate.SelectionStart = 0
        Me.txtPaymentDueDate.Size = New System.Drawing.Size(112, 24)
        Me.txtPaymentDueDate.Svmc = 0
        Me.txtPaymentDueDate.TabIndex = 41
        Me.txtPaymentDueDate.Type = DorleVo.DmsTextBox.DataType.DateType
        Me.txtPaymentDueDate.Visible = False
        Me.txtPaymentDueDate.Vmc = 0
        Me.txtPaymentDueDate.WordWrap = False
        '
        'lblPaymentDueDate
        '
        Me.lblPaymentDueDate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblPaymentDueDate.ImageAlign = Nothing
        Me.lblPaymentDueDate.Location = New System.Drawing.Point(272, 88)
        Me.lblPaymentDueDate.Name = "lblPaymentDueDate"
        Me.lblPaymentDueDate.Size = New System.Drawing.Size(90, 13)
        Me.lblPaymentDueDate.TabIndex = 40
        Me.lblPaymentDueDate.Text = "Payment Due Date"
        Me.lblPaymentDueDate.TextAlign = Nothing
        Me.lblPaymentDueDate.Visible = False
        '
        'btnLookup
        '
        Me.btnLookup.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnLookup.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLookup.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnLookup.Appearance.Options.UseBackColor = True
        Me.btnLookup.Appearance.Options.UseFont = True
        Me.btnLookup.Appearance.Options.UseForeColor = True
        Me.btnLookup.DefaultButton = False
        Me.btnLookup.DmsDataControl = Nothing
        Me.btnLookup.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnLookup.Location = New System.Drawing.Point(272, 56)
        Me.btnLookup.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnLookup.Name = "btnLookup"
        Me.btnLookup.Size = New System.Drawing.Size(64, 23)
        Me.btnLookup.TabIndex = 42
        Me.btnLookup.Text = "Lookup"
        Me.btnLookup.UseVisualStyleBackColor = False
        '
        'lblClosedDeal
        '
        Me.lblClosedDeal.Appearance.ForeColor = System.Drawing.Color.Red
        Me.lblClosedDeal.Appearance.Options.UseForeColor = True
        Me.lblClosedDeal.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblClosedDeal.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblClosedDeal.ImageAlign = Nothing
        Me.lblClosedDeal.Location = New System.Drawing.Point(272, 195)
        Me.lblClosedDeal.Name = "lblClosedDeal"
        Me.lblClosedDeal.Size = New System.Drawing.Size(340, 13)
        Me.lblClosedDeal.TabIndex = 43
        Me.lblClosedDeal.Text = "Closed Deal - Vehicle will be re-opened and re-closed as at invoice date"
        Me.lblClosedDeal.TextAlign = Nothing
        Me.lblClosedDeal.Visible = False
        '
        'txtVat
        '
        Me.txtVat.AIPrompt = ""
        Me.txtVat.Amc = 7
        Me.txtVat.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtVat.DmsDataControl = Nothing
        Me.txtVat.HintText = ""
        Me.txtVat.IsModified = False
        Me.txtVat.IsSage = False
        Me.txtVat.Location = New System.Drawing.Point(120, 184)
        Me.txtVat.MultiLine = False
        Me.txtVat.MultiLineSeperator = "ü"
        Me.txtVat.Name = "txtVat"
        Me.txtVat.Password = False
        Me.txtVat.ReadOnly = False
        Me.txtVat.RecordName = "Data"
        Me.txtVat.SelectionStart = 0
        Me.txtVat.Size = New System.Drawing.Size(88, 24)
        Me.txtVat.Svmc = 0
        Me.txtVat.TabIndex = 29
        Me.txtVat.Type = DorleVo.DmsTextBox.DataType.Decimal
        Me.txtVat.Vmc = 0
        Me.txtVat.WordWrap = False
        '
        'txtInvoiceDate
        '
        Me.txtInvoiceDate.AIPrompt = ""
        Me.txtInvoiceDate.Amc = 32
        Me.txtInvoiceDate.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtInvoiceDate.Appearance.Options.UseFont = True
        Me.txtInvoiceDate.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtInvoiceDate.DmsDataControl = Nothing
        Me.txtInvoiceDate.HintText = ""
        Me.txtInvoiceDate.IsModified = False
        Me.txtInvoiceDate.IsSage = False
        Me.txtInvoiceDate.Location = New System.Drawing.Point(376, 120)
        Me.txtInvoiceDate.MultiLine = False
        Me.txtInvoiceDate.MultiLineSeperator = "ü"
        Me.txtInvoiceDate.Name = "txtInvoiceDate"
        Me.txtInvoiceDate.Password = False
        Me.txtInvoiceDate.ReadOnly = False
        Me.txtInvoiceDate.RecordName = "Data"
        Me.txtInvoiceDate.SelectionStart = 0
        Me.txtInvoiceDate.Size = New System.Drawing.Size(112, 24)
        Me.txtInvoiceDate.Svmc = 0
        Me.txtInvoiceDate.TabIndex = 48
        Me.txtInvoiceDate.Type = DorleVo.DmsTextBox.DataType.Date
        Me.txtInvoiceDate.Visible = False
        Me.txtInvoiceDate.Vmc = 0
        Me.txtInvoiceDate.WordWrap = False
        '
        'DmsLabel3
        '
        Me.DmsLabel3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel3.ImageAlign = Nothing
        Me.DmsLabel3.Location = New System.Drawing.Point(272, 120)
        Me.DmsLabel3.Name = "DmsLabel3"
        Me.DmsLabel3.Size = New System.Drawing.Size(61, 13)
        Me.DmsLabel3.TabIndex = 47
        Me.DmsLabel3.Text = "Invoice Date"
        Me.DmsLabel3.TextAlign = Nothing
        Me.DmsLabel3.Visible = False
        '
        'frmPostPurchaseInvoice
        '
        Me.AcceptButton = Me.btnPost
        Me.Appearance.BackColor = System.Drawing.Color.AliceBlue
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(648, 606)
        Me.Controls.Add(Me.txtInvoiceDate)
        Me.Controls.Add(Me.DmsLabel3)
        Me.Controls.Add(Me.txtVat)
        Me.Controls.Add(Me.lblClosedDeal)
        Me.Controls.Add(Me.btnLookup)
        Me.Controls.Add(Me.txtPaymentDueDate)
        Me.Controls.Add(Me.lblPaymentDueDate)
        Me.Controls.Add(Me.lblInvoiceNote)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnPost)
        Me.Controls.Add(Me.label9)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.DmsTextBox6)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.DmsLookup1)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.DmsTextBox4)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.txtDate)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.DmsTextBox2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtInvNo)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.DmsAccountList1)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.IconOptions.Icon = CType(resources.GetObject("frmPostPurchaseInvoice.IconOptions.Icon"), System.Drawing.Icon)
        Me.IconOptions.SvgImage = CType(resources.GetObject("frmPostPurchaseInvoice.IconOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "frmPostPurchaseInvoice"
        Me.Text = "Post Purchase Invoice [BR: 0 CO: ]"
        Me.Controls.SetChildIndex(Me.Label1, 0)
        Me.Controls.SetChildIndex(Me.DmsAccountList1, 0)
        Me.Controls.SetChildIndex(Me.Label2, 0)
        Me.Controls.SetChildIndex(Me.txtInvNo, 0)
        Me.Controls.SetChildIndex(Me.Label3, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox2, 0)
        Me.Controls.SetChildIndex(Me.Label4, 0)
        Me.Controls.SetChildIndex(Me.txtDate, 0)
        Me.Controls.SetChildIndex(Me.Label5, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox4, 0)
        Me.Controls.SetChildIndex(Me.Label6, 0)
        Me.Controls.SetChildIndex(Me.Label7, 0)
        Me.Controls.SetChildIndex(Me.DmsLookup1, 0)
        Me.Controls.SetChildIndex(Me.Label8, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox6, 0)
        Me.Controls.SetChildIndex(Me.TabControl1, 0)
        Me.Controls.SetChildIndex(Me.label9, 0)
        Me.Controls.SetChildIndex(Me.btnPost, 0)
        Me.Controls.SetChildIndex(Me.btnCancel, 0)
        Me.Controls.SetChildIndex(Me.lblInvoiceNote, 0)
        Me.Controls.SetChildIndex(Me.lblPaymentDueDate, 0)
        Me.Controls.SetChildIndex(Me.txtPaymentDueDate, 0)
        Me.Controls.SetChildIndex(Me.btnLookup, 0)
        Me.Controls.SetChildIndex(Me.lblClosedDeal, 0)
        Me.Controls.SetChildIndex(Me.txtVat, 0)
        Me.Controls.SetChildIndex(Me.DmsLabel3, 0)
        Me.Controls.SetChildIndex(Me.txtInvoiceDate, 0)
        CType(Me.TabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.tabVehicle.ResumeLayout(False)
        Me.tabVehicle.PerformLayout()
        Me.tabDealerOptions.ResumeLayout(False)
        Me.tabDealerOptions.PerformLayout()
        Me.tabWarranty.ResumeLayout(False)
        Me.tabWarranty.PerformLayout()
        Me.tabRFL.ResumeLayout(False)
        Me.tabRFL.PerformLayout()
        Me.tabPlates.ResumeLayout(False)
        Me.tabPlates.PerformLayout()
        Me.tabFuel.ResumeLayout(False)
        Me.tabFuel.PerformLayout()
        Me.tabSundry.ResumeLayout(False)
        Me.tabSundry.PerformLayout()
        Me.tabPrep.ResumeLayout(False)
        Me.tabPrep.PerformLayout()
        Me.tabPDI.ResumeLayout(False)
        Me.tabPDI.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
