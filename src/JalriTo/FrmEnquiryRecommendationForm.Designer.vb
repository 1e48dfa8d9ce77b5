Partial Class FrmEnquiryRecommendationForm
    Inherits TalvoTia.frmDmsBase

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmEnquiryRecommendationForm))
        Me.RepositoryItemTextEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.RepositoryItemTextEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.RepositoryItemTextEdit3 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.RepositoryItemTextEdit4 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.RepositoryItemTextEdit5 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.RepositoryItemTextEdit6 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.RepositoryItemTextEdit7 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.RepositoryItemTextEdit8 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.RepositoryItemTextEdit9 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.RepositoryItemTextEdit10 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.RepositoryItemTextEdit11 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.RepositoryItemTextEdit12 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.RepositoryItemTextEdit13 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.RepositoryItemTextEdit14 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.RepositoryItemTextEdit15 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.RepositoryItemTextEdit16 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.RepositoryItemTextEdit17 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.RepositoryItemTextEdit18 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.RepositoryItemTextEdit19 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.XtraScrollableControl2 = New DevExpress.XtraEditors.XtraScrollableControl()
        Me.LabelControl105 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl16 = New DorleVo.DmsGroupControl()
        Me.DmsXtraMemoEdit2 = New DorleVo.DmsXtraMemoEdit()
        Me.RibbonControl1 = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.btnPrint = New DevExpress.XtraBars.BarButtonItem()
        Me.BtnRestart = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.BtnSave = New DevExpress.XtraBars.BarButtonItem()
        Me.BtnClose = New DevExpress.XtraBars.BarButtonItem()
        Me.BtnCancel = New DevExpress.XtraBars.BarButtonItem()
        Me.btnViewCIS = New DevExpress.XtraBars.BarButtonItem()
        Me.BtnShowHideActual = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.SplitContainerControl7 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.GroupControl14 = New DorleVo.DmsGroupControl()
        Me.DmsXtraMemoEdit1 = New DorleVo.DmsXtraMemoEdit()
        Me.GcActualTerms = New DorleVo.DmsGroupControl()
        Me.DmsXtraTextEdit90 = New DorleVo.DmsXtraTextEdit()
        Me.LabelControl109 = New DevExpress.XtraEditors.LabelControl()
        Me.DmsXtraTextEdit88 = New DorleVo.DmsXtraTextEdit()
        Me.LabelControl107 = New DevExpress.XtraEditors.LabelControl()
        Me.DmsXtraTextEdit89 = New DorleVo.DmsXtraTextEdit()
        Me.LabelControl108 = New DevExpress.XtraEditors.LabelControl()
        Me.DmsXtraTextEdit58 = New DorleVo.DmsXtraTextEdit()
        Me.DmsXtraTextEdit55 = New DorleVo.DmsXtraTextEdit()
        Me.LabelControl74 = New DevExpress.XtraEditors.LabelControl()
        Me.DmsXtraTextEdit56 = New DorleVo.DmsXtraTextEdit()
        Me.LabelControl75 = New DevExpress.XtraEditors.LabelControl()
        Me.DmsXtraTextEdit57 = New DorleVo.DmsXtraTextEdit()
        Me.LabelControl76 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl77 = New DevExpress.XtraEditors.LabelControl()
        Me.SplitContainerControl6 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.GroupControl5 = New DorleVo.DmsGroupControl()
        Me.LabelControl98 = New DevExpress.XtraEditors.LabelControl()
        Me.DmsXtraTextEdit79 = New DorleVo.DmsXtraTextEdit()
        Me.LabelControl86 = New DevExpress.XtraEditors.LabelControl()
        Me.DmsXtraTextEdit67 = New DorleVo.DmsXtraTextEdit()
        Me.LabelControl88 = New DevExpress.XtraEditors.LabelControl()
        Me.DmsXtraTextEdit69 = New DorleVo.DmsXtraTextEdit()
        Me.DmsCheckBox7 = New DorleVo.DmsCheckBox()
        Me.LabelControl89 = New DevExpress.XtraEditors.LabelControl()
        Me.DmsXtraTextEdit70 = New DorleVo.DmsXtraTextEdit()
        Me.LabelControl90 = New DevExpress.XtraEditors.LabelControl()
        Me.DmsXtraTextEdit71 = New DorleVo.DmsXtraTextEdit()
        Me.LabelControl92 = New DevExpress.XtraEditors.LabelControl()
        Me.DmsXtraTextEdit73 = New DorleVo.DmsXtraTextEdit()
        Me.DmsCheckBox8 = New DorleVo.DmsCheckBox()
        Me.LabelControl93 = New DevExpress.XtraEditors.LabelControl()
        Me.DmsXtraTextEdit74 = New DorleVo.DmsXtraTextEdit()
        Me.LabelControl94 = New DevExpress.XtraEditors.LabelControl()
        Me.DmsXtraTextEdit75 = New DorleVo.DmsXtraTextEdit()
        Me.LabelControl96 = New DevExpress.XtraEditors.LabelControl()
        Me.DmsXtraTextEdit77 = New DorleVo.DmsXtraTextEdit()
        Me.DmsCheckBox9 = New DorleVo.DmsCheckBox()
        Me.LabelControl97 = New DevExpress.XtraEditors.LabelControl()
        Me.DmsXtraTextEdit78 = New DorleVo.DmsXtraTextEdit()
        Me.GroupControl13 = New DorleVo.DmsGroupControl()
        Me.rdgActualFundingType = New DevExpress.XtraEditors.RadioGroup()
        Me.SplitContainerControl5 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.GroupControl3 = New DorleVo.DmsGroupControl()
        Me.DmsXtraTextEdit68 = New DorleVo.DmsXtraTextEdit()
        Me.DmsXtraTextEdit72 = New DorleVo.DmsXtraTextEdit()
        Me.LabelControl87 = New DevExpress.XtraEditors.LabelControl()
        Me.DmsXtraTextEdit76 = New DorleVo.DmsXtraTextEdit()
        Me.LabelControl91 = New DevExpress.XtraEditors.LabelControl()
        Me.DmsXtraTextEdit81 = New DorleVo.DmsXtraTextEdit()
        Me.LabelControl95 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl100 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl99 = New DevExpress.XtraEditors.LabelControl()
        Me.DmsXtraTextEdit80 = New DorleVo.DmsXtraTextEdit()
        Me.LabelControl82 = New DevExpress.XtraEditors.LabelControl()
        Me.DmsXtraTextEdit63 = New DorleVo.DmsXtraTextEdit()
        Me.LabelControl83 = New DevExpress.XtraEditors.LabelControl()
        Me.DmsXtraTextEdit64 = New DorleVo.DmsXtraTextEdit()
        Me.LabelControl84 = New DevExpress.XtraEditors.LabelControl()
        Me.DmsXtraTextEdit65 = New DorleVo.DmsXtraTextEdit()
        Me.DmsCheckBox6 = New DorleVo.DmsCheckBox()
        Me.LabelControl85 = New DevExpress.XtraEditors.LabelControl()
        Me.DmsXtraTextEdit66 = New DorleVo.DmsXtraTextEdit()
        Me.LabelControl78 = New DevExpress.XtraEditors.LabelControl()
        Me.DmsXtraTextEdit59 = New DorleVo.DmsXtraTextEdit()
        Me.LabelControl79 = New DevExpress.XtraEditors.LabelControl()
        Me.DmsXtraTextEdit60 = New DorleVo.DmsXtraTextEdit()
        Me.LabelControl80 = New DevExpress.XtraEditors.LabelControl()
        Me.DmsXtraTextEdit61 = New DorleVo.DmsXtraTextEdit()
        Me.DmsCheckBox5 = New DorleVo.DmsCheckBox()
        Me.LabelControl81 = New DevExpress.XtraEditors.LabelControl()
        Me.DmsXtraTextEdit62 = New DorleVo.DmsXtraTextEdit()
        Me.DmsCheckBox4 = New DorleVo.DmsCheckBox()
        Me.GroupControl4 = New DorleVo.DmsGroupControl()
        Me.rdgActualSourceOfFunds = New DevExpress.XtraEditors.RadioGroup()
        Me.GroupControl6 = New DorleVo.DmsGroupControl()
        Me.DmsXtraDateEdit7 = New DorleVo.DmsXtraDateEdit()
        Me.DmsXtraDateEdit5 = New DorleVo.DmsXtraDateEdit()
        Me.DmsXtraDateEdit6 = New DorleVo.DmsXtraDateEdit()
        Me.LabelControl20 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl21 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl22 = New DevExpress.XtraEditors.LabelControl()
        Me.DmsXtraTextEdit8 = New DorleVo.DmsXtraTextEdit()
        Me.LabelControl23 = New DevExpress.XtraEditors.LabelControl()
        Me.DmsXtraTextEdit9 = New DorleVo.DmsXtraTextEdit()
        Me.LabelControl24 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl26 = New DevExpress.XtraEditors.LabelControl()
        Me.DmsXtraTextEdit11 = New DorleVo.DmsXtraTextEdit()
        Me.LabelControl27 = New DevExpress.XtraEditors.LabelControl()
        Me.DmsXtraTextEdit12 = New DorleVo.DmsXtraTextEdit()
        Me.LabelControl28 = New DevExpress.XtraEditors.LabelControl()
        Me.DmsXtraTextEdit13 = New DorleVo.DmsXtraTextEdit()
        Me.SplitContainerControl4 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.GroupControl11 = New DorleVo.DmsGroupControl()
        Me.LabelControl72 = New DevExpress.XtraEditors.LabelControl()
        Me.DmsXtraTextEdit53 = New DorleVo.DmsXtraTextEdit()
        Me.GcActualLoanAmount = New DorleVo.DmsGroupControl()
        Me.LabelControl73 = New DevExpress.XtraEditors.LabelControl()
        Me.DmsXtraTextEdit54 = New DorleVo.DmsXtraTextEdit()
        Me.Gb3 = New DorleVo.DmsGroupControl()
        Me.DmsXtraDateEdit4 = New DorleVo.DmsXtraDateEdit()
        Me.DmsXtraDateEdit3 = New DorleVo.DmsXtraDateEdit()
        Me.DmsXtraDateEdit2 = New DorleVo.DmsXtraDateEdit()
        Me.LabelControl19 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl18 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl17 = New DevExpress.XtraEditors.LabelControl()
        Me.DmsXtraTextEdit7 = New DorleVo.DmsXtraTextEdit()
        Me.LabelControl16 = New DevExpress.XtraEditors.LabelControl()
        Me.DmsXtraTextEdit6 = New DorleVo.DmsXtraTextEdit()
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl()
        Me.DmsXtraTextEdit5 = New DorleVo.DmsXtraTextEdit()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.DmsXtraTextEdit4 = New DorleVo.DmsXtraTextEdit()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.DmsXtraTextEdit3 = New DorleVo.DmsXtraTextEdit()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.DmsXtraTextEdit2 = New DorleVo.DmsXtraTextEdit()
        Me.SplitContainerControl3 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.GroupControl9 = New DorleVo.DmsGroupControl()
        Me.LabelControl65 = New DevExpress.XtraEditors.LabelControl()
        Me.DmsXtraTextEdit46 = New DorleVo.DmsXtraTextEdit()
        Me.LabelControl64 = New DevExpress.XtraEditors.LabelControl()
        Me.DmsXtraTextEdit45 = New DorleVo.DmsXtraTextEdit()
        Me.LabelControl63 = New DevExpress.XtraEditors.LabelControl()
        Me.DmsXtraTextEdit44 = New DorleVo.DmsXtraTextEdit()
        Me.LabelControl62 = New DevExpress.XtraEditors.LabelControl()
        Me.DmsXtraTextEdit43 = New DorleVo.DmsXtraTextEdit()
        Me.LabelControl61 = New DevExpress.XtraEditors.LabelControl()
        Me.DmsXtraTextEdit42 = New DorleVo.DmsXtraTextEdit()
        Me.LabelControl60 = New DevExpress.XtraEditors.LabelControl()
        Me.DmsXtraTextEdit41 = New DorleVo.DmsXtraTextEdit()
        Me.GcActualDeposit = New DorleVo.DmsGroupControl()
        Me.BtnResetActualDeposit = New DevExpress.XtraEditors.SimpleButton()
        Me.txtDepositDifference = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl66 = New DevExpress.XtraEditors.LabelControl()
        Me.DmsXtraTextEdit47 = New DorleVo.DmsXtraTextEdit()
        Me.LabelControl67 = New DevExpress.XtraEditors.LabelControl()
        Me.DmsXtraTextEdit48 = New DorleVo.DmsXtraTextEdit()
        Me.LabelControl68 = New DevExpress.XtraEditors.LabelControl()
        Me.DmsXtraTextEdit49 = New DorleVo.DmsXtraTextEdit()
        Me.LabelControl69 = New DevExpress.XtraEditors.LabelControl()
        Me.DmsXtraTextEdit50 = New DorleVo.DmsXtraTextEdit()
        Me.LabelControl70 = New DevExpress.XtraEditors.LabelControl()
        Me.DmsXtraTextEdit51 = New DorleVo.DmsXtraTextEdit()
        Me.LabelControl71 = New DevExpress.XtraEditors.LabelControl()
        Me.DmsXtraTextEdit52 = New DorleVo.DmsXtraTextEdit()
        Me.SplitContainerControl2 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.GroupControl2 = New DorleVo.DmsGroupControl()
        Me.LabelControl49 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl46 = New DevExpress.XtraEditors.LabelControl()
        Me.DmsXtraTextEdit25 = New DorleVo.DmsXtraTextEdit()
        Me.BtnClearAccessoriesRec = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnClearNonVatAccessoriesRec = New DevExpress.XtraEditors.SimpleButton()
        Me.btnChangeServicePlan = New DevExpress.XtraEditors.SimpleButton()
        Me.lblServicePlan = New DevExpress.XtraEditors.LabelControl()
        Me.txtServicePlan = New DorleVo.DmsXtraTextEdit()
        Me.BtnAddAccessoryRecNonVat = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnAddAccessoryRec = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl102 = New DevExpress.XtraEditors.LabelControl()
        Me.TxtAccessoryTot = New DorleVo.DmsXtraTextEdit()
        Me.LabelControl101 = New DevExpress.XtraEditors.LabelControl()
        Me.TxtAccessoriesNonVatTot = New DorleVo.DmsXtraTextEdit()
        Me.lbRecBrkCover = New DevExpress.XtraEditors.LabelControl()
        Me.DmsXtraTextEdit14 = New DorleVo.DmsXtraTextEdit()
        Me.LabelControl50 = New DevExpress.XtraEditors.LabelControl()
        Me.DmsXtraTextEdit33 = New DorleVo.DmsXtraTextEdit()
        Me.lblRecGap = New DevExpress.XtraEditors.LabelControl()
        Me.DmsXtraTextEdit32 = New DorleVo.DmsXtraTextEdit()
        Me.LabelControl48 = New DevExpress.XtraEditors.LabelControl()
        Me.DmsXtraTextEdit31 = New DorleVo.DmsXtraTextEdit()
        Me.LabelControl47 = New DevExpress.XtraEditors.LabelControl()
        Me.DmsXtraTextEdit30 = New DorleVo.DmsXtraTextEdit()
        Me.lblRecExtWarr = New DevExpress.XtraEditors.LabelControl()
        Me.DmsXtraTextEdit29 = New DorleVo.DmsXtraTextEdit()
        Me.LabelControl45 = New DevExpress.XtraEditors.LabelControl()
        Me.DmsXtraTextEdit27 = New DorleVo.DmsXtraTextEdit()
        Me.LabelControl44 = New DevExpress.XtraEditors.LabelControl()
        Me.DmsXtraTextEdit15 = New DorleVo.DmsXtraTextEdit()
        Me.GcActualPurchases = New DorleVo.DmsGroupControl()
        Me.BtnResetActualPurchase = New DevExpress.XtraEditors.SimpleButton()
        Me.DmsLookup4 = New DorleVo.DmsLookup()
        Me.lblActFreeInsurance = New DevExpress.XtraEditors.LabelControl()
        Me.DmsXtraTextEdit82 = New DorleVo.DmsXtraTextEdit()
        Me.DmsLookup3 = New DorleVo.DmsLookup()
        Me.btnChangeActualServicePlan = New DevExpress.XtraEditors.SimpleButton()
        Me.lblActualServicePlan = New DevExpress.XtraEditors.LabelControl()
        Me.txtActualServicePlan = New DorleVo.DmsXtraTextEdit()
        Me.BtnClearAccessoriesNonVat = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnClearAccessories = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnAddAccessoryActNonVat = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnAddAccessoryAct = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl104 = New DevExpress.XtraEditors.LabelControl()
        Me.TxtAccessoriesActTot = New DorleVo.DmsXtraTextEdit()
        Me.LabelControl103 = New DevExpress.XtraEditors.LabelControl()
        Me.TxtAccessoriesActNonVatTot = New DorleVo.DmsXtraTextEdit()
        Me.lbActBrkCover = New DevExpress.XtraEditors.LabelControl()
        Me.DmsXtraTextEdit21 = New DorleVo.DmsXtraTextEdit()
        Me.LabelControl51 = New DevExpress.XtraEditors.LabelControl()
        Me.DmsXtraTextEdit34 = New DorleVo.DmsXtraTextEdit()
        Me.lblActGap = New DevExpress.XtraEditors.LabelControl()
        Me.DmsXtraTextEdit35 = New DorleVo.DmsXtraTextEdit()
        Me.LabelControl53 = New DevExpress.XtraEditors.LabelControl()
        Me.DmsXtraTextEdit36 = New DorleVo.DmsXtraTextEdit()
        Me.LabelControl54 = New DevExpress.XtraEditors.LabelControl()
        Me.DmsXtraTextEdit37 = New DorleVo.DmsXtraTextEdit()
        Me.lblActExtWarr = New DevExpress.XtraEditors.LabelControl()
        Me.DmsXtraTextEdit38 = New DorleVo.DmsXtraTextEdit()
        Me.LabelControl56 = New DevExpress.XtraEditors.LabelControl()
        Me.DmsXtraTextEdit39 = New DorleVo.DmsXtraTextEdit()
        Me.LabelControl57 = New DevExpress.XtraEditors.LabelControl()
        Me.DmsXtraTextEdit40 = New DorleVo.DmsXtraTextEdit()
        Me.SplitContainerControl1 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.GroupControl7 = New DorleVo.DmsGroupControl()
        Me.DmsLookup7 = New DorleVo.DmsLookup()
        Me.DmsLookup6 = New DorleVo.DmsLookup()
        Me.LabelControl36 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl37 = New DevExpress.XtraEditors.LabelControl()
        Me.DmsXtraTextEdit22 = New DorleVo.DmsXtraTextEdit()
        Me.LabelControl34 = New DevExpress.XtraEditors.LabelControl()
        Me.DmsXtraTextEdit19 = New DorleVo.DmsXtraTextEdit()
        Me.LabelControl35 = New DevExpress.XtraEditors.LabelControl()
        Me.DmsXtraTextEdit20 = New DorleVo.DmsXtraTextEdit()
        Me.LabelControl32 = New DevExpress.XtraEditors.LabelControl()
        Me.DmsXtraTextEdit17 = New DorleVo.DmsXtraTextEdit()
        Me.LabelControl33 = New DevExpress.XtraEditors.LabelControl()
        Me.DmsXtraTextEdit18 = New DorleVo.DmsXtraTextEdit()
        Me.LabelControl29 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl25 = New DevExpress.XtraEditors.LabelControl()
        Me.DmsXtraTextEdit10 = New DorleVo.DmsXtraTextEdit()
        Me.GcActualExtendedWarranty = New DorleVo.DmsGroupControl()
        Me.BtnResetActualExtWarranty = New DevExpress.XtraEditors.SimpleButton()
        Me.lkpActBrkDown = New DorleVo.DmsLookup()
        Me.lkpActWarrType = New DorleVo.DmsLookup()
        Me.LabelControl30 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl31 = New DevExpress.XtraEditors.LabelControl()
        Me.DmsXtraTextEdit16 = New DorleVo.DmsXtraTextEdit()
        Me.LabelControl38 = New DevExpress.XtraEditors.LabelControl()
        Me.DmsXtraTextEdit23 = New DorleVo.DmsXtraTextEdit()
        Me.LabelControl39 = New DevExpress.XtraEditors.LabelControl()
        Me.DmsXtraTextEdit24 = New DorleVo.DmsXtraTextEdit()
        Me.LabelControl40 = New DevExpress.XtraEditors.LabelControl()
        Me.txtActLabRate = New DorleVo.DmsXtraTextEdit()
        Me.LabelControl41 = New DevExpress.XtraEditors.LabelControl()
        Me.DmsXtraTextEdit26 = New DorleVo.DmsXtraTextEdit()
        Me.LabelControl42 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl43 = New DevExpress.XtraEditors.LabelControl()
        Me.DmsXtraTextEdit28 = New DorleVo.DmsXtraTextEdit()
        Me.Gb1 = New DorleVo.DmsGroupControl()
        Me.DmsLookup5 = New DorleVo.DmsLookup()
        Me.DmsXtraTextBox5 = New DorleVo.DmsXtraTextEdit()
        Me.DmsXtraTextBox4 = New DorleVo.DmsXtraTextEdit()
        Me.DmsXtraTextBox2 = New DorleVo.DmsXtraTextEdit()
        Me.DmsCheckBox1 = New DorleVo.DmsCheckBox()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.DmsLookup1 = New DorleVo.DmsLookup()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.Gb2 = New DorleVo.DmsGroupControl()
        Me.DmsXtraDateEdit1 = New DorleVo.DmsXtraDateEdit()
        Me.DmsLookup2 = New DorleVo.DmsLookup()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.DmsCheckBox2 = New DorleVo.DmsCheckBox()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.DmsXtraTextEdit1 = New DorleVo.DmsXtraTextEdit()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.DmsXtraTextBox6 = New DorleVo.DmsXtraTextEdit()
        Me.DmsModel1 = New DorleVo.DmsModel()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.DmsXtraTextBox1 = New DorleVo.DmsXtraTextEdit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit19, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraScrollableControl2.SuspendLayout()
        CType(Me.GroupControl16, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl16.SuspendLayout()
        CType(Me.DmsXtraMemoEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainerControl7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl7.SuspendLayout()
        CType(Me.GroupControl14, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl14.SuspendLayout()
        CType(Me.DmsXtraMemoEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GcActualTerms, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GcActualTerms.SuspendLayout()
        CType(Me.DmsXtraTextEdit90.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsXtraTextEdit88.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsXtraTextEdit89.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsXtraTextEdit58.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsXtraTextEdit55.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsXtraTextEdit56.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsXtraTextEdit57.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainerControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl6.SuspendLayout()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl5.SuspendLayout()
        CType(Me.DmsXtraTextEdit79.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsXtraTextEdit67.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsXtraTextEdit69.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsXtraTextEdit70.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsXtraTextEdit71.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsXtraTextEdit73.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsXtraTextEdit74.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsXtraTextEdit75.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsXtraTextEdit77.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox9.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsXtraTextEdit78.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl13, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl13.SuspendLayout()
        CType(Me.rdgActualFundingType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainerControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl5.SuspendLayout()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.DmsXtraTextEdit68.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsXtraTextEdit72.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsXtraTextEdit76.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsXtraTextEdit81.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsXtraTextEdit80.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsXtraTextEdit63.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsXtraTextEdit64.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsXtraTextEdit65.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsXtraTextEdit66.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsXtraTextEdit59.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsXtraTextEdit60.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsXtraTextEdit61.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsXtraTextEdit62.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl4.SuspendLayout()
        CType(Me.rdgActualSourceOfFunds.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl6.SuspendLayout()
        CType(Me.DmsXtraDateEdit7.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsXtraDateEdit7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsXtraDateEdit5.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsXtraDateEdit5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsXtraDateEdit6.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsXtraDateEdit6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsXtraTextEdit8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsXtraTextEdit9.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsXtraTextEdit11.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsXtraTextEdit12.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsXtraTextEdit13.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainerControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl4.SuspendLayout()
        CType(Me.GroupControl11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl11.SuspendLayout()
        CType(Me.DmsXtraTextEdit53.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GcActualLoanAmount, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GcActualLoanAmount.SuspendLayout()
        CType(Me.DmsXtraTextEdit54.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Gb3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Gb3.SuspendLayout()
        CType(Me.DmsXtraDateEdit4.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsXtraDateEdit4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsXtraDateEdit3.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsXtraDateEdit3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsXtraDateEdit2.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsXtraDateEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsXtraTextEdit7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsXtraTextEdit6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsXtraTextEdit5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsXtraTextEdit4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsXtraTextEdit3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsXtraTextEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainerControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl3.SuspendLayout()
        CType(Me.GroupControl9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl9.SuspendLayout()
        CType(Me.DmsXtraTextEdit46.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsXtraTextEdit45.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsXtraTextEdit44.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsXtraTextEdit43.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsXtraTextEdit42.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsXtraTextEdit41.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GcActualDeposit, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GcActualDeposit.SuspendLayout()
        CType(Me.DmsXtraTextEdit47.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsXtraTextEdit48.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsXtraTextEdit49.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsXtraTextEdit50.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsXtraTextEdit51.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsXtraTextEdit52.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainerControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl2.SuspendLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.DmsXtraTextEdit25.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtServicePlan.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtAccessoryTot.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtAccessoriesNonVatTot.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsXtraTextEdit14.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsXtraTextEdit33.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsXtraTextEdit32.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsXtraTextEdit31.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsXtraTextEdit30.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsXtraTextEdit29.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsXtraTextEdit27.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsXtraTextEdit15.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GcActualPurchases, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GcActualPurchases.SuspendLayout()
        CType(Me.DmsXtraTextEdit82.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtActualServicePlan.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtAccessoriesActTot.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtAccessoriesActNonVatTot.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsXtraTextEdit21.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsXtraTextEdit34.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsXtraTextEdit35.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsXtraTextEdit36.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsXtraTextEdit37.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsXtraTextEdit38.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsXtraTextEdit39.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsXtraTextEdit40.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl1.SuspendLayout()
        CType(Me.GroupControl7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl7.SuspendLayout()
        CType(Me.DmsXtraTextEdit22.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsXtraTextEdit19.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsXtraTextEdit20.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsXtraTextEdit17.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsXtraTextEdit18.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsXtraTextEdit10.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GcActualExtendedWarranty, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GcActualExtendedWarranty.SuspendLayout()
        CType(Me.DmsXtraTextEdit16.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsXtraTextEdit23.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsXtraTextEdit24.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtActLabRate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsXtraTextEdit26.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsXtraTextEdit28.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Gb1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Gb1.SuspendLayout()
        CType(Me.DmsXtraTextBox5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsXtraTextBox4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsXtraTextBox2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Gb2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Gb2.SuspendLayout()
        CType(Me.DmsXtraDateEdit1.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsXtraDateEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsXtraTextEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsXtraTextBox6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsXtraTextBox1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'RepositoryItemTextEdit1
        '
        Me.RepositoryItemTextEdit1.Name = "RepositoryItemTextEdit1"
        '
        'RepositoryItemTextEdit2
        '
        Me.RepositoryItemTextEdit2.Name = "RepositoryItemTextEdit2"
        '
        'RepositoryItemTextEdit3
        '
        Me.RepositoryItemTextEdit3.Name = "RepositoryItemTextEdit3"
        '
        'RepositoryItemTextEdit4
        '
        Me.RepositoryItemTextEdit4.Name = "RepositoryItemTextEdit4"
        '
        'RepositoryItemTextEdit5
        '
        Me.RepositoryItemTextEdit5.Name = "RepositoryItemTextEdit5"
        '
        'RepositoryItemTextEdit6
        '
        Me.RepositoryItemTextEdit6.Name = "RepositoryItemTextEdit6"
        '
        'RepositoryItemTextEdit7
        '
        Me.RepositoryItemTextEdit7.Name = "RepositoryItemTextEdit7"
        '
        'RepositoryItemTextEdit8
        '
        Me.RepositoryItemTextEdit8.Name = "RepositoryItemTextEdit8"
        '
        'RepositoryItemTextEdit9
        '
        Me.RepositoryItemTextEdit9.Name = "RepositoryItemTextEdit9"
        '
        'RepositoryItemTextEdit10
        '
        Me.RepositoryItemTextEdit10.Name = "RepositoryItemTextEdit10"
        '
        'RepositoryItemTextEdit11
        '
        Me.RepositoryItemTextEdit11.Name = "RepositoryItemTextEdit11"
        '
        'RepositoryItemTextEdit12
        '
        Me.RepositoryItemTextEdit12.Name = "RepositoryItemTextEdit12"
        '
        'RepositoryItemTextEdit13
        '
        Me.RepositoryItemTextEdit13.Name = "RepositoryItemTextEdit13"
        '
        'RepositoryItemTextEdit14
        '
        Me.RepositoryItemTextEdit14.Name = "RepositoryItemTextEdit14"
        '
        'RepositoryItemTextEdit15
        '
        Me.RepositoryItemTextEdit15.Name = "RepositoryItemTextEdit15"
        '
        'RepositoryItemTextEdit16
        '
        Me.RepositoryItemTextEdit16.Name = "RepositoryItemTextEdit16"
        '
        'RepositoryItemTextEdit17
        '
        Me.RepositoryItemTextEdit17.Name = "RepositoryItemTextEdit17"
        '
        'RepositoryItemTextEdit18
        '
        Me.RepositoryItemTextEdit18.Name = "RepositoryItemTextEdit18"
        '
        'RepositoryItemTextEdit19
        '
        Me.RepositoryItemTextEdit19.Name = "RepositoryItemTextEdit19"
        '
        'XtraScrollableControl2
        '
        Me.XtraScrollableControl2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.XtraScrollableControl2.Controls.Add(Me.LabelControl105)
        Me.XtraScrollableControl2.Controls.Add(Me.GroupControl16)
        Me.XtraScrollableControl2.Controls.Add(Me.SplitContainerControl7)
        Me.XtraScrollableControl2.Controls.Add(Me.SplitContainerControl6)
        Me.XtraScrollableControl2.Controls.Add(Me.SplitContainerControl5)
        Me.XtraScrollableControl2.Controls.Add(Me.GroupControl6)
        Me.XtraScrollableControl2.Controls.Add(Me.SplitContainerControl4)
        Me.XtraScrollableControl2.Controls.Add(Me.Gb3)
        Me.XtraScrollableControl2.Controls.Add(Me.SplitContainerControl3)
        Me.XtraScrollableControl2.Controls.Add(Me.SplitContainerControl2)
        Me.XtraScrollableControl2.Controls.Add(Me.SplitContainerControl1)
        Me.XtraScrollableControl2.Controls.Add(Me.Gb1)
        Me.XtraScrollableControl2.Controls.Add(Me.Gb2)
        Me.XtraScrollableControl2.Location = New System.Drawing.Point(0, 120)
        Me.XtraScrollableControl2.Name = "XtraScrollableControl2"
        Me.XtraScrollableControl2.Size = New System.Drawing.Size(1024, 588)
        Me.XtraScrollableControl2.TabIndex = 2
        '
        'LabelControl105
        '
        Me.LabelControl105.Location = New System.Drawing.Point(958, 2022)
        Me.LabelControl105.Name = "LabelControl105"
        Me.LabelControl105.Size = New System.Drawing.Size(0, 13)
        Me.LabelControl105.TabIndex = 25
        '
        'GroupControl16
        '
        Me.GroupControl16.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.GroupControl16.AppearanceCaption.Options.UseFont = True
        Me.GroupControl16.Controls.Add(Me.DmsXtraMemoEdit2)
        Me.GroupControl16.Location = New System.Drawing.Point(9, 1923)
        Me.GroupControl16.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GroupControl16.Margin = New System.Windows.Forms.Padding(3, 3, 3, 15)
        Me.GroupControl16.MinimumSize = New System.Drawing.Size(991, 100)
        Me.GroupControl16.Name = "GroupControl16"
        Me.GroupControl16.Size = New System.Drawing.Size(991, 100)
        Me.GroupControl16.TabIndex = 24
        Me.GroupControl16.Text = "Acknowledgement of Vehicle Recommendation"
        '
        'DmsXtraMemoEdit2
        '
        Me.DmsXtraMemoEdit2.Amc = 27
        Me.DmsXtraMemoEdit2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.DmsXtraMemoEdit2.DmsDataControl = Nothing
        Me.DmsXtraMemoEdit2.IsMandatory = False
        Me.DmsXtraMemoEdit2.Location = New System.Drawing.Point(8, 30)
        Me.DmsXtraMemoEdit2.MenuManager = Me.RibbonControl1
        Me.DmsXtraMemoEdit2.MultiLineSeperator = "ü"
        Me.DmsXtraMemoEdit2.Name = "DmsXtraMemoEdit2"
        Me.DmsXtraMemoEdit2.QmData = Nothing
        Me.DmsXtraMemoEdit2.RecordName = "Recommendation"
        Me.DmsXtraMemoEdit2.Size = New System.Drawing.Size(975, 62)
        Me.DmsXtraMemoEdit2.Svmc = 0
        Me.DmsXtraMemoEdit2.TabIndex = 1
        Me.DmsXtraMemoEdit2.Vmc = 1
        '
        'RibbonControl1
        '
        Me.RibbonControl1.AllowKeyTips = False
        Me.RibbonControl1.AllowMdiChildButtons = False
        Me.RibbonControl1.AllowMinimizeRibbon = False
        Me.RibbonControl1.AllowTrimPageText = False
        Me.RibbonControl1.ExpandCollapseItem.Id = 0
        Me.RibbonControl1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl1.ExpandCollapseItem, Me.RibbonControl1.SearchEditItem, Me.btnPrint, Me.BtnRestart, Me.BarButtonItem1, Me.BtnSave, Me.BtnClose, Me.BtnCancel, Me.btnViewCIS, Me.BtnShowHideActual})
        Me.RibbonControl1.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl1.MaxItemId = 6
        Me.RibbonControl1.Name = "RibbonControl1"
        Me.RibbonControl1.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage1})
        Me.RibbonControl1.ShowApplicationButton = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonControl1.ShowCategoryInCaption = False
        Me.RibbonControl1.ShowDisplayOptionsMenuButton = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonControl1.ShowExpandCollapseButton = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonControl1.ShowPageHeadersInFormCaption = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonControl1.ShowPageHeadersMode = DevExpress.XtraBars.Ribbon.ShowPageHeadersMode.Show
        Me.RibbonControl1.ShowQatLocationSelector = False
        Me.RibbonControl1.ShowToolbarCustomizeItem = False
        Me.RibbonControl1.Size = New System.Drawing.Size(1024, 120)
        Me.RibbonControl1.Toolbar.ShowCustomizeItem = False
        '
        'btnPrint
        '
        Me.btnPrint.Caption = "Print"
        Me.btnPrint.CausesValidation = True
        Me.btnPrint.Id = 1
        Me.btnPrint.ImageOptions.Image = CType(resources.GetObject("btnPrint.ImageOptions.Image"), System.Drawing.Image)
        Me.btnPrint.ImageOptions.LargeImage = CType(resources.GetObject("btnPrint.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnPrint.Name = "btnPrint"
        '
        'BtnRestart
        '
        Me.BtnRestart.Caption = "Restart"
        Me.BtnRestart.CausesValidation = True
        Me.BtnRestart.Id = 4
        Me.BtnRestart.ImageOptions.Image = CType(resources.GetObject("BtnRestart.ImageOptions.Image"), System.Drawing.Image)
        Me.BtnRestart.ImageOptions.LargeImage = CType(resources.GetObject("BtnRestart.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BtnRestart.Name = "BtnRestart"
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.Caption = "BarButtonItem1"
        Me.BarButtonItem1.Id = 5
        Me.BarButtonItem1.Name = "BarButtonItem1"
        '
        'BtnSave
        '
        Me.BtnSave.Caption = "Save"
        Me.BtnSave.CausesValidation = True
        Me.BtnSave.Id = 1
        Me.BtnSave.ImageOptions.Image = CType(resources.GetObject("BtnSave.ImageOptions.Image"), System.Drawing.Image)
        Me.BtnSave.ImageOptions.LargeImage = CType(resources.GetObject("BtnSave.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BtnSave.Name = "BtnSave"
        '
        'BtnClose
        '
        Me.BtnClose.Caption = "Close"
        Me.BtnClose.CausesValidation = True
        Me.BtnClose.Id = 2
        Me.BtnClose.ImageOptions.Image = CType(resources.GetObject("BtnClose.ImageOptions.Image"), System.Drawing.Image)
        Me.BtnClose.ImageOptions.LargeImage = CType(resources.GetObject("BtnClose.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BtnClose.Name = "BtnClose"
        '
        'BtnCancel
        '
        Me.BtnCancel.Caption = "Cancel"
        Me.BtnCancel.CausesValidation = True
        Me.BtnCancel.Id = 3
        Me.BtnCancel.ImageOptions.Image = CType(resources.GetObject("BtnCancel.ImageOptions.Image"), System.Drawing.Image)
        Me.BtnCancel.ImageOptions.LargeImage = CType(resources.GetObject("BtnCancel.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BtnCancel.Name = "BtnCancel"
        '
        'btnViewCIS
        '
        Me.btnViewCIS.Caption = "View CIS"
        Me.btnViewCIS.Id = 4
        Me.btnViewCIS.ImageOptions.Image = CType(resources.GetObject("btnViewCIS.ImageOptions.Image"), System.Drawing.Image)
        Me.btnViewCIS.ImageOptions.LargeImage = CType(resources.GetObject("btnViewCIS.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnViewCIS.Name = "btnViewCIS"
        '
        'BtnShowHideActual
        '
        Me.BtnShowHideActual.Caption = "Show Actual"
        Me.BtnShowHideActual.Id = 5
        Me.BtnShowHideActual.ImageOptions.Image = CType(resources.GetObject("BtnShowHideActual.ImageOptions.Image"), System.Drawing.Image)
        Me.BtnShowHideActual.ImageOptions.LargeImage = CType(resources.GetObject("BtnShowHideActual.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BtnShowHideActual.Name = "BtnShowHideActual"
        '
        'RibbonPage1
        '
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup1, Me.RibbonPageGroup2})
        Me.RibbonPage1.Name = "RibbonPage1"
        Me.RibbonPage1.Text = "RibbonPage1"
        '
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnPrint)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnViewCIS)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BtnShowHideActual)
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        '
        'RibbonPageGroup2
        '
        Me.RibbonPageGroup2.ItemLinks.Add(Me.BtnRestart)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.BtnSave)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.BtnClose)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.BtnCancel)
        Me.RibbonPageGroup2.Name = "RibbonPageGroup2"
        '
        'SplitContainerControl7
        '
        Me.SplitContainerControl7.Location = New System.Drawing.Point(9, 1751)
        Me.SplitContainerControl7.Name = "SplitContainerControl7"
        '
        'SplitContainerControl7.Panel1
        '
        Me.SplitContainerControl7.Panel1.Controls.Add(Me.GroupControl14)
        Me.SplitContainerControl7.Panel1.Padding = New System.Windows.Forms.Padding(0, 0, 5, 0)
        Me.SplitContainerControl7.Panel1.Text = "Panel1"
        '
        'SplitContainerControl7.Panel2
        '
        Me.SplitContainerControl7.Panel2.Controls.Add(Me.GcActualTerms)
        Me.SplitContainerControl7.Panel2.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.SplitContainerControl7.Panel2.Text = "Panel2"
        Me.SplitContainerControl7.Size = New System.Drawing.Size(991, 154)
        Me.SplitContainerControl7.SplitterPosition = 632
        Me.SplitContainerControl7.TabIndex = 23
        Me.SplitContainerControl7.Text = "SplitContainerControl7"
        '
        'GroupControl14
        '
        Me.GroupControl14.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.GroupControl14.AppearanceCaption.Options.UseFont = True
        Me.GroupControl14.Controls.Add(Me.DmsXtraMemoEdit1)
        Me.GroupControl14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl14.Location = New System.Drawing.Point(0, 0)
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
        InitializeComponentPart7()

    End Sub
End Class
