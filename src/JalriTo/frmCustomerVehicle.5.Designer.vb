Partial Class frmCustomerVehicle
    Inherits TalvoTia.frmDmsBase


    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCustomerVehicle))
        Dim clsDmsData1 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Me.Label9 = New DorleVo.DmsLabel()
        Me.Label10 = New DorleVo.DmsLabel()
        Me.txtReg = New DorleVo.DmsTextBox()
        Me.btnHpi = New DorleVo.DmsButton()
        Me.DmsAccountList1 = New DorleVo.DmsAccountList()
        Me.DmsModel1 = New DorleVo.DmsModel()
        Me.Label1 = New DorleVo.DmsLabel()
        Me.DmsTextBox3 = New DorleVo.DmsTextBox()
        Me.Label3 = New DorleVo.DmsLabel()
        Me.DmsTextBox2 = New DorleVo.DmsTextBox()
        Me.Label2 = New DorleVo.DmsLabel()
        Me.DmsTextBox4 = New DorleVo.DmsTextBox()
        Me.Label4 = New DorleVo.DmsLabel()
        Me.TabControl1 = New DorleVo.NavTabControl()
        Me.tbHistory = New DevExpress.XtraTab.XtraTabPage()
        Me.pnlServiceHistory = New DevExpress.XtraEditors.PanelControl()
        Me.VehicleHistoryReport = New DorleVo.DmsReport()
        Me.tbServiceFollowup = New DevExpress.XtraTab.XtraTabPage()
        Me.XtraScrollableControl2 = New DevExpress.XtraEditors.XtraScrollableControl()
        Me.hgv = New DorleVo.DmsCheckBox()
        Me.GroupBox4 = New DorleVo.DmsGroupControl()
        Me.DmsCheckBox1 = New DorleVo.DmsCheckBox()
        Me.Label85 = New DorleVo.DmsLabel()
        Me.DmsTextBox67 = New DorleVo.DmsTextBox()
        Me.GroupBox3 = New DorleVo.DmsGroupControl()
        Me.Label80 = New DorleVo.DmsLabel()
        Me.Label83 = New DorleVo.DmsLabel()
        Me.DmsTextBox66 = New DorleVo.DmsTextBox()
        Me.Label81 = New DorleVo.DmsLabel()
        Me.DmsTextBox65 = New DorleVo.DmsTextBox()
        Me.DmsTextBox64 = New DorleVo.DmsTextBox()
        Me.Label82 = New DorleVo.DmsLabel()
        Me.GroupBox2 = New DorleVo.DmsGroupControl()
        Me.Label66 = New DorleVo.DmsLabel()
        Me.Label65 = New DorleVo.DmsLabel()
        Me.Label68 = New DorleVo.DmsLabel()
        Me.DmsTextBox51 = New DorleVo.DmsTextBox()
        Me.DmsTextBox52 = New DorleVo.DmsTextBox()
        Me.Label67 = New DorleVo.DmsLabel()
        Me.DmsTextBox53 = New DorleVo.DmsTextBox()
        Me.GroupBox1 = New DorleVo.DmsGroupControl()
        Me.btnUpdateMot = New DorleVo.DmsButton()
        Me.Label26 = New DorleVo.DmsLabel()
        Me.Label64 = New DorleVo.DmsLabel()
        Me.Label27 = New DorleVo.DmsLabel()
        Me.DmsTextBox50 = New DorleVo.DmsTextBox()
        Me.DmsLookup1 = New DorleVo.DmsLookup()
        Me.Label37 = New DorleVo.DmsLabel()
        Me.DmsTextBox25 = New DorleVo.DmsTextBox()
        Me.DmsTextBox24 = New DorleVo.DmsTextBox()
        Me.Label25 = New DorleVo.DmsLabel()
        Me.DmsTextBox22 = New DorleVo.DmsTextBox()
        Me.Label24 = New DorleVo.DmsLabel()
        Me.DmsTextBox23 = New DorleVo.DmsTextBox()
        Me.DmsLookup5 = New DorleVo.DmsLookup()
        Me.Label84 = New DorleVo.DmsLabel()
        Me.tabServicePlan = New DevExpress.XtraTab.XtraTabPage()
        Me.XtraScrollableControl3 = New DevExpress.XtraEditors.XtraScrollableControl()
        Me.chkRepairsAndMaintenance = New System.Windows.Forms.CheckBox()
        Me.chkSafetyInspection = New System.Windows.Forms.CheckBox()
        Me.chkPreparationForMOT = New System.Windows.Forms.CheckBox()
        Me.chkRoadTax = New System.Windows.Forms.CheckBox()
        Me.chkTyres = New System.Windows.Forms.CheckBox()
        Me.chkPuncturesDamage = New System.Windows.Forms.CheckBox()
        Me.chkBodyMaintenance = New System.Windows.Forms.CheckBox()
        Me.chkCollectionDelivery = New System.Windows.Forms.CheckBox()
        Me.chkReplacementVehicles = New System.Windows.Forms.CheckBox()
        Me.chkScheduledServicing = New System.Windows.Forms.CheckBox()
        Me.DmsTextBox54 = New DorleVo.DmsTextBox()
        Me.Label69 = New DorleVo.DmsLabel()
        Me.btnViewServicePlan = New DorleVo.DmsButton()
        Me.DmsButton1 = New DorleVo.DmsButton()
        Me.DmsTextBox39 = New DorleVo.DmsTextBox()
        Me.Label52 = New DorleVo.DmsLabel()
        Me.DmsTextBox38 = New DorleVo.DmsTextBox()
        Me.Label51 = New DorleVo.DmsLabel()
        Me.DmsTextBox37 = New DorleVo.DmsTextBox()
        Me.Label50 = New DorleVo.DmsLabel()
        Me.DmsLookup4 = New DorleVo.DmsLookup()
        Me.Label49 = New DorleVo.DmsLabel()
        Me.DmsLookup3 = New DorleVo.DmsLookup()
        Me.Label48 = New DorleVo.DmsLabel()
        Me.tabPageAuthorisation = New DevExpress.XtraTab.XtraTabPage()
        Me.XtraScrollableControl4 = New DevExpress.XtraEditors.XtraScrollableControl()
        Me.Label79 = New DorleVo.DmsLabel()
        Me.Label78 = New DorleVo.DmsLabel()
        Me.Label77 = New DorleVo.DmsLabel()
        Me.Label76 = New DorleVo.DmsLabel()
        Me.dmsBtnJobProgressEmail1 = New DorleVo.DmsButton()
        Me.dmsBtnJobProgressEmail2 = New DorleVo.DmsButton()
        Me.DmsTextBox63 = New DorleVo.DmsTextBox()
        Me.DmsTextBox62 = New DorleVo.DmsTextBox()
        Me.DmsTextBox61 = New DorleVo.DmsTextBox()
        Me.DmsTextBox60 = New DorleVo.DmsTextBox()
        Me.DmsTextBox59 = New DorleVo.DmsTextBox()
        Me.DmsTextBox58 = New DorleVo.DmsTextBox()
        Me.DmsTextBox57 = New DorleVo.DmsTextBox()
        Me.DmsTextBox56 = New DorleVo.DmsTextBox()
        Me.dmsBtnJobAuthorisationEmailTwo = New DorleVo.DmsButton()
        Me.dmsBtnJobAuthorisationEmailOne = New DorleVo.DmsButton()
        Me.Label75 = New DorleVo.DmsLabel()
        Me.Label74 = New DorleVo.DmsLabel()
        Me.Label73 = New DorleVo.DmsLabel()
        Me.Label72 = New DorleVo.DmsLabel()
        Me.Label71 = New DorleVo.DmsLabel()
        Me.Label70 = New DorleVo.DmsLabel()
        Me.tbPageServiceAlerts = New DevExpress.XtraTab.XtraTabPage()
        Me.XtraScrollableControl5 = New DevExpress.XtraEditors.XtraScrollableControl()
        Me.dmsDtnAddServiceAlert = New DorleVo.DmsButton()
        Me.lvwServiceAlerts = New System.Windows.Forms.ListView()
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader4 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.tabPageGenricNotes = New DevExpress.XtraTab.XtraTabPage()
        Me.XtraScrollableControl6 = New DevExpress.XtraEditors.XtraScrollableControl()
        Me.DmsTextBox55 = New DorleVo.DmsTextBox()
        Me.tbWarranty = New DevExpress.XtraTab.XtraTabPage()
        Me.XtraScrollableControl7 = New DevExpress.XtraEditors.XtraScrollableControl()
        Me.DmsTextBox71 = New DorleVo.DmsTextBox()
        Me.DmsTextBox70 = New DorleVo.DmsTextBox()
        Me.DmsTextBox69 = New DorleVo.DmsTextBox()
        Me.Label89 = New DorleVo.DmsLabel()
        Me.Label88 = New DorleVo.DmsLabel()
        Me.Label87 = New DorleVo.DmsLabel()
        Me.DmsTextBox32 = New DorleVo.DmsTextBox()
        Me.Label36 = New DorleVo.DmsLabel()
        Me.DmsTextBox31 = New DorleVo.DmsTextBox()
        Me.Label35 = New DorleVo.DmsLabel()
        Me.DmsTextBox30 = New DorleVo.DmsTextBox()
        Me.Label34 = New DorleVo.DmsLabel()
        Me.Label33 = New DorleVo.DmsLabel()
        Me.DmsTextBox29 = New DorleVo.DmsTextBox()
        Me.Label32 = New DorleVo.DmsLabel()
        Me.DmsTextBox28 = New DorleVo.DmsTextBox()
        Me.Label31 = New DorleVo.DmsLabel()
        Me.Label30 = New DorleVo.DmsLabel()
        Me.DmsTextBox27 = New DorleVo.DmsTextBox()
        Me.Label29 = New DorleVo.DmsLabel()
        Me.DmsTextBox26 = New DorleVo.DmsTextBox()
        Me.label28 = New DorleVo.DmsLabel()
        Me.tbPurchase = New DevExpress.XtraTab.XtraTabPage()
        Me.XtraScrollableControl8 = New DevExpress.XtraEditors.XtraScrollableControl()
        Me.pnlFin = New System.Windows.Forms.Panel()
        Me.Label19 = New DorleVo.DmsLabel()
        Me.DmsTextBox17 = New DorleVo.DmsTextBox()
        Me.Label57 = New DorleVo.DmsLabel()
        Me.DmsTextBox44 = New DorleVo.DmsTextBox()
        Me.Label58 = New DorleVo.DmsLabel()
        Me.dmsTxtFinExp = New DorleVo.DmsTextBox()
        Me.Label20 = New DorleVo.DmsLabel()
        Me.DmsTextBox18 = New DorleVo.DmsTextBox()
        Me.Label53 = New DorleVo.DmsLabel()
        Me.DmsTextBox40 = New DorleVo.DmsTextBox()
        Me.Label56 = New DorleVo.DmsLabel()
        Me.DmsTextBox43 = New DorleVo.DmsTextBox()
        Me.DmsTextBox41 = New DorleVo.DmsTextBox()
        Me.DmsTextBox42 = New DorleVo.DmsTextBox()
        Me.Label54 = New DorleVo.DmsLabel()
        Me.Label55 = New DorleVo.DmsLabel()
        Me.pnlMain = New System.Windows.Forms.Panel()
        Me.Label17 = New DorleVo.DmsLabel()
        Me.DmsTextBox13 = New DorleVo.DmsTextBox()
        Me.Label18 = New DorleVo.DmsLabel()
        Me.DmsTextBox16 = New DorleVo.DmsTextBox()
        Me.Label21 = New DorleVo.DmsLabel()
        Me.DmsTextBox19 = New DorleVo.DmsTextBox()
        Me.Label22 = New DorleVo.DmsLabel()
        Me.DmsTextBox20 = New DorleVo.DmsTextBox()
        Me.Label23 = New DorleVo.DmsLabel()
        Me.DmsTextBox21 = New DorleVo.DmsTextBox()
        Me.tabDriver = New DevExpress.XtraTab.XtraTabPage()
        Me.XtraScrollableControl9 = New DevExpress.XtraEditors.XtraScrollableControl()
        Me.btnEmail = New DorleVo.DmsButton()
        Me.btnSms = New DorleVo.DmsButton()
        Me.DmsTextBox49 = New DorleVo.DmsTextBox()
        Me.Label63 = New DorleVo.DmsLabel()
        Me.DmsTextBox48 = New DorleVo.DmsTextBox()
        Me.Label62 = New DorleVo.DmsLabel()
        Me.DmsTextBox47 = New DorleVo.DmsTextBox()
        Me.Label61 = New DorleVo.DmsLabel()
        Me.DmsTextBox46 = New DorleVo.DmsTextBox()
        Me.Label60 = New DorleVo.DmsLabel()
        Me.Label5 = New DorleVo.DmsLabel()
        Me.DmsTextBox5 = New DorleVo.DmsTextBox()
        Me.TabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.XtraScrollableControl10 = New DevExpress.XtraEditors.XtraScrollableControl()
        Me.DmsTextBox35 = New DorleVo.DmsTextBox()
        Me.Label45 = New DorleVo.DmsLabel()
        Me.DmsTextBox15 = New DorleVo.DmsTextBox()
        Me.DmsTextBox14 = New DorleVo.DmsTextBox()
        Me.DmsTextBox12 = New DorleVo.DmsTextBox()
        Me.DmsTextBox11 = New DorleVo.DmsTextBox()
        Me.DmsTextBox10 = New DorleVo.DmsTextBox()
        Me.DmsTextBox9 = New DorleVo.DmsTextBox()
        Me.DmsTextBox8 = New DorleVo.DmsTextBox()
        Me.DmsTextBox7 = New DorleVo.DmsTextBox()
        Me.DmsTextBox6 = New DorleVo.DmsTextBox()
        Me.Label16 = New DorleVo.DmsLabel()
        Me.Label15 = New DorleVo.DmsLabel()
        Me.Label14 = New DorleVo.DmsLabel()
        Me.Label13 = New DorleVo.DmsLabel()
        Me.Label12 = New DorleVo.DmsLabel()
        Me.Label11 = New DorleVo.DmsLabel()
        Me.Label8 = New DorleVo.DmsLabel()
        Me.Label7 = New DorleVo.DmsLabel()
        Me.Label6 = New DorleVo.DmsLabel()
        Me.tabOtherIds = New DevExpress.XtraTab.XtraTabPage()
        Me.tabFinanceNotes = New DevExpress.XtraTab.XtraTabPage()
        Me.XtraScrollableControl11 = New DevExpress.XtraEditors.XtraScrollableControl()
        Me.DmsTextBox36 = New DorleVo.DmsTextBox()
        Me.tbPrivilege = New DevExpress.XtraTab.XtraTabPage()
        Me.XtraScrollableControl12 = New DevExpress.XtraEditors.XtraScrollableControl()
        Me.Label40 = New DorleVo.DmsLabel()
        Me.DmsTextBox1 = New DorleVo.DmsTextBox()
        Me.DmsLookup2 = New DorleVo.DmsLookup()
        Me.Label39 = New DorleVo.DmsLabel()
        Me.Label38 = New DorleVo.DmsLabel()
        Me.Label42 = New DorleVo.DmsLabel()
        Me.QualaVelType1 = New DorleVo.QualaVelType()
        Me.btnClearLeasingCo = New DorleVo.DmsButton()
        Me.DmsTextBox33 = New DorleVo.DmsTextBox()
        Me.Label43 = New DorleVo.DmsLabel()
        Me.DmsTextBox34 = New DorleVo.DmsTextBox()
        Me.Label44 = New DorleVo.DmsLabel()
        Me.Label46 = New DorleVo.DmsLabel()
        Me.txtMileage = New DorleVo.DmsTextBox()
        Me.Label47 = New DorleVo.DmsLabel()
        Me.txtMileageDate = New DorleVo.DmsTextBox()
        Me.btnEnterMileage = New DorleVo.DmsButton()
        Me.DmsTextBox45 = New DorleVo.DmsTextBox()
        Me.Label59 = New DorleVo.DmsLabel()
        Me.DmsLookup6 = New DorleVo.DmsLookup()
        Me.lblBoatName = New DorleVo.DmsLabel()
        Me.dmsTxtBoatName = New DorleVo.DmsTextBox()
        Me.DmsLookup7 = New DorleVo.DmsLookup()
        Me.DmsLabel1 = New DorleVo.DmsLabel()
        Me.clearVehicleCategoryBtn = New DorleVo.DmsButton()
        Me.lblScrapped = New DorleVo.DmsLabel()
        Me.lblStolen = New DorleVo.DmsLabel()
        Me.lblKeeperChange = New DorleVo.DmsLabel()
        Me.BtnSaveStandalone = New DorleVo.DmsButton()
        Me.BtnCancelStandalone = New DorleVo.DmsButton()
        CType(Me.TabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.tbHistory.SuspendLayout()
        CType(Me.pnlServiceHistory, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlServiceHistory.SuspendLayout()
        Me.tbServiceFollowup.SuspendLayout()
        Me.XtraScrollableControl2.SuspendLayout()
        CType(Me.hgv.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        CType(Me.DmsCheckBox1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.GroupBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.GroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.tabServicePlan.SuspendLayout()
        Me.XtraScrollableControl3.SuspendLayout()
        Me.tabPageAuthorisation.SuspendLayout()
        Me.XtraScrollableControl4.SuspendLayout()
        Me.tbPageServiceAlerts.SuspendLayout()
        Me.XtraScrollableControl5.SuspendLayout()
        Me.tabPageGenricNotes.SuspendLayout()
        Me.XtraScrollableControl6.SuspendLayout()
        Me.tbWarranty.SuspendLayout()
        Me.XtraScrollableControl7.SuspendLayout()
        Me.tbPurchase.SuspendLayout()
        Me.XtraScrollableControl8.SuspendLayout()
        Me.pnlFin.SuspendLayout()
        Me.pnlMain.SuspendLayout()
        Me.tabDriver.SuspendLayout()
        Me.XtraScrollableControl9.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.XtraScrollableControl10.SuspendLayout()
        Me.tabFinanceNotes.SuspendLayout()
        Me.XtraScrollableControl11.SuspendLayout()
        Me.tbPrivilege.SuspendLayout()
        Me.XtraScrollableControl12.SuspendLayout()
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
        '
        'Label9
        '
        Me.Label9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label9.ImageAlign = Nothing
        Me.Label9.Location = New System.Drawing.Point(18, 18)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(35, 13)
        Me.Label9.TabIndex = 9
        Me.Label9.Text = "Reg No"
        Me.Label9.TextAlign = Nothing
        '
        'Label10
        '
        Me.Label10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label10.ImageAlign = Nothing
        Me.Label10.Location = New System.Drawing.Point(18, 238)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(84, 13)
        Me.Label10.TabIndex = 10
        Me.Label10.Text = "Leasing Company"
        Me.Label10.TextAlign = Nothing
        '
        'txtReg
        '
        Me.txtReg.AIPrompt = ""
        Me.txtReg.Amc = 2
        Me.txtReg.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtReg.Appearance.Options.UseFont = True
        Me.txtReg.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtReg.DmsDataControl = Nothing
        Me.txtReg.HintText = ""
        Me.txtReg.IsModified = False
        Me.txtReg.IsSage = False
        Me.txtReg.Location = New System.Drawing.Point(127, 18)
        Me.txtReg.MultiLine = False
        Me.txtReg.MultiLineSeperator = "ü"
        Me.txtReg.Name = "txtReg"
        Me.txtReg.Padding = New System.Windows.Forms.Padding(1)
        Me.txtReg.Password = False
        Me.txtReg.ReadOnly = False
        Me.txtReg.RecordName = "Vehicle"
        Me.txtReg.SelectionStart = 0
        Me.txtReg.Size = New System.Drawing.Size(144, 24)
        Me.txtReg.Svmc = 0
        Me.txtReg.TabIndex = 1
        Me.txtReg.Type = DorleVo.DmsTextBox.DataType.CharNumberAlaphaOnly
        Me.txtReg.Vmc = 0
        Me.txtReg.WordWrap = False
        '
        'btnHpi
        '
        Me.btnHpi.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnHpi.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnHpi.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnHpi.Appearance.Options.UseBackColor = True
        Me.btnHpi.Appearance.Options.UseFont = True
        Me.btnHpi.Appearance.Options.UseForeColor = True
        Me.btnHpi.DefaultButton = False
        Me.btnHpi.DmsDataControl = Nothing
        Me.btnHpi.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnHpi.Location = New System.Drawing.Point(277, 18)
        Me.btnHpi.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnHpi.Name = "btnHpi"
        Me.btnHpi.Size = New System.Drawing.Size(102, 23)
        Me.btnHpi.TabIndex = 21
        Me.btnHpi.Text = "VRM"
        Me.btnHpi.UseVisualStyleBackColor = False
        Me.btnHpi.Visible = False
        '
        'DmsAccountList1
        '
        Me.DmsAccountList1.AllCompanies = False
        Me.DmsAccountList1.Amc = 26
        Me.DmsAccountList1.DepartmentUsage = "ALL"
        Me.DmsAccountList1.DmsDataControl = Nothing
        Me.DmsAccountList1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsAccountList1.Location = New System.Drawing.Point(127, 238)
        Me.DmsAccountList1.MinimumSize = New System.Drawing.Size(228, 0)
        Me.DmsAccountList1.Name = "DmsAccountList1"
        Me.DmsAccountList1.RecordName = "Vehicle"
        Me.DmsAccountList1.Size = New System.Drawing.Size(331, 24)
        Me.DmsAccountList1.Svmc = 0
        Me.DmsAccountList1.TabIndex = 11
        Me.DmsAccountList1.Type = DorleVo.DmsAccountList.AccountType.LeasingCompany
        Me.DmsAccountList1.Vmc = 0
        '
        'DmsModel1
        '
        Me.DmsModel1.Amc = 1
        Me.DmsModel1.BackColor = System.Drawing.Color.Transparent
        Me.DmsModel1.Boat = False
        Me.DmsModel1.Caravan = False
        Me.DmsModel1.DmsDataControl = Nothing
        Me.DmsModel1.Location = New System.Drawing.Point(127, 51)
        Me.DmsModel1.MultiValued = True
        Me.DmsModel1.Name = "DmsModel1"
        Me.DmsModel1.PriceListOnly = False
        Me.DmsModel1.ReadOnly = False
        Me.DmsModel1.RecordName = "Vehicle"
        Me.DmsModel1.Size = New System.Drawing.Size(829, 24)
        Me.DmsModel1.Svmc = 0
        Me.DmsModel1.TabIndex = 2
        Me.DmsModel1.TabStop = False
        Me.DmsModel1.VehicleType = Nothing
        Me.DmsModel1.ViewOnly = False
        Me.DmsModel1.Vmc = 0
        '
        'Label1
        '
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.ImageAlign = Nothing
        Me.Label1.Location = New System.Drawing.Point(18, 50)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(28, 13)
        Me.Label1.TabIndex = 24
        Me.Label1.Text = "Model"
        Me.Label1.TextAlign = "MiddleLeft"
        '
        'DmsTextBox3
        '
        Me.DmsTextBox3.AIPrompt = ""
        Me.DmsTextBox3.Amc = 3
        Me.DmsTextBox3.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox3.Appearance.Options.UseFont = True
        Me.DmsTextBox3.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox3.DmsDataControl = Nothing
        Me.DmsTextBox3.HintText = ""
        Me.DmsTextBox3.IsModified = False
        Me.DmsTextBox3.IsSage = False
        Me.DmsTextBox3.Location = New System.Drawing.Point(127, 81)
        Me.DmsTextBox3.MultiLine = False
        Me.DmsTextBox3.MultiLineSeperator = "ü"
        Me.DmsTextBox3.Name = "DmsTextBox3"
        Me.DmsTextBox3.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox3.Password = False
        Me.DmsTextBox3.ReadOnly = False
        Me.DmsTextBox3.RecordName = "Vehicle"
        Me.DmsTextBox3.SelectionStart = 0
        Me.DmsTextBox3.Size = New System.Drawing.Size(252, 24)
        Me.DmsTextBox3.Svmc = 0
        Me.DmsTextBox3.TabIndex = 3
        Me.DmsTextBox3.Type = DorleVo.DmsTextBox.DataType.CharOnly
        Me.DmsTextBox3.Vmc = 1
        Me.DmsTextBox3.WordWrap = False
        '
        'Label3
        '
        Me.Label3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label3.ImageAlign = Nothing
        Me.Label3.Location = New System.Drawing.Point(18, 82)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(31, 13)
        Me.Label3.TabIndex = 27
        Me.Label3.Text = "Colour"
        Me.Label3.TextAlign = "MiddleLeft"
        '
        'DmsTextBox2
        '
        Me.DmsTextBox2.AIPrompt = ""
        Me.DmsTextBox2.Amc = 7
        Me.DmsTextBox2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox2.Appearance.Options.UseFont = True
        Me.DmsTextBox2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox2.DmsDataControl = Nothing
        Me.DmsTextBox2.HintText = ""
        Me.DmsTextBox2.IsModified = False
        Me.DmsTextBox2.IsSage = False
        Me.DmsTextBox2.Location = New System.Drawing.Point(127, 113)
        Me.DmsTextBox2.MultiLine = False
        Me.DmsTextBox2.MultiLineSeperator = "ü"
        Me.DmsTextBox2.Name = "DmsTextBox2"
        Me.DmsTextBox2.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox2.Password = False
        Me.DmsTextBox2.ReadOnly = False
        Me.DmsTextBox2.RecordName = "Vehicle"
        Me.DmsTextBox2.SelectionStart = 0
        Me.DmsTextBox2.Size = New System.Drawing.Size(252, 24)
        Me.DmsTextBox2.Svmc = 0
        Me.DmsTextBox2.TabIndex = 4
        Me.DmsTextBox2.Type = DorleVo.DmsTextBox.DataType.CharNumberAlaphaOnly
        Me.DmsTextBox2.Vmc = 1
        Me.DmsTextBox2.WordWrap = False
        '
        'Label2
        '
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label2.ImageAlign = Nothing
        Me.Label2.Location = New System.Drawing.Point(18, 114)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(52, 13)
        Me.Label2.TabIndex = 29
        Me.Label2.Text = "Chassis No"
        Me.Label2.TextAlign = "MiddleLeft"
        '
        'DmsTextBox4
        '
        Me.DmsTextBox4.AIPrompt = ""
        Me.DmsTextBox4.Amc = 13
        Me.DmsTextBox4.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox4.Appearance.Options.UseFont = True
        Me.DmsTextBox4.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox4.DmsDataControl = Nothing
        Me.DmsTextBox4.HintText = ""
        Me.DmsTextBox4.IsModified = False
        Me.DmsTextBox4.IsSage = False
        Me.DmsTextBox4.Location = New System.Drawing.Point(127, 175)
        Me.DmsTextBox4.MultiLine = False
        Me.DmsTextBox4.MultiLineSeperator = "ü"
        Me.DmsTextBox4.Name = "DmsTextBox4"
        Me.DmsTextBox4.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox4.Password = False
        Me.DmsTextBox4.ReadOnly = False
        Me.DmsTextBox4.RecordName = "Vehicle"
        Me.DmsTextBox4.SelectionStart = 0
        Me.DmsTextBox4.Size = New System.Drawing.Size(144, 24)
        Me.DmsTextBox4.Svmc = 0
        Me.DmsTextBox4.TabIndex = 6
        Me.DmsTextBox4.Type = DorleVo.DmsTextBox.DataType.DateOnly
        Me.DmsTextBox4.Vmc = 2
        Me.DmsTextBox4.WordWrap = False
        '
        'Label4
        '
        Me.Label4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label4.ImageAlign = Nothing
        Me.Label4.Location = New System.Drawing.Point(18, 176)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(49, 13)
        Me.Label4.TabIndex = 31
        Me.Label4.Text = "Reg. Date"
        Me.Label4.TextAlign = "MiddleLeft"
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.TabControl1.AppearancePage.Header.Font = New System.Drawing.Font("Segoe UI", 15.0!)
        Me.TabControl1.AppearancePage.Header.Options.UseFont = True
        Me.TabControl1.AppearancePage.HeaderActive.Font = New System.Drawing.Font("Segoe UI", 15.0!)
        Me.TabControl1.AppearancePage.HeaderActive.Options.UseFont = True
        Me.TabControl1.Location = New System.Drawing.Point(9, 277)
        Me.TabControl1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.TabControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedTabPage = Me.tbHistory
        Me.TabControl1.Size = New System.Drawing.Size(1332, 468)
        Me.TabControl1.TabIndex = 34
        Me.TabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tbHistory, Me.tbServiceFollowup, Me.tabServicePlan, Me.tabPageAuthorisation, Me.tbPageServiceAlerts, Me.tabPageGenricNotes, Me.tbWarranty, Me.tbPurchase, Me.tabDriver, Me.TabPage1, Me.tabOtherIds, Me.tabFinanceNotes, Me.tbPrivilege})
        '
        'tbHistory
        '
        Me.tbHistory.Appearance.PageClient.BackColor = System.Drawing.Color.White
        Me.tbHistory.Appearance.PageClient.Options.UseBackColor = True
        Me.tbHistory.Controls.Add(Me.pnlServiceHistory)
        Me.tbHistory.Name = "tbHistory"
        Me.tbHistory.Size = New System.Drawing.Size(1328, 427)
        Me.tbHistory.Text = "History"
        '
        'pnlServiceHistory
        '
        Me.pnlServiceHistory.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.pnlServiceHistory.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnlServiceHistory.Controls.Add(Me.VehicleHistoryReport)
        Me.pnlServiceHistory.Location = New System.Drawing.Point(9, 9)
        Me.pnlServiceHistory.Name = "pnlServiceHistory"
        Me.pnlServiceHistory.Size = New System.Drawing.Size(1311, 410)
        Me.pnlServiceHistory.TabIndex = 0
        '
        'VehicleHistoryReport
        '
        Me.VehicleHistoryReport.AllowColumnMove = True
        Me.VehicleHistoryReport.AllowSort = True
        Me.VehicleHistoryReport.AllowUpdate = False
        Me.VehicleHistoryReport.AllowUpdateOnBlur = False
        Me.VehicleHistoryReport.AlternatingRows = False
        Me.VehicleHistoryReport.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.VehicleHistoryReport.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VehicleHistoryReport.Appearance.Options.UseFont = True
        Me.VehicleHistoryReport.AutoFilter = True
        Me.VehicleHistoryReport.CacheResults = False
        Me.VehicleHistoryReport.CaptionHeight = 0
        Me.VehicleHistoryReport.CollapseColor = System.Drawing.Color.Empty
        Me.VehicleHistoryReport.ComboBoxSource = Nothing
        Me.VehicleHistoryReport.Cursor = System.Windows.Forms.Cursors.Default
        Me.VehicleHistoryReport.DataMember = ""
        Me.VehicleHistoryReport.DataSource = Nothing
        Me.VehicleHistoryReport.DataView = Nothing
        Me.VehicleHistoryReport.DisableDefaultRightClick = False
        clsDmsData1.NoEvents = False
        clsDmsData1.OperatingSilent = False
        clsDmsData1.SessionId = Nothing
        Me.VehicleHistoryReport.DmsDataControl = clsDmsData1
        Me.VehicleHistoryReport.ExpandColor = System.Drawing.Color.Empty
        Me.VehicleHistoryReport.ExportInProgress = False
        Me.VehicleHistoryReport.FetchRowStyles = False
        Me.VehicleHistoryReport.FilterBar = False
        Me.VehicleHistoryReport.GroupBar = False
        Me.VehicleHistoryReport.GroupByCaption = Nothing
        Me.VehicleHistoryReport.GroupSummary = DorleVo.DmsReport.GroupFooterMode.NewGroup
        Me.VehicleHistoryReport.Heading = Nothing
        Me.VehicleHistoryReport.Location = New System.Drawing.Point(10, 9)
        Me.VehicleHistoryReport.LookupDataSource = Nothing
        Me.VehicleHistoryReport.MainViewStyle = DorleVo.DmsReport.ViewStyles.Grid
        Me.VehicleHistoryReport.Margin = New System.Windows.Forms.Padding(0)
        Me.VehicleHistoryReport.MarqueeStyle = Nothing
        Me.VehicleHistoryReport.MultiSelect = False
        Me.VehicleHistoryReport.Name = "VehicleHistoryReport"
        Me.VehicleHistoryReport.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.VehicleHistoryReport.ScrollTrack = False
        Me.VehicleHistoryReport.ShowSelectedCell = True
        Me.VehicleHistoryReport.Size = New System.Drawing.Size(1290, 389)
        Me.VehicleHistoryReport.SourceDataView = Nothing
        Me.VehicleHistoryReport.TabIndex = 1
        Me.VehicleHistoryReport.TimeAwareColouring = False
        Me.VehicleHistoryReport.ToolTipController = Nothing
        Me.VehicleHistoryReport.WrapCellPointer = False
        '
        'tbServiceFollowup
        '
        Me.tbServiceFollowup.Appearance.PageClient.BackColor = System.Drawing.Color.White
        Me.tbServiceFollowup.Appearance.PageClient.Options.UseBackColor = True
        Me.tbServiceFollowup.Controls.Add(Me.XtraScrollableControl2)
        Me.tbServiceFollowup.Name = "tbServiceFollowup"
        Me.tbServiceFollowup.Size = New System.Drawing.Size(1328, 427)
        Me.tbServiceFollowup.Text = "Service Follow up"
        '
        'XtraScrollableControl2
        '
        Me.XtraScrollableControl2.Controls.Add(Me.hgv)
        Me.XtraScrollableControl2.Controls.Add(Me.GroupBox4)
        Me.XtraScrollableControl2.Controls.Add(Me.GroupBox3)
        Me.XtraScrollableControl2.Controls.Add(Me.GroupBox2)
        Me.XtraScrollableControl2.Controls.Add(Me.GroupBox1)
        Me.XtraScrollableControl2.Controls.Add(Me.DmsLookup5)
        Me.XtraScrollableControl2.Controls.Add(Me.Label84)
        Me.XtraScrollableControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraScrollableControl2.Location = New System.Drawing.Point(0, 0)
        Me.XtraScrollableControl2.Name = "XtraScrollableControl2"
        Me.XtraScrollableControl2.Size = New System.Drawing.Size(1328, 427)
        Me.XtraScrollableControl2.TabIndex = 35
        '
        'hgv
        '
        Me.hgv.Amc = 20
        Me.hgv.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.hgv.DmsDataControl = Nothing
        Me.hgv.enabled = True
        Me.hgv.FlatStyle = Nothing
        Me.hgv.Location = New System.Drawing.Point(546, 94)
        Me.hgv.Name = "hgv"
        Me.hgv.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hgv.Properties.Appearance.Options.UseFont = True
        Me.hgv.Properties.Caption = "HGV"
        Me.hgv.RecordName = "Vehicle"
        Me.hgv.Size = New System.Drawing.Size(156, 19)
        Me.hgv.Svmc = 0
        Me.hgv.TabIndex = 34
        Me.hgv.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.hgv.TextImageRelation = Nothing
        Me.hgv.UseVisualStyleBackColor = False
        Me.hgv.Vmc = 31
        '
        'GroupBox4
        '
        Me.GroupBox4.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.GroupBox4.Appearance.Options.UseBackColor = True
        Me.GroupBox4.Controls.Add(Me.DmsCheckBox1)
        Me.GroupBox4.Controls.Add(Me.Label85)
        Me.GroupBox4.Controls.Add(Me.DmsTextBox67)
        Me.GroupBox4.Location = New System.Drawing.Point(546, 136)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox4.Size = New System.Drawing.Size(276, 135)
        Me.GroupBox4.TabIndex = 32
        Me.GroupBox4.Text = "Tacho"
        '
        'DmsCheckBox1
        '
        Me.DmsCheckBox1.Amc = 20
        Me.DmsCheckBox1.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.DmsCheckBox1.DmsDataControl = Nothing
        Me.DmsCheckBox1.enabled = True
        Me.DmsCheckBox1.FlatStyle = Nothing
        Me.DmsCheckBox1.Location = New System.Drawing.Point(15, 25)
        Me.DmsCheckBox1.Name = "DmsCheckBox1"
        Me.DmsCheckBox1.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox1.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox1.Properties.Caption = "No Tacho"
        Me.DmsCheckBox1.RecordName = "Vehicle"
        Me.DmsCheckBox1.Size = New System.Drawing.Size(104, 19)
        Me.DmsCheckBox1.Svmc = 0
        Me.DmsCheckBox1.TabIndex = 28
        Me.DmsCheckBox1.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox1.TextImageRelation = Nothing
        Me.DmsCheckBox1.UseVisualStyleBackColor = False
        Me.DmsCheckBox1.Vmc = 30
        '
        'Label85
        '
        Me.Label85.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label85.ImageAlign = Nothing
        Me.Label85.Location = New System.Drawing.Point(12, 55)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(45, 13)
        Me.Label85.TabIndex = 24
        Me.Label85.Text = "2 Yr Date"
        Me.Label85.TextAlign = "TopRight"
        '
        'DmsTextBox67
        '
        Me.DmsTextBox67.AIPrompt = ""
        Me.DmsTextBox67.Amc = 20
        Me.DmsTextBox67.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox67.Appearance.Options.UseFont = True
        Me.DmsTextBox67.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox67.DmsDataControl = Nothing
        Me.DmsTextBox67.HintText = ""
        Me.DmsTextBox67.IsModified = False
        Me.DmsTextBox67.IsSage = False
        Me.DmsTextBox67.Location = New System.Drawing.Point(72, 55)
        Me.DmsTextBox67.MultiLine = False
        Me.DmsTextBox67.MultiLineSeperator = "ü"
        Me.DmsTextBox67.Name = "DmsTextBox67"
        Me.DmsTextBox67.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox67.Password = False
        Me.DmsTextBox67.ReadOnly = False
        Me.DmsTextBox67.RecordName = "Vehicle"
        Me.DmsTextBox67.SelectionStart = 0
        Me.DmsTextBox67.Size = New System.Drawing.Size(91, 24)
        Me.DmsTextBox67.Svmc = 0
        Me.DmsTextBox67.TabIndex = 26
        Me.DmsTextBox67.Type = DorleVo.DmsTextBox.DataType.DateOnly
        Me.DmsTextBox67.Vmc = 24
        Me.DmsTextBox67.WordWrap = False
        '
        'GroupBox3
        '
        Me.GroupBox3.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.GroupBox3.Appearance.Options.UseBackColor = True
        Me.GroupBox3.Controls.Add(Me.Label80)
        Me.GroupBox3.Controls.Add(Me.Label83)
        Me.GroupBox3.Controls.Add(Me.DmsTextBox66)
        Me.GroupBox3.Controls.Add(Me.Label81)
        Me.GroupBox3.Controls.Add(Me.DmsTextBox65)
        Me.GroupBox3.Controls.Add(Me.DmsTextBox64)
        Me.GroupBox3.Controls.Add(Me.Label82)
        Me.GroupBox3.Location = New System.Drawing.Point(14, 304)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox3.Size = New System.Drawing.Size(525, 159)
        Me.GroupBox3.TabIndex = 31
        Me.GroupBox3.Text = "Vosa"
        Me.GroupBox3.Visible = False
        '
        'Label80
        '
        Me.Label80.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label80.ImageAlign = Nothing
        Me.Label80.Location = New System.Drawing.Point(193, 82)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(35, 13)
        Me.Label80.TabIndex = 25
        Me.Label80.Text = "Months"
        Me.Label80.TextAlign = Nothing
        '
        'Label83
        '
        Me.Label83.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label83.ImageAlign = Nothing
        Me.Label83.Location = New System.Drawing.Point(28, 29)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(76, 13)
        Me.Label83.TabIndex = 20
        Me.Label83.Text = "Last VOSA Date"
        Me.Label83.TextAlign = "TopRight"
        '
        'DmsTextBox66
        '
        Me.DmsTextBox66.AIPrompt = ""
        Me.DmsTextBox66.Amc = 20
        Me.DmsTextBox66.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox66.Appearance.Options.UseFont = True
        Me.DmsTextBox66.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox66.DmsDataControl = Nothing
        Me.DmsTextBox66.HintText = ""
        Me.DmsTextBox66.IsModified = False
        Me.DmsTextBox66.IsSage = False
        Me.DmsTextBox66.Location = New System.Drawing.Point(144, 25)
        Me.DmsTextBox66.MultiLine = False
        Me.DmsTextBox66.MultiLineSeperator = "ü"
        Me.DmsTextBox66.Name = "DmsTextBox66"
        Me.DmsTextBox66.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox66.Password = False
        Me.DmsTextBox66.ReadOnly = False
        Me.DmsTextBox66.RecordName = "Vehicle"
        Me.DmsTextBox66.SelectionStart = 0
        Me.DmsTextBox66.Size = New System.Drawing.Size(112, 24)
        Me.DmsTextBox66.Svmc = 0
        Me.DmsTextBox66.TabIndex = 22
        Me.DmsTextBox66.Type = DorleVo.DmsTextBox.DataType.DateOnly
        Me.DmsTextBox66.Vmc = 20
        Me.DmsTextBox66.WordWrap = False
        '
        'Label81
        '
        Me.Label81.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label81.ImageAlign = Nothing
        Me.Label81.Location = New System.Drawing.Point(28, 80)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(109, 13)
        Me.Label81.TabIndex = 24
        Me.Label81.Text = "VOSA Follow Up Period"
        Me.Label81.TextAlign = "TopRight"
        '
        'DmsTextBox65
        '
        Me.DmsTextBox65.AIPrompt = ""
        Me.DmsTextBox65.Amc = 20
        Me.DmsTextBox65.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox65.Appearance.Options.UseFont = True
        Me.DmsTextBox65.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox65.DmsDataControl = Nothing
        Me.DmsTextBox65.HintText = ""
        Me.DmsTextBox65.IsModified = False
        Me.DmsTextBox65.IsSage = False
        Me.DmsTextBox65.Location = New System.Drawing.Point(144, 51)
        Me.DmsTextBox65.MultiLine = False
        Me.DmsTextBox65.MultiLineSeperator = "ü"
        Me.DmsTextBox65.Name = "DmsTextBox65"
        Me.DmsTextBox65.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox65.Password = False
        Me.DmsTextBox65.ReadOnly = False
        Me.DmsTextBox65.RecordName = "Vehicle"
        Me.DmsTextBox65.SelectionStart = 0
        Me.DmsTextBox65.Size = New System.Drawing.Size(112, 24)
        Me.DmsTextBox65.Svmc = 0
        Me.DmsTextBox65.TabIndex = 23
        Me.DmsTextBox65.Type = DorleVo.DmsTextBox.DataType.DateOnly
        Me.DmsTextBox65.Vmc = 21
        Me.DmsTextBox65.WordWrap = False
        '
        'DmsTextBox64
        '
        Me.DmsTextBox64.AIPrompt = ""
        Me.DmsTextBox64.Amc = 20
        Me.DmsTextBox64.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox64.Appearance.Options.UseFont = True
        Me.DmsTextBox64.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox64.DmsDataControl = Nothing
        Me.DmsTextBox64.HintText = ""
        Me.DmsTextBox64.IsModified = False
        Me.DmsTextBox64.IsSage = False
        Me.DmsTextBox64.Location = New System.Drawing.Point(144, 76)
        Me.DmsTextBox64.MultiLine = False
        Me.DmsTextBox64.MultiLineSeperator = "ü"
        Me.DmsTextBox64.Name = "DmsTextBox64"
        Me.DmsTextBox64.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox64.Password = False
        Me.DmsTextBox64.ReadOnly = False
        Me.DmsTextBox64.RecordName = "Vehicle"
        Me.DmsTextBox64.SelectionStart = 0
        Me.DmsTextBox64.Size = New System.Drawing.Size(44, 24)
        Me.DmsTextBox64.Svmc = 0
        Me.DmsTextBox64.TabIndex = 26
        Me.DmsTextBox64.Type = DorleVo.DmsTextBox.DataType.Integer
        Me.DmsTextBox64.Vmc = 22
        Me.DmsTextBox64.WordWrap = False
        '
        'Label82
        '
        Me.Label82.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label82.ImageAlign = Nothing
        Me.Label82.Location = New System.Drawing.Point(28, 55)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(79, 13)
        Me.Label82.TabIndex = 21
        Me.Label82.Text = "Next VOSA Date"
        Me.Label82.TextAlign = "TopRight"
        '
        'GroupBox2
        '
        Me.GroupBox2.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.GroupBox2.Appearance.Options.UseBackColor = True
        Me.GroupBox2.Controls.Add(Me.Label66)
        Me.GroupBox2.Controls.Add(Me.Label65)
        Me.GroupBox2.Controls.Add(Me.Label68)
        Me.GroupBox2.Controls.Add(Me.DmsTextBox51)
        Me.GroupBox2.Controls.Add(Me.DmsTextBox52)
        Me.GroupBox2.Controls.Add(Me.Label67)
        Me.GroupBox2.Controls.Add(Me.DmsTextBox53)
        Me.GroupBox2.Location = New System.Drawing.Point(546, 304)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox2.Size = New System.Drawing.Size(525, 160)
        Me.GroupBox2.TabIndex = 30
        Me.GroupBox2.Text = "PMI"
        Me.GroupBox2.Visible = False
        '
        'Label66
        '
        Me.Label66.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label66.ImageAlign = Nothing
        Me.Label66.Location = New System.Drawing.Point(28, 57)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(70, 13)
        Me.Label66.TabIndex = 13
        Me.Label66.Text = "Next PMI Date"
        Me.Label66.TextAlign = "TopRight"
        '
        'Label65
        '
        Me.Label65.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label65.ImageAlign = Nothing
        Me.Label65.Location = New System.Drawing.Point(28, 29)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(67, 13)
        Me.Label65.TabIndex = 12
        Me.Label65.Text = "Last PMI Date"
        Me.Label65.TextAlign = "TopRight"
        '
        'Label68
        '
        Me.Label68.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label68.ImageAlign = Nothing
        Me.Label68.Location = New System.Drawing.Point(194, 86)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(32, 13)
        Me.Label68.TabIndex = 18
        Me.Label68.Text = "Weeks"
        Me.Label68.TextAlign = Nothing
        '
        'DmsTextBox51
        '
        Me.DmsTextBox51.AIPrompt = ""
        Me.DmsTextBox51.Amc = 20
        Me.DmsTextBox51.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox51.Appearance.Options.UseFont = True
        Me.DmsTextBox51.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox51.DmsDataControl = Nothing
        Me.DmsTextBox51.HintText = ""
        Me.DmsTextBox51.IsModified = False
        Me.DmsTextBox51.IsSage = False
        Me.DmsTextBox51.Location = New System.Drawing.Point(144, 25)
        Me.DmsTextBox51.MultiLine = False
        Me.DmsTextBox51.MultiLineSeperator = "ü"
        Me.DmsTextBox51.Name = "DmsTextBox51"
        Me.DmsTextBox51.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox51.Password = False
        Me.DmsTextBox51.ReadOnly = False
        Me.DmsTextBox51.RecordName = "Vehicle"
        Me.DmsTextBox51.SelectionStart = 0
        Me.DmsTextBox51.Size = New System.Drawing.Size(112, 24)
        Me.DmsTextBox51.Svmc = 0
        Me.DmsTextBox51.TabIndex = 15
        Me.DmsTextBox51.Type = DorleVo.DmsTextBox.DataType.DateOnly
        Me.DmsTextBox51.Vmc = 17
        Me.DmsTextBox51.WordWrap = False
        '
        'DmsTextBox52
        '
        Me.DmsTextBox52.AIPrompt = ""
        Me.DmsTextBox52.Amc = 20
        Me.DmsTextBox52.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox52.Appearance.Options.UseFont = True
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
    End Sub

End Class
