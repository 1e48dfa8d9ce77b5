Partial Class frmAppraisal
    Inherits TalvoTia.frmDmsBase

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAppraisal))
        Me.tabAppraisal = New DorleVo.NavTabControl()
        Me.tpDets = New DevExpress.XtraTab.XtraTabPage()
        Me.XtraTabControl2 = New DorleVo.NavTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.pCustName = New DevExpress.XtraEditors.PanelControl()
        Me.lblCustName = New DorleVo.DmsLabel()
        Me.pCustEmail = New DevExpress.XtraEditors.PanelControl()
        Me.lblCustEmail = New DorleVo.DmsLabel()
        Me.pnlcust2 = New DevExpress.XtraEditors.PanelControl()
        Me.lblCustTel = New DorleVo.DmsLabel()
        Me.pnlcust3 = New DevExpress.XtraEditors.PanelControl()
        Me.lblCustMob = New DorleVo.DmsLabel()
        Me.Label15 = New DorleVo.DmsLabel()
        Me.Label23 = New DorleVo.DmsLabel()
        Me.Label16 = New DorleVo.DmsLabel()
        Me.Label25 = New DorleVo.DmsLabel()
        Me.XtraTabPage3 = New DevExpress.XtraTab.XtraTabPage()
        Me.GroupBox2 = New DorleVo.DmsGroupControl()
        Me.LkpVehicleSecondaryType = New DorleVo.DmsLookup()
        Me.LblVehicleSecondaryType = New DorleVo.DmsLabel()
        Me.DmsCheckBox2 = New DorleVo.DmsCheckBox()
        Me.DmsTextBox10 = New DorleVo.DmsTextBox()
        Me.DmsLabel1 = New DorleVo.DmsLabel()
        Me.lblBoatName = New DorleVo.DmsLabel()
        Me.dmsTxtBoatName = New DorleVo.DmsTextBox()
        Me.DmsTextBox7 = New DorleVo.DmsTextBox()
        Me.Label71 = New DorleVo.DmsLabel()
        Me.dmsTxtVIN = New DorleVo.DmsTextBox()
        Me.Label35 = New DorleVo.DmsLabel()
        Me.dmsTxtMileage = New DorleVo.DmsTextBox()
        Me.Label33 = New DorleVo.DmsLabel()
        Me.Label6 = New DorleVo.DmsLabel()
        Me.Label30 = New DorleVo.DmsLabel()
        Me.dmsTxtTrim = New DorleVo.DmsTextBox()
        Me.Label39 = New DorleVo.DmsLabel()
        Me.QualaVelType = New DorleVo.QualaVelType()
        Me.DmsCheckBox5 = New DorleVo.DmsCheckBox()
        Me.Label43 = New DorleVo.DmsLabel()
        Me.DmsModel = New DorleVo.DmsModel()
        Me.dmsTxtRegDate = New DorleVo.DmsTextBox()
        Me.Label31 = New DorleVo.DmsLabel()
        Me.dmsTxtReg = New DorleVo.DmsTextBox()
        Me.Label32 = New DorleVo.DmsLabel()
        Me.dmsLuServHist = New DorleVo.DmsLookup()
        Me.DmsCheckBox8 = New DorleVo.DmsCheckBox()
        Me.Label36 = New DorleVo.DmsLabel()
        Me.dmsTxtColour = New DorleVo.DmsTextBox()
        Me.dmsLuLayout = New DorleVo.DmsLookup()
        Me.Label4 = New DorleVo.DmsLabel()
        Me.DmsCheckBox1 = New DorleVo.DmsCheckBox()
        Me.gbMainComments = New DorleVo.DmsGroupControl()
        Me.DmsTextBox1 = New DorleVo.DmsTextBox()
        Me.gbCondDates = New DorleVo.DmsGroupControl()
        Me.DmsTextBox25 = New DorleVo.DmsTextBox()
        Me.Label59 = New DorleVo.DmsLabel()
        Me.dmsTxtWarrantyExp = New DorleVo.DmsTextBox()
        Me.Label81 = New DorleVo.DmsLabel()
        Me.dmsTxtmotExpires = New DorleVo.DmsTextBox()
        Me.Label77 = New DorleVo.DmsLabel()
        Me.DmsTextBox27 = New DorleVo.DmsTextBox()
        Me.Label44 = New DorleVo.DmsLabel()
        Me.gbServInfo = New DorleVo.DmsGroupControl()
        Me.DmsCheckBox17 = New DorleVo.DmsCheckBox()
        Me.Label70 = New DorleVo.DmsLabel()
        Me.DmsTextBox21 = New DorleVo.DmsTextBox()
        Me.Label69 = New DorleVo.DmsLabel()
        Me.DmsTextBox20 = New DorleVo.DmsTextBox()
        Me.Label80 = New DorleVo.DmsLabel()
        Me.dmsTxtNextSrvc = New DorleVo.DmsTextBox()
        Me.gbFin = New DorleVo.DmsGroupControl()
        Me.DmsCheckBox12 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox11 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox10 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox9 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox6 = New DorleVo.DmsCheckBox()
        Me.XtraTabPage4 = New DevExpress.XtraTab.XtraTabPage()
        Me.lvwOpts = New System.Windows.Forms.ListView()
        Me.Features = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.tpValuation = New DevExpress.XtraTab.XtraTabPage()
        Me.GroupBox11 = New DorleVo.DmsGroupControl()
        Me.DmsTextBox17 = New DorleVo.DmsTextBox()
        Me.Label22 = New DorleVo.DmsLabel()
        Me.DmsTextBox14 = New DorleVo.DmsTextBox()
        Me.Label21 = New DorleVo.DmsLabel()
        Me.DmsTextBox13 = New DorleVo.DmsTextBox()
        Me.Label17 = New DorleVo.DmsLabel()
        Me.btnSave = New DorleVo.DmsButton()
        Me.btnSaveNotClose = New DorleVo.DmsButton()
        Me.GroupBox5 = New DorleVo.DmsGroupControl()
        Me.DmsTextBox23 = New DorleVo.DmsTextBox()
        Me.DmsTextBox9 = New DorleVo.DmsTextBox()
        Me.DmsTextBox11 = New DorleVo.DmsTextBox()
        Me.Label47 = New DorleVo.DmsLabel()
        Me.Label48 = New DorleVo.DmsLabel()
        Me.Label78 = New DorleVo.DmsLabel()
        Me.DmsButton3 = New DorleVo.DmsButton()
        Me.btnProv = New DorleVo.DmsButton()
        Me.GroupBox19 = New DorleVo.DmsGroupControl()
        Me.pnlVal = New DevExpress.XtraEditors.PanelControl()
        Me.Panel2 = New DevExpress.XtraEditors.PanelControl()
        Me.lblCapDatePrevious = New DorleVo.DmsLabel()
        Me.Label88 = New DorleVo.DmsLabel()
        Me.Label76 = New DorleVo.DmsLabel()
        Me.lblCapPreviousBelowAve = New DorleVo.DmsLabel()
        Me.lblCapPreviousAve = New DorleVo.DmsLabel()
        Me.lblCapPreviousClean = New DorleVo.DmsLabel()
        Me.Label85 = New DorleVo.DmsLabel()
        Me.Label86 = New DorleVo.DmsLabel()
        Me.Label87 = New DorleVo.DmsLabel()
        Me.Panel1 = New DevExpress.XtraEditors.PanelControl()
        Me.Label75 = New DorleVo.DmsLabel()
        Me.BtnCapValuation = New DorleVo.DmsButton()
        Me.lblCapBelowAvg = New DorleVo.DmsLabel()
        Me.lblCapAvg = New DorleVo.DmsLabel()
        Me.lblCapClean = New DorleVo.DmsLabel()
        Me.Label38 = New DorleVo.DmsLabel()
        Me.Label37 = New DorleVo.DmsLabel()
        Me.Label26 = New DorleVo.DmsLabel()
        Me.Label72 = New DorleVo.DmsLabel()
        Me.DmsTextBox3 = New DorleVo.DmsTextBox()
        Me.Label28 = New DorleVo.DmsLabel()
        Me.dmsTxtOfferPr = New DorleVo.DmsTextBox()
        Me.Label10 = New DorleVo.DmsLabel()
        Me.GroupBox18 = New DorleVo.DmsGroupControl()
        Me.DmsTextBox5 = New DorleVo.DmsTextBox()
        Me.DmsTextBox6 = New DorleVo.DmsTextBox()
        Me.Label12 = New DorleVo.DmsLabel()
        Me.Label13 = New DorleVo.DmsLabel()
        Me.GroupBox17 = New DorleVo.DmsGroupControl()
        Me.DmsTextBox2 = New DorleVo.DmsTextBox()
        Me.dmsTxtPrepInt = New DorleVo.DmsTextBox()
        Me.dmsTxtPrepMech = New DorleVo.DmsTextBox()
        Me.dmsTxtPrepPaint = New DorleVo.DmsTextBox()
        Me.Label9 = New DorleVo.DmsLabel()
        Me.Label8 = New DorleVo.DmsLabel()
        Me.Label7 = New DorleVo.DmsLabel()
        Me.Label5 = New DorleVo.DmsLabel()
        Me.GroupBox8 = New DorleVo.DmsGroupControl()
        Me.DmsTextBox15 = New DorleVo.DmsTextBox()
        Me.Label19 = New DorleVo.DmsLabel()
        Me.DmsLookup2 = New DorleVo.DmsLookup()
        Me.Label18 = New DorleVo.DmsLabel()
        Me.Label20 = New DorleVo.DmsLabel()
        Me.DmsLookup3 = New DorleVo.DmsLookup()
        Me.btnApplyApproval = New DorleVo.DmsButton()
        Me.btnReject = New DorleVo.DmsButton()
        Me.Label11 = New DorleVo.DmsLabel()
        Me.Label14 = New DorleVo.DmsLabel()
        Me.dmsTxtGuidePr = New DorleVo.DmsTextBox()
        Me.dmsTxtMilAdj = New DorleVo.DmsTextBox()
        Me.dmsBtnRecalc = New DorleVo.DmsButton()
        Me.tpVehData = New DevExpress.XtraTab.XtraTabPage()
        Me.XtraTabControl3 = New DorleVo.NavTabControl()
        Me.XtraTabPage6 = New DevExpress.XtraTab.XtraTabPage()
        Me.gbCarDim = New DorleVo.DmsGroupControl()
        Me.lblMinKerbWt = New DorleVo.DmsLabel()
        Me.lbldc2 = New DorleVo.DmsLabel()
        Me.lblGrWeight = New DorleVo.DmsLabel()
        Me.lblSeats = New DorleVo.DmsLabel()
        Me.lbldc3 = New DorleVo.DmsLabel()
        Me.lblm1 = New DorleVo.DmsLabel()
        Me.lblHeight = New DorleVo.DmsLabel()
        Me.lblm2 = New DorleVo.DmsLabel()
        Me.lblLength = New DorleVo.DmsLabel()
        Me.lblm3 = New DorleVo.DmsLabel()
        Me.lblWidth = New DorleVo.DmsLabel()
        Me.lbldc1 = New DorleVo.DmsLabel()
        Me.gbMetrics = New DorleVo.DmsGroupControl()
        Me.lblMaxTrunk = New DorleVo.DmsLabel()
        Me.lblm7 = New DorleVo.DmsLabel()
        Me.lblMinTrunk = New DorleVo.DmsLabel()
        Me.lblm6 = New DorleVo.DmsLabel()
        Me.lblRoofWeight = New DorleVo.DmsLabel()
        Me.lblm5 = New DorleVo.DmsLabel()
        Me.lblExhaustTreat = New DorleVo.DmsLabel()
        Me.lblm10 = New DorleVo.DmsLabel()
        Me.lblrtNote = New DorleVo.DmsLabel()
        Me.lblm9 = New DorleVo.DmsLabel()
        Me.lblftNote = New DorleVo.DmsLabel()
        Me.lblm8 = New DorleVo.DmsLabel()
        Me.lblWheelBase = New DorleVo.DmsLabel()
        Me.lblm4 = New DorleVo.DmsLabel()
        Me.gbMass = New DorleVo.DmsGroupControl()
        Me.lblTechMassTrailerBrkd = New DorleVo.DmsLabel()
        Me.lbltp2 = New DorleVo.DmsLabel()
        Me.lblTechPermMass = New DorleVo.DmsLabel()
        Me.lbltp1 = New DorleVo.DmsLabel()
        Me.lblTechMassTrailerUbrkd = New DorleVo.DmsLabel()
        Me.lbltp3 = New DorleVo.DmsLabel()
        Me.gbVanDim = New DorleVo.DmsGroupControl()
        Me.lblWheelBaseVan = New DorleVo.DmsLabel()
        Me.lbldv4 = New DorleVo.DmsLabel()
        Me.lblPayloadVan = New DorleVo.DmsLabel()
        Me.lbldv1 = New DorleVo.DmsLabel()
        Me.lblUnladenWtVan = New DorleVo.DmsLabel()
        Me.lbldv2 = New DorleVo.DmsLabel()
        Me.lblLoadLenVan = New DorleVo.DmsLabel()
        Me.lbldv3 = New DorleVo.DmsLabel()
        Me.gbVehTech = New DorleVo.DmsGroupControl()
        Me.pnlSplit = New DevExpress.XtraEditors.PanelControl()
        Me.lblEffClass = New DorleVo.DmsLabel()
        Me.lblTaxHP = New DorleVo.DmsLabel()
        Me.lblvt11 = New DorleVo.DmsLabel()
        Me.lblvt10 = New DorleVo.DmsLabel()
        Me.lblFuelTankCap = New DorleVo.DmsLabel()
        Me.lblGBoxType = New DorleVo.DmsLabel()
        Me.lblNoGears = New DorleVo.DmsLabel()
        Me.lblValvesCylinders = New DorleVo.DmsLabel()
        Me.lblNoCylinders = New DorleVo.DmsLabel()
        Me.lblvt9 = New DorleVo.DmsLabel()
        Me.lblvt8 = New DorleVo.DmsLabel()
        Me.lblvt7 = New DorleVo.DmsLabel()
        Me.lblvt5 = New DorleVo.DmsLabel()
        Me.lblvt6 = New DorleVo.DmsLabel()
        Me.lblTorque = New DorleVo.DmsLabel()
        Me.lblvt4 = New DorleVo.DmsLabel()
        Me.lblEngineLayout = New DorleVo.DmsLabel()
        Me.lblvt1 = New DorleVo.DmsLabel()
        Me.lblDisplacement = New DorleVo.DmsLabel()
        Me.lblvt2 = New DorleVo.DmsLabel()
        Me.lblPower = New DorleVo.DmsLabel()
        Me.lblvt3 = New DorleVo.DmsLabel()
        Me.XtraTabPage7 = New DevExpress.XtraTab.XtraTabPage()
        Me.gbIns = New DorleVo.DmsGroupControl()
        Me.lblIns50 = New DorleVo.DmsLabel()
        Me.lblig3 = New DorleVo.DmsLabel()
        Me.lblIns20 = New DorleVo.DmsLabel()
        Me.lblig2 = New DorleVo.DmsLabel()
        Me.lblInsNormal = New DorleVo.DmsLabel()
        Me.lblig1 = New DorleVo.DmsLabel()
        Me.gbNcap = New DorleVo.DmsGroupControl()
        Me.pbNcapOverall = New System.Windows.Forms.PictureBox()
        Me.pbNcapSafety = New System.Windows.Forms.PictureBox()
        Me.pbNcapPed = New System.Windows.Forms.PictureBox()
        Me.pbNcapChild = New System.Windows.Forms.PictureBox()
        Me.Label79 = New DorleVo.DmsLabel()
        Me.Label57 = New DorleVo.DmsLabel()
        Me.Label56 = New DorleVo.DmsLabel()
        Me.Label34 = New DorleVo.DmsLabel()
        Me.pbNcapAdult = New System.Windows.Forms.PictureBox()
        Me.lblsr5 = New DorleVo.DmsLabel()
        Me.lblsr4 = New DorleVo.DmsLabel()
        Me.lblsr3 = New DorleVo.DmsLabel()
        Me.lblsr2 = New DorleVo.DmsLabel()
        Me.lblNcapAdult = New DorleVo.DmsLabel()
        Me.lblsr1 = New DorleVo.DmsLabel()
        Me.gbPerf = New DorleVo.DmsGroupControl()
        Me.lblAcceleration = New DorleVo.DmsLabel()
        Me.lblp2 = New DorleVo.DmsLabel()
        Me.lblMaxSpeed = New DorleVo.DmsLabel()
        Me.lblp1 = New DorleVo.DmsLabel()
        Me.gbDate = New DorleVo.DmsGroupControl()
        Me.lblCKDate = New DorleVo.DmsLabel()
        Me.lbldi2 = New DorleVo.DmsLabel()
        Me.lblCherishedDate = New DorleVo.DmsLabel()
        Me.lbldi1 = New DorleVo.DmsLabel()
        Me.gbScrap = New DorleVo.DmsGroupControl()
        Me.lblScrapRemovedMarker = New DorleVo.DmsLabel()
        Me.lblsd3 = New DorleVo.DmsLabel()
        Me.lblScrapDate = New DorleVo.DmsLabel()
        Me.lblsd2 = New DorleVo.DmsLabel()
        Me.lblScrapMarker = New DorleVo.DmsLabel()
        Me.lblsd1 = New DorleVo.DmsLabel()
        Me.gbCode = New DorleVo.DmsGroupControl()
        Me.lblGlass = New DorleVo.DmsLabel()
        Me.lblvc2 = New DorleVo.DmsLabel()
        Me.lblCap = New DorleVo.DmsLabel()
        Me.lblvc1 = New DorleVo.DmsLabel()
        Me.XtraTabPage8 = New DevExpress.XtraTab.XtraTabPage()
        Me.gbEm = New DorleVo.DmsGroupControl()
        Me.lblCO2 = New DorleVo.DmsLabel()
        Me.lble1 = New DorleVo.DmsLabel()
        Me.lblPaticulates = New DorleVo.DmsLabel()
        Me.lble2 = New DorleVo.DmsLabel()
        Me.gbFuel = New DorleVo.DmsGroupControl()
        Me.lblEconCombined = New DorleVo.DmsLabel()
        Me.lblfc3 = New DorleVo.DmsLabel()
        Me.lblEconExtraUrban = New DorleVo.DmsLabel()
        Me.lblfc2 = New DorleVo.DmsLabel()
        Me.lblEconUrban = New DorleVo.DmsLabel()
        Me.lblfc1 = New DorleVo.DmsLabel()
        Me.tpCond = New DevExpress.XtraTab.XtraTabPage()
        Me.Label67 = New DorleVo.DmsLabel()
        Me.Label24 = New DorleVo.DmsLabel()
        Me.DmsTextBox12 = New DorleVo.DmsTextBox()
        Me.txtCommentOnAnnotation = New System.Windows.Forms.TextBox()
        Me.Label58 = New DorleVo.DmsLabel()
        Me.dmsBtnDelSelected = New DorleVo.DmsButton()
        Me.lvwAnnotation = New System.Windows.Forms.ListView()
        Me.item = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.annotation = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.txt = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.dmsBtnStartOver = New DorleVo.DmsButton()
        Me.dmsBtnQuickUndo = New DorleVo.DmsButton()
        Me.pnlCarCondition = New DevExpress.XtraEditors.PanelControl()
        Me.pbCar = New System.Windows.Forms.PictureBox()
        Me.tpVehDetsCont = New DevExpress.XtraTab.XtraTabPage()
        Me.gbAttachments = New DorleVo.DmsGroupControl()
        Me.DmsNewFileLibrary1 = New DorleVo.DmsNewFileLibrary()
        Me.gbOverallAssessment = New DorleVo.DmsGroupControl()
        Me.rdgEngine = New DevExpress.XtraEditors.RadioGroup()
        Me.Label66 = New DorleVo.DmsLabel()
        Me.Label46 = New DorleVo.DmsLabel()
        Me.Label45 = New DorleVo.DmsLabel()
        Me.Label42 = New DorleVo.DmsLabel()
        Me.pnlCondInt = New DevExpress.XtraEditors.PanelControl()
        Me.Label55 = New DorleVo.DmsLabel()
        Me.pnlCondElec = New DevExpress.XtraEditors.PanelControl()
        Me.Label54 = New DorleVo.DmsLabel()
        Me.pnlCondSusp = New DevExpress.XtraEditors.PanelControl()
        Me.Label53 = New DorleVo.DmsLabel()
        Me.pnlCondTyres = New DevExpress.XtraEditors.PanelControl()
        Me.Label52 = New DorleVo.DmsLabel()
        Me.pnlCondBrk = New DevExpress.XtraEditors.PanelControl()
        Me.Label51 = New DorleVo.DmsLabel()
        Me.pnlCondExh = New DevExpress.XtraEditors.PanelControl()
        Me.Label50 = New DorleVo.DmsLabel()
        Me.pnlCondTrans = New DevExpress.XtraEditors.PanelControl()
        Me.Label49 = New DorleVo.DmsLabel()
        Me.Label29 = New DorleVo.DmsLabel()
        Me.pnlCondEng = New DevExpress.XtraEditors.PanelControl()
        Me.Label27 = New DorleVo.DmsLabel()
        Me.rdgTransmission = New DevExpress.XtraEditors.RadioGroup()
        Me.rdgExhaust = New DevExpress.XtraEditors.RadioGroup()
        Me.rdgBrakes = New DevExpress.XtraEditors.RadioGroup()
        Me.rdgTyres = New DevExpress.XtraEditors.RadioGroup()
        Me.rdgSuspension = New DevExpress.XtraEditors.RadioGroup()
        Me.rdgElectrics = New DevExpress.XtraEditors.RadioGroup()
        Me.rdgInterior = New DevExpress.XtraEditors.RadioGroup()
        Me.gbChecklist = New DorleVo.DmsGroupControl()
        Me.DmsCheckBox3 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox19 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox18 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox16 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox15 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox14 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox13 = New DorleVo.DmsCheckBox()
        Me.gbReadings = New DorleVo.DmsGroupControl()
        Me.DmsTextBox4 = New DorleVo.DmsTextBox()
        Me.Label68 = New DorleVo.DmsLabel()
        Me.DmsTextBox8 = New DorleVo.DmsTextBox()
        Me.Label60 = New DorleVo.DmsLabel()
        Me.dmsTxtOsr = New DorleVo.DmsTextBox()
        Me.dmsTxtOsf = New DorleVo.DmsTextBox()
        Me.dmsTxtNsr = New DorleVo.DmsTextBox()
        Me.dmsTxtNsf = New DorleVo.DmsTextBox()
        Me.Label64 = New DorleVo.DmsLabel()
        Me.Label63 = New DorleVo.DmsLabel()
        Me.Label62 = New DorleVo.DmsLabel()
        Me.Label61 = New DorleVo.DmsLabel()
        Me.Label65 = New DorleVo.DmsLabel()
        Me.tabProvenance = New DevExpress.XtraTab.XtraTabPage()
        Me.GroupBox1 = New DorleVo.DmsGroupControl()
        Me.dmsLuAppraisalStaffName = New DorleVo.DmsLookup()
        Me.Label3 = New DorleVo.DmsLabel()
        Me.dmsTxtAppraisalDate = New DorleVo.DmsTextBox()
        Me.Label2 = New DorleVo.DmsLabel()
        Me.dmsTxtAppraisalRef = New DorleVo.DmsTextBox()
        Me.Label1 = New DorleVo.DmsLabel()
        Me.pnlLoading = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        CType(Me.tabAppraisal, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabAppraisal.SuspendLayout()
        Me.tpDets.SuspendLayout()
        CType(Me.XtraTabControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl2.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        CType(Me.pCustName, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pCustName.SuspendLayout()
        CType(Me.pCustEmail, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pCustEmail.SuspendLayout()
        CType(Me.pnlcust2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlcust2.SuspendLayout()
        CType(Me.pnlcust3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlcust3.SuspendLayout()
        Me.XtraTabPage3.SuspendLayout()
        CType(Me.GroupBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.DmsCheckBox2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gbMainComments, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbMainComments.SuspendLayout()
        CType(Me.gbCondDates, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbCondDates.SuspendLayout()
        CType(Me.gbServInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbServInfo.SuspendLayout()
        CType(Me.DmsCheckBox17.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gbFin, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbFin.SuspendLayout()
        CType(Me.DmsCheckBox12.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox11.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox10.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox9.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage4.SuspendLayout()
        Me.tpValuation.SuspendLayout()
        CType(Me.GroupBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox11.SuspendLayout()
        CType(Me.GroupBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox5.SuspendLayout()
        CType(Me.GroupBox19, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox19.SuspendLayout()
        CType(Me.pnlVal, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlVal.SuspendLayout()
        CType(Me.Panel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.Panel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.GroupBox18, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox18.SuspendLayout()
        CType(Me.GroupBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox17.SuspendLayout()
        CType(Me.GroupBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox8.SuspendLayout()
        Me.tpVehData.SuspendLayout()
        CType(Me.XtraTabControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl3.SuspendLayout()
        Me.XtraTabPage6.SuspendLayout()
        CType(Me.gbCarDim, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbCarDim.SuspendLayout()
        CType(Me.gbMetrics, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbMetrics.SuspendLayout()
        CType(Me.gbMass, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbMass.SuspendLayout()
        CType(Me.gbVanDim, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbVanDim.SuspendLayout()
        CType(Me.gbVehTech, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbVehTech.SuspendLayout()
        CType(Me.pnlSplit, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage7.SuspendLayout()
        CType(Me.gbIns, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbIns.SuspendLayout()
        CType(Me.gbNcap, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbNcap.SuspendLayout()
        CType(Me.pbNcapOverall, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbNcapSafety, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbNcapPed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbNcapChild, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbNcapAdult, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gbPerf, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbPerf.SuspendLayout()
        CType(Me.gbDate, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbDate.SuspendLayout()
        CType(Me.gbScrap, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbScrap.SuspendLayout()
        CType(Me.gbCode, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbCode.SuspendLayout()
        Me.XtraTabPage8.SuspendLayout()
        CType(Me.gbEm, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbEm.SuspendLayout()
        CType(Me.gbFuel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbFuel.SuspendLayout()
        Me.tpCond.SuspendLayout()
        CType(Me.pnlCarCondition, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlCarCondition.SuspendLayout()
        CType(Me.pbCar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tpVehDetsCont.SuspendLayout()
        CType(Me.gbAttachments, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbAttachments.SuspendLayout()
        CType(Me.gbOverallAssessment, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbOverallAssessment.SuspendLayout()
        CType(Me.rdgEngine.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnlCondInt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlCondInt.SuspendLayout()
        CType(Me.pnlCondElec, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlCondElec.SuspendLayout()
        CType(Me.pnlCondSusp, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlCondSusp.SuspendLayout()
        CType(Me.pnlCondTyres, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlCondTyres.SuspendLayout()
        CType(Me.pnlCondBrk, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlCondBrk.SuspendLayout()
        CType(Me.pnlCondExh, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlCondExh.SuspendLayout()
        CType(Me.pnlCondTrans, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlCondTrans.SuspendLayout()
        CType(Me.pnlCondEng, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlCondEng.SuspendLayout()
        CType(Me.rdgTransmission.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rdgExhaust.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rdgBrakes.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rdgTyres.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rdgSuspension.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rdgElectrics.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rdgInterior.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gbChecklist, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbChecklist.SuspendLayout()
        CType(Me.DmsCheckBox3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox19.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox18.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox16.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox15.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox14.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox13.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gbReadings, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbReadings.SuspendLayout()
        CType(Me.GroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.pnlLoading, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlLoading.SuspendLayout()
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
        'tabAppraisal
        '
        Me.tabAppraisal.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.tabAppraisal.AppearancePage.Header.Font = New System.Drawing.Font("Segoe UI", 15.0!)
        Me.tabAppraisal.AppearancePage.Header.Options.UseFont = True
        Me.tabAppraisal.AppearancePage.HeaderActive.Font = New System.Drawing.Font("Segoe UI", 15.0!)
        Me.tabAppraisal.AppearancePage.HeaderActive.Options.UseFont = True
        Me.tabAppraisal.Location = New System.Drawing.Point(9, 89)
        Me.tabAppraisal.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.tabAppraisal.LookAndFeel.UseDefaultLookAndFeel = False
        Me.tabAppraisal.Name = "tabAppraisal"
        Me.tabAppraisal.SelectedTabPage = Me.tpDets
        Me.tabAppraisal.Size = New System.Drawing.Size(1202, 579)
        Me.tabAppraisal.TabIndex = 5
        Me.tabAppraisal.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tpDets, Me.tpValuation, Me.tpVehData, Me.tpCond, Me.tpVehDetsCont, Me.tabProvenance})
        '
        'tpDets
        '
        Me.tpDets.Appearance.PageClient.BackColor = System.Drawing.Color.White
        Me.tpDets.Appearance.PageClient.Options.UseBackColor = True
        Me.tpDets.Controls.Add(Me.XtraTabControl2)
        Me.tpDets.Name = "tpDets"
        Me.tpDets.Size = New System.Drawing.Size(1328, 538)
        Me.tpDets.Text = "Details"
        '
        'XtraTabControl2
        '
        Me.XtraTabControl2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.XtraTabControl2.AppearancePage.Header.Font = New System.Drawing.Font("Segoe UI", 15.0!)
        Me.XtraTabControl2.AppearancePage.Header.Options.UseFont = True
        Me.XtraTabControl2.AppearancePage.HeaderActive.Font = New System.Drawing.Font("Segoe UI", 15.0!)
        Me.XtraTabControl2.AppearancePage.HeaderActive.Options.UseFont = True
        Me.XtraTabControl2.Location = New System.Drawing.Point(9, 9)
        Me.XtraTabControl2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.XtraTabControl2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.XtraTabControl2.Name = "XtraTabControl2"
        Me.XtraTabControl2.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl2.Size = New System.Drawing.Size(1305, 535)
        Me.XtraTabControl2.TabIndex = 0
        Me.XtraTabControl2.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage3, Me.XtraTabPage4})
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Appearance.PageClient.BackColor = System.Drawing.Color.White
        Me.XtraTabPage1.Appearance.PageClient.Options.UseBackColor = True
        Me.XtraTabPage1.Controls.Add(Me.pCustName)
        Me.XtraTabPage1.Controls.Add(Me.pCustEmail)
        Me.XtraTabPage1.Controls.Add(Me.pnlcust2)
        Me.XtraTabPage1.Controls.Add(Me.pnlcust3)
        Me.XtraTabPage1.Controls.Add(Me.Label15)
        Me.XtraTabPage1.Controls.Add(Me.Label23)
        Me.XtraTabPage1.Controls.Add(Me.Label16)
        Me.XtraTabPage1.Controls.Add(Me.Label25)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(1301, 494)
        Me.XtraTabPage1.Text = "Owner"
        '
        'pCustName
        '
        Me.pCustName.Appearance.BackColor = System.Drawing.Color.White
        Me.pCustName.Appearance.Options.UseBackColor = True
        Me.pCustName.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pCustName.Controls.Add(Me.lblCustName)
        Me.pCustName.Location = New System.Drawing.Point(98, 28)
        Me.pCustName.Name = "pCustName"
        Me.pCustName.Size = New System.Drawing.Size(464, 36)
        Me.pCustName.TabIndex = 200
        '
        'lblCustName
        '
        Me.lblCustName.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lblCustName.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.lblCustName.Appearance.Options.UseBackColor = True
        Me.lblCustName.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblCustName.ImageAlign = Nothing
        Me.lblCustName.Location = New System.Drawing.Point(14, 7)
        Me.lblCustName.Name = "lblCustName"
        Me.lblCustName.Size = New System.Drawing.Size(0, 13)
        Me.lblCustName.TabIndex = 20
        Me.lblCustName.TextAlign = Nothing
        '
        'pCustEmail
        '
        Me.pCustEmail.Appearance.BackColor = System.Drawing.Color.White
        Me.pCustEmail.Appearance.Options.UseBackColor = True
        Me.pCustEmail.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pCustEmail.Controls.Add(Me.lblCustEmail)
        Me.pCustEmail.Location = New System.Drawing.Point(98, 76)
        Me.pCustEmail.Name = "pCustEmail"
        Me.pCustEmail.Size = New System.Drawing.Size(464, 36)
        Me.pCustEmail.TabIndex = 200
        '
        'lblCustEmail
        '
        Me.lblCustEmail.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lblCustEmail.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.lblCustEmail.Appearance.Options.UseBackColor = True
        Me.lblCustEmail.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblCustEmail.ImageAlign = Nothing
        Me.lblCustEmail.Location = New System.Drawing.Point(14, 7)
        Me.lblCustEmail.Name = "lblCustEmail"
        Me.lblCustEmail.Size = New System.Drawing.Size(0, 13)
        Me.lblCustEmail.TabIndex = 20
        Me.lblCustEmail.TextAlign = Nothing
        '
        'pnlcust2
        '
        Me.pnlcust2.Appearance.BackColor = System.Drawing.Color.White
        Me.pnlcust2.Appearance.Options.UseBackColor = True
        Me.pnlcust2.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnlcust2.Controls.Add(Me.lblCustTel)
        Me.pnlcust2.Location = New System.Drawing.Point(98, 124)
        Me.pnlcust2.Name = "pnlcust2"
        Me.pnlcust2.Size = New System.Drawing.Size(200, 35)
        Me.pnlcust2.TabIndex = 200
        '
        'lblCustTel
        '
        Me.lblCustTel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lblCustTel.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.lblCustTel.Appearance.Options.UseBackColor = True
        Me.lblCustTel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblCustTel.ImageAlign = Nothing
        Me.lblCustTel.Location = New System.Drawing.Point(14, 7)
        Me.lblCustTel.Name = "lblCustTel"
        Me.lblCustTel.Size = New System.Drawing.Size(0, 13)
        Me.lblCustTel.TabIndex = 20
        Me.lblCustTel.TextAlign = Nothing
        '
        'pnlcust3
        '
        Me.pnlcust3.Appearance.BackColor = System.Drawing.Color.White
        Me.pnlcust3.Appearance.Options.UseBackColor = True
        Me.pnlcust3.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnlcust3.Controls.Add(Me.lblCustMob)
        Me.pnlcust3.Location = New System.Drawing.Point(370, 124)
        Me.pnlcust3.Name = "pnlcust3"
        Me.pnlcust3.Size = New System.Drawing.Size(192, 35)
        Me.pnlcust3.TabIndex = 200
        '
        'lblCustMob
        '
        Me.lblCustMob.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lblCustMob.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.lblCustMob.Appearance.Options.UseBackColor = True
        Me.lblCustMob.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblCustMob.ImageAlign = Nothing
        Me.lblCustMob.Location = New System.Drawing.Point(14, 7)
        Me.lblCustMob.Name = "lblCustMob"
        Me.lblCustMob.Size = New System.Drawing.Size(0, 13)
        Me.lblCustMob.TabIndex = 20
        Me.lblCustMob.TextAlign = Nothing
        '
        'Label15
        '
        Me.Label15.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Appearance.Options.UseBackColor = True
        Me.Label15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label15.ImageAlign = Nothing
        Me.Label15.Location = New System.Drawing.Point(45, 35)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(27, 13)
        Me.Label15.TabIndex = 28
        Me.Label15.Text = "Name"
        Me.Label15.TextAlign = "MiddleRight"
        '
        'Label23
        '
        Me.Label23.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Appearance.Options.UseBackColor = True
        Me.Label23.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label23.ImageAlign = Nothing
        Me.Label23.Location = New System.Drawing.Point(48, 83)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(24, 13)
        Me.Label23.TabIndex = 30
        Me.Label23.Text = "Email"
        Me.Label23.TextAlign = "MiddleRight"
        '
        'Label16
        '
        Me.Label16.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Appearance.Options.UseBackColor = True
        Me.Label16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label16.ImageAlign = Nothing
        Me.Label16.Location = New System.Drawing.Point(28, 132)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(44, 13)
        Me.Label16.TabIndex = 29
        Me.Label16.Text = "Home Tel"
        Me.Label16.TextAlign = "MiddleRight"
        '
        'Label25
        '
        Me.Label25.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Appearance.Options.UseBackColor = True
        Me.Label25.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label25.ImageAlign = Nothing
        Me.Label25.Location = New System.Drawing.Point(322, 132)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(30, 13)
        Me.Label25.TabIndex = 31
        Me.Label25.Text = "Mobile"
        Me.Label25.TextAlign = "MiddleRight"
        '
        'XtraTabPage3
        '
        Me.XtraTabPage3.Appearance.PageClient.BackColor = System.Drawing.Color.White
        Me.XtraTabPage3.Appearance.PageClient.Options.UseBackColor = True
        Me.XtraTabPage3.AutoScroll = True
        Me.XtraTabPage3.Controls.Add(Me.GroupBox2)
        Me.XtraTabPage3.Controls.Add(Me.gbMainComments)
        Me.XtraTabPage3.Controls.Add(Me.gbCondDates)
        Me.XtraTabPage3.Controls.Add(Me.gbServInfo)
        Me.XtraTabPage3.Controls.Add(Me.gbFin)
        Me.XtraTabPage3.Name = "XtraTabPage3"
        Me.XtraTabPage3.Size = New System.Drawing.Size(1301, 494)
        Me.XtraTabPage3.Text = "Vehicle"
        '
        'GroupBox2
        '
        Me.GroupBox2.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.GroupBox2.Appearance.Options.UseBackColor = True
        Me.GroupBox2.Controls.Add(Me.LkpVehicleSecondaryType)
        Me.GroupBox2.Controls.Add(Me.LblVehicleSecondaryType)
        Me.GroupBox2.Controls.Add(Me.DmsCheckBox2)
        Me.GroupBox2.Controls.Add(Me.DmsTextBox10)
        Me.GroupBox2.Controls.Add(Me.DmsLabel1)
        Me.GroupBox2.Controls.Add(Me.lblBoatName)
        Me.GroupBox2.Controls.Add(Me.dmsTxtBoatName)
        Me.GroupBox2.Controls.Add(Me.DmsTextBox7)
        Me.GroupBox2.Controls.Add(Me.Label71)
        Me.GroupBox2.Controls.Add(Me.dmsTxtVIN)
        Me.GroupBox2.Controls.Add(Me.Label35)
        Me.GroupBox2.Controls.Add(Me.dmsTxtMileage)
        Me.GroupBox2.Controls.Add(Me.Label33)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.Label30)
        Me.GroupBox2.Controls.Add(Me.dmsTxtTrim)
        Me.GroupBox2.Controls.Add(Me.Label39)
        Me.GroupBox2.Controls.Add(Me.QualaVelType)
        Me.GroupBox2.Controls.Add(Me.DmsCheckBox5)
        Me.GroupBox2.Controls.Add(Me.Label43)
        Me.GroupBox2.Controls.Add(Me.DmsModel)
        Me.GroupBox2.Controls.Add(Me.dmsTxtRegDate)
        Me.GroupBox2.Controls.Add(Me.Label31)
        Me.GroupBox2.Controls.Add(Me.dmsTxtReg)
        Me.GroupBox2.Controls.Add(Me.Label32)
        Me.GroupBox2.Controls.Add(Me.dmsLuServHist)
        Me.GroupBox2.Controls.Add(Me.DmsCheckBox8)
        Me.GroupBox2.Controls.Add(Me.Label36)
        Me.GroupBox2.Controls.Add(Me.dmsTxtColour)
        Me.GroupBox2.Controls.Add(Me.dmsLuLayout)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.DmsCheckBox1)
        Me.GroupBox2.Location = New System.Drawing.Point(9, 9)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox2.Size = New System.Drawing.Size(756, 267)
        Me.GroupBox2.TabIndex = 52
        Me.GroupBox2.Text = "Main Details"
        '
        'LkpVehicleSecondaryType
        '
        Me.LkpVehicleSecondaryType.AllowCreate = False
        Me.LkpVehicleSecondaryType.Amc = 227
        Me.LkpVehicleSecondaryType.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LkpVehicleSecondaryType.Appearance.Options.UseFont = True
        Me.LkpVehicleSecondaryType.CacheResults = False
        Me.LkpVehicleSecondaryType.DefaultValue = Nothing
        Me.LkpVehicleSecondaryType.Description = Nothing
        Me.LkpVehicleSecondaryType.DmsDataControl = Nothing
        Me.LkpVehicleSecondaryType.DmsRecordName = "Appraisal"
        Me.LkpVehicleSecondaryType.IsCompany = False
        Me.LkpVehicleSecondaryType.Location = New System.Drawing.Point(567, 156)
        Me.LkpVehicleSecondaryType.LookupAmc = "1"
        Me.LkpVehicleSecondaryType.LookupData = ""
        Me.LkpVehicleSecondaryType.LookupFileName = "DMS.TEXT"
        Me.LkpVehicleSecondaryType.LookupItemName = "VM.VEHICLE.SECONDARY.TYPE"
        Me.LkpVehicleSecondaryType.Name = "LkpVehicleSecondaryType"
        Me.LkpVehicleSecondaryType.Size = New System.Drawing.Size(146, 24)
        Me.LkpVehicleSecondaryType.Svmc = 0
        Me.LkpVehicleSecondaryType.TabIndex = 138
        Me.LkpVehicleSecondaryType.Value = Nothing
        Me.LkpVehicleSecondaryType.Visible = False
        Me.LkpVehicleSecondaryType.Vmc = 0
        '
        'LblVehicleSecondaryType
        '
        Me.LblVehicleSecondaryType.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LblVehicleSecondaryType.Appearance.Options.UseBackColor = True
        Me.LblVehicleSecondaryType.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LblVehicleSecondaryType.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LblVehicleSecondaryType.ImageAlign = Nothing
        Me.LblVehicleSecondaryType.Location = New System.Drawing.Point(473, 153)
        Me.LblVehicleSecondaryType.Name = "LblVehicleSecondaryType"
        Me.LblVehicleSecondaryType.Size = New System.Drawing.Size(62, 26)
        Me.LblVehicleSecondaryType.TabIndex = 137
        Me.LblVehicleSecondaryType.Text = "Secondary Type"
        Me.LblVehicleSecondaryType.TextAlign = "MiddleRight"
        Me.LblVehicleSecondaryType.Visible = False
        '
        'DmsCheckBox2
        '
        Me.DmsCheckBox2.Amc = 226
        Me.DmsCheckBox2.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.DmsCheckBox2.DmsDataControl = Nothing
        Me.DmsCheckBox2.enabled = True
        Me.DmsCheckBox2.FlatStyle = "Flat"
        Me.DmsCheckBox2.Location = New System.Drawing.Point(308, 227)
        Me.DmsCheckBox2.Name = "DmsCheckBox2"
        Me.DmsCheckBox2.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox2.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox2.Properties.Appearance.Options.UseForeColor = True
        Me.DmsCheckBox2.Properties.Caption = "Vehicle Physically Seen && Appraised?"
        Me.DmsCheckBox2.RecordName = "Appraisal"
        Me.DmsCheckBox2.Size = New System.Drawing.Size(203, 19)
        Me.DmsCheckBox2.Svmc = 0
        Me.DmsCheckBox2.TabIndex = 135
        Me.DmsCheckBox2.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DmsCheckBox2.TextImageRelation = Nothing
        Me.DmsCheckBox2.UseVisualStyleBackColor = False
        Me.DmsCheckBox2.Vmc = 0
        '
        'DmsTextBox10
        '
        Me.DmsTextBox10.AIPrompt = ""
        Me.DmsTextBox10.Amc = 225
        Me.DmsTextBox10.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox10.Appearance.Options.UseFont = True
        Me.DmsTextBox10.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox10.DmsDataControl = Nothing
        Me.DmsTextBox10.HintText = ""
        Me.DmsTextBox10.IsModified = False
        Me.DmsTextBox10.IsSage = False
        Me.DmsTextBox10.Location = New System.Drawing.Point(567, 124)
        Me.DmsTextBox10.MultiLine = False
        Me.DmsTextBox10.MultiLineSeperator = "ü"
        Me.DmsTextBox10.Name = "DmsTextBox10"
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
        Me.InitializeComponentPart6()
        Me.InitializeComponentPart7()
        Me.InitializeComponentPart8()

    End Sub

End Class
