Partial Class frmStaffRecord
    Inherits TalvoTia.frmDmsBase

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmStaffRecord))
        Me.Label1 = New DorleVo.DmsLabel()
        Me.txtStaffNo = New DorleVo.DmsTextBox()
        Me.btnLoadSave = New DorleVo.DmsButton()
        Me.TabControl1 = New DorleVo.NavTabControl()
        Me.tabBasic = New DevExpress.XtraTab.XtraTabPage()
        Me.DmsTextBox8 = New DorleVo.DmsTextBox()
        Me.Label19 = New DorleVo.DmsLabel()
        Me.DmsLookup2 = New DorleVo.DmsLookup()
        Me.Label11 = New DorleVo.DmsLabel()
        Me.DmsTextBox4 = New DorleVo.DmsTextBox()
        Me.DmsTextBox3 = New DorleVo.DmsTextBox()
        Me.DmsTextBox2 = New DorleVo.DmsTextBox()
        Me.DmsAddress1 = New DorleVo.DmsAddress()
        Me.DmsTextBox1 = New DorleVo.DmsTextBox()
        Me.Label5 = New DorleVo.DmsLabel()
        Me.Label4 = New DorleVo.DmsLabel()
        Me.Label2 = New DorleVo.DmsLabel()
        Me.tabSalesDept = New DevExpress.XtraTab.XtraTabPage()
        Me.GroupControl3 = New DorleVo.DmsGroupControl()
        Me.DmsTextBox22 = New DorleVo.DmsTextBox()
        Me.DmsLabel5 = New DorleVo.DmsLabel()
        Me.DmsTextBox21 = New DorleVo.DmsTextBox()
        Me.DmsLabel4 = New DorleVo.DmsLabel()
        Me.DmsTextBox20 = New DorleVo.DmsTextBox()
        Me.DmsTextBox19 = New DorleVo.DmsTextBox()
        Me.DmsLabel3 = New DorleVo.DmsLabel()
        Me.DmsLabel2 = New DorleVo.DmsLabel()
        Me.DmsTextBox5 = New DorleVo.DmsTextBox()
        Me.Label9 = New DorleVo.DmsLabel()
        Me.tabLeaving = New DevExpress.XtraTab.XtraTabPage()
        Me.GroupBox2 = New DorleVo.DmsGroupControl()
        Me.btnTransfer = New DorleVo.DmsButton()
        Me.DmsLookup3 = New DorleVo.DmsLookup()
        Me.Label13 = New DorleVo.DmsLabel()
        Me.Label12 = New DorleVo.DmsLabel()
        Me.DmsTextBox6 = New DorleVo.DmsTextBox()
        Me.Label10 = New DorleVo.DmsLabel()
        Me.tabPrivileges = New DevExpress.XtraTab.XtraTabPage()
        Me.DmsCheckBox57 = New DorleVo.DmsCheckBox()
        Me.TabControl2 = New DorleVo.NavTabControl()
        Me.General = New DevExpress.XtraTab.XtraTabPage()
        Me.DiscountCheckBox = New DorleVo.DmsCheckBox()
        Me.DmsCheckExport = New DorleVo.DmsCheckBox()
        Me.tabSales = New DevExpress.XtraTab.XtraTabPage()
        Me.lblDiscountAuthority = New DorleVo.DmsCheckBoxModified()
        Me.RibbonControl1 = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.btnNewStaffRecord = New DevExpress.XtraBars.BarButtonItem()
        Me.btnListStaff = New DevExpress.XtraBars.BarButtonItem()
        Me.btnClose = New DevExpress.XtraBars.BarButtonItem()
        Me.btnSalesAdminProfiles = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RegisterAccessoryCheckbox = New DorleVo.DmsCheckBox()
        Me.NoVehicleValuationCheckbox = New DorleVo.DmsCheckBox()
        Me.DmsLookup9 = New DorleVo.DmsLookup()
        Me.DmsLabel1 = New DorleVo.DmsLabel()
        Me.DmsCheckBox55 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox42 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox41 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox39 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox38 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox35 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox33 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox9 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox8 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox7 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox6 = New DorleVo.DmsCheckBox()
        Me.tabWorkshop = New DevExpress.XtraTab.XtraTabPage()
        Me.cbCantCreditPartsOnJob = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox63 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox40 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox37 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox32 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox20 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox19 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox18 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox17 = New DorleVo.DmsCheckBox()
        Me.btnTechSetup = New DorleVo.DmsButton()
        Me.tabRetail = New DevExpress.XtraTab.XtraTabPage()
        Me.DmsCheckBox5 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox3 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox2 = New DorleVo.DmsCheckBox()
        Me.tabMarketing = New DevExpress.XtraTab.XtraTabPage()
        Me.DmsCheckBox36 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox24 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox23 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox22 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox21 = New DorleVo.DmsCheckBox()
        Me.tabParts = New DevExpress.XtraTab.XtraTabPage()
        Me.DmsCheckBox56 = New DorleVo.DmsCheckBox()
        Me.DmsTextBox9 = New DorleVo.DmsTextBox()
        Me.Label23 = New DorleVo.DmsLabel()
        Me.DmsCheckBox16 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox15 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox14 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox13 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox12 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox11 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox10 = New DorleVo.DmsCheckBox()
        Me.tabAccounts = New DevExpress.XtraTab.XtraTabPage()
        Me.TabControl3 = New DorleVo.NavTabControl()
        Me.tabAcctSl = New DevExpress.XtraTab.XtraTabPage()
        Me.DmsCheckBox49 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox48 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox47 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox46 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox45 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox44 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox43 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox25 = New DorleVo.DmsCheckBox()
        Me.tabAcctPl = New DevExpress.XtraTab.XtraTabPage()
        Me.DmsCheckBox50 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox51 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox52 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox53 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox54 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox26 = New DorleVo.DmsCheckBox()
        Me.tabAcctOther = New DevExpress.XtraTab.XtraTabPage()
        Me.DmsCheckBox66 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox34 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox29 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox28 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox27 = New DorleVo.DmsCheckBox()
        Me.tabGeneralManager = New DevExpress.XtraTab.XtraTabPage()
        Me.DmsCheckBox65 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox31 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox30 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox4 = New DorleVo.DmsCheckBox()
        Me.tabPO = New DevExpress.XtraTab.XtraTabPage()
        Me.btnAddAutorisationLevel = New DorleVo.DmsButton()
        Me.btnAddExpenseOrderLevel = New DorleVo.DmsButton()
        Me.tblAuthorisationLevels = New DorleVo.DmsTable()
        Me.Label21 = New DorleVo.DmsLabel()
        Me.tblExpenseLevels = New DorleVo.DmsTable()
        Me.Label20 = New DorleVo.DmsLabel()
        Me.tabGarsatro = New DevExpress.XtraTab.XtraTabPage()
        Me.btnCreateGarsatro = New DorleVo.DmsButton()
        Me.btnAttachGarsatro = New DorleVo.DmsButton()
        Me.txtGarsatroStaffNo = New DorleVo.DmsTextBox()
        Me.Label22 = New DorleVo.DmsLabel()
        Me.tabHire = New DevExpress.XtraTab.XtraTabPage()
        Me.RatesTableCheckbox = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox62 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox61 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox60 = New DorleVo.DmsCheckBox()
        Me.tabUtilities = New DevExpress.XtraTab.XtraTabPage()
        Me.DmsCheckBox64 = New DorleVo.DmsCheckBox()
        Me.btnPassword = New DorleVo.DmsButton()
        Me.Label8 = New DorleVo.DmsLabel()
        Me.GroupBox1 = New DorleVo.DmsGroupControl()
        Me.btnAddBranch = New DorleVo.DmsButton()
        Me.Label3 = New DorleVo.DmsLabel()
        Me.DmsLookup1 = New DorleVo.DmsLookup()
        Me.Label7 = New DorleVo.DmsLabel()
        Me.tableBranches = New DorleVo.DmsTable()
        Me.DmsCheckBox1 = New DorleVo.DmsCheckBox()
        Me.Label6 = New DorleVo.DmsLabel()
        Me.tabAttendance = New DevExpress.XtraTab.XtraTabPage()
        Me.GroupControl2 = New DorleVo.DmsGroupControl()
        Me.Label17 = New DorleVo.DmsLabel()
        Me.tblStaffManaged = New DorleVo.DmsTable()
        Me.btnAddStaffManaged = New DorleVo.DmsButton()
        Me.btnRemoveStaffManaged = New DorleVo.DmsButton()
        Me.Label18 = New DorleVo.DmsLabel()
        Me.tblManagedBy = New DorleVo.DmsTable()
        Me.btnRemoveManagedBy = New DorleVo.DmsButton()
        Me.btnAddManagedBy = New DorleVo.DmsButton()
        Me.GroupControl1 = New DorleVo.DmsGroupControl()
        Me.btnRemoveFromTeam = New DorleVo.DmsButton()
        Me.btnCreateTeam = New DorleVo.DmsButton()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.btnRemoveTeamMember = New DorleVo.DmsButton()
        Me.tblTeams = New DorleVo.DmsTable()
        Me.btnAddTeamMember = New DorleVo.DmsButton()
        Me.btnAddToTeam = New DorleVo.DmsButton()
        Me.tblTeamMembers = New DorleVo.DmsTable()
        Me.btnDeleteTeam = New DorleVo.DmsButton()
        Me.lblTeamMembers = New DevExpress.XtraEditors.LabelControl()
        Me.DmsLookup6 = New DorleVo.DmsLookup()
        Me.Label25 = New DorleVo.DmsLabel()
        Me.DmsTextBox10 = New DorleVo.DmsTextBox()
        Me.Label24 = New DorleVo.DmsLabel()
        Me.DmsTextBox7 = New DorleVo.DmsTextBox()
        Me.DmsLookup5 = New DorleVo.DmsLookup()
        Me.DmsLookup4 = New DorleVo.DmsLookup()
        Me.Label16 = New DorleVo.DmsLabel()
        Me.Label15 = New DorleVo.DmsLabel()
        Me.Label14 = New DorleVo.DmsLabel()
        Me.tabTechnician = New DevExpress.XtraTab.XtraTabPage()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.DmsButton1 = New DorleVo.DmsButton()
        Me.DmsLabel6 = New DorleVo.DmsLabel()
        Me.DmsTextBox23 = New DorleVo.DmsTextBox()
        Me.DmsDaySelector = New DorleVo.DmsGroupControl()
        Me.ChkSunday = New DorleVo.DmsCheckBox()
        Me.ChkSaturday = New DorleVo.DmsCheckBox()
        Me.ChkFriday = New DorleVo.DmsCheckBox()
        Me.ChkThursday = New DorleVo.DmsCheckBox()
        Me.ChkWednesday = New DorleVo.DmsCheckBox()
        Me.ChkTuesday = New DorleVo.DmsCheckBox()
        Me.ChkMonday = New DorleVo.DmsCheckBox()
        Me.grpBonus = New DorleVo.DmsGroupControl()
        Me.txtBonusPayAnalysis = New DorleVo.DmsLookup()
        Me.Label28 = New DorleVo.DmsLabel()
        Me.DmsTextBox12 = New DorleVo.DmsTextBox()
        Me.DmsTextBox13 = New DorleVo.DmsTextBox()
        Me.DmsTextBox14 = New DorleVo.DmsTextBox()
        Me.DmsCheckBox58 = New DorleVo.DmsCheckBox()
        Me.Label29 = New DorleVo.DmsLabel()
        Me.Label30 = New DorleVo.DmsLabel()
        Me.Label31 = New DorleVo.DmsLabel()
        Me.btnDeleteAbsence = New DorleVo.DmsButton()
        Me.btnDelete = New DorleVo.DmsButton()
        Me.DmsCheckBox59 = New DorleVo.DmsCheckBox()
        Me.btnAddSkill = New DorleVo.DmsButton()
        Me.btnAddHolidays = New DorleVo.DmsButton()
        Me.btnResetTemp = New DorleVo.DmsButton()
        Me.DmsLookup7 = New DorleVo.DmsLookup()
        Me.Label32 = New DorleVo.DmsLabel()
        Me.DmsTextBox15 = New DorleVo.DmsTextBox()
        Me.Label33 = New DorleVo.DmsLabel()
        Me.tableHolidays = New DorleVo.DmsTable()
        Me.Label34 = New DorleVo.DmsLabel()
        Me.DmsTextBox16 = New DorleVo.DmsTextBox()
        Me.tableSkills = New DorleVo.DmsTable()
        Me.DmsTextBox17 = New DorleVo.DmsTextBox()
        Me.DmsLookup8 = New DorleVo.DmsLookup()
        Me.DmsTextBox18 = New DorleVo.DmsTextBox()
        Me.Label35 = New DorleVo.DmsLabel()
        Me.Label36 = New DorleVo.DmsLabel()
        Me.Label37 = New DorleVo.DmsLabel()
        Me.Label38 = New DorleVo.DmsLabel()
        Me.Label39 = New DorleVo.DmsLabel()
        Me.btnSave = New DorleVo.DmsButton()
        Me.tabEmailSignature = New DevExpress.XtraTab.XtraTabPage()
        Me.Label26 = New DorleVo.DmsLabel()
        Me.DmsTextBox11 = New DorleVo.DmsTextBox()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.StaffAuditRecordReport = New DorleVo.DmsReport()
        Me.btnNew = New DorleVo.DmsButton()
        Me.txtStaffNo2 = New DorleVo.DmsLookup()
        Me.DmsButton2 = New DorleVo.DmsButton()
        CType(Me.TabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.tabBasic.SuspendLayout()
        Me.tabSalesDept.SuspendLayout()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        Me.tabLeaving.SuspendLayout()
        CType(Me.GroupBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.tabPrivileges.SuspendLayout()
        CType(Me.DmsCheckBox57.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TabControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl2.SuspendLayout()
        Me.General.SuspendLayout()
        CType(Me.DiscountCheckBox.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckExport.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabSales.SuspendLayout()
        CType(Me.lblDiscountAuthority.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RegisterAccessoryCheckbox.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NoVehicleValuationCheckbox.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox55.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox42.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox41.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox39.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox38.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox35.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox33.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox9.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabWorkshop.SuspendLayout()
        CType(Me.cbCantCreditPartsOnJob.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox63.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox40.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox37.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox32.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox20.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox19.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox18.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox17.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabRetail.SuspendLayout()
        CType(Me.DmsCheckBox5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabMarketing.SuspendLayout()
        CType(Me.DmsCheckBox36.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox24.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox23.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox22.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox21.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabParts.SuspendLayout()
        CType(Me.DmsCheckBox56.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox16.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox15.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox14.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox13.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox12.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox11.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox10.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabAccounts.SuspendLayout()
        CType(Me.TabControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl3.SuspendLayout()
        Me.tabAcctSl.SuspendLayout()
        CType(Me.DmsCheckBox49.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox48.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox47.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox46.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox45.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox44.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox43.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox25.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabAcctPl.SuspendLayout()
        CType(Me.DmsCheckBox50.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox51.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox52.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox53.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox54.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox26.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabAcctOther.SuspendLayout()
        CType(Me.DmsCheckBox66.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox34.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox29.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox28.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox27.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabGeneralManager.SuspendLayout()
        CType(Me.DmsCheckBox65.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox31.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox30.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabPO.SuspendLayout()
        Me.tabGarsatro.SuspendLayout()
        Me.tabHire.SuspendLayout()
        CType(Me.RatesTableCheckbox.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox62.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox61.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox60.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabUtilities.SuspendLayout()
        CType(Me.DmsCheckBox64.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.DmsCheckBox1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabAttendance.SuspendLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        Me.tabTechnician.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.DmsDaySelector, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DmsDaySelector.SuspendLayout()
        CType(Me.ChkSunday.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChkSaturday.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChkFriday.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChkThursday.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChkWednesday.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChkTuesday.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChkMonday.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpBonus, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpBonus.SuspendLayout()
        CType(Me.DmsCheckBox58.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox59.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabEmailSignature.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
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
        'Label1
        '
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.ImageAlign = Nothing
        Me.Label1.Location = New System.Drawing.Point(19, 112)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(40, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Staff No"
        Me.Label1.TextAlign = Nothing
        '
        'txtStaffNo
        '
        Me.txtStaffNo.AIPrompt = ""
        Me.txtStaffNo.Amc = 1
        Me.txtStaffNo.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtStaffNo.Appearance.Options.UseFont = True
        Me.txtStaffNo.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtStaffNo.DmsDataControl = Nothing
        Me.txtStaffNo.HintText = ""
        Me.txtStaffNo.IsModified = False
        Me.txtStaffNo.IsSage = False
        Me.txtStaffNo.Location = New System.Drawing.Point(86, 110)
        Me.txtStaffNo.MultiLine = False
        Me.txtStaffNo.MultiLineSeperator = "ü"
        Me.txtStaffNo.Name = "txtStaffNo"
        Me.txtStaffNo.Password = False
        Me.txtStaffNo.ReadOnly = False
        Me.txtStaffNo.RecordName = "StaffNo"
        Me.txtStaffNo.SelectionStart = 0
        Me.txtStaffNo.Size = New System.Drawing.Size(88, 23)
        Me.txtStaffNo.Svmc = 0
        Me.txtStaffNo.TabIndex = 1
        Me.txtStaffNo.Type = DorleVo.DmsTextBox.DataType.[String]
        Me.txtStaffNo.Vmc = 0
        Me.txtStaffNo.WordWrap = False
        '
        'btnLoadSave
        '
        Me.btnLoadSave.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnLoadSave.Appearance.BorderColor = System.Drawing.Color.SeaGreen
        Me.btnLoadSave.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLoadSave.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnLoadSave.Appearance.Options.UseBackColor = True
        Me.btnLoadSave.Appearance.Options.UseBorderColor = True
        Me.btnLoadSave.Appearance.Options.UseFont = True
        Me.btnLoadSave.Appearance.Options.UseForeColor = True
        Me.btnLoadSave.AppearanceHovered.BackColor = System.Drawing.Color.SeaGreen
        Me.btnLoadSave.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.btnLoadSave.AppearanceHovered.Options.UseBackColor = True
        Me.btnLoadSave.AppearanceHovered.Options.UseForeColor = True
        Me.btnLoadSave.DefaultButton = True
        Me.btnLoadSave.DmsDataControl = Nothing
        Me.btnLoadSave.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnLoadSave.Location = New System.Drawing.Point(472, 111)
        Me.btnLoadSave.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnLoadSave.Name = "btnLoadSave"
        Me.btnLoadSave.Size = New System.Drawing.Size(75, 23)
        Me.btnLoadSave.TabIndex = 3
        Me.btnLoadSave.Text = "Load"
        Me.btnLoadSave.UseVisualStyleBackColor = False
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Location = New System.Drawing.Point(11, 146)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedTabPage = Me.tabBasic
        Me.TabControl1.Size = New System.Drawing.Size(1333, 560)
        Me.TabControl1.TabIndex = 4
        Me.TabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tabBasic, Me.tabSalesDept, Me.tabLeaving, Me.tabPrivileges, Me.tabAttendance, Me.tabTechnician, Me.tabEmailSignature, Me.XtraTabPage1})
        '
        'tabBasic
        '
        Me.tabBasic.Controls.Add(Me.DmsTextBox8)
        Me.tabBasic.Controls.Add(Me.Label19)
        Me.tabBasic.Controls.Add(Me.DmsLookup2)
        Me.tabBasic.Controls.Add(Me.Label11)
        Me.tabBasic.Controls.Add(Me.DmsTextBox4)
        Me.tabBasic.Controls.Add(Me.DmsTextBox3)
        Me.tabBasic.Controls.Add(Me.DmsTextBox2)
        Me.tabBasic.Controls.Add(Me.DmsAddress1)
        Me.tabBasic.Controls.Add(Me.DmsTextBox1)
        Me.tabBasic.Controls.Add(Me.Label5)
        Me.tabBasic.Controls.Add(Me.Label4)
        Me.tabBasic.Controls.Add(Me.Label2)
        Me.tabBasic.Name = "tabBasic"
        Me.tabBasic.Size = New System.Drawing.Size(1327, 532)
        Me.tabBasic.Text = "Basic Details"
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
        Me.DmsTextBox8.Location = New System.Drawing.Point(128, 259)
        Me.DmsTextBox8.MultiLine = False
        Me.DmsTextBox8.MultiLineSeperator = "ü"
        Me.DmsTextBox8.Name = "DmsTextBox8"
        Me.DmsTextBox8.Password = False
        Me.DmsTextBox8.ReadOnly = False
        Me.DmsTextBox8.RecordName = "Staff"
        Me.DmsTextBox8.SelectionStart = 0
        Me.DmsTextBox8.Size = New System.Drawing.Size(200, 24)
        Me.DmsTextBox8.Svmc = 0
        Me.DmsTextBox8.TabIndex = 10
        Me.DmsTextBox8.Type = DorleVo.DmsTextBox.DataType.[String]
        Me.DmsTextBox8.Vmc = 3
        Me.DmsTextBox8.WordWrap = False
        '
        'Label19
        '
        Me.Label19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label19.ImageAlign = Nothing
        Me.Label19.Location = New System.Drawing.Point(20, 259)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(66, 13)
        Me.Label19.TabIndex = 11
        Me.Label19.Text = "Email Address"
        Me.Label19.TextAlign = Nothing
        '
        'DmsLookup2
        '
        Me.DmsLookup2.AllowCreate = True
        Me.DmsLookup2.Amc = 17
        Me.DmsLookup2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup2.Appearance.Options.UseFont = True
        Me.DmsLookup2.CacheResults = False
        Me.DmsLookup2.DefaultValue = "1"
        Me.DmsLookup2.Description = Nothing
        Me.DmsLookup2.DmsDataControl = Nothing
        Me.DmsLookup2.DmsRecordName = "Staff"
        Me.DmsLookup2.IsCompany = False
        Me.DmsLookup2.Location = New System.Drawing.Point(128, 291)
        Me.DmsLookup2.LookupAmc = "1"
        Me.DmsLookup2.LookupData = ""
        Me.DmsLookup2.LookupFileName = "PROFILE.TABLES"
        Me.DmsLookup2.LookupItemName = "DEPARTMENTS"
        Me.DmsLookup2.Name = "DmsLookup2"
        Me.DmsLookup2.Size = New System.Drawing.Size(236, 24)
        Me.DmsLookup2.Svmc = 0
        Me.DmsLookup2.TabIndex = 11
        Me.DmsLookup2.Value = Nothing
        Me.DmsLookup2.Vmc = 1
        '
        'Label11
        '
        Me.Label11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label11.ImageAlign = Nothing
        Me.Label11.Location = New System.Drawing.Point(20, 291)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(57, 13)
        Me.Label11.TabIndex = 9
        Me.Label11.Text = "Department"
        Me.Label11.TextAlign = Nothing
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
        Me.DmsTextBox4.Location = New System.Drawing.Point(128, 227)
        Me.DmsTextBox4.MultiLine = False
        Me.DmsTextBox4.MultiLineSeperator = "ü"
        Me.DmsTextBox4.Name = "DmsTextBox4"
        Me.DmsTextBox4.Password = False
        Me.DmsTextBox4.ReadOnly = False
        Me.DmsTextBox4.RecordName = "Staff"
        Me.DmsTextBox4.SelectionStart = 0
        Me.DmsTextBox4.Size = New System.Drawing.Size(200, 24)
        Me.DmsTextBox4.Svmc = 1
        Me.DmsTextBox4.TabIndex = 9
        Me.DmsTextBox4.Type = DorleVo.DmsTextBox.DataType.[String]
        Me.DmsTextBox4.Vmc = 5
        Me.DmsTextBox4.WordWrap = False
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
        Me.DmsTextBox3.Location = New System.Drawing.Point(200, 195)
        Me.DmsTextBox3.MultiLine = False
        Me.DmsTextBox3.MultiLineSeperator = "ü"
        Me.DmsTextBox3.Name = "DmsTextBox3"
        Me.DmsTextBox3.Password = False
        Me.DmsTextBox3.ReadOnly = False
        Me.DmsTextBox3.RecordName = "Staff"
        Me.DmsTextBox3.SelectionStart = 0
        Me.DmsTextBox3.Size = New System.Drawing.Size(128, 24)
        Me.DmsTextBox3.Svmc = 1
        Me.DmsTextBox3.TabIndex = 8
        Me.DmsTextBox3.Type = DorleVo.DmsTextBox.DataType.[String]
        Me.DmsTextBox3.Vmc = 2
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
        Me.DmsTextBox2.Location = New System.Drawing.Point(128, 195)
        Me.DmsTextBox2.MultiLine = False
        Me.DmsTextBox2.MultiLineSeperator = "ü"
        Me.DmsTextBox2.Name = "DmsTextBox2"
        Me.DmsTextBox2.Password = False
        Me.DmsTextBox2.ReadOnly = False
        Me.DmsTextBox2.RecordName = "Staff"
        Me.DmsTextBox2.SelectionStart = 0
        Me.DmsTextBox2.Size = New System.Drawing.Size(64, 24)
        Me.DmsTextBox2.Svmc = 1
        Me.DmsTextBox2.TabIndex = 7
        Me.DmsTextBox2.Type = DorleVo.DmsTextBox.DataType.[String]
        Me.DmsTextBox2.Vmc = 1
        Me.DmsTextBox2.WordWrap = False
        '
        'DmsAddress1
        '
        Me.DmsAddress1.Amc = 2
        Me.DmsAddress1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsAddress1.Appearance.Options.UseFont = True
        Me.DmsAddress1.DmsDataControl = Nothing
        Me.DmsAddress1.DmsRecordName = "Staff"
        Me.DmsAddress1.HouseNo = Nothing
        Me.DmsAddress1.Location = New System.Drawing.Point(16, 48)
        Me.DmsAddress1.Name = "DmsAddress1"
        Me.DmsAddress1.NonUK = False
        Me.DmsAddress1.PostCode = Nothing
        Me.DmsAddress1.SimplyPostCodeMessage = ""
        Me.DmsAddress1.Size = New System.Drawing.Size(312, 144)
        Me.DmsAddress1.TabIndex = 6
        Me.DmsAddress1.WholeAddress = Nothing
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
        Me.DmsTextBox1.Location = New System.Drawing.Point(128, 16)
        Me.DmsTextBox1.MultiLine = False
        Me.DmsTextBox1.MultiLineSeperator = "ü"
        Me.DmsTextBox1.Name = "DmsTextBox1"
        Me.DmsTextBox1.Password = False
        Me.DmsTextBox1.ReadOnly = False
        Me.DmsTextBox1.RecordName = "Staff"
        Me.DmsTextBox1.SelectionStart = 0
        Me.DmsTextBox1.Size = New System.Drawing.Size(312, 24)
        Me.DmsTextBox1.Svmc = 0
        Me.DmsTextBox1.TabIndex = 5
        Me.DmsTextBox1.Type = DorleVo.DmsTextBox.DataType.[String]
        Me.DmsTextBox1.Vmc = 0
        Me.DmsTextBox1.WordWrap = False
        '
        'Label5
        '
        Me.Label5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label5.ImageAlign = Nothing
        Me.Label5.Location = New System.Drawing.Point(20, 227)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(46, 13)
        Me.Label5.TabIndex = 3
        Me.Label5.Text = "Mobile No"
        Me.Label5.TextAlign = Nothing
        '
        'Label4
        '
        Me.Label4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label4.ImageAlign = Nothing
        Me.Label4.Location = New System.Drawing.Point(20, 195)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(66, 13)
        Me.Label4.TabIndex = 2
        Me.Label4.Text = "Telephone No"
        Me.Label4.TextAlign = Nothing
        '
        'Label2
        '
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label2.ImageAlign = Nothing
        Me.Label2.Location = New System.Drawing.Point(20, 16)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(27, 13)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Name"
        Me.Label2.TextAlign = Nothing
        '
        'tabSalesDept
        '
        Me.tabSalesDept.Controls.Add(Me.GroupControl3)
        Me.tabSalesDept.Controls.Add(Me.DmsTextBox20)
        Me.tabSalesDept.Controls.Add(Me.DmsTextBox19)
        Me.tabSalesDept.Controls.Add(Me.DmsLabel3)
        Me.tabSalesDept.Controls.Add(Me.DmsLabel2)
        Me.tabSalesDept.Controls.Add(Me.DmsTextBox5)
        Me.tabSalesDept.Controls.Add(Me.Label9)
        Me.tabSalesDept.Name = "tabSalesDept"
        Me.tabSalesDept.Size = New System.Drawing.Size(1327, 532)
        Me.tabSalesDept.Text = "Sales Department Options"
        '
        'GroupControl3
        '
        Me.GroupControl3.Appearance.BackColor = System.Drawing.Color.AliceBlue
        Me.GroupControl3.Appearance.Options.UseBackColor = True
        Me.GroupControl3.Controls.Add(Me.DmsTextBox22)
        Me.GroupControl3.Controls.Add(Me.DmsLabel5)
        Me.GroupControl3.Controls.Add(Me.DmsTextBox21)
        Me.GroupControl3.Controls.Add(Me.DmsLabel4)
        Me.GroupControl3.Location = New System.Drawing.Point(15, 129)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupControl3.Size = New System.Drawing.Size(319, 171)
        Me.GroupControl3.TabIndex = 6
        Me.GroupControl3.Text = "FCA Compliance System Login"
        '
        'DmsTextBox22
        '
        Me.DmsTextBox22.AIPrompt = ""
        Me.DmsTextBox22.Amc = 66
        Me.DmsTextBox22.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox22.Appearance.Options.UseFont = True
        Me.DmsTextBox22.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox22.DmsDataControl = Nothing
        Me.DmsTextBox22.HintText = ""
        Me.DmsTextBox22.IsModified = False
        Me.DmsTextBox22.IsSage = False
        Me.DmsTextBox22.Location = New System.Drawing.Point(112, 101)
        Me.DmsTextBox22.MultiLine = False
        Me.DmsTextBox22.MultiLineSeperator = "ü"
        Me.DmsTextBox22.Name = "DmsTextBox22"
        Me.DmsTextBox22.Password = False
        Me.DmsTextBox22.ReadOnly = False
        Me.DmsTextBox22.RecordName = "Staff"
        Me.DmsTextBox22.SelectionStart = 0
        Me.DmsTextBox22.Size = New System.Drawing.Size(199, 24)
        Me.DmsTextBox22.Svmc = 0
        Me.DmsTextBox22.TabIndex = 8
        Me.DmsTextBox22.Type = DorleVo.DmsTextBox.DataType.[String]
        Me.DmsTextBox22.Vmc = 2
        Me.DmsTextBox22.WordWrap = False
        '
        'DmsLabel5
        '
        Me.DmsLabel5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel5.ImageAlign = Nothing
        Me.DmsLabel5.Location = New System.Drawing.Point(15, 101)
        Me.DmsLabel5.Name = "DmsLabel5"
        Me.DmsLabel5.Size = New System.Drawing.Size(91, 13)
        Me.DmsLabel5.TabIndex = 7
        Me.DmsLabel5.Text = "Password (if Reqd)"
        Me.DmsLabel5.TextAlign = Nothing
        '
        'DmsTextBox21
        '
        Me.DmsTextBox21.AIPrompt = ""
        Me.DmsTextBox21.Amc = 66
        Me.DmsTextBox21.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox21.Appearance.Options.UseFont = True
        Me.DmsTextBox21.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox21.DmsDataControl = Nothing
        Me.DmsTextBox21.HintText = ""
        Me.DmsTextBox21.IsModified = False
        Me.DmsTextBox21.IsSage = False
        Me.DmsTextBox21.Location = New System.Drawing.Point(112, 37)
        Me.DmsTextBox21.MultiLine = False
        Me.DmsTextBox21.MultiLineSeperator = "ü"
        Me.DmsTextBox21.Name = "DmsTextBox21"
        Me.DmsTextBox21.Password = False
        Me.DmsTextBox21.ReadOnly = False
        Me.DmsTextBox21.RecordName = "Staff"
        Me.DmsTextBox21.SelectionStart = 0
        Me.DmsTextBox21.Size = New System.Drawing.Size(199, 24)
        Me.DmsTextBox21.Svmc = 0
        Me.DmsTextBox21.TabIndex = 6
        Me.DmsTextBox21.Type = DorleVo.DmsTextBox.DataType.[String]
        Me.DmsTextBox21.Vmc = 1
        Me.DmsTextBox21.WordWrap = False
        '
        'DmsLabel4
        '
        Me.DmsLabel4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel4.ImageAlign = Nothing
        Me.DmsLabel4.Location = New System.Drawing.Point(15, 37)
        Me.DmsLabel4.Name = "DmsLabel4"
        Me.DmsLabel4.Size = New System.Drawing.Size(57, 13)
        Me.DmsLabel4.TabIndex = 5
        Me.DmsLabel4.Text = "User / Login"
        Me.DmsLabel4.TextAlign = Nothing
        '
        'DmsTextBox20
        '
        Me.DmsTextBox20.AIPrompt = ""
        Me.DmsTextBox20.Amc = 64
        Me.DmsTextBox20.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox20.Appearance.Options.UseFont = True
        Me.DmsTextBox20.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox20.DmsDataControl = Nothing
        Me.DmsTextBox20.HintText = ""
        Me.DmsTextBox20.IsModified = False
        Me.DmsTextBox20.IsSage = False
        Me.DmsTextBox20.Location = New System.Drawing.Point(89, 72)
        Me.DmsTextBox20.MultiLine = False
        Me.DmsTextBox20.MultiLineSeperator = "ü"
        Me.DmsTextBox20.Name = "DmsTextBox20"
        Me.DmsTextBox20.Password = False
        Me.DmsTextBox20.ReadOnly = False
        Me.DmsTextBox20.RecordName = "Staff"
        Me.DmsTextBox20.SelectionStart = 0
        Me.DmsTextBox20.Size = New System.Drawing.Size(72, 24)
        Me.DmsTextBox20.Svmc = 0
        Me.DmsTextBox20.TabIndex = 5
        Me.DmsTextBox20.Type = DorleVo.DmsTextBox.DataType.[Time]
        Me.DmsTextBox20.Vmc = 2
        Me.DmsTextBox20.WordWrap = False
        '
        'DmsTextBox19
        '
        Me.DmsTextBox19.AIPrompt = ""
        Me.DmsTextBox19.Amc = 64
        Me.DmsTextBox19.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox19.Appearance.Options.UseFont = True
        Me.DmsTextBox19.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox19.DmsDataControl = Nothing
        Me.DmsTextBox19.HintText = ""
        Me.DmsTextBox19.IsModified = False
        Me.DmsTextBox19.IsSage = False
        Me.DmsTextBox19.Location = New System.Drawing.Point(89, 42)
        Me.DmsTextBox19.MultiLine = False
        Me.DmsTextBox19.MultiLineSeperator = "ü"
        Me.DmsTextBox19.Name = "DmsTextBox19"
        Me.DmsTextBox19.Password = False
        Me.DmsTextBox19.ReadOnly = False
        Me.DmsTextBox19.RecordName = "Staff"
        Me.DmsTextBox19.SelectionStart = 0
        Me.DmsTextBox19.Size = New System.Drawing.Size(73, 24)
        Me.DmsTextBox19.Svmc = 0
        Me.DmsTextBox19.TabIndex = 4
        Me.DmsTextBox19.Type = DorleVo.DmsTextBox.DataType.[Time]
        Me.DmsTextBox19.Vmc = 1
        Me.DmsTextBox19.WordWrap = False
        '
        'DmsLabel3
        '
        Me.DmsLabel3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel3.ImageAlign = Nothing
        Me.DmsLabel3.Location = New System.Drawing.Point(15, 75)
        Me.DmsLabel3.Name = "DmsLabel3"
        Me.DmsLabel3.Size = New System.Drawing.Size(43, 13)
        Me.DmsLabel3.TabIndex = 3
        Me.DmsLabel3.Text = "End Time"
        Me.DmsLabel3.TextAlign = Nothing
        '
        'DmsLabel2
        '
        Me.DmsLabel2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel2.ImageAlign = Nothing
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
    End Sub

End Class
