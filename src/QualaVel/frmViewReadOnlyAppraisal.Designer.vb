Partial Class frmViewReadOnlyAppraisal
    Inherits TalvoTia.frmDmsBase

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmViewReadOnlyAppraisal))
        Me.tabAppraisal = New DorleVo.NavTabControl
        Me.tpDets = New DevExpress.XtraTab.XtraTabPage
        Me.TabControl1 = New DorleVo.NavTabControl
        Me.TabPage1 = New DevExpress.XtraTab.XtraTabPage
        Me.pCustName = New System.Windows.Forms.Panel
        Me.lblCustName = New DorleVo.DmsLabel
        Me.pCustEmail = New System.Windows.Forms.Panel
        Me.lblCustEmail = New DorleVo.DmsLabel
        Me.pnlcust2 = New System.Windows.Forms.Panel
        Me.lblCustTel = New DorleVo.DmsLabel
        Me.pnlcust3 = New System.Windows.Forms.Panel
        Me.lblCustMob = New DorleVo.DmsLabel
        Me.Label15 = New DorleVo.DmsLabel
        Me.Label23 = New DorleVo.DmsLabel
        Me.Label16 = New DorleVo.DmsLabel
        Me.Label25 = New DorleVo.DmsLabel
        Me.TabPage2 = New DevExpress.XtraTab.XtraTabPage
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.DmsModel = New DorleVo.DmsModel
        Me.lblBoatName = New DorleVo.DmsLabel
        Me.dmsTxtBoatName = New DorleVo.DmsTextBox
        Me.DmsTextBox7 = New DorleVo.DmsTextBox
        Me.Label71 = New DorleVo.DmsLabel
        Me.dmsTxtVIN = New DorleVo.DmsTextBox
        Me.Label35 = New DorleVo.DmsLabel
        Me.dmsTxtMileage = New DorleVo.DmsTextBox
        Me.Label33 = New DorleVo.DmsLabel
        Me.Label6 = New DorleVo.DmsLabel
        Me.Label30 = New DorleVo.DmsLabel
        Me.dmsTxtTrim = New DorleVo.DmsTextBox
        Me.Label39 = New DorleVo.DmsLabel
        Me.QualaVelType = New DorleVo.QualaVelType
        Me.DmsCheckBox5 = New DorleVo.DmsCheckBox
        Me.Label43 = New DorleVo.DmsLabel
        Me.dmsTxtRegDate = New DorleVo.DmsTextBox
        Me.Label31 = New DorleVo.DmsLabel
        Me.dmsTxtReg = New DorleVo.DmsTextBox
        Me.Label32 = New DorleVo.DmsLabel
        Me.dmsLuServHist = New DorleVo.DmsLookup
        Me.DmsCheckBox8 = New DorleVo.DmsCheckBox
        Me.Label36 = New DorleVo.DmsLabel
        Me.dmsTxtColour = New DorleVo.DmsTextBox
        Me.dmsLuLayout = New DorleVo.DmsLookup
        Me.Label4 = New DorleVo.DmsLabel
        Me.DmsCheckBox1 = New DorleVo.DmsCheckBox
        Me.gbMainComments = New System.Windows.Forms.GroupBox
        Me.DmsTextBox1 = New DorleVo.DmsTextBox
        Me.gbCondDates = New System.Windows.Forms.GroupBox
        Me.DmsTextBox25 = New DorleVo.DmsTextBox
        Me.Label59 = New DorleVo.DmsLabel
        Me.dmsTxtWarrantyExp = New DorleVo.DmsTextBox
        Me.Label81 = New DorleVo.DmsLabel
        Me.dmsTxtmotExpires = New DorleVo.DmsTextBox
        Me.Label77 = New DorleVo.DmsLabel
        Me.DmsTextBox27 = New DorleVo.DmsTextBox
        Me.Label44 = New DorleVo.DmsLabel
        Me.gbServInfo = New System.Windows.Forms.GroupBox
        Me.DmsCheckBox17 = New DorleVo.DmsCheckBox
        Me.Label70 = New DorleVo.DmsLabel
        Me.DmsTextBox21 = New DorleVo.DmsTextBox
        Me.Label69 = New DorleVo.DmsLabel
        Me.DmsTextBox20 = New DorleVo.DmsTextBox
        Me.Label80 = New DorleVo.DmsLabel
        Me.dmsTxtNextSrvc = New DorleVo.DmsTextBox
        Me.gbFin = New System.Windows.Forms.GroupBox
        Me.DmsCheckBox12 = New DorleVo.DmsCheckBox
        Me.DmsCheckBox11 = New DorleVo.DmsCheckBox
        Me.DmsCheckBox10 = New DorleVo.DmsCheckBox
        Me.DmsCheckBox9 = New DorleVo.DmsCheckBox
        Me.DmsCheckBox6 = New DorleVo.DmsCheckBox
        Me.TabPage3 = New DevExpress.XtraTab.XtraTabPage
        Me.lvwOpts = New System.Windows.Forms.ListView
        Me.Features = New System.Windows.Forms.ColumnHeader
        Me.tpValuation = New DevExpress.XtraTab.XtraTabPage
        Me.GroupBox11 = New System.Windows.Forms.GroupBox
        Me.DmsTextBox17 = New DorleVo.DmsTextBox
        Me.Label22 = New DorleVo.DmsLabel
        Me.DmsTextBox14 = New DorleVo.DmsTextBox
        Me.Label21 = New DorleVo.DmsLabel
        Me.DmsTextBox13 = New DorleVo.DmsTextBox
        Me.Label17 = New DorleVo.DmsLabel
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.DmsTextBox23 = New DorleVo.DmsTextBox
        Me.DmsTextBox9 = New DorleVo.DmsTextBox
        Me.DmsTextBox11 = New DorleVo.DmsTextBox
        Me.Label47 = New DorleVo.DmsLabel
        Me.Label48 = New DorleVo.DmsLabel
        Me.Label78 = New DorleVo.DmsLabel
        Me.GroupBox19 = New System.Windows.Forms.GroupBox
        Me.pnlVal = New System.Windows.Forms.Panel
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.lblGlassDatePrevious = New DorleVo.DmsLabel
        Me.Label97 = New DorleVo.DmsLabel
        Me.Label91 = New DorleVo.DmsLabel
        Me.lblGlassPreviousTrade = New DorleVo.DmsLabel
        Me.lblGlassPreviousAdj = New DorleVo.DmsLabel
        Me.Label94 = New DorleVo.DmsLabel
        Me.Label95 = New DorleVo.DmsLabel
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.Label90 = New DorleVo.DmsLabel
        Me.lblGlassesTrade = New DorleVo.DmsLabel
        Me.lblGlassesAdjusted = New DorleVo.DmsLabel
        Me.Label40 = New DorleVo.DmsLabel
        Me.Label41 = New DorleVo.DmsLabel
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.lblCapDatePrevious = New DorleVo.DmsLabel
        Me.Label88 = New DorleVo.DmsLabel
        Me.Label76 = New DorleVo.DmsLabel
        Me.lblCapPreviousBelowAve = New DorleVo.DmsLabel
        Me.lblCapPreviousAve = New DorleVo.DmsLabel
        Me.lblCapPreviousClean = New DorleVo.DmsLabel
        Me.Label85 = New DorleVo.DmsLabel
        Me.Label86 = New DorleVo.DmsLabel
        Me.Label87 = New DorleVo.DmsLabel
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label75 = New DorleVo.DmsLabel
        Me.lblCapBelowAvg = New DorleVo.DmsLabel
        Me.lblCapAvg = New DorleVo.DmsLabel
        Me.lblCapClean = New DorleVo.DmsLabel
        Me.Label38 = New DorleVo.DmsLabel
        Me.Label37 = New DorleVo.DmsLabel
        Me.Label26 = New DorleVo.DmsLabel
        Me.Label74 = New DorleVo.DmsLabel
        Me.Label73 = New DorleVo.DmsLabel
        Me.Label72 = New DorleVo.DmsLabel
        Me.DmsTextBox3 = New DorleVo.DmsTextBox
        Me.Label28 = New DorleVo.DmsLabel
        Me.dmsTxtOfferPr = New DorleVo.DmsTextBox
        Me.Label10 = New DorleVo.DmsLabel
        Me.GroupBox18 = New System.Windows.Forms.GroupBox
        Me.DmsTextBox5 = New DorleVo.DmsTextBox
        Me.DmsTextBox6 = New DorleVo.DmsTextBox
        Me.Label12 = New DorleVo.DmsLabel
        Me.Label13 = New DorleVo.DmsLabel
        Me.GroupBox17 = New System.Windows.Forms.GroupBox
        Me.DmsTextBox2 = New DorleVo.DmsTextBox
        Me.dmsTxtPrepInt = New DorleVo.DmsTextBox
        Me.dmsTxtPrepMech = New DorleVo.DmsTextBox
        Me.dmsTxtPrepPaint = New DorleVo.DmsTextBox
        Me.Label9 = New DorleVo.DmsLabel
        Me.Label8 = New DorleVo.DmsLabel
        Me.Label7 = New DorleVo.DmsLabel
        Me.Label5 = New DorleVo.DmsLabel
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.DmsTextBox15 = New DorleVo.DmsTextBox
        Me.Label19 = New DorleVo.DmsLabel
        Me.DmsLookup2 = New DorleVo.DmsLookup
        Me.Label18 = New DorleVo.DmsLabel
        Me.Label20 = New DorleVo.DmsLabel
        Me.DmsLookup3 = New DorleVo.DmsLookup
        Me.Label11 = New DorleVo.DmsLabel
        Me.Label14 = New DorleVo.DmsLabel
        Me.dmsTxtGuidePr = New DorleVo.DmsTextBox
        Me.dmsTxtMilAdj = New DorleVo.DmsTextBox
        Me.tpVehData = New DevExpress.XtraTab.XtraTabPage
        Me.TabControl2 = New DorleVo.NavTabControl
        Me.TabPage4 = New DevExpress.XtraTab.XtraTabPage
        Me.gbCarDim = New System.Windows.Forms.GroupBox
        Me.lblMinKerbWt = New DorleVo.DmsLabel
        Me.lbldc2 = New DorleVo.DmsLabel
        Me.lblGrWeight = New DorleVo.DmsLabel
        Me.lblSeats = New DorleVo.DmsLabel
        Me.lbldc3 = New DorleVo.DmsLabel
        Me.lblm1 = New DorleVo.DmsLabel
        Me.lblHeight = New DorleVo.DmsLabel
        Me.lblm2 = New DorleVo.DmsLabel
        Me.lblLength = New DorleVo.DmsLabel
        Me.lblm3 = New DorleVo.DmsLabel
        Me.lblWidth = New DorleVo.DmsLabel
        Me.lbldc1 = New DorleVo.DmsLabel
        Me.gbMetrics = New System.Windows.Forms.GroupBox
        Me.lblMaxTrunk = New DorleVo.DmsLabel
        Me.lblm7 = New DorleVo.DmsLabel
        Me.lblMinTrunk = New DorleVo.DmsLabel
        Me.lblm6 = New DorleVo.DmsLabel
        Me.lblRoofWeight = New DorleVo.DmsLabel
        Me.lblm5 = New DorleVo.DmsLabel
        Me.lblExhaustTreat = New DorleVo.DmsLabel
        Me.lblm10 = New DorleVo.DmsLabel
        Me.lblrtNote = New DorleVo.DmsLabel
        Me.lblm9 = New DorleVo.DmsLabel
        Me.lblftNote = New DorleVo.DmsLabel
        Me.lblm8 = New DorleVo.DmsLabel
        Me.lblWheelBase = New DorleVo.DmsLabel
        Me.lblm4 = New DorleVo.DmsLabel
        Me.gbMass = New System.Windows.Forms.GroupBox
        Me.lblTechMassTrailerBrkd = New DorleVo.DmsLabel
        Me.lbltp2 = New DorleVo.DmsLabel
        Me.lblTechPermMass = New DorleVo.DmsLabel
        Me.lbltp1 = New DorleVo.DmsLabel
        Me.lblTechMassTrailerUbrkd = New DorleVo.DmsLabel
        Me.lbltp3 = New DorleVo.DmsLabel
        Me.gbVanDim = New System.Windows.Forms.GroupBox
        Me.lblWheelBaseVan = New DorleVo.DmsLabel
        Me.lbldv4 = New DorleVo.DmsLabel
        Me.lblPayloadVan = New DorleVo.DmsLabel
        Me.lbldv1 = New DorleVo.DmsLabel
        Me.lblUnladenWtVan = New DorleVo.DmsLabel
        Me.lbldv2 = New DorleVo.DmsLabel
        Me.lblLoadLenVan = New DorleVo.DmsLabel
        Me.lbldv3 = New DorleVo.DmsLabel
        Me.gbVehTech = New System.Windows.Forms.GroupBox
        Me.pnlSplit = New System.Windows.Forms.Panel
        Me.lblEffClass = New DorleVo.DmsLabel
        Me.lblTaxHP = New DorleVo.DmsLabel
        Me.lblvt11 = New DorleVo.DmsLabel
        Me.lblvt10 = New DorleVo.DmsLabel
        Me.lblFuelTankCap = New DorleVo.DmsLabel
        Me.lblGBoxType = New DorleVo.DmsLabel
        Me.lblNoGears = New DorleVo.DmsLabel
        Me.lblValvesCylinders = New DorleVo.DmsLabel
        Me.lblNoCylinders = New DorleVo.DmsLabel
        Me.lblvt9 = New DorleVo.DmsLabel
        Me.lblvt8 = New DorleVo.DmsLabel
        Me.lblvt7 = New DorleVo.DmsLabel
        Me.lblvt5 = New DorleVo.DmsLabel
        Me.lblvt6 = New DorleVo.DmsLabel
        Me.lblTorque = New DorleVo.DmsLabel
        Me.lblvt4 = New DorleVo.DmsLabel
        Me.lblEngineLayout = New DorleVo.DmsLabel
        Me.lblvt1 = New DorleVo.DmsLabel
        Me.lblDisplacement = New DorleVo.DmsLabel
        Me.lblvt2 = New DorleVo.DmsLabel
        Me.lblPower = New DorleVo.DmsLabel
        Me.lblvt3 = New DorleVo.DmsLabel
        Me.TabPage6 = New DevExpress.XtraTab.XtraTabPage
        Me.gbIns = New System.Windows.Forms.GroupBox
        Me.lblIns50 = New DorleVo.DmsLabel
        Me.lblig3 = New DorleVo.DmsLabel
        Me.lblIns20 = New DorleVo.DmsLabel
        Me.lblig2 = New DorleVo.DmsLabel
        Me.lblInsNormal = New DorleVo.DmsLabel
        Me.lblig1 = New DorleVo.DmsLabel
        Me.gbNcap = New System.Windows.Forms.GroupBox
        Me.pbNcapOverall = New System.Windows.Forms.PictureBox
        Me.pbNcapSafety = New System.Windows.Forms.PictureBox
        Me.pbNcapPed = New System.Windows.Forms.PictureBox
        Me.pbNcapChild = New System.Windows.Forms.PictureBox
        Me.Label79 = New DorleVo.DmsLabel
        Me.Label57 = New DorleVo.DmsLabel
        Me.Label56 = New DorleVo.DmsLabel
        Me.Label34 = New DorleVo.DmsLabel
        Me.pbNcapAdult = New System.Windows.Forms.PictureBox
        Me.lblsr5 = New DorleVo.DmsLabel
        Me.lblsr4 = New DorleVo.DmsLabel
        Me.lblsr3 = New DorleVo.DmsLabel
        Me.lblsr2 = New DorleVo.DmsLabel
        Me.lblNcapAdult = New DorleVo.DmsLabel
        Me.lblsr1 = New DorleVo.DmsLabel
        Me.gbPerf = New System.Windows.Forms.GroupBox
        Me.lblAcceleration = New DorleVo.DmsLabel
        Me.lblp2 = New DorleVo.DmsLabel
        Me.lblMaxSpeed = New DorleVo.DmsLabel
        Me.lblp1 = New DorleVo.DmsLabel
        Me.gbDate = New System.Windows.Forms.GroupBox
        Me.lblCKDate = New DorleVo.DmsLabel
        Me.lbldi2 = New DorleVo.DmsLabel
        Me.lblCherishedDate = New DorleVo.DmsLabel
        Me.lbldi1 = New DorleVo.DmsLabel
        Me.gbScrap = New System.Windows.Forms.GroupBox
        Me.lblScrapRemovedMarker = New DorleVo.DmsLabel
        Me.lblsd3 = New DorleVo.DmsLabel
        Me.lblScrapDate = New DorleVo.DmsLabel
        Me.lblsd2 = New DorleVo.DmsLabel
        Me.lblScrapMarker = New DorleVo.DmsLabel
        Me.lblsd1 = New DorleVo.DmsLabel
        Me.gbCode = New System.Windows.Forms.GroupBox
        Me.lblGlass = New DorleVo.DmsLabel
        Me.lblvc2 = New DorleVo.DmsLabel
        Me.lblCap = New DorleVo.DmsLabel
        Me.lblvc1 = New DorleVo.DmsLabel
        Me.TabPage7 = New DevExpress.XtraTab.XtraTabPage
        Me.gbEm = New System.Windows.Forms.GroupBox
        Me.lblCO2 = New DorleVo.DmsLabel
        Me.lble1 = New DorleVo.DmsLabel
        Me.lblPaticulates = New DorleVo.DmsLabel
        Me.lble2 = New DorleVo.DmsLabel
        Me.gbFuel = New System.Windows.Forms.GroupBox
        Me.lblEconCombined = New DorleVo.DmsLabel
        Me.lblfc3 = New DorleVo.DmsLabel
        Me.lblEconExtraUrban = New DorleVo.DmsLabel
        Me.lblfc2 = New DorleVo.DmsLabel
        Me.lblEconUrban = New DorleVo.DmsLabel
        Me.lblfc1 = New DorleVo.DmsLabel
        Me.pbA1 = New System.Windows.Forms.PictureBox
        Me.pbA2 = New System.Windows.Forms.PictureBox
        Me.pbA3 = New System.Windows.Forms.PictureBox
        Me.pbA4 = New System.Windows.Forms.PictureBox
        Me.pbA5 = New System.Windows.Forms.PictureBox
        Me.tpCond = New DevExpress.XtraTab.XtraTabPage
        Me.DmsTextBox12 = New DorleVo.DmsTextBox
        Me.txtCommentOnAnnotation = New System.Windows.Forms.TextBox
        Me.Label58 = New DorleVo.DmsLabel
        Me.lvwAnnotation = New System.Windows.Forms.ListView
        Me.item = New System.Windows.Forms.ColumnHeader
        Me.annotation = New System.Windows.Forms.ColumnHeader
        Me.txt = New System.Windows.Forms.ColumnHeader
        Me.pnlCarCondition = New DevExpress.XtraEditors.PanelControl
        Me.pbCar = New System.Windows.Forms.PictureBox
        Me.tpVehDetsCont = New DevExpress.XtraTab.XtraTabPage
        Me.gbAttachments = New System.Windows.Forms.GroupBox
        Me.gbOverallAssessment = New System.Windows.Forms.GroupBox
        Me.Label66 = New DorleVo.DmsLabel
        Me.Label46 = New DorleVo.DmsLabel
        Me.Label45 = New DorleVo.DmsLabel
        Me.Label42 = New DorleVo.DmsLabel
        Me.pnlCondInt = New System.Windows.Forms.Panel
        Me.rbIntBad = New System.Windows.Forms.RadioButton
        Me.rbIntPoor = New System.Windows.Forms.RadioButton
        Me.rbIntAve = New System.Windows.Forms.RadioButton
        Me.rbIntGood = New System.Windows.Forms.RadioButton
        Me.rbIntEx = New System.Windows.Forms.RadioButton
        Me.Label55 = New DorleVo.DmsLabel
        Me.pnlCondElec = New System.Windows.Forms.Panel
        Me.rbEleBad = New System.Windows.Forms.RadioButton
        Me.rbElePoor = New System.Windows.Forms.RadioButton
        Me.rbEleAve = New System.Windows.Forms.RadioButton
        Me.rbEleGood = New System.Windows.Forms.RadioButton
        Me.rbEleEx = New System.Windows.Forms.RadioButton
        Me.Label54 = New DorleVo.DmsLabel
        Me.pnlCondSusp = New System.Windows.Forms.Panel
        Me.rbSuspBad = New System.Windows.Forms.RadioButton
        Me.rbSuspPoor = New System.Windows.Forms.RadioButton
        Me.rbSuspAve = New System.Windows.Forms.RadioButton
        Me.rbSuspGood = New System.Windows.Forms.RadioButton
        Me.rbSuspEx = New System.Windows.Forms.RadioButton
        Me.Label53 = New DorleVo.DmsLabel
        Me.pnlCondTyres = New System.Windows.Forms.Panel
        Me.rbTyreBad = New System.Windows.Forms.RadioButton
        Me.rbTyrePoor = New System.Windows.Forms.RadioButton
        Me.rbTyreAve = New System.Windows.Forms.RadioButton
        Me.rbTyreGood = New System.Windows.Forms.RadioButton
        Me.rbTyreEx = New System.Windows.Forms.RadioButton
        Me.Label52 = New DorleVo.DmsLabel
        Me.pnlCondBrk = New System.Windows.Forms.Panel
        Me.rbBrkBad = New System.Windows.Forms.RadioButton
        Me.rbBrkPoor = New System.Windows.Forms.RadioButton
        Me.rbBrkAve = New System.Windows.Forms.RadioButton
        Me.rbBrkGood = New System.Windows.Forms.RadioButton
        Me.rbBrkEx = New System.Windows.Forms.RadioButton
        Me.Label51 = New DorleVo.DmsLabel
        Me.pnlCondExh = New System.Windows.Forms.Panel
        Me.rbExhBad = New System.Windows.Forms.RadioButton
        Me.rbExhPoor = New System.Windows.Forms.RadioButton
        Me.rbExhAve = New System.Windows.Forms.RadioButton
        Me.rbExhGood = New System.Windows.Forms.RadioButton
        Me.rbExhExcl = New System.Windows.Forms.RadioButton
        Me.Label50 = New DorleVo.DmsLabel
        Me.pnlCondTrans = New System.Windows.Forms.Panel
        Me.rbTransBad = New System.Windows.Forms.RadioButton
        Me.rbTransPoor = New System.Windows.Forms.RadioButton
        Me.rbTransAve = New System.Windows.Forms.RadioButton
        Me.rbTransGood = New System.Windows.Forms.RadioButton
        Me.rbTransEx = New System.Windows.Forms.RadioButton
        Me.Label49 = New DorleVo.DmsLabel
        Me.Label29 = New DorleVo.DmsLabel
        Me.pnlCondEng = New System.Windows.Forms.Panel
        Me.rbEngCondBad = New System.Windows.Forms.RadioButton
        Me.rbEngCondPoor = New System.Windows.Forms.RadioButton
        Me.rbEngCondAvg = New System.Windows.Forms.RadioButton
        Me.rbEngConGood = New System.Windows.Forms.RadioButton
        Me.rbEngConExc = New System.Windows.Forms.RadioButton
        Me.Label27 = New DorleVo.DmsLabel
        Me.gbChecklist = New System.Windows.Forms.GroupBox
        Me.DmsCheckBox3 = New DorleVo.DmsCheckBox
        Me.DmsCheckBox19 = New DorleVo.DmsCheckBox
        Me.DmsCheckBox18 = New DorleVo.DmsCheckBox
        Me.DmsCheckBox16 = New DorleVo.DmsCheckBox
        Me.DmsCheckBox15 = New DorleVo.DmsCheckBox
        Me.DmsCheckBox14 = New DorleVo.DmsCheckBox
        Me.DmsCheckBox13 = New DorleVo.DmsCheckBox
        Me.gbReadings = New System.Windows.Forms.GroupBox
        Me.DmsTextBox4 = New DorleVo.DmsTextBox
        Me.Label68 = New DorleVo.DmsLabel
        Me.DmsTextBox8 = New DorleVo.DmsTextBox
        Me.Label60 = New DorleVo.DmsLabel
        Me.dmsTxtOsr = New DorleVo.DmsTextBox
        Me.dmsTxtOsf = New DorleVo.DmsTextBox
        Me.dmsTxtNsr = New DorleVo.DmsTextBox
        Me.dmsTxtNsf = New DorleVo.DmsTextBox
        Me.Label64 = New DorleVo.DmsLabel
        Me.Label63 = New DorleVo.DmsLabel
        Me.Label62 = New DorleVo.DmsLabel
        Me.Label61 = New DorleVo.DmsLabel
        Me.Label65 = New DorleVo.DmsLabel
        Me.tabProvenance = New DevExpress.XtraTab.XtraTabPage
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.dmsLuAppraisalStaffName = New DorleVo.DmsLookup
        Me.Label3 = New DorleVo.DmsLabel
        Me.dmsTxtAppraisalDate = New DorleVo.DmsTextBox
        Me.Label2 = New DorleVo.DmsLabel
        Me.dmsTxtAppraisalRef = New DorleVo.DmsTextBox
        Me.Label1 = New DorleVo.DmsLabel
        Me.btnProv = New DorleVo.DmsButton
        Me.btnSave = New DorleVo.DmsButton
        Me.DmsNewFileLibrary1 = New DorleVo.DmsNewFileLibrary
        CType(Me.tabAppraisal, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabAppraisal.SuspendLayout()
        Me.tpDets.SuspendLayout()
        CType(Me.TabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.pCustName.SuspendLayout()
        Me.pCustEmail.SuspendLayout()
        Me.pnlcust2.SuspendLayout()
        Me.pnlcust3.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.DmsCheckBox5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbMainComments.SuspendLayout()
        Me.gbCondDates.SuspendLayout()
        Me.gbServInfo.SuspendLayout()
        CType(Me.DmsCheckBox17.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbFin.SuspendLayout()
        CType(Me.DmsCheckBox12.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox11.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox10.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox9.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        Me.tpValuation.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox19.SuspendLayout()
        Me.pnlVal.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.GroupBox18.SuspendLayout()
        Me.GroupBox17.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.tpVehData.SuspendLayout()
        CType(Me.TabControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl2.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.gbCarDim.SuspendLayout()
        Me.gbMetrics.SuspendLayout()
        Me.gbMass.SuspendLayout()
        Me.gbVanDim.SuspendLayout()
        Me.gbVehTech.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.gbIns.SuspendLayout()
        Me.gbNcap.SuspendLayout()
        CType(Me.pbNcapOverall, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbNcapSafety, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbNcapPed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbNcapChild, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbNcapAdult, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbPerf.SuspendLayout()
        Me.gbDate.SuspendLayout()
        Me.gbScrap.SuspendLayout()
        Me.gbCode.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        Me.gbEm.SuspendLayout()
        Me.gbFuel.SuspendLayout()
        CType(Me.pbA1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbA2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbA3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbA4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbA5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tpCond.SuspendLayout()
        CType(Me.pnlCarCondition, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlCarCondition.SuspendLayout()
        CType(Me.pbCar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tpVehDetsCont.SuspendLayout()
        Me.gbAttachments.SuspendLayout()
        Me.gbOverallAssessment.SuspendLayout()
        Me.pnlCondInt.SuspendLayout()
        Me.pnlCondElec.SuspendLayout()
        Me.pnlCondSusp.SuspendLayout()
        Me.pnlCondTyres.SuspendLayout()
        Me.pnlCondBrk.SuspendLayout()
        Me.pnlCondExh.SuspendLayout()
        Me.pnlCondTrans.SuspendLayout()
        Me.pnlCondEng.SuspendLayout()
        Me.gbChecklist.SuspendLayout()
        CType(Me.DmsCheckBox3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox19.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox18.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox16.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox15.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox14.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox13.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbReadings.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(0, 706)
        Me.StatusBar1.Size = New System.Drawing.Size(1001, 24)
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
        Me.tabAppraisal.Location = New System.Drawing.Point(4, 66)
        Me.tabAppraisal.Name = "tabAppraisal"
        Me.tabAppraisal.SelectedTabPage = Me.tpDets
        Me.tabAppraisal.Size = New System.Drawing.Size(992, 592)
        Me.tabAppraisal.TabIndex = 6
        Me.tabAppraisal.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tpDets, Me.tpValuation, Me.tpVehData, Me.tpCond, Me.tpVehDetsCont, Me.tabProvenance})
        '
        'tpDets
        '
        Me.tpDets.Appearance.PageClient.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.tpDets.Appearance.PageClient.Options.UseBackColor = True
        Me.tpDets.Controls.Add(Me.TabControl1)
        Me.tpDets.Name = "tpDets"
        Me.tpDets.Size = New System.Drawing.Size(986, 564)
        Me.tpDets.Text = "Details"
        '
        'TabControl1
        '
        Me.TabControl1.Location = New System.Drawing.Point(8, 8)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedTabPage = Me.TabPage1
        Me.TabControl1.Size = New System.Drawing.Size(968, 536)
        Me.TabControl1.TabIndex = 47
        Me.TabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.TabPage1, Me.TabPage2, Me.TabPage3})
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.pCustName)
        Me.TabPage1.Controls.Add(Me.pCustEmail)
        Me.TabPage1.Controls.Add(Me.pnlcust2)
        Me.TabPage1.Controls.Add(Me.pnlcust3)
        Me.TabPage1.Controls.Add(Me.Label15)
        Me.TabPage1.Controls.Add(Me.Label23)
        Me.TabPage1.Controls.Add(Me.Label16)
        Me.TabPage1.Controls.Add(Me.Label25)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(962, 508)
        Me.TabPage1.Text = "Owner"
        '
        'pCustName
        '
        Me.pCustName.BackColor = System.Drawing.Color.White
        Me.pCustName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pCustName.Controls.Add(Me.lblCustName)
        Me.pCustName.Location = New System.Drawing.Point(88, 32)
        Me.pCustName.Name = "pCustName"
        Me.pCustName.Size = New System.Drawing.Size(464, 36)
        Me.pCustName.TabIndex = 24
        '
        'lblCustName
        '
        Me.lblCustName.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lblCustName.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.lblCustName.Appearance.Options.UseBackColor = True
        Me.lblCustName.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblCustName.ImageAlign = "Default"
        Me.lblCustName.Location = New System.Drawing.Point(14, 7)
        Me.lblCustName.Name = "lblCustName"
        Me.lblCustName.Size = New System.Drawing.Size(0, 13)
        Me.lblCustName.TabIndex = 1
        Me.lblCustName.TextAlign = "Default"
        '
        'pCustEmail
        '
        Me.pCustEmail.BackColor = System.Drawing.Color.White
        Me.pCustEmail.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pCustEmail.Controls.Add(Me.lblCustEmail)
        Me.pCustEmail.Location = New System.Drawing.Point(88, 80)
        Me.pCustEmail.Name = "pCustEmail"
        Me.pCustEmail.Size = New System.Drawing.Size(464, 36)
        Me.pCustEmail.TabIndex = 27
        '
        'lblCustEmail
        '
        Me.lblCustEmail.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lblCustEmail.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.lblCustEmail.Appearance.Options.UseBackColor = True
        Me.lblCustEmail.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblCustEmail.ImageAlign = "Default"
        Me.lblCustEmail.Location = New System.Drawing.Point(14, 7)
        Me.lblCustEmail.Name = "lblCustEmail"
        Me.lblCustEmail.Size = New System.Drawing.Size(0, 13)
        Me.lblCustEmail.TabIndex = 20
        Me.lblCustEmail.TextAlign = "Default"
        '
        'pnlcust2
        '
        Me.pnlcust2.BackColor = System.Drawing.Color.White
        Me.pnlcust2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlcust2.Controls.Add(Me.lblCustTel)
        Me.pnlcust2.Location = New System.Drawing.Point(88, 128)
        Me.pnlcust2.Name = "pnlcust2"
        Me.pnlcust2.Size = New System.Drawing.Size(200, 35)
        Me.pnlcust2.TabIndex = 25
        '
        'lblCustTel
        '
        Me.lblCustTel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lblCustTel.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.lblCustTel.Appearance.Options.UseBackColor = True
        Me.lblCustTel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblCustTel.ImageAlign = "Default"
        Me.lblCustTel.Location = New System.Drawing.Point(14, 7)
        Me.lblCustTel.Name = "lblCustTel"
        Me.lblCustTel.Size = New System.Drawing.Size(0, 13)
        Me.lblCustTel.TabIndex = 20
        Me.lblCustTel.TextAlign = "Default"
        '
        'pnlcust3
        '
        Me.pnlcust3.BackColor = System.Drawing.Color.White
        Me.pnlcust3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlcust3.Controls.Add(Me.lblCustMob)
        Me.pnlcust3.Location = New System.Drawing.Point(360, 128)
        Me.pnlcust3.Name = "pnlcust3"
        Me.pnlcust3.Size = New System.Drawing.Size(192, 35)
        Me.pnlcust3.TabIndex = 26
        '
        'lblCustMob
        '
        Me.lblCustMob.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lblCustMob.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.lblCustMob.Appearance.Options.UseBackColor = True
        Me.lblCustMob.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblCustMob.ImageAlign = "Default"
        Me.lblCustMob.Location = New System.Drawing.Point(14, 7)
        Me.lblCustMob.Name = "lblCustMob"
        Me.lblCustMob.Size = New System.Drawing.Size(0, 13)
        Me.lblCustMob.TabIndex = 20
        Me.lblCustMob.TextAlign = "Default"
        '
        'Label15
        '
        Me.Label15.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Appearance.Options.UseBackColor = True
        Me.Label15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label15.ImageAlign = "Default"
        Me.Label15.Location = New System.Drawing.Point(32, 32)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(27, 13)
        Me.Label15.TabIndex = 16
        Me.Label15.Text = "Name"
        Me.Label15.TextAlign = "MiddleRight"
        '
        'Label23
        '
        Me.Label23.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Appearance.Options.UseBackColor = True
        Me.Label23.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label23.ImageAlign = "Default"
        Me.Label23.Location = New System.Drawing.Point(24, 88)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(24, 13)
        Me.Label23.TabIndex = 18
        Me.Label23.Text = "Email"
        Me.Label23.TextAlign = "MiddleRight"
        '
        'Label16
        '
        Me.Label16.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Appearance.Options.UseBackColor = True
        Me.Label16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label16.ImageAlign = "Default"
        Me.Label16.Location = New System.Drawing.Point(16, 136)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(44, 13)
        Me.Label16.TabIndex = 17
        Me.Label16.Text = "Home Tel"
        Me.Label16.TextAlign = "MiddleRight"
        '
        'Label25
        '
        Me.Label25.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Appearance.Options.UseBackColor = True
        Me.Label25.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label25.ImageAlign = "Default"
        Me.Label25.Location = New System.Drawing.Point(297, 136)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(30, 13)
        Me.Label25.TabIndex = 19
        Me.Label25.Text = "Mobile"
        Me.Label25.TextAlign = "MiddleRight"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.GroupBox2)
        Me.TabPage2.Controls.Add(Me.gbMainComments)
        Me.TabPage2.Controls.Add(Me.gbCondDates)
        Me.TabPage2.Controls.Add(Me.gbServInfo)
        Me.TabPage2.Controls.Add(Me.gbFin)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(962, 508)
        Me.TabPage2.Text = "Vehicle"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.TextBox1)
        Me.GroupBox2.Controls.Add(Me.DmsModel)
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
        Me.GroupBox2.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(704, 310)
        Me.GroupBox2.TabIndex = 47
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Main Details"
        '
        'TextBox1
        '
        Me.TextBox1.Enabled = False
        Me.TextBox1.Location = New System.Drawing.Point(112, 72)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(470, 21)
        Me.TextBox1.TabIndex = 4
        '
        'DmsModel
        '
        Me.DmsModel.Amc = 11
        Me.DmsModel.BackColor = System.Drawing.Color.White
        Me.DmsModel.Boat = False
        Me.DmsModel.Caravan = False
        Me.DmsModel.DmsDataControl = Nothing
        Me.DmsModel.Location = New System.Drawing.Point(112, 81)
        Me.DmsModel.MultiValued = True
        Me.DmsModel.Name = "DmsModel"
        Me.DmsModel.PriceListOnly = False
        Me.DmsModel.ReadOnly = True
        Me.DmsModel.RecordName = "Appraisal"
        Me.DmsModel.Size = New System.Drawing.Size(16, 10)
        Me.DmsModel.Svmc = 0
        Me.DmsModel.TabIndex = 134
        Me.DmsModel.VehicleType = Nothing
        Me.DmsModel.ViewOnly = True
        Me.DmsModel.Vmc = 0
        '
        'lblBoatName
        '
        Me.lblBoatName.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblBoatName.ImageAlign = "Default"
        Me.lblBoatName.Location = New System.Drawing.Point(27, 190)
        Me.lblBoatName.Name = "lblBoatName"
        Me.lblBoatName.Size = New System.Drawing.Size(52, 13)
        Me.lblBoatName.TabIndex = 132
        Me.lblBoatName.Text = "Boat Name"
        Me.lblBoatName.TextAlign = "MiddleRight"
        Me.lblBoatName.Visible = False
        '
        'dmsTxtBoatName
        '
        Me.dmsTxtBoatName.Amc = 23
        Me.dmsTxtBoatName.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dmsTxtBoatName.Appearance.Options.UseFont = True
        Me.dmsTxtBoatName.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.dmsTxtBoatName.DmsDataControl = Nothing
        Me.dmsTxtBoatName.Enabled = False
        Me.dmsTxtBoatName.IsModified = False
        Me.dmsTxtBoatName.IsSage = False
        Me.dmsTxtBoatName.Location = New System.Drawing.Point(112, 190)
        Me.dmsTxtBoatName.MultiLine = False
        Me.dmsTxtBoatName.MultiLineSeperator = "ü"
        Me.dmsTxtBoatName.Name = "dmsTxtBoatName"
        Me.dmsTxtBoatName.Password = False
        Me.dmsTxtBoatName.RecordName = "Appraisal"
        Me.dmsTxtBoatName.SelectionStart = 0
        Me.dmsTxtBoatName.Size = New System.Drawing.Size(296, 24)
        Me.dmsTxtBoatName.Svmc = 0
        Me.dmsTxtBoatName.TabIndex = 11
        Me.dmsTxtBoatName.Type = DorleVo.DmsTextBox.DataType.dtProperCase
        Me.dmsTxtBoatName.Visible = False
        Me.dmsTxtBoatName.Vmc = 0
        '
        'DmsTextBox7
        '
        Me.DmsTextBox7.Amc = 220
        Me.DmsTextBox7.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox7.Appearance.Options.UseFont = True
        Me.DmsTextBox7.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox7.DmsDataControl = Nothing
        Me.DmsTextBox7.Enabled = False
        Me.DmsTextBox7.IsModified = False
        Me.DmsTextBox7.IsSage = False
        Me.DmsTextBox7.Location = New System.Drawing.Point(618, 190)
        Me.DmsTextBox7.MultiLine = False
        Me.DmsTextBox7.MultiLineSeperator = "ü"
        Me.DmsTextBox7.Name = "DmsTextBox7"
        Me.DmsTextBox7.Password = False
        Me.DmsTextBox7.RecordName = "Appraisal"
        Me.DmsTextBox7.SelectionStart = 0
        Me.DmsTextBox7.Size = New System.Drawing.Size(64, 24)
        Me.DmsTextBox7.Svmc = 0
        Me.DmsTextBox7.TabIndex = 12
        Me.DmsTextBox7.Type = DorleVo.DmsTextBox.DataType.dtNumeric
        Me.DmsTextBox7.Vmc = 0
        '
        'Label71
        '
        Me.Label71.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label71.ImageAlign = "Default"
        Me.Label71.Location = New System.Drawing.Point(458, 190)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(134, 13)
        Me.Label71.TabIndex = 47
        Me.Label71.Text = "Number of Previous Owners"
        Me.Label71.TextAlign = "MiddleRight"
        '
        'dmsTxtVIN
        '
        Me.dmsTxtVIN.Amc = 17
        Me.dmsTxtVIN.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dmsTxtVIN.Appearance.Options.UseFont = True
        Me.dmsTxtVIN.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.dmsTxtVIN.DmsDataControl = Nothing
        Me.dmsTxtVIN.Enabled = False
        Me.dmsTxtVIN.IsModified = False
        Me.dmsTxtVIN.IsSage = False
        Me.dmsTxtVIN.Location = New System.Drawing.Point(112, 222)
        Me.dmsTxtVIN.MultiLine = False
        Me.dmsTxtVIN.MultiLineSeperator = "ü"
        Me.dmsTxtVIN.Name = "dmsTxtVIN"
        Me.dmsTxtVIN.Password = False
        Me.dmsTxtVIN.RecordName = "Appraisal"
        Me.dmsTxtVIN.SelectionStart = 0
        Me.dmsTxtVIN.Size = New System.Drawing.Size(296, 25)
        Me.dmsTxtVIN.Svmc = 0
        Me.dmsTxtVIN.TabIndex = 13
        Me.dmsTxtVIN.Type = DorleVo.DmsTextBox.DataType.dtText
        Me.dmsTxtVIN.Vmc = 0
        '
        'Label35
        '
        Me.Label35.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.Label35.Appearance.Options.UseBackColor = True
        Me.Label35.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label35.ImageAlign = "Default"
        Me.Label35.Location = New System.Drawing.Point(0, 152)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(85, 13)
        Me.Label35.TabIndex = 28
        Me.Label35.Text = "Layout (Caravan)"
        Me.Label35.TextAlign = "MiddleRight"
        '
        'dmsTxtMileage
        '
        Me.dmsTxtMileage.Amc = 24
        Me.dmsTxtMileage.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dmsTxtMileage.Appearance.Options.UseFont = True
        Me.dmsTxtMileage.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.dmsTxtMileage.DmsDataControl = Nothing
        Me.dmsTxtMileage.Enabled = False
        Me.dmsTxtMileage.IsModified = False
        Me.dmsTxtMileage.IsSage = False
        Me.dmsTxtMileage.Location = New System.Drawing.Point(304, 152)
        Me.dmsTxtMileage.MultiLine = False
        Me.dmsTxtMileage.MultiLineSeperator = "ü"
        Me.dmsTxtMileage.Name = "dmsTxtMileage"
        Me.dmsTxtMileage.Password = False
        Me.dmsTxtMileage.RecordName = "Appraisal"
        Me.dmsTxtMileage.SelectionStart = 0
        Me.dmsTxtMileage.Size = New System.Drawing.Size(104, 24)
        Me.dmsTxtMileage.Svmc = 0
        Me.dmsTxtMileage.TabIndex = 9
        Me.dmsTxtMileage.Type = DorleVo.DmsTextBox.DataType.dtNumeric
        Me.dmsTxtMileage.Vmc = 0
        '
        'Label33
        '
        Me.Label33.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.Label33.Appearance.Options.UseBackColor = True
        Me.Label33.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label33.ImageAlign = "Default"
        Me.Label33.Location = New System.Drawing.Point(240, 112)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(31, 13)
        Me.Label33.TabIndex = 26
        Me.Label33.Text = "Colour"
        Me.Label33.TextAlign = "MiddleRight"
        '
        'Label6
        '
        Me.Label6.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Appearance.Options.UseBackColor = True
        Me.Label6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label6.ImageAlign = "Default"
        Me.Label6.Location = New System.Drawing.Point(24, 72)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(57, 13)
        Me.Label6.TabIndex = 17
        Me.Label6.Text = "Make/Model"
        Me.Label6.TextAlign = "MiddleRight"
        '
        'Label30
        '
        Me.Label30.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.Label30.Appearance.Options.UseBackColor = True
        Me.Label30.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label30.ImageAlign = "Default"
        Me.Label30.Location = New System.Drawing.Point(248, 152)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(36, 13)
        Me.Label30.TabIndex = 15
        Me.Label30.Text = "Mileage"
        Me.Label30.TextAlign = "MiddleRight"
        '
        'dmsTxtTrim
        '
        Me.dmsTxtTrim.Amc = 14
        Me.dmsTxtTrim.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dmsTxtTrim.Appearance.Options.UseFont = True
        Me.dmsTxtTrim.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.dmsTxtTrim.DmsDataControl = Nothing
        Me.dmsTxtTrim.Enabled = False
        Me.dmsTxtTrim.IsModified = False
        Me.dmsTxtTrim.IsSage = False
        Me.dmsTxtTrim.Location = New System.Drawing.Point(490, 112)
        Me.dmsTxtTrim.MultiLine = False
        Me.dmsTxtTrim.MultiLineSeperator = "ü"
        Me.dmsTxtTrim.Name = "dmsTxtTrim"
        Me.dmsTxtTrim.Password = False
        Me.dmsTxtTrim.RecordName = "Appraisal"
        Me.dmsTxtTrim.SelectionStart = 0
        Me.dmsTxtTrim.Size = New System.Drawing.Size(192, 24)
        Me.dmsTxtTrim.Svmc = 0
        Me.dmsTxtTrim.TabIndex = 7
        Me.dmsTxtTrim.Type = DorleVo.DmsTextBox.DataType.dtText
        Me.dmsTxtTrim.Vmc = 0
        '
        'Label39
        '
        Me.Label39.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.Label39.Appearance.Options.UseBackColor = True
        Me.Label39.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label39.ImageAlign = "Default"
        Me.Label39.Location = New System.Drawing.Point(240, 32)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(45, 13)
        Me.Label39.TabIndex = 38
        Me.Label39.Text = "Reg Date"
        Me.Label39.TextAlign = "MiddleRight"
        '
        'QualaVelType
        '
        Me.QualaVelType.allowAll = False
        Me.QualaVelType.Amc = 10
        Me.QualaVelType.BackColor = System.Drawing.Color.White
        Me.QualaVelType.DefaultValue = "0"
        Me.QualaVelType.DmsDataControl = Nothing
        Me.QualaVelType.DmsRecordName = "Appraisal"
        Me.QualaVelType.Enabled = False
        Me.QualaVelType.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QualaVelType.Location = New System.Drawing.Point(112, 112)
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
        InitializeComponentPart7()
    End Sub
End Class
