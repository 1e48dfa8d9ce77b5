Partial Class frmDmsAssetsMaintainAsset
    Inherits TalvoTia.frmDmsBase

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDmsAssetsMaintainAsset))
        Me.dmsTxtFleetNo = New DorleVo.DmsTextBox()
        Me.GroupBox1 = New DorleVo.DmsGroupControl()
        Me.Label90 = New DorleVo.DmsLabel()
        Me.DmsTextBox53 = New DorleVo.DmsTextBox()
        Me.Label89 = New DorleVo.DmsLabel()
        Me.DmsTextBox52 = New DorleVo.DmsTextBox()
        Me.Label88 = New DorleVo.DmsLabel()
        Me.DmsLookup5 = New DorleVo.DmsLookup()
        Me.Label85 = New DorleVo.DmsLabel()
        Me.DmsTextBox50 = New DorleVo.DmsTextBox()
        Me.Label84 = New DorleVo.DmsLabel()
        Me.DmsTextBox49 = New DorleVo.DmsTextBox()
        Me.DmsLookup2 = New DorleVo.DmsLookup()
        Me.Label71 = New DorleVo.DmsLabel()
        Me.DmsCheckBox1 = New DorleVo.DmsCheckBox()
        Me.dmsTxtEngNo = New DorleVo.DmsTextBox()
        Me.DmsButton3 = New DorleVo.DmsButton()
        Me.dmsTxtBranch = New DorleVo.DmsTextBox()
        Me.dmsTxtVrm = New DorleVo.DmsTextBox()
        Me.lbl = New DorleVo.DmsLabel()
        Me.Label2 = New DorleVo.DmsLabel()
        Me.dmsBtnVrm = New DorleVo.DmsButton()
        Me.Label1 = New DorleVo.DmsLabel()
        Me.dmsModel = New DorleVo.DmsModel()
        Me.Label14 = New DorleVo.DmsLabel()
        Me.dmsTxtTyreDets = New DorleVo.DmsTextBox()
        Me.Label11 = New DorleVo.DmsLabel()
        Me.Label10 = New DorleVo.DmsLabel()
        Me.dmsTxtKey1 = New DorleVo.DmsTextBox()
        Me.dmsTxtKey2 = New DorleVo.DmsTextBox()
        Me.Label5 = New DorleVo.DmsLabel()
        Me.dmsTxtRadioCode = New DorleVo.DmsTextBox()
        Me.Label6 = New DorleVo.DmsLabel()
        Me.dmsLuClock = New DorleVo.DmsLookup()
        Me.Label3 = New DorleVo.DmsLabel()
        Me.Label4 = New DorleVo.DmsLabel()
        Me.dmsTxtChassis = New DorleVo.DmsTextBox()
        Me.Label19 = New DorleVo.DmsLabel()
        Me.DmsTextBox5 = New DorleVo.DmsTextBox()
        Me.Label18 = New DorleVo.DmsLabel()
        Me.DmsLookup1 = New DorleVo.DmsLookup()
        Me.Label8 = New DorleVo.DmsLabel()
        Me.Label20 = New DorleVo.DmsLabel()
        Me.DmsTextBox6 = New DorleVo.DmsTextBox()
        Me.Label7 = New DorleVo.DmsLabel()
        Me.dmsLuGroup = New DorleVo.DmsLookup()
        Me.GroupBox4 = New DorleVo.DmsGroupControl()
        Me.Label22 = New DorleVo.DmsLabel()
        Me.DmsTextBox3 = New DorleVo.DmsTextBox()
        Me.Label23 = New DorleVo.DmsLabel()
        Me.DmsTextBox4 = New DorleVo.DmsTextBox()
        Me.TabControl1 = New DorleVo.NavTabControl()
        Me.TabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.DmsAccountList4 = New DorleVo.DmsAccountList()
        Me.DmsLookup3 = New DorleVo.DmsLookup()
        Me.Label68 = New DorleVo.DmsLabel()
        Me.GroupBox2 = New DorleVo.DmsGroupControl()
        Me.btnPurchase = New DorleVo.DmsButton()
        Me.txtFulleOwned = New DorleVo.DmsCheckBox()
        Me.Label21 = New DorleVo.DmsLabel()
        Me.txtPurchAssetValue = New DorleVo.DmsTextBox()
        Me.txtPurchStartDate = New DorleVo.DmsTextBox()
        Me.Label24 = New DorleVo.DmsLabel()
        Me.Label26 = New DorleVo.DmsLabel()
        Me.txtPurchResidual = New DorleVo.DmsTextBox()
        Me.txtPurchEndDate = New DorleVo.DmsTextBox()
        Me.Label25 = New DorleVo.DmsLabel()
        Me.GroupBox3 = New DorleVo.DmsGroupControl()
        Me.DmsAccountList3 = New DorleVo.DmsAccountList()
        Me.DmsCheckBox2 = New DorleVo.DmsCheckBox()
        Me.rptFin = New DorleVo.DmsReport()
        Me.DmsTextBox54 = New DorleVo.DmsTextBox()
        Me.Label91 = New DorleVo.DmsLabel()
        Me.btnInvoiceToFinanceCompany = New DorleVo.DmsButton()
        Me.DmsTextBox48 = New DorleVo.DmsTextBox()
        Me.Label83 = New DorleVo.DmsLabel()
        Me.DmsTextBox43 = New DorleVo.DmsTextBox()
        Me.Label78 = New DorleVo.DmsLabel()
        Me.txtFinNoOfPayments = New DorleVo.DmsTextBox()
        Me.Label54 = New DorleVo.DmsLabel()
        Me.txtFinalPayment = New DorleVo.DmsTextBox()
        Me.txtFinMonthlyPayment = New DorleVo.DmsTextBox()
        Me.txtFinIniitlaPayment = New DorleVo.DmsTextBox()
        Me.Label45 = New DorleVo.DmsLabel()
        Me.Label51 = New DorleVo.DmsLabel()
        Me.Label53 = New DorleVo.DmsLabel()
        Me.DmsTextBox31 = New DorleVo.DmsTextBox()
        Me.DmsTextBox30 = New DorleVo.DmsTextBox()
        Me.DmsTextBox19 = New DorleVo.DmsTextBox()
        Me.Label43 = New DorleVo.DmsLabel()
        Me.Label35 = New DorleVo.DmsLabel()
        Me.Label31 = New DorleVo.DmsLabel()
        Me.Label17 = New DorleVo.DmsLabel()
        Me.Label12 = New DorleVo.DmsLabel()
        Me.Label40 = New DorleVo.DmsLabel()
        Me.Label39 = New DorleVo.DmsLabel()
        Me.DmsTextBox18 = New DorleVo.DmsTextBox()
        Me.DmsTextBox16 = New DorleVo.DmsTextBox()
        Me.Label37 = New DorleVo.DmsLabel()
        Me.DmsTextBox20 = New DorleVo.DmsTextBox()
        Me.Label41 = New DorleVo.DmsLabel()
        Me.Label64 = New DorleVo.DmsLabel()
        Me.TabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.DmsLookup4 = New DorleVo.DmsLookup()
        Me.Label87 = New DorleVo.DmsLabel()
        Me.DmsTextBox51 = New DorleVo.DmsTextBox()
        Me.Label86 = New DorleVo.DmsLabel()
        Me.DmsTextBox40 = New DorleVo.DmsTextBox()
        Me.Label74 = New DorleVo.DmsLabel()
        Me.DmsTextBox39 = New DorleVo.DmsTextBox()
        Me.Label73 = New DorleVo.DmsLabel()
        Me.DmsTextBox33 = New DorleVo.DmsTextBox()
        Me.DmsTextBox10 = New DorleVo.DmsTextBox()
        Me.DmsTextBox9 = New DorleVo.DmsTextBox()
        Me.DmsTextBox8 = New DorleVo.DmsTextBox()
        Me.DmsTextBox7 = New DorleVo.DmsTextBox()
        Me.DmsTextBox2 = New DorleVo.DmsTextBox()
        Me.DmsTextBox1 = New DorleVo.DmsTextBox()
        Me.Label59 = New DorleVo.DmsLabel()
        Me.Label58 = New DorleVo.DmsLabel()
        Me.Label57 = New DorleVo.DmsLabel()
        Me.Label56 = New DorleVo.DmsLabel()
        Me.Label55 = New DorleVo.DmsLabel()
        Me.Label42 = New DorleVo.DmsLabel()
        Me.Label38 = New DorleVo.DmsLabel()
        Me.TabPage7 = New DevExpress.XtraTab.XtraTabPage()
        Me.rptHistory = New DorleVo.DmsReport()
        Me.DmsBtnRefresh = New DorleVo.DmsButton()
        Me.tabDisposal = New DevExpress.XtraTab.XtraTabPage()
        Me.GroupBox5 = New DorleVo.DmsGroupControl()
        Me.btnCopyInvoice = New DorleVo.DmsButton()
        Me.Label36 = New DorleVo.DmsLabel()
        Me.Label15 = New DorleVo.DmsLabel()
        Me.Label27 = New DorleVo.DmsLabel()
        Me.Label29 = New DorleVo.DmsLabel()
        Me.Label28 = New DorleVo.DmsLabel()
        Me.DmsTextBox13 = New DorleVo.DmsTextBox()
        Me.DmsTextBox11 = New DorleVo.DmsTextBox()
        Me.DmsTextBox12 = New DorleVo.DmsTextBox()
        Me.btnTerminate = New DorleVo.DmsButton()
        Me.TabPage5 = New DevExpress.XtraTab.XtraTabPage()
        Me.GroupBox8 = New DorleVo.DmsGroupControl()
        Me.DmsRptRfl = New DorleVo.DmsReport()
        Me.Label81 = New DorleVo.DmsLabel()
        Me.DmsTextBox46 = New DorleVo.DmsTextBox()
        Me.Label80 = New DorleVo.DmsLabel()
        Me.DmsTextBox45 = New DorleVo.DmsTextBox()
        Me.Label79 = New DorleVo.DmsLabel()
        Me.DmsTextBox44 = New DorleVo.DmsTextBox()
        Me.Label67 = New DorleVo.DmsLabel()
        Me.DmsTextBox34 = New DorleVo.DmsTextBox()
        Me.tblRflHistory = New DorleVo.DmsTable()
        Me.Label60 = New DorleVo.DmsLabel()
        Me.DmsTextBox14 = New DorleVo.DmsTextBox()
        Me.Label9 = New DorleVo.DmsLabel()
        Me.Label63 = New DorleVo.DmsLabel()
        Me.DmsTextBox17 = New DorleVo.DmsTextBox()
        Me.Label16 = New DorleVo.DmsLabel()
        Me.dmsTxtTaxClass = New DorleVo.DmsTextBox()
        Me.Label65 = New DorleVo.DmsLabel()
        Me.DmsTextBox27 = New DorleVo.DmsTextBox()
        Me.Label61 = New DorleVo.DmsLabel()
        Me.Label66 = New DorleVo.DmsLabel()
        Me.DmsTextBox32 = New DorleVo.DmsTextBox()
        Me.GroupBox6 = New DorleVo.DmsGroupControl()
        Me.rptMaintenanceBudget = New DorleVo.DmsReport()
        Me.Label77 = New DorleVo.DmsLabel()
        Me.DmsTextBox42 = New DorleVo.DmsTextBox()
        Me.DmsTextBox25 = New DorleVo.DmsTextBox()
        Me.DmsTextBox21 = New DorleVo.DmsTextBox()
        Me.Label62 = New DorleVo.DmsLabel()
        Me.Label52 = New DorleVo.DmsLabel()
        Me.Label34 = New DorleVo.DmsLabel()
        Me.Label33 = New DorleVo.DmsLabel()
        Me.DmsTextBox29 = New DorleVo.DmsTextBox()
        Me.DmsTextBox28 = New DorleVo.DmsTextBox()
        Me.Label32 = New DorleVo.DmsLabel()
        Me.DmsTextBox15 = New DorleVo.DmsTextBox()
        Me.Label50 = New DorleVo.DmsLabel()
        Me.TabPage3 = New DevExpress.XtraTab.XtraTabPage()
        Me.GroupBox10 = New DorleVo.DmsGroupControl()
        Me.rptInterest = New DorleVo.DmsReport()
        Me.DmsTextBox47 = New DorleVo.DmsTextBox()
        Me.Label82 = New DorleVo.DmsLabel()
        Me.DmsTextBox36 = New DorleVo.DmsTextBox()
        Me.Label76 = New DorleVo.DmsLabel()
        Me.DmsTextBox37 = New DorleVo.DmsTextBox()
        Me.Label70 = New DorleVo.DmsLabel()
        Me.DmsTextBox38 = New DorleVo.DmsTextBox()
        Me.Label72 = New DorleVo.DmsLabel()
        Me.Label49 = New DorleVo.DmsLabel()
        Me.Label47 = New DorleVo.DmsLabel()
        Me.DmsTextBox26 = New DorleVo.DmsTextBox()
        Me.DmsTextBox23 = New DorleVo.DmsTextBox()
        Me.Label48 = New DorleVo.DmsLabel()
        Me.GroupBox9 = New DorleVo.DmsGroupControl()
        Me.rptDepreciation = New DorleVo.DmsReport()
        Me.DmsTextBox35 = New DorleVo.DmsTextBox()
        Me.Label69 = New DorleVo.DmsLabel()
        Me.DmsTextBox41 = New DorleVo.DmsTextBox()
        Me.Label75 = New DorleVo.DmsLabel()
        Me.DmsTextBox24 = New DorleVo.DmsTextBox()
        Me.Label46 = New DorleVo.DmsLabel()
        Me.DmsTextBox22 = New DorleVo.DmsTextBox()
        Me.Label44 = New DorleVo.DmsLabel()
        Me.Label30 = New DorleVo.DmsLabel()
        Me.tabOutstandingPO = New DevExpress.XtraTab.XtraTabPage()
        Me.rptOutstandingPo = New DorleVo.DmsReport()
        Me.tabIncome = New DevExpress.XtraTab.XtraTabPage()
        Me.rptIncome = New DorleVo.DmsReport()
        Me.tabRecharges = New DevExpress.XtraTab.XtraTabPage()
        Me.btnManualRecharge = New DorleVo.DmsButton()
        Me.rptRecharges = New DorleVo.DmsReport()
        Me.dmsBtnCloseForm = New DorleVo.DmsButton()
        CType(Me.GroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.DmsCheckBox1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        CType(Me.TabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.GroupBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.txtFulleOwned.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.DmsCheckBox2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        Me.tabDisposal.SuspendLayout()
        CType(Me.GroupBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox5.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        CType(Me.GroupBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox8.SuspendLayout()
        CType(Me.GroupBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox6.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        CType(Me.GroupBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox10.SuspendLayout()
        CType(Me.GroupBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox9.SuspendLayout()
        Me.tabOutstandingPO.SuspendLayout()
        Me.tabIncome.SuspendLayout()
        Me.tabRecharges.SuspendLayout()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(0, 675)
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
        'dmsTxtFleetNo
        '
        Me.dmsTxtFleetNo.AIPrompt = ""
        Me.dmsTxtFleetNo.Amc = 1
        Me.dmsTxtFleetNo.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dmsTxtFleetNo.Appearance.Options.UseFont = True
        Me.dmsTxtFleetNo.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.dmsTxtFleetNo.DmsDataControl = Nothing
        Me.dmsTxtFleetNo.IsModified = False
        Me.dmsTxtFleetNo.IsSage = False
        Me.dmsTxtFleetNo.Location = New System.Drawing.Point(95, 32)
        Me.dmsTxtFleetNo.MultiLine = False
        Me.dmsTxtFleetNo.MultiLineSeperator = "ü"
        Me.dmsTxtFleetNo.Name = "dmsTxtFleetNo"
        Me.dmsTxtFleetNo.Password = False
        Me.dmsTxtFleetNo.RecordName = "asset"
        Me.dmsTxtFleetNo.SelectionStart = CType(0, Object)
        Me.dmsTxtFleetNo.Size = New System.Drawing.Size(80, 24)
        Me.dmsTxtFleetNo.Svmc = 0
        Me.dmsTxtFleetNo.TabIndex = 0
        Me.dmsTxtFleetNo.TabStop = False
        Me.dmsTxtFleetNo.Type = DorleVo.DmsTextBox.DataType.TextNoDictionary
        Me.dmsTxtFleetNo.Vmc = 0
        Me.dmsTxtFleetNo.WordWrap = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.Label90)
        Me.GroupBox1.Controls.Add(Me.DmsTextBox53)
        Me.GroupBox1.Controls.Add(Me.Label89)
        Me.GroupBox1.Controls.Add(Me.DmsTextBox52)
        Me.GroupBox1.Controls.Add(Me.Label88)
        Me.GroupBox1.Controls.Add(Me.DmsLookup5)
        Me.GroupBox1.Controls.Add(Me.Label85)
        Me.GroupBox1.Controls.Add(Me.DmsTextBox50)
        Me.GroupBox1.Controls.Add(Me.Label84)
        Me.GroupBox1.Controls.Add(Me.DmsTextBox49)
        Me.GroupBox1.Controls.Add(Me.DmsLookup2)
        Me.GroupBox1.Controls.Add(Me.Label71)
        Me.GroupBox1.Controls.Add(Me.DmsCheckBox1)
        Me.GroupBox1.Controls.Add(Me.dmsTxtEngNo)
        Me.GroupBox1.Controls.Add(Me.dmsTxtFleetNo)
        Me.GroupBox1.Controls.Add(Me.DmsButton3)
        Me.GroupBox1.Controls.Add(Me.dmsTxtBranch)
        Me.GroupBox1.Controls.Add(Me.dmsTxtVrm)
        Me.GroupBox1.Controls.Add(Me.lbl)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.dmsBtnVrm)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.dmsModel)
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.dmsTxtTyreDets)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.dmsTxtKey1)
        Me.GroupBox1.Controls.Add(Me.dmsTxtKey2)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.dmsTxtRadioCode)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.dmsLuClock)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.dmsTxtChassis)
        Me.GroupBox1.Controls.Add(Me.Label19)
        Me.GroupBox1.Controls.Add(Me.DmsTextBox5)
        Me.GroupBox1.Controls.Add(Me.Label18)
        Me.GroupBox1.Controls.Add(Me.DmsLookup1)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.Label20)
        Me.GroupBox1.Controls.Add(Me.DmsTextBox6)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.dmsLuGroup)
        Me.GroupBox1.Controls.Add(Me.GroupBox4)
        Me.GroupBox1.Location = New System.Drawing.Point(9, 9)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(1332, 295)
        Me.GroupBox1.TabIndex = 49
        Me.GroupBox1.Text = "Vehicle Details"
        '
        'Label90
        '
        Me.Label90.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label90.ImageAlign = Nothing
        Me.Label90.Location = New System.Drawing.Point(341, 180)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(54, 13)
        Me.Label90.TabIndex = 67
        Me.Label90.Text = "P11D Value"
        Me.Label90.TextAlign = "MiddleLeft"
        '
        'DmsTextBox53
        '
        Me.DmsTextBox53.AIPrompt = ""
        Me.DmsTextBox53.Amc = 34
        Me.DmsTextBox53.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox53.Appearance.Options.UseFont = True
        Me.DmsTextBox53.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox53.DmsDataControl = Nothing
        Me.DmsTextBox53.IsModified = False
        Me.DmsTextBox53.IsSage = False
        Me.DmsTextBox53.Location = New System.Drawing.Point(423, 178)
        Me.DmsTextBox53.MultiLine = False
        Me.DmsTextBox53.MultiLineSeperator = "ü"
        Me.DmsTextBox53.Name = "DmsTextBox53"
        Me.DmsTextBox53.Password = False
        Me.DmsTextBox53.RecordName = "asset"
        Me.DmsTextBox53.SelectionStart = CType(0, Object)
        Me.DmsTextBox53.Size = New System.Drawing.Size(80, 25)
        Me.DmsTextBox53.Svmc = 0
        Me.DmsTextBox53.TabIndex = 66
        Me.DmsTextBox53.Type = DorleVo.DmsTextBox.DataType.Real
        Me.DmsTextBox53.Vmc = 0
        Me.DmsTextBox53.WordWrap = False
        '
        'Label89
        '
        Me.Label89.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label89.ImageAlign = Nothing
        Me.Label89.Location = New System.Drawing.Point(341, 93)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(22, 13)
        Me.Label89.TabIndex = 65
        Me.Label89.Text = "CO2"
        Me.Label89.TextAlign = "MiddleLeft"
        '
        'DmsTextBox52
        '
        Me.DmsTextBox52.AIPrompt = ""
        Me.DmsTextBox52.Amc = 33
        Me.DmsTextBox52.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox52.Appearance.Options.UseFont = True
        Me.DmsTextBox52.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox52.DmsDataControl = Nothing
        Me.DmsTextBox52.IsModified = False
        Me.DmsTextBox52.IsSage = False
        Me.DmsTextBox52.Location = New System.Drawing.Point(423, 91)
        Me.DmsTextBox52.MultiLine = False
        Me.DmsTextBox52.MultiLineSeperator = "ü"
        Me.DmsTextBox52.Name = "DmsTextBox52"
        Me.DmsTextBox52.Password = False
        Me.DmsTextBox52.RecordName = "asset"
        Me.DmsTextBox52.SelectionStart = CType(0, Object)
        Me.DmsTextBox52.Size = New System.Drawing.Size(80, 25)
        Me.DmsTextBox52.Svmc = 0
        Me.DmsTextBox52.TabIndex = 64
        Me.DmsTextBox52.Type = DorleVo.DmsTextBox.DataType.[Integer]
        Me.DmsTextBox52.Vmc = 0
        Me.DmsTextBox52.WordWrap = False
        '
        'Label88
        '
        Me.Label88.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label88.ImageAlign = Nothing
        Me.Label88.Location = New System.Drawing.Point(649, 96)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(45, 13)
        Me.Label88.TabIndex = 63
        Me.Label88.Text = "Category"
        Me.Label88.TextAlign = "MiddleLeft"
        '
        'DmsLookup5
        '
        Me.DmsLookup5.AllowCreate = True
        Me.DmsLookup5.Amc = 32
        Me.DmsLookup5.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup5.Appearance.Options.UseFont = True
        Me.DmsLookup5.Cursor = System.Windows.Forms.Cursors.Default
        Me.DmsLookup5.DefaultValue = Nothing
        Me.DmsLookup5.Description = Nothing
        Me.DmsLookup5.DmsDataControl = Nothing
        Me.DmsLookup5.DmsRecordName = "asset"
        Me.DmsLookup5.IsCompany = False
        Me.DmsLookup5.Location = New System.Drawing.Point(748, 90)
        Me.DmsLookup5.LookupAmc = "1"
        Me.DmsLookup5.LookupData = ""
        Me.DmsLookup5.LookupFileName = "PROFILE.TABLES"
        Me.DmsLookup5.LookupItemName = "ASSET.CATEGORY"
        Me.DmsLookup5.Name = "DmsLookup5"
        Me.DmsLookup5.Size = New System.Drawing.Size(204, 24)
        Me.DmsLookup5.Svmc = 0
        Me.DmsLookup5.TabIndex = 62
        Me.DmsLookup5.Value = Nothing
        Me.DmsLookup5.Vmc = 0
        '
        'Label85
        '
        Me.Label85.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label85.ImageAlign = Nothing
        Me.Label85.Location = New System.Drawing.Point(16, 91)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(45, 13)
        Me.Label85.TabIndex = 60
        Me.Label85.Text = "Reg Date"
        Me.Label85.TextAlign = "MiddleLeft"
        '
        'DmsTextBox50
        '
        Me.DmsTextBox50.AIPrompt = ""
        Me.DmsTextBox50.Amc = 31
        Me.DmsTextBox50.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox50.Appearance.Options.UseFont = True
        Me.DmsTextBox50.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox50.DmsDataControl = Nothing
        Me.DmsTextBox50.IsModified = False
        Me.DmsTextBox50.IsSage = False
        Me.DmsTextBox50.Location = New System.Drawing.Point(95, 90)
        Me.DmsTextBox50.MultiLine = False
        Me.DmsTextBox50.MultiLineSeperator = "ü"
        Me.DmsTextBox50.Name = "DmsTextBox50"
        Me.DmsTextBox50.Password = False
        Me.DmsTextBox50.RecordName = "asset"
        Me.DmsTextBox50.SelectionStart = CType(0, Object)
        Me.DmsTextBox50.Size = New System.Drawing.Size(96, 24)
        Me.DmsTextBox50.Svmc = 0
        Me.DmsTextBox50.TabIndex = 61
        Me.DmsTextBox50.Type = DorleVo.DmsTextBox.DataType.TextWithDate
        Me.DmsTextBox50.Vmc = 0
        Me.DmsTextBox50.WordWrap = False
        '
        'Label84
        '
        Me.Label84.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label84.ImageAlign = Nothing
        Me.Label84.Location = New System.Drawing.Point(16, 149)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(31, 13)
        Me.Label84.TabIndex = 58
        Me.Label84.Text = "Colour"
        Me.Label84.TextAlign = "MiddleLeft"
        '
        'DmsTextBox49
        '
        Me.DmsTextBox49.AIPrompt = ""
        Me.DmsTextBox49.Amc = 30
        Me.DmsTextBox49.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox49.Appearance.Options.UseFont = True
        Me.DmsTextBox49.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox49.DmsDataControl = Nothing
        Me.DmsTextBox49.IsModified = False
        Me.DmsTextBox49.IsSage = False
        Me.DmsTextBox49.Location = New System.Drawing.Point(95, 147)
        Me.DmsTextBox49.MultiLine = False
        Me.DmsTextBox49.MultiLineSeperator = "ü"
        Me.DmsTextBox49.Name = "DmsTextBox49"
        Me.DmsTextBox49.Password = False
        Me.DmsTextBox49.RecordName = "asset"
        Me.DmsTextBox49.SelectionStart = CType(0, Object)
        Me.DmsTextBox49.Size = New System.Drawing.Size(192, 24)
        Me.DmsTextBox49.Svmc = 0
        Me.DmsTextBox49.TabIndex = 59
        Me.DmsTextBox49.Type = DorleVo.DmsTextBox.DataType.TextNoDictionary
        Me.DmsTextBox49.Vmc = 0
        Me.DmsTextBox49.WordWrap = False
        '
        'DmsLookup2
        '
        Me.DmsLookup2.AllowCreate = True
        Me.DmsLookup2.Amc = 22
        Me.DmsLookup2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup2.Appearance.Options.UseFont = True
        Me.DmsLookup2.DefaultValue = "1"
        Me.DmsLookup2.Description = New String() {"Miles", "Kilometres", "Hours"}
        Me.DmsLookup2.DmsDataControl = Nothing
        Me.DmsLookup2.DmsRecordName = "asset"
        Me.DmsLookup2.IsCompany = False
        Me.DmsLookup2.Location = New System.Drawing.Point(423, 149)
        Me.DmsLookup2.LookupAmc = "1"
        Me.DmsLookup2.LookupData = ""
        Me.DmsLookup2.LookupFileName = "PROFILE.TABLES"
        Me.DmsLookup2.LookupItemName = "ASSETS.FUEL.TYPES"
        Me.DmsLookup2.Name = "DmsLookup2"
        Me.DmsLookup2.Size = New System.Drawing.Size(115, 24)
        Me.DmsLookup2.Svmc = 0
        Me.DmsLookup2.TabIndex = 57
        Me.DmsLookup2.Value = New String() {"M", "K", "H"}
        Me.DmsLookup2.Vmc = 0
        '
        'Label71
        '
        Me.Label71.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label71.ImageAlign = Nothing
        Me.Label71.Location = New System.Drawing.Point(341, 151)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(47, 13)
        Me.Label71.TabIndex = 56
        Me.Label71.Text = "Fuel Type"
        Me.Label71.TextAlign = "MiddleLeft"
        '
        'DmsCheckBox1
        '
        Me.DmsCheckBox1.Amc = 137
        Me.DmsCheckBox1.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox1.DmsDataControl = Nothing
        Me.DmsCheckBox1.enabled = True
        Me.DmsCheckBox1.FlatStyle = "Flat"
        Me.DmsCheckBox1.Location = New System.Drawing.Point(648, 179)
        Me.DmsCheckBox1.Name = "DmsCheckBox1"
        Me.DmsCheckBox1.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox1.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox1.Properties.Caption = "Available to Hire ?"
        Me.DmsCheckBox1.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox1.RecordName = "asset"
        Me.DmsCheckBox1.Size = New System.Drawing.Size(120, 20)
        Me.DmsCheckBox1.Svmc = 0
        Me.DmsCheckBox1.TabIndex = 54
        Me.DmsCheckBox1.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DmsCheckBox1.TextImageRelation = Nothing
        Me.DmsCheckBox1.UseVisualStyleBackColor = False
        Me.DmsCheckBox1.Vmc = 0
        '
        'dmsTxtEngNo
        '
        Me.dmsTxtEngNo.AIPrompt = ""
        Me.dmsTxtEngNo.Amc = 5
        Me.dmsTxtEngNo.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dmsTxtEngNo.Appearance.Options.UseFont = True
        Me.dmsTxtEngNo.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.dmsTxtEngNo.DmsDataControl = Nothing
        Me.dmsTxtEngNo.IsModified = False
        Me.dmsTxtEngNo.IsSage = False
        Me.dmsTxtEngNo.Location = New System.Drawing.Point(95, 176)
        Me.dmsTxtEngNo.MultiLine = False
        Me.dmsTxtEngNo.MultiLineSeperator = "ü"
        Me.dmsTxtEngNo.Name = "dmsTxtEngNo"
        Me.dmsTxtEngNo.Password = False
        Me.dmsTxtEngNo.RecordName = "asset"
        Me.dmsTxtEngNo.SelectionStart = CType(0, Object)
        Me.dmsTxtEngNo.Size = New System.Drawing.Size(192, 24)
        Me.dmsTxtEngNo.Svmc = 0
        Me.dmsTxtEngNo.TabIndex = 13
        Me.dmsTxtEngNo.Type = DorleVo.DmsTextBox.DataType.TextWithIcons
        Me.dmsTxtEngNo.Vmc = 0
        Me.dmsTxtEngNo.WordWrap = False
        '
        'DmsButton3
        '
        Me.DmsButton3.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsButton3.Appearance.Options.UseFont = True
        Me.DmsButton3.DefaultButton = False
        Me.DmsButton3.DmsDataControl = Nothing
        Me.DmsButton3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsButton3.Location = New System.Drawing.Point(837, 34)
        Me.DmsButton3.Name = "DmsButton3"
        Me.DmsButton3.Size = New System.Drawing.Size(75, 23)
        Me.DmsButton3.TabIndex = 5
        Me.DmsButton3.Text = "Change"
        Me.DmsButton3.UseVisualStyleBackColor = False
        '
        'dmsTxtBranch
        '
        Me.dmsTxtBranch.AIPrompt = ""
        Me.dmsTxtBranch.Amc = 11
        Me.dmsTxtBranch.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dmsTxtBranch.Appearance.Options.UseFont = True
        Me.dmsTxtBranch.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.dmsTxtBranch.DmsDataControl = Nothing
        Me.dmsTxtBranch.Enabled = False
        Me.dmsTxtBranch.IsModified = False
        Me.dmsTxtBranch.IsSage = False
        Me.dmsTxtBranch.Location = New System.Drawing.Point(747, 35)
        Me.dmsTxtBranch.MultiLine = False
        Me.dmsTxtBranch.MultiLineSeperator = "ü"
        Me.dmsTxtBranch.Name = "dmsTxtBranch"
        Me.dmsTxtBranch.Password = False
        Me.dmsTxtBranch.RecordName = "asset"
        Me.dmsTxtBranch.SelectionStart = CType(0, Object)
        Me.dmsTxtBranch.Size = New System.Drawing.Size(79, 24)
        Me.dmsTxtBranch.Svmc = 0
        Me.dmsTxtBranch.TabIndex = 4
        Me.dmsTxtBranch.Type = DorleVo.DmsTextBox.DataType.TextNoDictionary
        Me.dmsTxtBranch.Vmc = 0
        Me.dmsTxtBranch.WordWrap = False
        '
        'dmsTxtVrm
        '
        Me.dmsTxtVrm.AIPrompt = ""
        Me.dmsTxtVrm.Amc = 3
        Me.dmsTxtVrm.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dmsTxtVrm.Appearance.Options.UseFont = True
        Me.dmsTxtVrm.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.dmsTxtVrm.DmsDataControl = Nothing
        Me.dmsTxtVrm.IsModified = False
        Me.dmsTxtVrm.IsSage = False
        Me.dmsTxtVrm.Location = New System.Drawing.Point(393, 32)
        Me.dmsTxtVrm.MultiLine = False
        Me.dmsTxtVrm.MultiLineSeperator = "ü"
        Me.dmsTxtVrm.Name = "dmsTxtVrm"
        Me.dmsTxtVrm.Password = False
        Me.dmsTxtVrm.RecordName = "asset"
        Me.dmsTxtVrm.SelectionStart = CType(0, Object)
        Me.dmsTxtVrm.Size = New System.Drawing.Size(110, 24)
        Me.dmsTxtVrm.Svmc = 0
        Me.dmsTxtVrm.TabIndex = 1
        Me.dmsTxtVrm.Type = DorleVo.DmsTextBox.DataType.TextWithIcons
        Me.dmsTxtVrm.Vmc = 0
        Me.dmsTxtVrm.WordWrap = False
        '
        'lbl
        '
        Me.lbl.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lbl.ImageAlign = Nothing
        Me.lbl.Location = New System.Drawing.Point(16, 35)
        Me.lbl.Name = "lbl"
        Me.lbl.Size = New System.Drawing.Size(64, 13)
        Me.lbl.TabIndex = 2
        Me.lbl.Text = "Fleet Number"
        Me.lbl.TextAlign = "MiddleLeft"
        '
        'Label2
        '
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label2.ImageAlign = Nothing
        Me.Label2.Location = New System.Drawing.Point(341, 33)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(35, 13)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "Reg No"
        Me.Label2.TextAlign = "MiddleLeft"
        '
        'dmsBtnVrm
        '
        Me.dmsBtnVrm.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dmsBtnVrm.Appearance.Options.UseFont = True
        Me.dmsBtnVrm.DefaultButton = False
        Me.dmsBtnVrm.DmsDataControl = Nothing
        Me.dmsBtnVrm.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.dmsBtnVrm.Location = New System.Drawing.Point(506, 29)
        Me.dmsBtnVrm.Name = "dmsBtnVrm"
        Me.dmsBtnVrm.Size = New System.Drawing.Size(75, 24)
        Me.dmsBtnVrm.TabIndex = 2
        Me.dmsBtnVrm.Text = "VRM"
        Me.dmsBtnVrm.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.ImageAlign = Nothing
        Me.Label1.Location = New System.Drawing.Point(16, 64)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(57, 13)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Make/Model"
        Me.Label1.TextAlign = "MiddleLeft"
        '
        'dmsModel
        '
        Me.dmsModel.Amc = 2
        Me.dmsModel.BackColor = System.Drawing.Color.Transparent
        Me.dmsModel.Boat = False
        Me.dmsModel.Caravan = False
        Me.dmsModel.DmsDataControl = Nothing
        Me.dmsModel.Location = New System.Drawing.Point(95, 60)
        Me.dmsModel.MultiValued = False
        Me.dmsModel.Name = "dmsModel"
        Me.dmsModel.PriceListOnly = False
        Me.dmsModel.ReadOnly = False
        Me.dmsModel.RecordName = "asset"
        Me.dmsModel.Size = New System.Drawing.Size(488, 26)
        Me.dmsModel.Svmc = 0
        Me.dmsModel.TabIndex = 3
        Me.dmsModel.VehicleType = Nothing
        Me.dmsModel.ViewOnly = False
        Me.dmsModel.Vmc = 0
        '
        'Label14
        '
        Me.Label14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label14.ImageAlign = Nothing
        Me.Label14.Location = New System.Drawing.Point(16, 207)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(57, 13)
        Me.Label14.TabIndex = 30
        Me.Label14.Text = "Tyre Details"
        Me.Label14.TextAlign = "MiddleLeft"
        '
        'dmsTxtTyreDets
        '
        Me.dmsTxtTyreDets.AIPrompt = ""
        Me.dmsTxtTyreDets.Amc = 6
        Me.dmsTxtTyreDets.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dmsTxtTyreDets.Appearance.Options.UseFont = True
        Me.dmsTxtTyreDets.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.dmsTxtTyreDets.DmsDataControl = Nothing
        Me.dmsTxtTyreDets.IsModified = False
        Me.dmsTxtTyreDets.IsSage = False
        Me.dmsTxtTyreDets.Location = New System.Drawing.Point(95, 206)
        Me.dmsTxtTyreDets.MultiLine = True
        Me.dmsTxtTyreDets.MultiLineSeperator = "ü"
        Me.dmsTxtTyreDets.Name = "dmsTxtTyreDets"
        Me.dmsTxtTyreDets.Password = False
        Me.dmsTxtTyreDets.RecordName = "asset"
        Me.dmsTxtTyreDets.SelectionStart = CType(0, Object)
        Me.dmsTxtTyreDets.Size = New System.Drawing.Size(209, 72)
        Me.dmsTxtTyreDets.Svmc = 0
        Me.dmsTxtTyreDets.TabIndex = 16
        Me.dmsTxtTyreDets.Type = DorleVo.DmsTextBox.DataType.TextNoDictionary
        Me.dmsTxtTyreDets.Vmc = 0
        Me.dmsTxtTyreDets.WordWrap = False
        '
        'Label11
        '
        Me.Label11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label11.ImageAlign = Nothing
        Me.Label11.Location = New System.Drawing.Point(341, 238)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(43, 13)
        Me.Label11.TabIndex = 24
        Me.Label11.Text = "Key No 1"
        Me.Label11.TextAlign = "MiddleLeft"
        '
        'Label10
        '
        Me.Label10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label10.ImageAlign = Nothing
        Me.Label10.Location = New System.Drawing.Point(341, 267)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(43, 13)
        Me.Label10.TabIndex = 22
        Me.Label10.Text = "Key No 2"
        Me.Label10.TextAlign = "MiddleLeft"
        '
        'dmsTxtKey1
        '
        Me.dmsTxtKey1.AIPrompt = ""
        Me.dmsTxtKey1.Amc = 7
        Me.dmsTxtKey1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dmsTxtKey1.Appearance.Options.UseFont = True
        Me.dmsTxtKey1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.dmsTxtKey1.DmsDataControl = Nothing
        Me.dmsTxtKey1.IsModified = False
        Me.dmsTxtKey1.IsSage = False
        Me.dmsTxtKey1.Location = New System.Drawing.Point(423, 238)
        Me.dmsTxtKey1.MultiLine = False
        Me.dmsTxtKey1.MultiLineSeperator = "ü"
        Me.dmsTxtKey1.Name = "dmsTxtKey1"
        Me.dmsTxtKey1.Password = False
        Me.dmsTxtKey1.RecordName = "asset"
        Me.dmsTxtKey1.SelectionStart = CType(0, Object)
        Me.dmsTxtKey1.Size = New System.Drawing.Size(80, 24)
        Me.dmsTxtKey1.Svmc = 0
        Me.dmsTxtKey1.TabIndex = 9
        Me.dmsTxtKey1.Type = DorleVo.DmsTextBox.DataType.TextWithIcons
        Me.dmsTxtKey1.Vmc = 0
        Me.dmsTxtKey1.WordWrap = False
        '
        'dmsTxtKey2
        '
        Me.dmsTxtKey2.AIPrompt = ""
        Me.dmsTxtKey2.Amc = 8
        Me.dmsTxtKey2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dmsTxtKey2.Appearance.Options.UseFont = True
        Me.dmsTxtKey2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.dmsTxtKey2.DmsDataControl = Nothing
        Me.dmsTxtKey2.IsModified = False
        Me.dmsTxtKey2.IsSage = False
        Me.dmsTxtKey2.Location = New System.Drawing.Point(423, 266)
        Me.dmsTxtKey2.MultiLine = False
        Me.dmsTxtKey2.MultiLineSeperator = "ü"
        Me.dmsTxtKey2.Name = "dmsTxtKey2"
        Me.dmsTxtKey2.Password = False
        Me.dmsTxtKey2.RecordName = "asset"
        Me.dmsTxtKey2.SelectionStart = CType(0, Object)
        Me.dmsTxtKey2.Size = New System.Drawing.Size(80, 24)
        Me.dmsTxtKey2.Svmc = 0
        Me.dmsTxtKey2.TabIndex = 10
        Me.dmsTxtKey2.Type = DorleVo.DmsTextBox.DataType.TextWithIcons
        Me.dmsTxtKey2.Vmc = 0
        Me.dmsTxtKey2.WordWrap = False
        '
        'Label5
        '
        Me.Label5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label5.ImageAlign = Nothing
        Me.Label5.Location = New System.Drawing.Point(341, 209)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(55, 13)
        Me.Label5.TabIndex = 12
        Me.Label5.Text = "Radio Code"
        Me.Label5.TextAlign = "MiddleLeft"
        '
        'dmsTxtRadioCode
        '
        Me.dmsTxtRadioCode.AIPrompt = ""
        Me.dmsTxtRadioCode.Amc = 9
        Me.dmsTxtRadioCode.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dmsTxtRadioCode.Appearance.Options.UseFont = True
        Me.dmsTxtRadioCode.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.dmsTxtRadioCode.DmsDataControl = Nothing
        Me.dmsTxtRadioCode.IsModified = False
        Me.dmsTxtRadioCode.IsSage = False
        Me.dmsTxtRadioCode.Location = New System.Drawing.Point(423, 209)
        Me.dmsTxtRadioCode.MultiLine = False
        Me.dmsTxtRadioCode.MultiLineSeperator = "ü"
        Me.dmsTxtRadioCode.Name = "dmsTxtRadioCode"
        Me.dmsTxtRadioCode.Password = False
        Me.dmsTxtRadioCode.RecordName = "asset"
        Me.dmsTxtRadioCode.SelectionStart = CType(0, Object)
        Me.dmsTxtRadioCode.Size = New System.Drawing.Size(80, 24)
        Me.dmsTxtRadioCode.Svmc = 0
        Me.dmsTxtRadioCode.TabIndex = 8
        Me.dmsTxtRadioCode.Type = DorleVo.DmsTextBox.DataType.TextWithIcons
        Me.dmsTxtRadioCode.Vmc = 0
        Me.dmsTxtRadioCode.WordWrap = False
        '
        'Label6
        '
        Me.Label6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label6.ImageAlign = Nothing
        Me.Label6.Location = New System.Drawing.Point(650, 124)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(25, 13)
        Me.Label6.TabIndex = 14
        Me.Label6.Text = "Clock"
        Me.Label6.TextAlign = "MiddleLeft"
        '
        'dmsLuClock
        '
        Me.dmsLuClock.AllowCreate = False
        Me.dmsLuClock.Amc = 10
        Me.dmsLuClock.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dmsLuClock.Appearance.Options.UseFont = True
        Me.dmsLuClock.DefaultValue = "M"
        Me.dmsLuClock.Description = New String() {"Miles", "Kilometres", "Hours"}
        Me.dmsLuClock.DmsDataControl = Nothing
        Me.dmsLuClock.DmsRecordName = "asset"
        Me.dmsLuClock.IsCompany = False
        Me.dmsLuClock.Location = New System.Drawing.Point(748, 120)
        Me.dmsLuClock.LookupAmc = "0"
        Me.dmsLuClock.LookupData = ""
        Me.dmsLuClock.LookupFileName = "PROFILE.TABLES"
        Me.dmsLuClock.LookupItemName = ""
        Me.dmsLuClock.Name = "dmsLuClock"
        Me.dmsLuClock.Size = New System.Drawing.Size(80, 24)
        Me.dmsLuClock.Svmc = 0
        Me.dmsLuClock.TabIndex = 7
        Me.dmsLuClock.Value = New String() {"M", "K", "H"}
        Me.dmsLuClock.Vmc = 0
        '
        'Label3
        '
        Me.Label3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label3.ImageAlign = Nothing
        Me.Label3.Location = New System.Drawing.Point(16, 120)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(52, 13)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "Chassis No"
        Me.Label3.TextAlign = "MiddleLeft"
        '
        'Label4
        '
        Me.Label4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label4.ImageAlign = Nothing
        Me.Label4.Location = New System.Drawing.Point(16, 178)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(48, 13)
        Me.Label4.TabIndex = 10
        Me.Label4.Text = "Engine No"
        Me.Label4.TextAlign = "MiddleLeft"
        '
        'dmsTxtChassis
        '
        Me.dmsTxtChassis.AIPrompt = ""
        Me.dmsTxtChassis.Amc = 4
        Me.dmsTxtChassis.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dmsTxtChassis.Appearance.Options.UseFont = True
        Me.dmsTxtChassis.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.dmsTxtChassis.DmsDataControl = Nothing
        Me.dmsTxtChassis.IsModified = False
        Me.dmsTxtChassis.IsSage = False
        Me.dmsTxtChassis.Location = New System.Drawing.Point(95, 119)
        Me.dmsTxtChassis.MultiLine = False
        Me.dmsTxtChassis.MultiLineSeperator = "ü"
        Me.dmsTxtChassis.Name = "dmsTxtChassis"
        Me.dmsTxtChassis.Password = False
        Me.dmsTxtChassis.RecordName = "asset"
        Me.dmsTxtChassis.SelectionStart = CType(0, Object)
        Me.dmsTxtChassis.Size = New System.Drawing.Size(192, 24)
        Me.dmsTxtChassis.Svmc = 0
        Me.dmsTxtChassis.TabIndex = 12
        Me.dmsTxtChassis.Type = DorleVo.DmsTextBox.DataType.TextWithIcons
        Me.dmsTxtChassis.Vmc = 0
        Me.dmsTxtChassis.WordWrap = False
        '
        'Label19
        '
        Me.Label19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label19.ImageAlign = Nothing
        Me.Label19.Location = New System.Drawing.Point(341, 122)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(65, 13)
        Me.Label19.TabIndex = 39
        Me.Label19.Text = "Fuel Capacity"
        Me.Label19.TextAlign = "MiddleLeft"
        '
        'DmsTextBox5
        '
        Me.DmsTextBox5.AIPrompt = ""
        Me.DmsTextBox5.Amc = 15
        Me.DmsTextBox5.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox5.Appearance.Options.UseFont = True
        Me.DmsTextBox5.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox5.DmsDataControl = Nothing
        Me.DmsTextBox5.IsModified = False
        Me.DmsTextBox5.IsSage = False
        Me.DmsTextBox5.Location = New System.Drawing.Point(423, 121)
        Me.DmsTextBox5.MultiLine = False
        Me.DmsTextBox5.MultiLineSeperator = "ü"
        Me.DmsTextBox5.Name = "DmsTextBox5"
        Me.DmsTextBox5.Password = False
        Me.DmsTextBox5.RecordName = "asset"
        Me.DmsTextBox5.SelectionStart = CType(0, Object)
        Me.DmsTextBox5.Size = New System.Drawing.Size(80, 24)
        Me.DmsTextBox5.Svmc = 0
        Me.DmsTextBox5.TabIndex = 6
        Me.DmsTextBox5.Type = DorleVo.DmsTextBox.DataType.Real
        Me.DmsTextBox5.Vmc = 0
        Me.DmsTextBox5.WordWrap = False
        '
        'Label18
        '
        Me.Label18.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label18.ImageAlign = Nothing
        Me.Label18.Location = New System.Drawing.Point(600, 344)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(47, 13)
        Me.Label18.TabIndex = 38
        Me.Label18.Text = "Fuel Type"
        Me.Label18.TextAlign = "MiddleLeft"
        '
        'InitializeComponent continued in Part2 to Part5
        '
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
    End Sub

End Class
