Partial Class frmAftersalesContactMangagement
    Inherits TalvoTia.frmDmsBase




	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAftersalesContactMangagement))
		Dim lviE As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Emails", 0)
		Dim lviS As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("SMS", 1)
		Dim lviL As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Letters", 2)
		Dim lviT As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Telephone", 3)
		Dim lviA As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Agency", 4)
		Dim DmsData1 As DorleVo.clsDmsData = New DorleVo.clsDmsData
		Dim DmsData2 As DorleVo.clsDmsData = New DorleVo.clsDmsData
		Dim DmsData3 As DorleVo.clsDmsData = New DorleVo.clsDmsData
		Dim DmsData5 As DorleVo.clsDmsData = New DorleVo.clsDmsData
		Dim DmsData6 As DorleVo.clsDmsData = New DorleVo.clsDmsData
		Dim DmsData7 As DorleVo.clsDmsData = New DorleVo.clsDmsData
		Dim DmsData8 As DorleVo.clsDmsData = New DorleVo.clsDmsData
		Me.ColumnHeader25 = New System.Windows.Forms.ColumnHeader
		Me.ColumnHeader26 = New System.Windows.Forms.ColumnHeader
		Me.ColumnHeader27 = New System.Windows.Forms.ColumnHeader
		Me.ColumnHeader28 = New System.Windows.Forms.ColumnHeader
		Me.ColumnHeader29 = New System.Windows.Forms.ColumnHeader
		Me.ColumnHeader30 = New System.Windows.Forms.ColumnHeader
		Me.ColumnHeader31 = New System.Windows.Forms.ColumnHeader
		Me.ColumnHeader32 = New System.Windows.Forms.ColumnHeader
		Me.lvwContactMethods = New System.Windows.Forms.ListView
		Me.ilMenu = New System.Windows.Forms.ImageList(Me.components)
		Me.dmsTblData = New DorleVo.DmsTable
		Me.ctxMenuItems = New System.Windows.Forms.ContextMenu
		Me.MenuItem3 = New System.Windows.Forms.MenuItem
		Me.MenuItem1 = New System.Windows.Forms.MenuItem
		Me.MenuItem2 = New System.Windows.Forms.MenuItem
		Me.MenuItem4 = New System.Windows.Forms.MenuItem
		Me.MenuItem5 = New System.Windows.Forms.MenuItem
		Me.dmsBtnProcess = New DorleVo.DmsButton
		Me.dmsChkAll = New DorleVo.DmsCheckBox
		Me.dmsBtnAdvance = New DorleVo.DmsButton
		Me.dmsBtnConfig = New DorleVo.DmsButton
		Me.dmsBtnReverse = New DorleVo.DmsButton
		Me.dmsBtnDelete = New DorleVo.DmsButton
		Me.Label1 = New System.Windows.Forms.Label
		Me.DmsReport1 = New DorleVo.DmsReport
		Me.DmsButton4 = New DorleVo.DmsButton
		Me.tabCtlMain = New DorleVo.NavTabControl
		Me.tpgMethods = New DevExpress.XtraTab.XtraTabPage
		Me.GroupBox3 = New System.Windows.Forms.GroupBox
		Me.btnCheckSettings = New DorleVo.DmsButton
		Me.pnlMethods = New System.Windows.Forms.Panel
		Me.pnlMethodInner = New System.Windows.Forms.Panel
		Me.lblMethod = New System.Windows.Forms.Label
		Me.btnBlackList = New DorleVo.DmsButton
		Me.chkCtm = New System.Windows.Forms.CheckBox
		Me.GroupBox2 = New System.Windows.Forms.GroupBox
		Me.btnfollow = New DorleVo.DmsButton
		Me.btnMimetoItemDelete = New DorleVo.DmsButton
		Me.btnMimetoItemAdvance = New DorleVo.DmsButton
		Me.lblSelected = New System.Windows.Forms.Label
		Me.btnMimetoDetails = New DorleVo.DmsButton
		Me.btnServiceHist = New DorleVo.DmsButton
		Me.btnViewCust = New DorleVo.DmsButton
		Me.pnlMainList = New System.Windows.Forms.Panel
		Me.tpgDetailed = New DevExpress.XtraTab.XtraTabPage
		Me.lblDetailsMethod = New System.Windows.Forms.Label
		Me.DmsTextBox2 = New DorleVo.DmsTextBox
		Me.Label10 = New System.Windows.Forms.Label
		Me.DmsButton5 = New DorleVo.DmsButton
		Me.DmsModel1 = New DorleVo.DmsModel
		Me.Label9 = New System.Windows.Forms.Label
		Me.DmsTextBox1 = New DorleVo.DmsTextBox
		Me.Label8 = New System.Windows.Forms.Label
		Me.dmsTbWorkTel = New DorleVo.DmsTextBox
		Me.dmsTbMobTel = New DorleVo.DmsTextBox
		Me.dmsTbHomeTel = New DorleVo.DmsTextBox
		Me.dmsTbEmailAdd = New DorleVo.DmsTextBox
		Me.dmsTbPostalAdd = New DorleVo.DmsTextBox
		Me.Label7 = New System.Windows.Forms.Label
		Me.Label6 = New System.Windows.Forms.Label
		Me.Label5 = New System.Windows.Forms.Label
		Me.Label4 = New System.Windows.Forms.Label
		Me.Label3 = New System.Windows.Forms.Label
		Me.lvwDetailCustomers = New System.Windows.Forms.ListView
		Me.ilDets = New System.Windows.Forms.ImageList(Me.components)
		Me.dmsTblHist = New DorleVo.DmsTable
		Me.tpgWF = New DevExpress.XtraTab.XtraTabPage
		Me.Label2 = New System.Windows.Forms.Label
		Me.dmsCboWFView = New DorleVo.DmsComboBox
		Me.TabPage1 = New DevExpress.XtraTab.XtraTabPage
		Me.pnlSessionLog = New System.Windows.Forms.Panel
		Me.txtSessionLog = New System.Windows.Forms.TextBox
		Me.TabPage2 = New DevExpress.XtraTab.XtraTabPage
		Me.TabControl1 = New DorleVo.NavTabControl
		Me.TabPage3 = New DevExpress.XtraTab.XtraTabPage
		Me.Panel2 = New System.Windows.Forms.Panel
		Me.DmsButton6 = New DorleVo.DmsButton
		Me.dmsTblOV = New DorleVo.DmsTable
		Me.DmsButton3 = New DorleVo.DmsButton
		Me.pnlSummaryReport = New System.Windows.Forms.Panel
		Me.DmsButton7 = New DorleVo.DmsButton
		Me.Label15 = New System.Windows.Forms.Label
		Me.Label14 = New System.Windows.Forms.Label
		Me.Label11 = New System.Windows.Forms.Label
		Me.dmsRepSummary = New DorleVo.DmsReport
		Me.DmsButton2 = New DorleVo.DmsButton
		Me.Label12 = New System.Windows.Forms.Label
		Me.Label13 = New System.Windows.Forms.Label
		Me.dmsTxtDateTo = New DorleVo.DmsTextBox
		Me.dmsTxtDateFrom = New DorleVo.DmsTextBox
		Me.pnlDets = New System.Windows.Forms.Panel
		Me.DmsReport2 = New DorleVo.DmsReport
		Me.TabPage4 = New DevExpress.XtraTab.XtraTabPage
		Me.DmsTelephoneRefresh = New DorleVo.DmsButton
		Me.DmsTextBox4 = New DorleVo.DmsTextBox
		Me.DmsTextBox3 = New DorleVo.DmsTextBox
		Me.DmsReport3 = New DorleVo.DmsReport
		Me.Label17 = New System.Windows.Forms.Label
		Me.Label16 = New System.Windows.Forms.Label
		Me.TabPage5 = New DevExpress.XtraTab.XtraTabPage
		Me.lblCxInfo = New System.Windows.Forms.Label
		Me.chkNoDate = New System.Windows.Forms.CheckBox
		Me.GroupBox1 = New System.Windows.Forms.GroupBox
		Me.chkMimetoSelectedDate = New System.Windows.Forms.CheckBox
		Me.Label18 = New System.Windows.Forms.Label
		Me.dmsTxtComplexTo = New DorleVo.DmsTextBox
		Me.Label19 = New System.Windows.Forms.Label
		Me.dmstxtComplexFrom = New DorleVo.DmsTextBox
		Me.Panel1 = New System.Windows.Forms.Panel
		Me.lblCxJobSts = New System.Windows.Forms.Label
		Me.Label31 = New System.Windows.Forms.Label
		Me.lblCxApptDate = New System.Windows.Forms.Label
		Me.Label29 = New System.Windows.Forms.Label
		Me.lblCxBookDate = New System.Windows.Forms.Label
		Me.Label27 = New System.Windows.Forms.Label
		Me.lblCxBookRef = New System.Windows.Forms.Label
		Me.Label25 = New System.Windows.Forms.Label
		Me.Label24 = New System.Windows.Forms.Label
		Me.Label20 = New System.Windows.Forms.Label
		Me.lblCxNextMeth = New System.Windows.Forms.Label
		Me.lblCxNextMethValue = New System.Windows.Forms.Label
		Me.lblCxNextDate = New System.Windows.Forms.Label
		Me.Label22 = New System.Windows.Forms.Label
		Me.lblCxMimetoStart = New System.Windows.Forms.Label
		Me.tblCxHist = New DorleVo.DmsTable
		Me.Label23 = New System.Windows.Forms.Label
		Me.Label21 = New System.Windows.Forms.Label
		Me.DmsButton1 = New DorleVo.DmsButton
		Me.dmsrepComplex = New DorleVo.DmsReport
		Me.chkAllBranches = New System.Windows.Forms.CheckBox
		Me.TabPage6 = New DevExpress.XtraTab.XtraTabPage
		Me.DmsButtonExport = New DorleVo.DmsButton
		Me.DmsCheckAll = New DorleVo.DmsCheckBox
		Me.DmsReport = New DorleVo.DmsButton
		Me.DmsReportBookings = New DorleVo.DmsReport
		Me.FleetTab = New DevExpress.XtraTab.XtraTabPage
		Me.TabPane1 = New DevExpress.XtraBars.Navigation.TabPane
		Me.TabMain = New DevExpress.XtraBars.Navigation.TabNavigationPage
		Me.addnote = New DorleVo.DmsButton
		Me.jobhistory = New DorleVo.DmsButton
		Me.CRJob = New DorleVo.DmsButton
		Me.FleetReport = New DorleVo.DmsReport
		Me.FLdel = New DorleVo.DmsButton
		Me.TabReport = New DevExpress.XtraBars.Navigation.TabNavigationPage
		Me.dmsBtnQuickTools = New DorleVo.DmsButton
		Me.dmsBtnPolk = New DorleVo.DmsButton
		CType(Me.dmsChkAll.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.tabCtlMain, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.tabCtlMain.SuspendLayout()
		Me.tpgMethods.SuspendLayout()
		Me.GroupBox3.SuspendLayout()
		Me.pnlMethods.SuspendLayout()
		Me.pnlMethodInner.SuspendLayout()
		Me.GroupBox2.SuspendLayout()
		Me.pnlMainList.SuspendLayout()
		Me.tpgDetailed.SuspendLayout()
		Me.tpgWF.SuspendLayout()
		Me.TabPage1.SuspendLayout()
		Me.pnlSessionLog.SuspendLayout()
		Me.TabPage2.SuspendLayout()
		CType(Me.TabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.TabControl1.SuspendLayout()
		Me.TabPage3.SuspendLayout()
		Me.Panel2.SuspendLayout()
		Me.pnlSummaryReport.SuspendLayout()
		Me.pnlDets.SuspendLayout()
		Me.TabPage4.SuspendLayout()
		Me.TabPage5.SuspendLayout()
		Me.GroupBox1.SuspendLayout()
		Me.Panel1.SuspendLayout()
		Me.TabPage6.SuspendLayout()
		CType(Me.DmsCheckAll.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.FleetTab.SuspendLayout()
		CType(Me.TabPane1, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.TabPane1.SuspendLayout()
		Me.TabMain.SuspendLayout()
		Me.SuspendLayout()
		'
		'StatusBar1
		'
		Me.StatusBar1.Location = New System.Drawing.Point(24, 717)
		Me.StatusBar1.Size = New System.Drawing.Size(1008, 24)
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
		'ColumnHeader25
		'
		Me.ColumnHeader25.Text = "VRM"
		Me.ColumnHeader25.Width = 53
		'
		'ColumnHeader26
		'
		Me.ColumnHeader26.Text = "Reg Date"
		Me.ColumnHeader26.Width = 70
		'
		'ColumnHeader27
		'
		Me.ColumnHeader27.Text = "Make"
		Me.ColumnHeader27.Width = 94
		'
		'ColumnHeader28
		'
		Me.ColumnHeader28.Text = "Model"
		Me.ColumnHeader28.Width = 111
		'
		'ColumnHeader29
		'
		Me.ColumnHeader29.Text = "Customer"
		Me.ColumnHeader29.Width = 121
		'
		'ColumnHeader30
		'
		Me.ColumnHeader30.Text = "Last Invoice Date"
		Me.ColumnHeader30.Width = 100
		'
		'ColumnHeader31
		'
		Me.ColumnHeader31.Text = "Job Type"
		Me.ColumnHeader31.Width = 64
		'
		'ColumnHeader32
		'
		Me.ColumnHeader32.Text = "Address"
		Me.ColumnHeader32.Width = 331
		'
		'lvwContactMethods
		'
		Me.lvwContactMethods.Anchor = ((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
		            Or System.Windows.Forms.AnchorStyles.Right)
		Me.lvwContactMethods.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.lvwContactMethods.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lvwContactMethods.FullRowSelect = True
		lviE.Checked = True
		lviE.StateImageIndex = 3
		lviE.Tag = "E"
		lviS.Checked = True
		lviS.StateImageIndex = 1
		lviS.Tag = "S"
		lviL.Checked = True
		lviL.StateImageIndex = 2
		lviL.Tag = "L"
		lviT.Checked = True
		lviT.StateImageIndex = 3
		lviT.Tag = "T"
		lviA.Tag = "A"
		Me.lvwContactMethods.Items.AddRange(New System.Windows.Forms.ListViewItem() {lviE, lviS, lviL, lviT, lviA})
		Me.lvwContactMethods.LargeImageList = Me.ilMenu
		Me.lvwContactMethods.Location = New System.Drawing.Point(8, 14)
		Me.lvwContactMethods.MultiSelect = False
		Me.lvwContactMethods.Name = "lvwContactMethods"
		Me.lvwContactMethods.Size = New System.Drawing.Size(464, 80)
		Me.lvwContactMethods.TabIndex = 0
		Me.lvwContactMethods.UseCompatibleStateImageBehavior = False
		'
		'ilMenu
		'
		Me.ilMenu.ImageStream = CType(resources.GetObject("ilMenu.ImageStream"), System.Windows.Forms.ImageListStreamer)
		Me.ilMenu.TransparentColor = System.Drawing.Color.Transparent
		Me.ilMenu.Images.SetKeyName(0, "")
		Me.ilMenu.Images.SetKeyName(1, "")
		Me.ilMenu.Images.SetKeyName(2, "")
		Me.ilMenu.Images.SetKeyName(3, "")
		Me.ilMenu.Images.SetKeyName(4, "")
		Me.ilMenu.Images.SetKeyName(5, "")
		'
		'dmsTblData
		'
		Me.dmsTblData.AllowManualSort = True
		Me.dmsTblData.AllowMultiSelect = False
		Me.dmsTblData.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
		            Or System.Windows.Forms.AnchorStyles.Left) _
		            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.dmsTblData.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.dmsTblData.Appearance.Options.UseFont = True
		Me.dmsTblData.Backcolor = System.Drawing.Color.Empty
		Me.dmsTblData.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.dmsTblData.Checked = True
		Me.dmsTblData.Cols = 15
		Me.dmsTblData.ColumnAutoSize = True
		Me.dmsTblData.ContextMenu = Me.ctxMenuItems
		Me.dmsTblData.DmsDataControl = Nothing
		Me.dmsTblData.Location = New System.Drawing.Point(2, 3)
		Me.dmsTblData.Name = "dmsTblData"
		Me.dmsTblData.NoRefresh = False
		Me.dmsTblData.Size = New System.Drawing.Size(966, 411)
		Me.dmsTblData.TabIndex = 1
		Me.dmsTblData.TableStyle = DorleVo.DmsTable.Style.ReadWrite
		'
		'ctxMenuItems
		'
		Me.ctxMenuItems.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem3, Me.MenuItem1, Me.MenuItem2})
		'
		'MenuItem3
		'
		Me.MenuItem3.Index = 0
		Me.MenuItem3.Shortcut = System.Windows.Forms.Shortcut.CtrlV
		Me.MenuItem3.Text = "View/Upadte Customer"
		'
		'MenuItem1
		'
		Me.MenuItem1.Index = 1
		Me.MenuItem1.Shortcut = System.Windows.Forms.Shortcut.CtrlS
		Me.MenuItem1.Text = "Service History"
		'
		'MenuItem2
		'
		Me.MenuItem2.Index = 2
		Me.MenuItem2.Shortcut = System.Windows.Forms.Shortcut.CtrlA
		Me.MenuItem2.Text = "MIMETO Details"
		'
		'MenuItem4
		'
		Me.MenuItem4.Index = -1
		Me.MenuItem4.Text = "Advance Item"
		'
		'MenuItem5
		'
		Me.MenuItem5.Index = -1
		Me.MenuItem5.Text = "Delete Item"
		'
		'dmsBtnProcess
		'
		Me.dmsBtnProcess.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.dmsBtnProcess.Appearance.Options.UseFont = True
		Me.dmsBtnProcess.DefaultButton = False
		Me.dmsBtnProcess.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.dmsBtnProcess.Location = New System.Drawing.Point(496, 102)
		Me.dmsBtnProcess.Name = "dmsBtnProcess"
		Me.dmsBtnProcess.Size = New System.Drawing.Size(120, 24)
		Me.dmsBtnProcess.TabIndex = 4
		Me.dmsBtnProcess.Text = "Send Emails"
		Me.dmsBtnProcess.UseVisualStyleBackColor = False
		'
		'dmsChkAll
		'
		Me.dmsChkAll.Amc = 0
		Me.dmsChkAll.CheckAlign = DevExpress.Utils.HorzAlignment.Near
		Me.dmsChkAll.DmsDataControl = Nothing
		Me.dmsChkAll.enabled = True
		Me.dmsChkAll.FlatStyle = "Flat"
		Me.dmsChkAll.Location = New System.Drawing.Point(504, 32)
		Me.dmsChkAll.Name = "dmsChkAll"
		Me.dmsChkAll.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.dmsChkAll.Properties.Appearance.ForeColor = System.Drawing.Color.DarkBlue
		Me.dmsChkAll.Properties.Appearance.Options.UseFont = True
		Me.dmsChkAll.Properties.Appearance.Options.UseForeColor = True
		Me.dmsChkAll.Properties.Caption = "Check All"
		Me.dmsChkAll.RecordName = Nothing
		Me.dmsChkAll.Size = New System.Drawing.Size(112, 20)
		Me.dmsChkAll.Svmc = 0
		Me.dmsChkAll.TabIndex = 2
		Me.dmsChkAll.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
		Me.dmsChkAll.TextImageRelation = Nothing
		Me.dmsChkAll.UseVisualStyleBackColor = False
		Me.dmsChkAll.Vmc = 0
		'
		'dmsBtnAdvance
		'
		Me.dmsBtnAdvance.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
		Me.dmsBtnAdvance.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.dmsBtnAdvance.Appearance.ForeColor = System.Drawing.Color.White
		Me.dmsBtnAdvance.Appearance.Options.UseFont = True
		Me.dmsBtnAdvance.Appearance.Options.UseForeColor = True
		Me.dmsBtnAdvance.DefaultButton = True
		Me.dmsBtnAdvance.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.dmsBtnAdvance.Location = New System.Drawing.Point(120, 586)
		Me.dmsBtnAdvance.Name = "dmsBtnAdvance"
		Me.dmsBtnAdvance.Size = New System.Drawing.Size(88, 24)
		Me.dmsBtnAdvance.TabIndex = 3
		Me.dmsBtnAdvance.Text = "Advance"
		Me.dmsBtnAdvance.UseVisualStyleBackColor = False
		Me.dmsBtnAdvance.Visible = False
		'
		'dmsBtnConfig
		'
		Me.dmsBtnConfig.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
		Me.dmsBtnConfig.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.dmsBtnConfig.Appearance.ForeColor = System.Drawing.Color.White
		Me.dmsBtnConfig.Appearance.Options.UseFont = True
		Me.dmsBtnConfig.Appearance.Options.UseForeColor = True
		Me.dmsBtnConfig.DefaultButton = False
		Me.dmsBtnConfig.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.dmsBtnConfig.Location = New System.Drawing.Point(140, 687)
		Me.dmsBtnConfig.Name = "dmsBtnConfig"
		Me.dmsBtnConfig.Size = New System.Drawing.Size(120, 24)
		Me.dmsBtnConfig.TabIndex = 12
		Me.dmsBtnConfig.Text = "Configuration"
		Me.dmsBtnConfig.UseVisualStyleBackColor = False
		'
		'dmsBtnReverse
		'
		Me.dmsBtnReverse.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
		Me.dmsBtnReverse.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.dmsBtnReverse.Appearance.ForeColor = System.Drawing.Color.White
		Me.dmsBtnReverse.Appearance.Options.UseFont = True
		Me.dmsBtnReverse.Appearance.Options.UseForeColor = True
		Me.dmsBtnReverse.DefaultButton = False
		Me.dmsBtnReverse.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.dmsBtnReverse.Location = New System.Drawing.Point(512, 586)
		Me.dmsBtnReverse.Name = "dmsBtnReverse"
		Me.dmsBtnReverse.Size = New System.Drawing.Size(88, 24)
		Me.dmsBtnReverse.TabIndex = 21
		Me.dmsBtnReverse.Text = "Reverse"
		Me.dmsBtnReverse.UseVisualStyleBackColor = False
		Me.dmsBtnReverse.Visible = False
		'
		'dmsBtnDelete
		'
		Me.dmsBtnDelete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
		Me.dmsBtnDelete.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.dmsBtnDelete.Appearance.ForeColor = System.Drawing.Color.White
		Me.dmsBtnDelete.Appearance.Options.UseFont = True
		Me.dmsBtnDelete.Appearance.Options.UseForeColor = True
		Me.dmsBtnDelete.DefaultButton = False
		Me.dmsBtnDelete.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.dmsBtnDelete.Location = New System.Drawing.Point(216, 586)
		Me.dmsBtnDelete.Name = "dmsBtnDelete"
		Me.dmsBtnDelete.Size = New System.Drawing.Size(88, 24)
		Me.dmsBtnDelete.TabIndex = 20
		Me.dmsBtnDelete.Text = "Delete"
		Me.dmsBtnDelete.UseVisualStyleBackColor = False
		Me.dmsBtnDelete.Visible = False
		'
		'Label1
		'
		Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
		Me.Label1.ForeColor = System.Drawing.Color.DarkBlue
		Me.Label1.Location = New System.Drawing.Point(16, 586)
		Me.Label1.Name = "Label1"
		Me.Label1.Size = New System.Drawing.Size(84, 16)
		Me.Label1.TabIndex = 19
		Me.Label1.Text = "Selected Items:"
		Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.Label1.Visible = False
		'
		'DmsReport1
		'
		Me.DmsReport1.AllowColumnMove = False
		Me.DmsReport1.AllowSort = True
		Me.DmsReport1.AllowUpdate = False
		Me.DmsReport1.AllowUpdateOnBlur = False
		Me.DmsReport1.AlternatingRows = True
		Me.DmsReport1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
		            Or System.Windows.Forms.AnchorStyles.Left) _
		            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.DmsReport1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.DmsReport1.Appearance.Options.UseFont = True
		Me.DmsReport1.AutoFilter = True
		Me.DmsReport1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.DmsReport1.CaptionHeight = 17
		Me.DmsReport1.CollapseColor = System.Drawing.Color.Black
		Me.DmsReport1.Cursor = System.Windows.Forms.Cursors.Default
		Me.DmsReport1.DataMember = ""
		Me.DmsReport1.DataSource = Nothing
		Me.DmsReport1.DataView = Nothing
		DmsData1.NoEvents = False
		DmsData1.OperatingSilent = False
		DmsData1.SessionId = ""
		Me.DmsReport1.DmsDataControl = DmsData1
		Me.DmsReport1.ExpandColor = System.Drawing.Color.Black
		Me.DmsReport1.FetchRowStyles = True
		Me.DmsReport1.FilterBar = False
		Me.DmsReport1.GroupBar = False
		Me.DmsReport1.GroupByCaption = "Drag a column header here to group by that column"
		Me.DmsReport1.GroupSummary = DorleVo.DmsReport.GroupFooterMode.Sum
		Me.DmsReport1.Heading = "Aftersales Contact Workflow"
		Me.DmsReport1.Location = New System.Drawing.Point(8, 48)
		Me.DmsReport1.MainViewStyle = DorleVo.DmsReport.ViewStyles.Grid
		Me.DmsReport1.MarqueeStyle = Nothing
		Me.DmsReport1.MultiSelect = False
		Me.DmsReport1.Name = "DmsReport1"
		Me.DmsReport1.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
		Me.DmsReport1.ScrollTrack = False
		Me.DmsReport1.ShowSelectedCell = True
		Me.DmsReport1.Size = New System.Drawing.Size(970, 522)
		Me.DmsReport1.SourceDataView = Nothing
		Me.DmsReport1.TabIndex = 6
		Me.DmsReport1.ToolTipController = Nothing
		Me.DmsReport1.WrapCellPointer = True
		'
		'DmsButton4
		'
		Me.DmsButton4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
		Me.DmsButton4.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.DmsButton4.Appearance.ForeColor = System.Drawing.Color.White
		Me.DmsButton4.Appearance.Options.UseFont = True
		Me.DmsButton4.Appearance.Options.UseForeColor = True
		Me.DmsButton4.DefaultButton = False
		Me.DmsButton4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.DmsButton4.Location = New System.Drawing.Point(392, 687)
		Me.DmsButton4.Name = "DmsButton4"
		Me.DmsButton4.Size = New System.Drawing.Size(120, 24)
		Me.DmsButton4.TabIndex = 18
		Me.DmsButton4.Text = "Close"
		Me.DmsButton4.UseVisualStyleBackColor = False
		'
		'tabCtlMain
		'
		Me.tabCtlMain.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
		            Or System.Windows.Forms.AnchorStyles.Left) _
		            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.tabCtlMain.Location = New System.Drawing.Point(8, 8)
		Me.tabCtlMain.Name = "tabCtlMain"
		Me.tabCtlMain.SelectedTabPage = Me.tpgMethods
		Me.tabCtlMain.Size = New System.Drawing.Size(992, 660)
		Me.tabCtlMain.TabIndex = 19
		Me.tabCtlMain.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tpgMethods, Me.tpgDetailed, Me.tpgWF, Me.TabPage1, Me.TabPage2, Me.FleetTab})
		Me.tabCtlMain.Visible = False
		'
		'tpgMethods
		'
		Me.tpgMethods.Controls.Add(Me.GroupBox3)
		Me.tpgMethods.Controls.Add(Me.GroupBox2)
		Me.tpgMethods.Controls.Add(Me.pnlMainList)
		Me.tpgMethods.Name = "tpgMethods"
		Me.tpgMethods.Size = New System.Drawing.Size(986, 632)
		Me.tpgMethods.Text = "Contact Methods"
		'
		'GroupBox3
		'
		Me.GroupBox3.Controls.Add(Me.btnCheckSettings)
		Me.GroupBox3.Controls.Add(Me.pnlMethods)
		Me.GroupBox3.Controls.Add(Me.lblMethod)
		Me.GroupBox3.Controls.Add(Me.dmsBtnProcess)
		Me.GroupBox3.Controls.Add(Me.btnBlackList)
		Me.GroupBox3.Controls.Add(Me.dmsChkAll)
		Me.GroupBox3.Controls.Add(Me.chkCtm)
		Me.GroupBox3.Location = New System.Drawing.Point(8, 16)
		Me.GroupBox3.Name = "GroupBox3"
		Me.GroupBox3.Size = New System.Drawing.Size(632, 181)
		Me.GroupBox3.TabIndex = 24
		Me.GroupBox3.TabStop = False
		Me.GroupBox3.Text = "Method Selection"
		'
		'btnCheckSettings
		'
		Me.btnCheckSettings.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.btnCheckSettings.Appearance.Options.UseFont = True
		Me.btnCheckSettings.DefaultButton = False
		Me.btnCheckSettings.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.btnCheckSettings.Location = New System.Drawing.Point(496, 72)
		Me.btnCheckSettings.Name = "btnCheckSettings"
		Me.btnCheckSettings.Size = New System.Drawing.Size(120, 24)
		Me.btnCheckSettings.TabIndex = 24
		Me.btnCheckSettings.Text = "Check Settings"
		Me.btnCheckSettings.UseVisualStyleBackColor = False
		'
		'pnlMethods
		'
		Me.pnlMethods.BackColor = System.Drawing.Color.DarkBlue
		Me.pnlMethods.Controls.Add(Me.pnlMethodInner)
		Me.pnlMethods.Location = New System.Drawing.Point(8, 24)
		Me.pnlMethods.Name = "pnlMethods"
		Me.pnlMethods.Size = New System.Drawing.Size(480, 96)
		Me.pnlMethods.TabIndex = 20
		'
		'pnlMethodInner
		'
		Me.pnlMethodInner.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
		            Or System.Windows.Forms.AnchorStyles.Left) _
		            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.pnlMethodInner.BackColor = System.Drawing.Color.White
		Me.pnlMethodInner.Controls.Add(Me.lvwContactMethods)
		Me.pnlMethodInner.Location = New System.Drawing.Point(2, 2)
		Me.pnlMethodInner.Name = "pnlMethodInner"
		Me.pnlMethodInner.Size = New System.Drawing.Size(476, 92)
		Me.pnlMethodInner.TabIndex = 1
		'
		'lblMethod
		'
		Me.lblMethod.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblMethod.ForeColor = System.Drawing.Color.DarkBlue
		Me.lblMethod.Location = New System.Drawing.Point(8, 120)
		Me.lblMethod.Name = "lblMethod"
		Me.lblMethod.Size = New System.Drawing.Size(280, 24)
		Me.lblMethod.TabIndex = 19
		Me.lblMethod.Text = "Showing all contacts for Email"
		Me.lblMethod.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'btnBlackList
		'
		Me.btnBlackList.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.btnBlackList.Appearance.Options.UseFont = True
		Me.btnBlackList.DefaultButton = False
		Me.btnBlackList.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.btnBlackList.Location = New System.Drawing.Point(496, 134)
		Me.btnBlackList.Name = "btnBlackList"
		Me.btnBlackList.Size = New System.Drawing.Size(120, 24)
		Me.btnBlackList.TabIndex = 22
		Me.btnBlackList.Text = "Exception List"
		Me.btnBlackList.UseVisualStyleBackColor = False
		'
		'chkCtm
		'
		Me.chkCtm.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
		Me.chkCtm.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.chkCtm.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkCtm.ForeColor = System.Drawing.Color.Blue
		Me.chkCtm.Location = New System.Drawing.Point(315, 134)
		Me.chkCtm.Name = "chkCtm"
		Me.chkCtm.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.chkCtm.Size = New System.Drawing.Size(167, 24)
		Me.chkCtm.TabIndex = 23
		Me.chkCtm.Text = "Do NOT use Click-2-Mail"
		Me.chkCtm.Visible = False
		'
		'GroupBox2
		'
		Me.GroupBox2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
		            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.GroupBox2.Controls.Add(Me.btnfollow)
		Me.GroupBox2.Controls.Add(Me.btnMimetoItemDelete)
		Me.GroupBox2.Controls.Add(Me.btnMimetoItemAdvance)
		Me.GroupBox2.Controls.Add(Me.lblSelected)
		Me.GroupBox2.Controls.Add(Me.btnMimetoDetails)
		Me.GroupBox2.Controls.Add(Me.btnServiceHist)
		Me.GroupBox2.Controls.Add(Me.btnViewCust)
		Me.GroupBox2.Location = New System.Drawing.Point(648, 16)
		Me.GroupBox2.Name = "GroupBox2"
		Me.GroupBox2.Size = New System.Drawing.Size(330, 181)
		Me.GroupBox2.TabIndex = 23
		Me.GroupBox2.TabStop = False
		Me.GroupBox2.Text = "Selected Item"
		'
		'btnfollow
		'
		Me.btnfollow.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.btnfollow.Appearance.Options.UseFont = True
		Me.btnfollow.DefaultButton = False
		Me.btnfollow.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.btnfollow.Location = New System.Drawing.Point(216, 112)
		Me.btnfollow.Name = "btnfollow"
		Me.btnfollow.Size = New System.Drawing.Size(96, 24)
		Me.btnfollow.TabIndex = 23
		Me.btnfollow.Text = "Follow Up Dates"
		Me.btnfollow.UseVisualStyleBackColor = False
		'
		'btnMimetoItemDelete
		'
		Me.btnMimetoItemDelete.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.btnMimetoItemDelete.Appearance.Options.UseFont = True
		Me.btnMimetoItemDelete.DefaultButton = False
		Me.btnMimetoItemDelete.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.btnMimetoItemDelete.Location = New System.Drawing.Point(216, 140)
		Me.btnMimetoItemDelete.Name = "btnMimetoItemDelete"
		Me.btnMimetoItemDelete.Size = New System.Drawing.Size(96, 24)
		Me.btnMimetoItemDelete.TabIndex = 22
		Me.btnMimetoItemDelete.Text = "Delete"
		Me.btnMimetoItemDelete.UseVisualStyleBackColor = False
		'
		'btnMimetoItemAdvance
		'
		Me.btnMimetoItemAdvance.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.btnMimetoItemAdvance.Appearance.Options.UseFont = True
		Me.btnMimetoItemAdvance.DefaultButton = False
		Me.btnMimetoItemAdvance.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.btnMimetoItemAdvance.Location = New System.Drawing.Point(112, 140)
		Me.btnMimetoItemAdvance.Name = "btnMimetoItemAdvance"
		Me.btnMimetoItemAdvance.Size = New System.Drawing.Size(96, 24)
		Me.btnMimetoItemAdvance.TabIndex = 21
		Me.btnMimetoItemAdvance.Text = "Advance"
		Me.btnMimetoItemAdvance.UseVisualStyleBackColor = False
		'
		'lblSelected
		'
		Me.lblSelected.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
		            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.lblSelected.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblSelected.ForeColor = System.Drawing.Color.DarkBlue
		Me.lblSelected.Location = New System.Drawing.Point(8, 37)
		Me.lblSelected.Name = "lblSelected"
		Me.lblSelected.Size = New System.Drawing.Size(314, 72)
		Me.lblSelected.TabIndex = 20
		Me.lblSelected.Text = "Mr Sam Sample"
		'
		'btnMimetoDetails
		'
		Me.btnMimetoDetails.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.btnMimetoDetails.Appearance.Options.UseFont = True
		Me.btnMimetoDetails.DefaultButton = False
		Me.btnMimetoDetails.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.btnMimetoDetails.Location = New System.Drawing.Point(112, 112)
		Me.btnMimetoDetails.Name = "btnMimetoDetails"
		Me.btnMimetoDetails.Size = New System.Drawing.Size(96, 24)
		Me.btnMimetoDetails.TabIndex = 2
		Me.btnMimetoDetails.Text = "MIMETO Details"
		Me.btnMimetoDetails.UseVisualStyleBackColor = False
		'
		'btnServiceHist
		'
		Me.btnServiceHist.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.btnServiceHist.Appearance.Options.UseFont = True
		Me.btnServiceHist.DefaultButton = False
		Me.btnServiceHist.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.btnServiceHist.Location = New System.Drawing.Point(11, 140)
		Me.btnServiceHist.Name = "btnServiceHist"
		Me.btnServiceHist.Size = New System.Drawing.Size(96, 24)
		Me.btnServiceHist.TabIndex = 1
		Me.btnServiceHist.Text = "Service History"
		Me.btnServiceHist.UseVisualStyleBackColor = False
		'
		'btnViewCust
		'
		Me.btnViewCust.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.btnViewCust.Appearance.Options.UseFont = True
		Me.btnViewCust.DefaultButton = False
		Me.btnViewCust.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.btnViewCust.Location = New System.Drawing.Point(11, 112)
		Me.btnViewCust.Name = "btnViewCust"
		Me.btnViewCust.Size = New System.Drawing.Size(96, 24)
		Me.btnViewCust.TabIndex = 0
		Me.btnViewCust.Text = "Customer"
		Me.btnViewCust.UseVisualStyleBackColor = False
		'
		'pnlMainList
		'
		Me.pnlMainList.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
		            Or System.Windows.Forms.AnchorStyles.Left) _
		            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.pnlMainList.BackColor = System.Drawing.Color.DarkBlue
		Me.pnlMainList.Controls.Add(Me.dmsTblData)
		Me.pnlMainList.Location = New System.Drawing.Point(8, 203)
		Me.pnlMainList.Name = "pnlMainList"
		Me.pnlMainList.Size = New System.Drawing.Size(970, 416)
		Me.pnlMainList.TabIndex = 21
		'
		'tpgDetailed
		'
		Me.tpgDetailed.Controls.Add(Me.lblDetailsMethod)
		Me.tpgDetailed.Controls.Add(Me.DmsTextBox2)
		Me.tpgDetailed.Controls.Add(Me.Label10)
		Me.tpgDetailed.Controls.Add(Me.DmsButton5)
		Me.tpgDetailed.Controls.Add(Me.DmsModel1)
		Me.tpgDetailed.Controls.Add(Me.Label9)
		Me.tpgDetailed.Controls.Add(Me.DmsTextBox1)
		Me.tpgDetailed.Controls.Add(Me.Label8)
		Me.tpgDetailed.Controls.Add(Me.dmsTbWorkTel)
		Me.tpgDetailed.Controls.Add(Me.dmsTbMobTel)
		Me.tpgDetailed.Controls.Add(Me.dmsTbHomeTel)
		Me.tpgDetailed.Controls.Add(Me.dmsTbEmailAdd)
		Me.tpgDetailed.Controls.Add(Me.dmsTbPostalAdd)
		Me.tpgDetailed.Controls.Add(Me.Label7)
		Me.tpgDetailed.Controls.Add(Me.Label6)
		Me.tpgDetailed.Controls.Add(Me.Label5)
		Me.tpgDetailed.Controls.Add(Me.Label4)
		Me.tpgDetailed.Controls.Add(Me.Label3)
		Me.tpgDetailed.Controls.Add(Me.lvwDetailCustomers)
		Me.tpgDetailed.Controls.Add(Me.dmsTblHist)
		Me.tpgDetailed.Name = "tpgDetailed"
		Me.tpgDetailed.Size = New System.Drawing.Size(986, 632)
		Me.tpgDetailed.Text = "Detailed View"
		'
		'lblDetailsMethod
		'
		Me.lblDetailsMethod.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
		            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.lblDetailsMethod.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblDetailsMethod.ForeColor = System.Drawing.Color.DarkBlue
		Me.lblDetailsMethod.Location = New System.Drawing.Point(8, 8)
		Me.lblDetailsMethod.Name = "lblDetailsMethod"
		Me.lblDetailsMethod.Size = New System.Drawing.Size(970, 40)
		Me.lblDetailsMethod.TabIndex = 43
		Me.lblDetailsMethod.Text = "Showing all contacts for Email"
		Me.lblDetailsMethod.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'DmsTextBox2
		'
		Me.DmsTextBox2.Amc = 8
		Me.DmsTextBox2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
		Me.DmsTextBox2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.DmsTextBox2.Appearance.Options.UseFont = True
		Me.DmsTextBox2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
		Me.DmsTextBox2.DmsDataControl = Nothing
		Me.DmsTextBox2.IsModified = False
		Me.DmsTextBox2.IsSage = False
		Me.DmsTextBox2.Location = New System.Drawing.Point(648, 380)
		Me.DmsTextBox2.MultiLine = False
		Me.DmsTextBox2.MultiLineSeperator = "ü"
		Me.DmsTextBox2.Name = "DmsTextBox2"
		Me.DmsTextBox2.Password = False
		Me.DmsTextBox2.RecordName = "detrec"
		Me.DmsTextBox2.SelectionStart = 0
		Me.DmsTextBox2.Size = New System.Drawing.Size(128, 21)
		Me.DmsTextBox2.Svmc = 0
		Me.DmsTextBox2.TabIndex = 42
		Me.DmsTextBox2.Type = DorleVo.DmsTextBox.DataType.Text
		Me.DmsTextBox2.Vmc = 0
		'
		'Label10
		'
		Me.Label10.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
		Me.Label10.ForeColor = System.Drawing.Color.DarkBlue
		Me.Label10.Location = New System.Drawing.Point(576, 380)
		Me.Label10.Name = "Label10"
		Me.Label10.Size = New System.Drawing.Size(88, 16)
		Me.Label10.TabIndex = 41
		Me.Label10.Text = "Mileage"
		Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'DmsButton5
		'
		Me.DmsButton5.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.DmsButton5.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.DmsButton5.Appearance.ForeColor = System.Drawing.Color.White
		Me.DmsButton5.Appearance.Options.UseFont = True
		Me.DmsButton5.Appearance.Options.UseForeColor = True
		Me.DmsButton5.DefaultButton = False
		Me.DmsButton5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.DmsButton5.Location = New System.Drawing.Point(866, 314)
		Me.DmsButton5.Name = "DmsButton5"
		Me.DmsButton5.Size = New System.Drawing.Size(112, 24)
		Me.DmsButton5.TabIndex = 11
		Me.DmsButton5.Text = "Customer History"
		Me.DmsButton5.UseVisualStyleBackColor = False
		'
		'DmsModel1
		'
		Me.DmsModel1.Amc = 7
		Me.DmsModel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
		            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.DmsModel1.BackColor = System.Drawing.Color.Transparent
		Me.DmsModel1.Boat = False
		Me.DmsModel1.Caravan = False
		Me.DmsModel1.DmsDataControl = Nothing
		Me.DmsModel1.Location = New System.Drawing.Point(648, 316)
		Me.DmsModel1.MultiValued = False
		Me.DmsModel1.Name = "DmsModel1"
		Me.DmsModel1.PriceListOnly = False
		Me.DmsModel1.ReadOnly = True
		Me.DmsModel1.RecordName = "detrec"
		Me.DmsModel1.Size = New System.Drawing.Size(290, 24)
		Me.DmsModel1.Svmc = 0
		Me.DmsModel1.TabIndex = 40
		Me.DmsModel1.VehicleType = Nothing
		Me.DmsModel1.ViewOnly = True
		Me.DmsModel1.Vmc = 0
		'
		'Label9
		'
		Me.Label9.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
		Me.Label9.ForeColor = System.Drawing.Color.DarkBlue
		Me.Label9.Location = New System.Drawing.Point(576, 316)
		Me.Label9.Name = "Label9"
		Me.Label9.Size = New System.Drawing.Size(52, 16)
		Me.Label9.TabIndex = 39
		Me.Label9.Text = "Vehicle"
		Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'DmsTextBox1
		'
		Me.DmsTextBox1.Amc = 6
		Me.DmsTextBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
		Me.DmsTextBox1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.DmsTextBox1.Appearance.Options.UseFont = True
		Me.DmsTextBox1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
		Me.DmsTextBox1.DmsDataControl = Nothing
		Me.DmsTextBox1.IsModified = False
		Me.DmsTextBox1.IsSage = False
		Me.DmsTextBox1.Location = New System.Drawing.Point(648, 348)
		Me.DmsTextBox1.MultiLine = False
		Me.DmsTextBox1.MultiLineSeperator = "ü"
		Me.DmsTextBox1.Name = "DmsTextBox1"
		Me.DmsTextBox1.Password = False
		Me.DmsTextBox1.RecordName = "detrec"
		Me.DmsTextBox1.SelectionStart = 0
		Me.DmsTextBox1.Size = New System.Drawing.Size(128, 21)
		Me.DmsTextBox1.Svmc = 0
		Me.DmsTextBox1.TabIndex = 38
		Me.DmsTextBox1.Type = DorleVo.DmsTextBox.DataType.Text
		Me.DmsTextBox1.Vmc = 0
		'
		'Label8
		'
		Me.Label8.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
		Me.Label8.ForeColor = System.Drawing.Color.DarkBlue
		Me.Label8.Location = New System.Drawing.Point(576, 348)
		Me.Label8.Name = "Label8"
		Me.Label8.Size = New System.Drawing.Size(88, 16)
		Me.Label8.TabIndex = 37
		Me.Label8.Text = "Vehicle Reg"
		Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'dmsTbWorkTel
		'
		Me.dmsTbWorkTel.Amc = 5
		Me.dmsTbWorkTel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
		Me.dmsTbWorkTel.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.dmsTbWorkTel.Appearance.Options.UseFont = True
		Me.dmsTbWorkTel.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
		Me.dmsTbWorkTel.DmsDataControl = Nothing
		Me.dmsTbWorkTel.IsModified = False
		Me.dmsTbWorkTel.IsSage = False
		Me.dmsTbWorkTel.Location = New System.Drawing.Point(120, 410)
		Me.dmsTbWorkTel.MultiLine = False
		Me.dmsTbWorkTel.MultiLineSeperator = "ü"
		Me.dmsTbWorkTel.Name = "dmsTbWorkTel"
		Me.dmsTbWorkTel.Password = False
		Me.dmsTbWorkTel.RecordName = "detrec"
		Me.dmsTbWorkTel.SelectionStart = 0
		Me.dmsTbWorkTel.Size = New System.Drawing.Size(224, 21)
		Me.dmsTbWorkTel.Svmc = 0
		Me.dmsTbWorkTel.TabIndex = 36
		Me.dmsTbWorkTel.Type = DorleVo.DmsTextBox.DataType.Text
		Me.dmsTbWorkTel.Vmc = 0
		'
		'dmsTbMobTel
		'
		Me.dmsTbMobTel.Amc = 4
		Me.dmsTbMobTel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
		Me.dmsTbMobTel.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.dmsTbMobTel.Appearance.Options.UseFont = True
		Me.dmsTbMobTel.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
		Me.dmsTbMobTel.DmsDataControl = Nothing
		Me.dmsTbMobTel.IsModified = False
		Me.dmsTbMobTel.IsSage = False
		Me.dmsTbMobTel.Location = New System.Drawing.Point(120, 378)
		Me.dmsTbMobTel.MultiLine = False
		Me.dmsTbMobTel.MultiLineSeperator = "ü"
		Me.dmsTbMobTel.Name = "dmsTbMobTel"
		Me.dmsTbMobTel.Password = False
		Me.dmsTbMobTel.RecordName = "detrec"
		Me.dmsTbMobTel.SelectionStart = 0
		Me.dmsTbMobTel.Size = New System.Drawing.Size(224, 21)
		Me.dmsTbMobTel.Svmc = 0
		Me.dmsTbMobTel.TabIndex = 35
		Me.dmsTbMobTel.Type = DorleVo.DmsTextBox.DataType.Text
		Me.dmsTbMobTel.Vmc = 0
		'
		'dmsTbHomeTel
		'
		Me.dmsTbHomeTel.Amc = 3
		Me.dmsTbHomeTel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
		Me.dmsTbHomeTel.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.dmsTbHomeTel.Appearance.Options.UseFont = True
		Me.dmsTbHomeTel.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
		Me.dmsTbHomeTel.DmsDataControl = Nothing
		Me.dmsTbHomeTel.IsModified = False
		Me.dmsTbHomeTel.IsSage = False
		Me.dmsTbHomeTel.Location = New System.Drawing.Point(120, 346)
		Me.dmsTbHomeTel.MultiLine = False
		Me.dmsTbHomeTel.MultiLineSeperator = "ü"
		Me.dmsTbHomeTel.Name = "dmsTbHomeTel"
		Me.dmsTbHomeTel.Password = False
		Me.dmsTbHomeTel.RecordName = "detrec"
		Me.dmsTbHomeTel.SelectionStart = 0
		Me.dmsTbHomeTel.Size = New System.Drawing.Size(224, 21)
		Me.dmsTbHomeTel.Svmc = 0
		Me.dmsTbHomeTel.TabIndex = 34
		Me.dmsTbHomeTel.Type = DorleVo.DmsTextBox.DataType.Text
		Me.dmsTbHomeTel.Vmc = 0
		'
		'dmsTbEmailAdd
		'
		Me.dmsTbEmailAdd.Amc = 2
		Me.dmsTbEmailAdd.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
		Me.dmsTbEmailAdd.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.dmsTbEmailAdd.Appearance.Options.UseFont = True
		Me.dmsTbEmailAdd.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
		Me.dmsTbEmailAdd.DmsDataControl = Nothing
		Me.dmsTbEmailAdd.IsModified = False
		Me.dmsTbEmailAdd.IsSage = False
		Me.dmsTbEmailAdd.Location = New System.Drawing.Point(120, 314)
		Me.dmsTbEmailAdd.MultiLine = False
		Me.dmsTbEmailAdd.MultiLineSeperator = "ü"
		Me.dmsTbEmailAdd.Name = "dmsTbEmailAdd"
		Me.dmsTbEmailAdd.Password = False
		Me.dmsTbEmailAdd.RecordName = "detrec"
		Me.dmsTbEmailAdd.SelectionStart = 0
		Me.dmsTbEmailAdd.Size = New System.Drawing.Size(224, 21)
		Me.dmsTbEmailAdd.Svmc = 0
		Me.dmsTbEmailAdd.TabIndex = 33
		Me.dmsTbEmailAdd.Type = DorleVo.DmsTextBox.DataType.Text
		Me.dmsTbEmailAdd.Vmc = 0
		'
		'dmsTbPostalAdd
		'
		Me.dmsTbPostalAdd.Amc = 1
		Me.dmsTbPostalAdd.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
		Me.dmsTbPostalAdd.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.dmsTbPostalAdd.Appearance.Options.UseFont = True
		Me.dmsTbPostalAdd.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
		Me.dmsTbPostalAdd.DmsDataControl = Nothing
		Me.dmsTbPostalAdd.IsModified = False
		Me.dmsTbPostalAdd.IsSage = False
		Me.dmsTbPostalAdd.Location = New System.Drawing.Point(352, 332)
		Me.dmsTbPostalAdd.MultiLine = True
		Me.dmsTbPostalAdd.MultiLineSeperator = "ü"
		Me.dmsTbPostalAdd.Name = "dmsTbPostalAdd"
		Me.dmsTbPostalAdd.Password = False
		Me.dmsTbPostalAdd.RecordName = "detrec"
		Me.dmsTbPostalAdd.SelectionStart = 0
		Me.dmsTbPostalAdd.Size = New System.Drawing.Size(216, 104)
		Me.dmsTbPostalAdd.Svmc = 0
		Me.dmsTbPostalAdd.TabIndex = 32
		Me.dmsTbPostalAdd.Type = DorleVo.DmsTextBox.DataType.Text
		Me.dmsTbPostalAdd.Vmc = 0
		'
		'Label7
		'
		Me.Label7.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
		Me.Label7.ForeColor = System.Drawing.Color.DarkBlue
		Me.Label7.Location = New System.Drawing.Point(352, 308)
		Me.Label7.Name = "Label7"
		Me.Label7.Size = New System.Drawing.Size(88, 16)
		Me.Label7.TabIndex = 31
		Me.Label7.Text = "Postal Address"
		Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label6
		'
		Me.Label6.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
		Me.Label6.ForeColor = System.Drawing.Color.DarkBlue
		Me.Label6.Location = New System.Drawing.Point(16, 378)
		Me.Label6.Name = "Label6"
		Me.Label6.Size = New System.Drawing.Size(104, 16)
		Me.Label6.TabIndex = 30
		Me.Label6.Text = "Mobile Telephone"
		Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label5
		'
		Me.Label5.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
		Me.Label5.ForeColor = System.Drawing.Color.DarkBlue
		Me.Label5.Location = New System.Drawing.Point(16, 410)
		Me.Label5.Name = "Label5"
		Me.Label5.Size = New System.Drawing.Size(96, 16)
		Me.Label5.TabIndex = 29
		Me.Label5.Text = "Work Telephone"
		Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label4
		'
		Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
		Me.Label4.ForeColor = System.Drawing.Color.DarkBlue
		Me.Label4.Location = New System.Drawing.Point(16, 346)
		Me.Label4.Name = "Label4"
		Me.Label4.Size = New System.Drawing.Size(104, 16)
		Me.Label4.TabIndex = 28
		Me.Label4.Text = "Home Telephone"
		Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label3
		'
		Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
		Me.Label3.ForeColor = System.Drawing.Color.DarkBlue
		Me.Label3.Location = New System.Drawing.Point(16, 314)
		Me.Label3.Name = "Label3"
		Me.Label3.Size = New System.Drawing.Size(88, 16)
		Me.Label3.TabIndex = 27
		Me.Label3.Text = "Email Address"
		Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'lvwDetailCustomers
		'
		Me.lvwDetailCustomers.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
		            Or System.Windows.Forms.AnchorStyles.Left) _
		            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.lvwDetailCustomers.BackColor = System.Drawing.SystemColors.Control
		Me.lvwDetailCustomers.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lvwDetailCustomers.FullRowSelect = True
		Me.lvwDetailCustomers.Location = New System.Drawing.Point(8, 48)
		Me.lvwDetailCustomers.MultiSelect = False
		Me.lvwDetailCustomers.Name = "lvwDetailCustomers"
		Me.lvwDetailCustomers.Size = New System.Drawing.Size(970, 244)
		Me.lvwDetailCustomers.SmallImageList = Me.ilDets
		Me.lvwDetailCustomers.TabIndex = 26
		Me.lvwDetailCustomers.UseCompatibleStateImageBehavior = False
		Me.lvwDetailCustomers.View = System.Windows.Forms.View.List
		'
		'ilDets
		'
		Me.ilDets.ImageStream = CType(resources.GetObject("ilDets.ImageStream"), System.Windows.Forms.ImageListStreamer)
		Me.ilDets.TransparentColor = System.Drawing.Color.Transparent
		Me.ilDets.Images.SetKeyName(0, "")
		'
		'dmsTblHist
		'
		Me.dmsTblHist.AllowManualSort = False
		Me.dmsTblHist.AllowMultiSelect = False
		Me.dmsTblHist.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
		            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.dmsTblHist.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.dmsTblHist.Appearance.Options.UseFont = True
		Me.dmsTblHist.Backcolor = System.Drawing.Color.Empty
		Me.dmsTblHist.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.dmsTblHist.Checked = False
		Me.dmsTblHist.Cols = 4
		Me.dmsTblHist.ColumnAutoSize = True
		Me.dmsTblHist.DmsDataControl = Nothing
		Me.dmsTblHist.Location = New System.Drawing.Point(16, 442)
		Me.dmsTblHist.Name = "dmsTblHist"
		Me.dmsTblHist.NoRefresh = False
		Me.dmsTblHist.Size = New System.Drawing.Size(962, 176)
		Me.dmsTblHist.TabIndex = 10
		Me.dmsTblHist.TableStyle = DorleVo.DmsTable.Style.ReadWrite
		'
		'tpgWF
		'
		Me.tpgWF.Controls.Add(Me.Label2)
		Me.tpgWF.Controls.Add(Me.dmsCboWFView)
		Me.tpgWF.Controls.Add(Me.DmsReport1)
		Me.tpgWF.Controls.Add(Me.Label1)
		Me.tpgWF.Controls.Add(Me.dmsBtnAdvance)
		Me.tpgWF.Controls.Add(Me.dmsBtnReverse)
		Me.tpgWF.Controls.Add(Me.dmsBtnDelete)
		Me.tpgWF.Name = "tpgWF"
		Me.tpgWF.PageVisible = False
		Me.tpgWF.Size = New System.Drawing.Size(986, 632)
		Me.tpgWF.Text = "Workflow"
		'
		'Label2
		'
		Me.Label2.ForeColor = System.Drawing.Color.DarkBlue
		Me.Label2.Location = New System.Drawing.Point(16, 16)
		Me.Label2.Name = "Label2"
		Me.Label2.Size = New System.Drawing.Size(40, 16)
		Me.Label2.TabIndex = 23
		Me.Label2.Text = "View"
		Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.Label2.Visible = False
		'
		'dmsCboWFView
		'
		Me.dmsCboWFView.Amc = 0
		Me.dmsCboWFView.DmsDataControl = Nothing
		Me.dmsCboWFView.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.dmsCboWFView.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.dmsCboWFView.ForeColor = System.Drawing.Color.Blue
		Me.dmsCboWFView.Items.AddRange(New Object() {"Entire Aftersales List", "Current Method View"})
		Me.dmsCboWFView.Location = New System.Drawing.Point(56, 16)
		Me.dmsCboWFView.Name = "dmsCboWFView"
		Me.dmsCboWFView.RecordName = Nothing
		Me.dmsCboWFView.Size = New System.Drawing.Size(208, 21)
		Me.dmsCboWFView.Svmc = 0
		Me.dmsCboWFView.TabIndex = 22
		Me.dmsCboWFView.Visible = False
		Me.dmsCboWFView.Vmc = 0
		'
		'TabPage1
		'
		Me.TabPage1.Controls.Add(Me.pnlSessionLog)
		Me.TabPage1.Name = "TabPage1"
		Me.TabPage1.Size = New System.Drawing.Size(986, 632)
		Me.TabPage1.Text = "Session Log"
		'
		'pnlSessionLog
		'
		Me.pnlSessionLog.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
		            Or System.Windows.Forms.AnchorStyles.Left) _
		            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.pnlSessionLog.BackColor = System.Drawing.Color.DarkBlue
		Me.pnlSessionLog.Controls.Add(Me.txtSessionLog)
		Me.pnlSessionLog.Location = New System.Drawing.Point(4, 4)
		Me.pnlSessionLog.Name = "pnlSessionLog"
		Me.pnlSessionLog.Size = New System.Drawing.Size(978, 624)
		Me.pnlSessionLog.TabIndex = 1
		'
		'txtSessionLog
		'
		Me.txtSessionLog.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
		            Or System.Windows.Forms.AnchorStyles.Left) _
		            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.txtSessionLog.BackColor = System.Drawing.Color.Beige
		Me.txtSessionLog.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txtSessionLog.Font = New System.Drawing.Font("Consolas", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtSessionLog.Location = New System.Drawing.Point(2, 2)
		Me.txtSessionLog.Multiline = True
		Me.txtSessionLog.Name = "txtSessionLog"
		Me.txtSessionLog.ReadOnly = True
		Me.txtSessionLog.ScrollBars = System.Windows.Forms.ScrollBars.Both
		Me.txtSessionLog.Size = New System.Drawing.Size(974, 620)
		Me.txtSessionLog.TabIndex = 0
		Me.txtSessionLog.Text = "Session Log"
		'
		'TabPage2
		'
		Me.TabPage2.Controls.Add(Me.TabControl1)
		Me.TabPage2.Name = "TabPage2"
		Me.TabPage2.Size = New System.Drawing.Size(986, 632)
		Me.TabPage2.Text = "Reports"
		'
		'TabControl1
		'
		Me.TabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
		            Or System.Windows.Forms.AnchorStyles.Left) _
		            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.TabControl1.Location = New System.Drawing.Point(8, 8)
		Me.TabControl1.Name = "TabControl1"
		Me.TabControl1.SelectedTabPage = Me.TabPage3
		Me.TabControl1.Size = New System.Drawing.Size(970, 613)
		Me.TabControl1.TabIndex = 2
		Me.TabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.TabPage3, Me.TabPage4, Me.TabPage5, Me.TabPage6})
		'
		'TabPage3
		'
		Me.TabPage3.Controls.Add(Me.Panel2)
		Me.TabPage3.Controls.Add(Me.pnlSummaryReport)
		Me.TabPage3.Controls.Add(Me.pnlDets)
		Me.TabPage3.Name = "TabPage3"
		Me.TabPage3.Size = New System.Drawing.Size(964, 585)
		Me.TabPage3.Text = "Main Report"
		'
		'Panel2
		'
		Me.Panel2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
		            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Panel2.Controls.Add(Me.DmsButton6)
		Me.Panel2.Controls.Add(Me.dmsTblOV)
		Me.Panel2.Controls.Add(Me.DmsButton3)
		Me.Panel2.Location = New System.Drawing.Point(640, 16)
		Me.Panel2.Name = "Panel2"
		Me.Panel2.Size = New System.Drawing.Size(316, 240)
		Me.Panel2.TabIndex = 2
		'
		'DmsButton6
		'
		Me.DmsButton6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.DmsButton6.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.DmsButton6.Appearance.ForeColor = System.Drawing.Color.White
		Me.DmsButton6.Appearance.Options.UseFont = True
		Me.DmsButton6.Appearance.Options.UseForeColor = True
		Me.DmsButton6.DefaultButton = False
		Me.DmsButton6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.DmsButton6.Location = New System.Drawing.Point(41, 208)
		Me.DmsButton6.Name = "DmsButton6"
		Me.DmsButton6.Size = New System.Drawing.Size(118, 24)
		Me.DmsButton6.TabIndex = 17
		Me.DmsButton6.Text = "Follow Up Overview"
		Me.DmsButton6.UseVisualStyleBackColor = False
		'
		'dmsTblOV
		'
		Me.dmsTblOV.AllowManualSort = False
		Me.dmsTblOV.AllowMultiSelect = False
		Me.dmsTblOV.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
		            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.dmsTblOV.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.dmsTblOV.Appearance.Options.UseFont = True
		Me.dmsTblOV.Backcolor = System.Drawing.Color.Empty
		Me.dmsTblOV.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.dmsTblOV.Checked = False
		Me.dmsTblOV.Cols = 2
		Me.dmsTblOV.ColumnAutoSize = True
		Me.dmsTblOV.DmsDataControl = Nothing
		Me.dmsTblOV.Location = New System.Drawing.Point(8, 8)
		Me.dmsTblOV.Name = "dmsTblOV"
		Me.dmsTblOV.NoRefresh = False
		Me.dmsTblOV.Size = New System.Drawing.Size(300, 192)
		Me.dmsTblOV.TabIndex = 0
		Me.dmsTblOV.TableStyle = DorleVo.DmsTable.Style.ReadWrite
		'
		'DmsButton3
		'
		Me.DmsButton3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.DmsButton3.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.DmsButton3.Appearance.ForeColor = System.Drawing.Color.White
		Me.DmsButton3.Appearance.Options.UseFont = True
		Me.DmsButton3.Appearance.Options.UseForeColor = True
		Me.DmsButton3.DefaultButton = False
		Me.DmsButton3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.DmsButton3.Location = New System.Drawing.Point(184, 208)
		Me.DmsButton3.Name = "DmsButton3"
		Me.DmsButton3.Size = New System.Drawing.Size(96, 24)
		Me.DmsButton3.TabIndex = 16
		Me.DmsButton3.Text = "MIMETO Overview"
		Me.DmsButton3.UseVisualStyleBackColor = False
		'
		'pnlSummaryReport
		'
		Me.pnlSummaryReport.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.pnlSummaryReport.Controls.Add(Me.DmsButton7)
		Me.pnlSummaryReport.Controls.Add(Me.Label15)
		Me.pnlSummaryReport.Controls.Add(Me.Label14)
		Me.pnlSummaryReport.Controls.Add(Me.Label11)
		Me.pnlSummaryReport.Controls.Add(Me.dmsRepSummary)
		Me.pnlSummaryReport.Controls.Add(Me.DmsButton2)
		Me.pnlSummaryReport.Controls.Add(Me.Label12)
		Me.pnlSummaryReport.Controls.Add(Me.Label13)
		Me.pnlSummaryReport.Controls.Add(Me.dmsTxtDateTo)
		Me.pnlSummaryReport.Controls.Add(Me.dmsTxtDateFrom)
		Me.pnlSummaryReport.Location = New System.Drawing.Point(8, 16)
		Me.pnlSummaryReport.Name = "pnlSummaryReport"
		Me.pnlSummaryReport.Size = New System.Drawing.Size(624, 240)
		Me.pnlSummaryReport.TabIndex = 0
		'
		'DmsButton7
		'
		Me.DmsButton7.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.DmsButton7.Appearance.ForeColor = System.Drawing.Color.White
		Me.DmsButton7.Appearance.Options.UseFont = True
		Me.DmsButton7.Appearance.Options.UseForeColor = True
		Me.DmsButton7.DefaultButton = False
		Me.DmsButton7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.DmsButton7.Location = New System.Drawing.Point(520, 142)
		Me.DmsButton7.Name = "DmsButton7"
		Me.DmsButton7.Size = New System.Drawing.Size(88, 24)
		Me.DmsButton7.TabIndex = 16
		Me.DmsButton7.Text = "Process Report"
		Me.DmsButton7.UseVisualStyleBackColor = False
		'
		'Label15
		'
		Me.Label15.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
		            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.Label15.ForeColor = System.Drawing.Color.RoyalBlue
		Me.Label15.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.Label15.Location = New System.Drawing.Point(424, 176)
		Me.Label15.Name = "Label15"
		Me.Label15.Size = New System.Drawing.Size(182, 48)
		Me.Label15.TabIndex = 15
		Me.Label15.Text = "Double-Click an item for more information"
		Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label14
		'
		Me.Label14.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
		            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.Label14.ForeColor = System.Drawing.Color.RoyalBlue
		Me.Label14.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.Label14.Location = New System.Drawing.Point(104, 8)
		Me.Label14.Name = "Label14"
		Me.Label14.Size = New System.Drawing.Size(454, 24)
		Me.Label14.TabIndex = 14
		Me.Label14.Text = "This report will show a summary of contact activity between the given date range."
		Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label11
		'
		Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label11.ForeColor = System.Drawing.Color.DarkBlue
		Me.Label11.Location = New System.Drawing.Point(8, 8)
		Me.Label11.Name = "Label11"
		Me.Label11.Size = New System.Drawing.Size(88, 24)
		Me.Label11.TabIndex = 13
		Me.Label11.Text = "Summary"
		'
		'dmsRepSummary
		'
		Me.dmsRepSummary.AllowColumnMove = False
		Me.dmsRepSummary.AllowSort = True
		Me.dmsRepSummary.AllowUpdate = False
		Me.dmsRepSummary.AllowUpdateOnBlur = False
		Me.dmsRepSummary.AlternatingRows = True
		Me.dmsRepSummary.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.dmsRepSummary.Appearance.Options.UseFont = True
		Me.dmsRepSummary.AutoFilter = True
		Me.dmsRepSummary.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.dmsRepSummary.CaptionHeight = 17
		Me.dmsRepSummary.CollapseColor = System.Drawing.Color.Black
		Me.dmsRepSummary.Cursor = System.Windows.Forms.Cursors.Default
		Me.dmsRepSummary.DataMember = ""
		Me.dmsRepSummary.DataSource = Nothing
		Me.dmsRepSummary.DataView = Nothing
		DmsData2.NoEvents = False
		DmsData2.OperatingSilent = False
		DmsData2.SessionId = ""
		Me.dmsRepSummary.DmsDataControl = DmsData2
		Me.dmsRepSummary.ExpandColor = System.Drawing.Color.Black
		Me.dmsRepSummary.FetchRowStyles = True
		Me.dmsRepSummary.FilterBar = False
		Me.dmsRepSummary.GroupBar = False
		Me.dmsRepSummary.GroupByCaption = "Drag a column header here to group by that column"
		Me.dmsRepSummary.GroupSummary = DorleVo.DmsReport.GroupFooterMode.Sum
		Me.dmsRepSummary.Heading = "Report"
		Me.dmsRepSummary.Location = New System.Drawing.Point(8, 40)
		Me.dmsRepSummary.MainViewStyle = DorleVo.DmsReport.ViewStyles.Grid
		Me.dmsRepSummary.MarqueeStyle = Nothing
		Me.dmsRepSummary.MultiSelect = False
		Me.dmsRepSummary.Name = "dmsRepSummary"
		Me.dmsRepSummary.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
		Me.dmsRepSummary.ScrollTrack = False
		Me.dmsRepSummary.ShowSelectedCell = True
		Me.dmsRepSummary.Size = New System.Drawing.Size(408, 184)
		Me.dmsRepSummary.SourceDataView = Nothing
		Me.dmsRepSummary.TabIndex = 12
		Me.dmsRepSummary.ToolTipController = Nothing
		Me.dmsRepSummary.WrapCellPointer = True
		'
		'DmsButton2
		'
		Me.DmsButton2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.DmsButton2.Appearance.ForeColor = System.Drawing.Color.White
		Me.DmsButton2.Appearance.Options.UseFont = True
		Me.DmsButton2.Appearance.Options.UseForeColor = True
		Me.DmsButton2.DefaultButton = False
		Me.DmsButton2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.DmsButton2.Location = New System.Drawing.Point(520, 112)
		Me.DmsButton2.Name = "DmsButton2"
		Me.DmsButton2.Size = New System.Drawing.Size(88, 24)
		Me.DmsButton2.TabIndex = 11
		Me.DmsButton2.Text = "Refresh"
		Me.DmsButton2.UseVisualStyleBackColor = False
		'
		'Label12
		'
		Me.Label12.ForeColor = System.Drawing.Color.DarkBlue
		Me.Label12.ImageAlign = System.Drawing.ContentAlignment.TopLeft
		Me.Label12.Location = New System.Drawing.Point(448, 80)
		Me.Label12.Name = "Label12"
		Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.Label12.Size = New System.Drawing.Size(56, 16)
		Me.Label12.TabIndex = 10
		Me.Label12.Text = "Date To"
		'
		'Label13
		'
		Me.Label13.ForeColor = System.Drawing.Color.DarkBlue
		Me.Label13.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.Label13.Location = New System.Drawing.Point(440, 48)
		Me.Label13.Name = "Label13"
		Me.Label13.Size = New System.Drawing.Size(64, 16)
		Me.Label13.TabIndex = 9
		Me.Label13.Text = "Date From"
		Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'dmsTxtDateTo
		'
		Me.dmsTxtDateTo.Amc = 2
		Me.dmsTxtDateTo.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.dmsTxtDateTo.Appearance.Options.UseFont = True
		Me.dmsTxtDateTo.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
		Me.dmsTxtDateTo.DmsDataControl = Nothing
		Me.dmsTxtDateTo.IsModified = False
		Me.dmsTxtDateTo.IsSage = False
		Me.dmsTxtDateTo.Location = New System.Drawing.Point(512, 80)
		Me.dmsTxtDateTo.MultiLine = False
		Me.dmsTxtDateTo.MultiLineSeperator = "ü"
		Me.dmsTxtDateTo.Name = "dmsTxtDateTo"
		Me.dmsTxtDateTo.Password = False
		Me.dmsTxtDateTo.RecordName = "reportargs"
		Me.dmsTxtDateTo.SelectionStart = 0
		Me.dmsTxtDateTo.Size = New System.Drawing.Size(96, 24)
		Me.dmsTxtDateTo.Svmc = 0
		Me.dmsTxtDateTo.TabIndex = 8
		Me.dmsTxtDateTo.Type = DorleVo.DmsTextBox.DataType.Date
		Me.dmsTxtDateTo.Vmc = 0
		'
		'dmsTxtDateFrom
		'
		Me.dmsTxtDateFrom.Amc = 1
		Me.dmsTxtDateFrom.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.dmsTxtDateFrom.Appearance.Options.UseFont = True
		Me.dmsTxtDateFrom.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
		Me.dmsTxtDateFrom.DmsDataControl = Nothing
		Me.dmsTxtDateFrom.IsModified = False
		Me.dmsTxtDateFrom.IsSage = False
		Me.dmsTxtDateFrom.Location = New System.Drawing.Point(512, 48)
		Me.dmsTxtDateFrom.MultiLine = False
		Me.dmsTxtDateFrom.MultiLineSeperator = "ü"
		Me.dmsTxtDateFrom.Name = "dmsTxtDateFrom"
		Me.dmsTxtDateFrom.Password = False
		Me.dmsTxtDateFrom.RecordName = "reportargs"
		Me.dmsTxtDateFrom.SelectionStart = 0
		Me.dmsTxtDateFrom.Size = New System.Drawing.Size(96, 24)
		Me.dmsTxtDateFrom.Svmc = 0
		Me.dmsTxtDateFrom.TabIndex = 7
		Me.dmsTxtDateFrom.Type = DorleVo.DmsTextBox.DataType.Date
		Me.dmsTxtDateFrom.Vmc = 0
		'
		'pnlDets
		'
		Me.pnlDets.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
		            Or System.Windows.Forms.AnchorStyles.Left) _
		            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.pnlDets.Controls.Add(Me.DmsReport2)
		Me.pnlDets.Location = New System.Drawing.Point(8, 264)
		Me.pnlDets.Name = "pnlDets"
		Me.pnlDets.Size = New System.Drawing.Size(948, 309)
		Me.pnlDets.TabIndex = 1
		'
		'DmsReport2
		'
		Me.DmsReport2.AllowColumnMove = False
		Me.DmsReport2.AllowSort = True
		Me.DmsReport2.AllowUpdate = False
		Me.DmsReport2.AllowUpdateOnBlur = False
		Me.DmsReport2.AlternatingRows = True
		Me.DmsReport2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
		            Or System.Windows.Forms.AnchorStyles.Left) _
		            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.DmsReport2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.DmsReport2.Appearance.Options.UseFont = True
		Me.DmsReport2.AutoFilter = True
		Me.DmsReport2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.DmsReport2.CaptionHeight = 17
		Me.DmsReport2.CollapseColor = System.Drawing.Color.Black
		Me.DmsReport2.Cursor = System.Windows.Forms.Cursors.Default
		Me.DmsReport2.DataMember = ""
		Me.DmsReport2.DataSource = Nothing
		Me.DmsReport2.DataView = Nothing
		DmsData3.NoEvents = False
		DmsData3.OperatingSilent = False
		DmsData3.SessionId = ""
		Me.DmsReport2.DmsDataControl = DmsData3
		Me.DmsReport2.ExpandColor = System.Drawing.Color.Black
		Me.DmsReport2.FetchRowStyles = True
		Me.DmsReport2.FilterBar = False
		Me.DmsReport2.GroupBar = False
		Me.DmsReport2.GroupByCaption = "Drag a column header here to group by that column"
		Me.DmsReport2.GroupSummary = DorleVo.DmsReport.GroupFooterMode.Sum
		Me.DmsReport2.Heading = "Report"
		Me.DmsReport2.Location = New System.Drawing.Point(8, 8)
		Me.DmsReport2.MainViewStyle = DorleVo.DmsReport.ViewStyles.Grid
		Me.DmsReport2.MarqueeStyle = Nothing
		Me.DmsReport2.MultiSelect = False
		Me.DmsReport2.Name = "DmsReport2"
		Me.DmsReport2.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
		Me.DmsReport2.ScrollTrack = False
		Me.DmsReport2.ShowSelectedCell = True
		Me.DmsReport2.Size = New System.Drawing.Size(932, 293)
		Me.DmsReport2.SourceDataView = Nothing
		Me.DmsReport2.TabIndex = 3
		Me.DmsReport2.ToolTipController = Nothing
		Me.DmsReport2.WrapCellPointer = True
		'
		'TabPage4
		'
		Me.TabPage4.Controls.Add(Me.DmsTelephoneRefresh)
		Me.TabPage4.Controls.Add(Me.DmsTextBox4)
		Me.TabPage4.Controls.Add(Me.DmsTextBox3)
		Me.TabPage4.Controls.Add(Me.DmsReport3)
		Me.TabPage4.Controls.Add(Me.Label17)
		Me.TabPage4.Controls.Add(Me.Label16)
		Me.TabPage4.Name = "TabPage4"
		Me.TabPage4.Size = New System.Drawing.Size(964, 585)
		Me.TabPage4.Text = "Telephone Rejection Report"
		'
		'DmsTelephoneRefresh
		'
		Me.DmsTelephoneRefresh.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.DmsTelephoneRefresh.Appearance.ForeColor = System.Drawing.Color.White
		Me.DmsTelephoneRefresh.Appearance.Options.UseFont = True
		Me.DmsTelephoneRefresh.Appearance.Options.UseForeColor = True
		Me.DmsTelephoneRefresh.DefaultButton = False
		Me.DmsTelephoneRefresh.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.DmsTelephoneRefresh.Location = New System.Drawing.Point(472, 16)
		Me.DmsTelephoneRefresh.Name = "DmsTelephoneRefresh"
		Me.DmsTelephoneRefresh.Size = New System.Drawing.Size(75, 23)
		Me.DmsTelephoneRefresh.TabIndex = 5
		Me.DmsTelephoneRefresh.Text = "Refresh"
		Me.DmsTelephoneRefresh.UseVisualStyleBackColor = False
		'
		'DmsTextBox4
		'
		Me.DmsTextBox4.Amc = 2
		Me.DmsTextBox4.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.DmsTextBox4.Appearance.Options.UseFont = True
		Me.DmsTextBox4.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
		Me.DmsTextBox4.DmsDataControl = Nothing
		Me.DmsTextBox4.IsModified = False
		Me.DmsTextBox4.IsSage = False
		Me.DmsTextBox4.Location = New System.Drawing.Point(336, 16)
		Me.DmsTextBox4.MultiLine = False
		Me.DmsTextBox4.MultiLineSeperator = "ü"
		Me.DmsTextBox4.Name = "DmsTextBox4"
		Me.DmsTextBox4.Password = False
		Me.DmsTextBox4.RecordName = "telrep"
		Me.DmsTextBox4.SelectionStart = 0
		Me.DmsTextBox4.Size = New System.Drawing.Size(112, 24)
		Me.DmsTextBox4.Svmc = 0
		Me.DmsTextBox4.TabIndex = 4
		Me.DmsTextBox4.Type = DorleVo.DmsTextBox.DataType.Date
		Me.DmsTextBox4.Vmc = 0
		'
		'DmsTextBox3
		'
		Me.DmsTextBox3.Amc = 1
		Me.DmsTextBox3.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.DmsTextBox3.Appearance.Options.UseFont = True
		Me.DmsTextBox3.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
		Me.DmsTextBox3.DmsDataControl = Nothing
		Me.DmsTextBox3.IsModified = False
		Me.DmsTextBox3.IsSage = False
		Me.DmsTextBox3.Location = New System.Drawing.Point(120, 16)
		Me.DmsTextBox3.MultiLine = False
		Me.DmsTextBox3.MultiLineSeperator = "ü"
		Me.DmsTextBox3.Name = "DmsTextBox3"
		Me.DmsTextBox3.Password = False
		Me.DmsTextBox3.RecordName = "telrep"
		Me.DmsTextBox3.SelectionStart = 0
		Me.DmsTextBox3.Size = New System.Drawing.Size(112, 24)
		Me.DmsTextBox3.Svmc = 0
		Me.DmsTextBox3.TabIndex = 3
		Me.DmsTextBox3.Type = DorleVo.DmsTextBox.DataType.Date
		Me.DmsTextBox3.Vmc = 0
		'
		'DmsReport3
		'
		Me.DmsReport3.AllowColumnMove = False
		Me.DmsReport3.AllowSort = True
		Me.DmsReport3.AllowUpdate = False
		Me.DmsReport3.AllowUpdateOnBlur = False
		Me.DmsReport3.AlternatingRows = False
		Me.DmsReport3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
		            Or System.Windows.Forms.AnchorStyles.Left) _
		            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.DmsReport3.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.DmsReport3.Appearance.Options.UseFont = True
		Me.DmsReport3.AutoFilter = True
		Me.DmsReport3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.DmsReport3.CaptionHeight = 17
		Me.DmsReport3.CollapseColor = System.Drawing.Color.Black
		Me.DmsReport3.Cursor = System.Windows.Forms.Cursors.Default
		Me.DmsReport3.DataMember = ""
		Me.DmsReport3.DataSource = Nothing
		Me.DmsReport3.DataView = Nothing
		DmsData5.NoEvents = False
		DmsData5.OperatingSilent = False
		DmsData5.SessionId = ""
		Me.DmsReport3.DmsDataControl = DmsData5
		Me.DmsReport3.ExpandColor = System.Drawing.Color.Black
		Me.DmsReport3.FetchRowStyles = True
		Me.DmsReport3.FilterBar = False
		Me.DmsReport3.GroupBar = False
		Me.DmsReport3.GroupByCaption = "Drag a column header here to group by that column"
		Me.DmsReport3.GroupSummary = DorleVo.DmsReport.GroupFooterMode.Sum
		Me.DmsReport3.Heading = "Report"
		Me.DmsReport3.Location = New System.Drawing.Point(8, 48)
		Me.DmsReport3.MainViewStyle = DorleVo.DmsReport.ViewStyles.Grid
		Me.DmsReport3.MarqueeStyle = Nothing
		Me.DmsReport3.MultiSelect = False
		Me.DmsReport3.Name = "DmsReport3"
		Me.DmsReport3.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
		Me.DmsReport3.ScrollTrack = False
		Me.DmsReport3.ShowSelectedCell = True
		Me.DmsReport3.Size = New System.Drawing.Size(948, 519)
		Me.DmsReport3.SourceDataView = Nothing
		Me.DmsReport3.TabIndex = 2
		Me.DmsReport3.ToolTipController = Nothing
		Me.DmsReport3.WrapCellPointer = True
		'
		'Label17
		'
		Me.Label17.ForeColor = System.Drawing.Color.DarkBlue
		Me.Label17.Location = New System.Drawing.Point(248, 16)
		Me.Label17.Name = "Label17"
		Me.Label17.Size = New System.Drawing.Size(64, 16)
		Me.Label17.TabIndex = 1
		Me.Label17.Text = "Date To"
		'
		'Label16
		'
		Me.Label16.ForeColor = System.Drawing.Color.DarkBlue
		Me.Label16.Location = New System.Drawing.Point(32, 16)
		Me.Label16.Name = "Label16"
		Me.Label16.Size = New System.Drawing.Size(64, 16)
		Me.Label16.TabIndex = 0
		Me.Label16.Text = "Date From"
		'
		'TabPage5
		'
		Me.TabPage5.Controls.Add(Me.lblCxInfo)
		Me.TabPage5.Controls.Add(Me.chkNoDate)
		Me.TabPage5.Controls.Add(Me.GroupBox1)
		Me.TabPage5.Controls.Add(Me.Panel1)
		Me.TabPage5.Controls.Add(Me.DmsButton1)
		Me.TabPage5.Controls.Add(Me.dmsrepComplex)
		Me.TabPage5.Controls.Add(Me.chkAllBranches)
		Me.TabPage5.Name = "TabPage5"
		Me.TabPage5.Size = New System.Drawing.Size(964, 585)
		Me.TabPage5.Text = "Detailed"
		'
		'lblCxInfo
		'
		Me.lblCxInfo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblCxInfo.ForeColor = System.Drawing.Color.DarkBlue
		Me.lblCxInfo.Location = New System.Drawing.Point(8, 336)
		Me.lblCxInfo.Name = "lblCxInfo"
		Me.lblCxInfo.Size = New System.Drawing.Size(824, 24)
		Me.lblCxInfo.TabIndex = 11
		Me.lblCxInfo.Text = "Individual MIMETO Information:"
		Me.lblCxInfo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'chkNoDate
		'
		Me.chkNoDate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.chkNoDate.Location = New System.Drawing.Point(384, 24)
		Me.chkNoDate.Name = "chkNoDate"
		Me.chkNoDate.Size = New System.Drawing.Size(192, 24)
		Me.chkNoDate.TabIndex = 10
		Me.chkNoDate.Text = "Report All (No Date Range)"
		'
		'GroupBox1
		'
		Me.GroupBox1.Controls.Add(Me.chkMimetoSelectedDate)
		Me.GroupBox1.Controls.Add(Me.Label18)
		Me.GroupBox1.Controls.Add(Me.dmsTxtComplexTo)
		Me.GroupBox1.Controls.Add(Me.Label19)
		Me.GroupBox1.Controls.Add(Me.dmstxtComplexFrom)
		Me.GroupBox1.Location = New System.Drawing.Point(8, 16)
		Me.GroupBox1.Name = "GroupBox1"
		Me.GroupBox1.Size = New System.Drawing.Size(360, 96)
		Me.GroupBox1.TabIndex = 9
		Me.GroupBox1.TabStop = False
		Me.GroupBox1.Text = "Date Range Selection"
		'
		'chkMimetoSelectedDate
		'
		Me.chkMimetoSelectedDate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.chkMimetoSelectedDate.Location = New System.Drawing.Point(16, 64)
		Me.chkMimetoSelectedDate.Name = "chkMimetoSelectedDate"
		Me.chkMimetoSelectedDate.Size = New System.Drawing.Size(168, 24)
		Me.chkMimetoSelectedDate.TabIndex = 4
		Me.chkMimetoSelectedDate.Text = "Select by MIMETO Start Date"
		'
		'Label18
		'
		Me.Label18.ForeColor = System.Drawing.Color.DarkBlue
		Me.Label18.Location = New System.Drawing.Point(16, 32)
		Me.Label18.Name = "Label18"
		Me.Label18.Size = New System.Drawing.Size(64, 16)
		Me.Label18.TabIndex = 0
		Me.Label18.Text = "Date From"
		Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'dmsTxtComplexTo
		'
		Me.dmsTxtComplexTo.Amc = 2
		Me.dmsTxtComplexTo.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.dmsTxtComplexTo.Appearance.Options.UseFont = True
		Me.dmsTxtComplexTo.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
		Me.dmsTxtComplexTo.DmsDataControl = Nothing
		Me.dmsTxtComplexTo.IsModified = False
		Me.dmsTxtComplexTo.IsSage = False
		Me.dmsTxtComplexTo.Location = New System.Drawing.Point(248, 32)
		Me.dmsTxtComplexTo.MultiLine = False
		Me.dmsTxtComplexTo.MultiLineSeperator = "ü"
		Me.dmsTxtComplexTo.Name = "dmsTxtComplexTo"
		Me.dmsTxtComplexTo.Password = False
		Me.dmsTxtComplexTo.RecordName = "detrep"
		Me.dmsTxtComplexTo.SelectionStart = 0
		Me.dmsTxtComplexTo.Size = New System.Drawing.Size(96, 24)
		Me.dmsTxtComplexTo.Svmc = 0
		Me.dmsTxtComplexTo.TabIndex = 3
		Me.dmsTxtComplexTo.Type = DorleVo.DmsTextBox.DataType.Date
		Me.dmsTxtComplexTo.Vmc = 0
		'
		'Label19
		'
		Me.Label19.ForeColor = System.Drawing.Color.DarkBlue
		Me.Label19.Location = New System.Drawing.Point(192, 32)
		Me.Label19.Name = "Label19"
		Me.Label19.Size = New System.Drawing.Size(48, 16)
		Me.Label19.TabIndex = 2
		Me.Label19.Text = "Date To"
		Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'dmstxtComplexFrom
		'
		Me.dmstxtComplexFrom.Amc = 1
		Me.dmstxtComplexFrom.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.dmstxtComplexFrom.Appearance.Options.UseFont = True
		Me.dmstxtComplexFrom.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
		Me.dmstxtComplexFrom.DmsDataControl = Nothing
		Me.dmstxtComplexFrom.IsModified = False
		Me.dmstxtComplexFrom.IsSage = False
		Me.dmstxtComplexFrom.Location = New System.Drawing.Point(80, 32)
		Me.dmstxtComplexFrom.MultiLine = False
		Me.dmstxtComplexFrom.MultiLineSeperator = "ü"
		Me.dmstxtComplexFrom.Name = "dmstxtComplexFrom"
		Me.dmstxtComplexFrom.Password = False
		Me.dmstxtComplexFrom.RecordName = "detrep"
		Me.dmstxtComplexFrom.SelectionStart = 0
		Me.dmstxtComplexFrom.Size = New System.Drawing.Size(96, 24)
		Me.dmstxtComplexFrom.Svmc = 0
		Me.dmstxtComplexFrom.TabIndex = 1
		Me.dmstxtComplexFrom.Type = DorleVo.DmsTextBox.DataType.Date
		Me.dmstxtComplexFrom.Vmc = 0
		'
		'Panel1
		'
		Me.Panel1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
		            Or System.Windows.Forms.AnchorStyles.Left) _
		            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Panel1.Controls.Add(Me.lblCxJobSts)
		Me.Panel1.Controls.Add(Me.Label31)
		Me.Panel1.Controls.Add(Me.lblCxApptDate)
		Me.Panel1.Controls.Add(Me.Label29)
		Me.Panel1.Controls.Add(Me.lblCxBookDate)
		Me.Panel1.Controls.Add(Me.Label27)
		Me.Panel1.Controls.Add(Me.lblCxBookRef)
		Me.Panel1.Controls.Add(Me.Label25)
		Me.Panel1.Controls.Add(Me.Label24)
		Me.Panel1.Controls.Add(Me.Label20)
		Me.Panel1.Controls.Add(Me.lblCxNextMeth)
		Me.Panel1.Controls.Add(Me.lblCxNextMethValue)
		Me.Panel1.Controls.Add(Me.lblCxNextDate)
		Me.Panel1.Controls.Add(Me.Label22)
		Me.Panel1.Controls.Add(Me.lblCxMimetoStart)
		Me.Panel1.Controls.Add(Me.tblCxHist)
		Me.Panel1.Controls.Add(Me.Label23)
		Me.Panel1.Controls.Add(Me.Label21)
		Me.Panel1.Location = New System.Drawing.Point(8, 360)
		Me.Panel1.Name = "Panel1"
		Me.Panel1.Size = New System.Drawing.Size(948, 220)
		Me.Panel1.TabIndex = 8
		'
		'lblCxJobSts
		'
		Me.lblCxJobSts.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lblCxJobSts.ForeColor = System.Drawing.Color.DarkBlue
		Me.lblCxJobSts.Location = New System.Drawing.Point(540, 184)
		Me.lblCxJobSts.Name = "lblCxJobSts"
		Me.lblCxJobSts.Size = New System.Drawing.Size(296, 24)
		Me.lblCxJobSts.TabIndex = 22
		Me.lblCxJobSts.Text = "Appointment Booked"
		Me.lblCxJobSts.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label31
		'
		Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label31.ForeColor = System.Drawing.Color.DarkBlue
		Me.Label31.Location = New System.Drawing.Point(483, 186)
		Me.Label31.Name = "Label31"
		Me.Label31.Size = New System.Drawing.Size(55, 20)
		Me.Label31.TabIndex = 21
		Me.Label31.Text = "Job Sts"
		Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'lblCxApptDate
		'
		Me.lblCxApptDate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lblCxApptDate.ForeColor = System.Drawing.Color.DarkBlue
		Me.lblCxApptDate.Location = New System.Drawing.Point(390, 183)
		Me.lblCxApptDate.Name = "lblCxApptDate"
		Me.lblCxApptDate.Size = New System.Drawing.Size(80, 24)
		Me.lblCxApptDate.TabIndex = 20
		Me.lblCxApptDate.Text = "01/01/1969"
		Me.lblCxApptDate.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'Label29
		'
		Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label29.ForeColor = System.Drawing.Color.DarkBlue
		Me.Label29.Location = New System.Drawing.Point(323, 186)
		Me.Label29.Name = "Label29"
		Me.Label29.Size = New System.Drawing.Size(72, 20)
		Me.Label29.TabIndex = 19
		Me.Label29.Text = "Appt Date"
		Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'lblCxBookDate
		'
		Me.lblCxBookDate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lblCxBookDate.ForeColor = System.Drawing.Color.DarkBlue
		Me.lblCxBookDate.Location = New System.Drawing.Point(224, 184)
		Me.lblCxBookDate.Name = "lblCxBookDate"
		Me.lblCxBookDate.Size = New System.Drawing.Size(80, 24)
		Me.lblCxBookDate.TabIndex = 18
		Me.lblCxBookDate.Text = "01/01/1969"
		Me.lblCxBookDate.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'Label27
		'
		Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label27.ForeColor = System.Drawing.Color.DarkBlue
		Me.Label27.Location = New System.Drawing.Point(152, 186)
		Me.Label27.Name = "Label27"
		Me.Label27.Size = New System.Drawing.Size(70, 20)
		Me.Label27.TabIndex = 17
		Me.Label27.Text = "Book Date"
		Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'lblCxBookRef
		'
		Me.lblCxBookRef.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lblCxBookRef.ForeColor = System.Drawing.Color.DarkBlue
		Me.lblCxBookRef.Location = New System.Drawing.Point(82, 184)
		Me.lblCxBookRef.Name = "lblCxBookRef"
		Me.lblCxBookRef.Size = New System.Drawing.Size(56, 24)
		Me.lblCxBookRef.TabIndex = 16
		Me.lblCxBookRef.Text = "9999"
		Me.lblCxBookRef.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'Label25
		'
		Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label25.ForeColor = System.Drawing.Color.DarkBlue
		Me.Label25.Location = New System.Drawing.Point(16, 186)
		Me.Label25.Name = "Label25"
		Me.Label25.Size = New System.Drawing.Size(64, 20)
		Me.Label25.TabIndex = 15
		Me.Label25.Text = "Book Ref"
		Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label24
		'
		Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label24.ForeColor = System.Drawing.Color.DarkBlue
		Me.Label24.Location = New System.Drawing.Point(396, 98)
		Me.Label24.Name = "Label24"
		Me.Label24.Size = New System.Drawing.Size(70, 20)
		Me.Label24.TabIndex = 14
		Me.Label24.Text = "Using"
		Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label20
		'
		Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label20.ForeColor = System.Drawing.Color.DarkBlue
		Me.Label20.Location = New System.Drawing.Point(565, 66)
		Me.Label20.Name = "Label20"
		Me.Label20.Size = New System.Drawing.Size(29, 20)
		Me.Label20.TabIndex = 13
		Me.Label20.Text = "By"
		Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'lblCxNextMeth
		'
		Me.lblCxNextMeth.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lblCxNextMeth.ForeColor = System.Drawing.Color.DarkBlue
		Me.lblCxNextMeth.Location = New System.Drawing.Point(595, 63)
		Me.lblCxNextMeth.Name = "lblCxNextMeth"
		Me.lblCxNextMeth.Size = New System.Drawing.Size(224, 24)
		Me.lblCxNextMeth.TabIndex = 12
		Me.lblCxNextMeth.Text = "By Email"
		Me.lblCxNextMeth.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'lblCxNextMethValue
		'
		Me.lblCxNextMethValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lblCxNextMethValue.ForeColor = System.Drawing.Color.DarkBlue
		Me.lblCxNextMethValue.Location = New System.Drawing.Point(467, 95)
		Me.lblCxNextMethValue.Name = "lblCxNextMethValue"
		Me.lblCxNextMethValue.Size = New System.Drawing.Size(344, 24)
		Me.lblCxNextMethValue.TabIndex = 11
		Me.lblCxNextMethValue.Text = "sam@mail.example"
		Me.lblCxNextMethValue.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'lblCxNextDate
		'
		Me.lblCxNextDate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lblCxNextDate.ForeColor = System.Drawing.Color.DarkBlue
		Me.lblCxNextDate.Location = New System.Drawing.Point(467, 63)
		Me.lblCxNextDate.Name = "lblCxNextDate"
		Me.lblCxNextDate.Size = New System.Drawing.Size(80, 24)
		Me.lblCxNextDate.TabIndex = 10
		Me.lblCxNextDate.Text = "01/01/1969"
		Me.lblCxNextDate.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'Label22
		'
		Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label22.ForeColor = System.Drawing.Color.DarkBlue
		Me.Label22.Location = New System.Drawing.Point(396, 66)
		Me.Label22.Name = "Label22"
		Me.Label22.Size = New System.Drawing.Size(70, 20)
		Me.Label22.TabIndex = 9
		Me.Label22.Text = "Next Action"
		Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'lblCxMimetoStart
		'
		Me.lblCxMimetoStart.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lblCxMimetoStart.ForeColor = System.Drawing.Color.DarkBlue
		Me.lblCxMimetoStart.Location = New System.Drawing.Point(467, 32)
		Me.lblCxMimetoStart.Name = "lblCxMimetoStart"
		Me.lblCxMimetoStart.Size = New System.Drawing.Size(80, 24)
		Me.lblCxMimetoStart.TabIndex = 8
		Me.lblCxMimetoStart.Text = "01/01/1969"
		Me.lblCxMimetoStart.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'tblCxHist
		'
		Me.tblCxHist.AllowManualSort = False
		Me.tblCxHist.AllowMultiSelect = False
		Me.tblCxHist.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.tblCxHist.Appearance.Options.UseFont = True
		Me.tblCxHist.Backcolor = System.Drawing.Color.Empty
		Me.tblCxHist.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.tblCxHist.Checked = False
		Me.tblCxHist.Cols = 2
		Me.tblCxHist.ColumnAutoSize = True
		Me.tblCxHist.DmsDataControl = Nothing
		Me.tblCxHist.Location = New System.Drawing.Point(8, 32)
		Me.tblCxHist.Name = "tblCxHist"
		Me.tblCxHist.NoRefresh = False
		Me.tblCxHist.Size = New System.Drawing.Size(376, 136)
		Me.tblCxHist.TabIndex = 7
		Me.tblCxHist.TableStyle = DorleVo.DmsTable.Style.ReadWrite
		'
		'Label23
		'
		Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label23.ForeColor = System.Drawing.Color.DarkBlue
		Me.Label23.Location = New System.Drawing.Point(8, 8)
		Me.Label23.Name = "Label23"
		Me.Label23.Size = New System.Drawing.Size(72, 24)
		Me.Label23.TabIndex = 6
		Me.Label23.Text = "MIMETO History"
		Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label21
		'
		Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label21.ForeColor = System.Drawing.Color.DarkBlue
		Me.Label21.Location = New System.Drawing.Point(396, 32)
		Me.Label21.Name = "Label21"
		Me.Label21.Size = New System.Drawing.Size(70, 20)
		Me.Label21.TabIndex = 4
		Me.Label21.Text = "MIMETO Start"
		Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'DmsButton1
		'
		Me.DmsButton1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.DmsButton1.Appearance.ForeColor = System.Drawing.Color.White
		Me.DmsButton1.Appearance.Options.UseFont = True
		Me.DmsButton1.Appearance.Options.UseForeColor = True
		Me.DmsButton1.DefaultButton = False
		Me.DmsButton1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.DmsButton1.Location = New System.Drawing.Point(584, 24)
		Me.DmsButton1.Name = "DmsButton1"
		Me.DmsButton1.Size = New System.Drawing.Size(75, 23)
		Me.DmsButton1.TabIndex = 7
		Me.DmsButton1.Text = "Refresh"
		Me.DmsButton1.UseVisualStyleBackColor = False
		'
		'dmsrepComplex
		'
		Me.dmsrepComplex.AllowColumnMove = False
		Me.dmsrepComplex.AllowSort = True
		Me.dmsrepComplex.AllowUpdate = False
		Me.dmsrepComplex.AllowUpdateOnBlur = False
		Me.dmsrepComplex.AlternatingRows = True
		Me.dmsrepComplex.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
		            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.dmsrepComplex.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.dmsrepComplex.Appearance.Options.UseFont = True
		Me.dmsrepComplex.AutoFilter = True
		Me.dmsrepComplex.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.dmsrepComplex.CaptionHeight = 17
		Me.dmsrepComplex.CollapseColor = System.Drawing.Color.Black
		Me.dmsrepComplex.Cursor = System.Windows.Forms.Cursors.Default
		Me.dmsrepComplex.DataMember = ""
		Me.dmsrepComplex.DataSource = Nothing
		Me.dmsrepComplex.DataView = Nothing
		DmsData6.NoEvents = False
		DmsData6.OperatingSilent = False
		DmsData6.SessionId = ""
		Me.dmsrepComplex.DmsDataControl = DmsData6
		Me.dmsrepComplex.ExpandColor = System.Drawing.Color.Black
		Me.dmsrepComplex.FetchRowStyles = True
		Me.dmsrepComplex.FilterBar = False
		Me.dmsrepComplex.GroupBar = False
		Me.dmsrepComplex.GroupByCaption = "Drag a column header here to group by that column"
		Me.dmsrepComplex.GroupSummary = DorleVo.DmsReport.GroupFooterMode.Sum
		Me.dmsrepComplex.Heading = "Report"
		Me.dmsrepComplex.Location = New System.Drawing.Point(8, 120)
		Me.dmsrepComplex.MainViewStyle = DorleVo.DmsReport.ViewStyles.Grid
		Me.dmsrepComplex.MarqueeStyle = Nothing
		Me.dmsrepComplex.MultiSelect = False
		Me.dmsrepComplex.Name = "dmsrepComplex"
		Me.dmsrepComplex.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
		Me.dmsrepComplex.ScrollTrack = False
		Me.dmsrepComplex.ShowSelectedCell = True
		Me.dmsrepComplex.Size = New System.Drawing.Size(948, 208)
		Me.dmsrepComplex.SourceDataView = Nothing
		Me.dmsrepComplex.TabIndex = 6
		Me.dmsrepComplex.ToolTipController = Nothing
		Me.dmsrepComplex.WrapCellPointer = True
		'
		'chkAllBranches
		'
		Me.chkAllBranches.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.chkAllBranches.Location = New System.Drawing.Point(384, 48)
		Me.chkAllBranches.Name = "chkAllBranches"
		Me.chkAllBranches.Size = New System.Drawing.Size(144, 24)
		Me.chkAllBranches.TabIndex = 5
		Me.chkAllBranches.Text = "Select ALL Branches"
		'
		'TabPage6
		'
		Me.TabPage6.Controls.Add(Me.DmsButtonExport)
		Me.TabPage6.Controls.Add(Me.DmsCheckAll)
		Me.TabPage6.Controls.Add(Me.DmsReport)
		Me.TabPage6.Controls.Add(Me.DmsReportBookings)
		Me.TabPage6.Name = "TabPage6"
		Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
		Me.TabPage6.Size = New System.Drawing.Size(964, 585)
		Me.TabPage6.Text = "Bookings"
		'
		'DmsButtonExport
		'
		Me.DmsButtonExport.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.DmsButtonExport.Appearance.ForeColor = System.Drawing.Color.White
		Me.DmsButtonExport.Appearance.Options.UseFont = True
		Me.DmsButtonExport.Appearance.Options.UseForeColor = True
		Me.DmsButtonExport.DefaultButton = False
		Me.DmsButtonExport.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.DmsButtonExport.Location = New System.Drawing.Point(849, 21)
		Me.DmsButtonExport.Name = "DmsButtonExport"
		Me.DmsButtonExport.Size = New System.Drawing.Size(78, 24)
		Me.DmsButtonExport.TabIndex = 21
		Me.DmsButtonExport.Text = "Expor to CSV"
		Me.DmsButtonExport.UseVisualStyleBackColor = False
		'
		'DmsCheckAll
		'
		Me.DmsCheckAll.Amc = 0
		Me.DmsCheckAll.CheckAlign = DevExpress.Utils.HorzAlignment.Near
		Me.DmsCheckAll.DmsDataControl = Nothing
		Me.DmsCheckAll.enabled = True
		Me.DmsCheckAll.FlatStyle = "Flat"
		Me.DmsCheckAll.Location = New System.Drawing.Point(18, 21)
		Me.DmsCheckAll.Name = "DmsCheckAll"
		Me.DmsCheckAll.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.DmsCheckAll.Properties.Appearance.ForeColor = System.Drawing.Color.DarkBlue
		Me.DmsCheckAll.Properties.Appearance.Options.UseFont = True
		Me.DmsCheckAll.Properties.Appearance.Options.UseForeColor = True
		Me.DmsCheckAll.Properties.Caption = "All Staff"
		Me.DmsCheckAll.RecordName = Nothing
		Me.DmsCheckAll.Size = New System.Drawing.Size(112, 20)
		Me.DmsCheckAll.Svmc = 0
		Me.DmsCheckAll.TabIndex = 20
		Me.DmsCheckAll.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
		Me.DmsCheckAll.TextImageRelation = Nothing
		Me.DmsCheckAll.UseVisualStyleBackColor = False
		Me.DmsCheckAll.Vmc = 0
		'
		'DmsReport
		'
		Me.DmsReport.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.DmsReport.Appearance.ForeColor = System.Drawing.Color.White
		Me.DmsReport.Appearance.Options.UseFont = True
		Me.DmsReport.Appearance.Options.UseForeColor = True
		Me.DmsReport.DefaultButton = False
		Me.DmsReport.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.DmsReport.Location = New System.Drawing.Point(136, 21)
		Me.DmsReport.Name = "DmsReport"
		Me.DmsReport.Size = New System.Drawing.Size(78, 24)
		Me.DmsReport.TabIndex = 19
		Me.DmsReport.Text = "Report"
		Me.DmsReport.UseVisualStyleBackColor = False
		'
		'DmsReportBookings
		'
		Me.DmsReportBookings.AllowColumnMove = False
		Me.DmsReportBookings.AllowSort = True
		Me.DmsReportBookings.AllowUpdate = False
		Me.DmsReportBookings.AllowUpdateOnBlur = False
		Me.DmsReportBookings.AlternatingRows = True
		Me.DmsReportBookings.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
		            Or System.Windows.Forms.AnchorStyles.Left) _
		            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.DmsReportBookings.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.DmsReportBookings.Appearance.Options.UseFont = True
		Me.DmsReportBookings.AutoFilter = True
		Me.DmsReportBookings.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.DmsReportBookings.CaptionHeight = 17
		Me.DmsReportBookings.CollapseColor = System.Drawing.Color.Black
		Me.DmsReportBookings.Cursor = System.Windows.Forms.Cursors.Default
		Me.DmsReportBookings.DataMember = ""
		Me.DmsReportBookings.DataSource = Nothing
		Me.DmsReportBookings.DataView = Nothing
		DmsData7.NoEvents = False
		DmsData7.OperatingSilent = False
		DmsData7.SessionId = ""
		Me.DmsReportBookings.DmsDataControl = DmsData7
		Me.DmsReportBookings.ExpandColor = System.Drawing.Color.Black
		Me.DmsReportBookings.FetchRowStyles = True
		Me.DmsReportBookings.FilterBar = False
		Me.DmsReportBookings.GroupBar = False
		Me.DmsReportBookings.GroupByCaption = "Drag a column header here to group by that column"
		Me.DmsReportBookings.GroupSummary = DorleVo.DmsReport.GroupFooterMode.Sum
		Me.DmsReportBookings.Heading = "Report"
		Me.DmsReportBookings.Location = New System.Drawing.Point(6, 66)
		Me.DmsReportBookings.MainViewStyle = DorleVo.DmsReport.ViewStyles.Grid
		Me.DmsReportBookings.MarqueeStyle = Nothing
		Me.DmsReportBookings.MultiSelect = False
		Me.DmsReportBookings.Name = "DmsReportBookings"
		Me.DmsReportBookings.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
		Me.DmsReportBookings.ScrollTrack = False
		Me.DmsReportBookings.ShowSelectedCell = True
		Me.DmsReportBookings.Size = New System.Drawing.Size(955, 513)
		Me.DmsReportBookings.SourceDataView = Nothing
		Me.DmsReportBookings.TabIndex = 4
		Me.DmsReportBookings.ToolTipController = Nothing
		Me.DmsReportBookings.WrapCellPointer = True
		'
		'FleetTab
		'
		Me.FleetTab.Controls.Add(Me.TabPane1)
		Me.FleetTab.Name = "FleetTab"
		Me.FleetTab.Size = New System.Drawing.Size(986, 632)
		Me.FleetTab.Text = "Fleet"
		'
		'TabPane1
		'
		Me.TabPane1.AllowCollapse = DevExpress.Utils.DefaultBoolean.[Default]
		Me.TabPane1.Controls.Add(Me.TabMain)
		Me.TabPane1.Controls.Add(Me.TabReport)
		Me.TabPane1.Dock = System.Windows.Forms.DockStyle.Fill
		Me.TabPane1.Location = New System.Drawing.Point(0, 0)
		Me.TabPane1.Name = "TabPane1"
		Me.TabPane1.Pages.AddRange(New DevExpress.XtraBars.Navigation.NavigationPageBase() {Me.TabMain, Me.TabReport})
		Me.TabPane1.RegularSize = New System.Drawing.Size(986, 632)
		Me.TabPane1.SelectedPage = Me.TabMain
		Me.TabPane1.Size = New System.Drawing.Size(986, 632)
		Me.TabPane1.TabIndex = 9
		Me.TabPane1.Text = "FLEET"
		'
		'TabMain
		'
		Me.TabMain.Caption = "Main"
		Me.TabMain.Controls.Add(Me.addnote)
		Me.TabMain.Controls.Add(Me.jobhistory)
		Me.TabMain.Controls.Add(Me.CRJob)
		Me.TabMain.Controls.Add(Me.FleetReport)
		Me.TabMain.Controls.Add(Me.FLdel)
		Me.TabMain.Name = "TabMain"
		Me.TabMain.Size = New System.Drawing.Size(986, 605)
		'
		'addnote
		'
		Me.addnote.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.addnote.Appearance.Options.UseFont = True
		Me.addnote.DefaultButton = False
		Me.addnote.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.addnote.Location = New System.Drawing.Point(122, 14)
		Me.addnote.Name = "addnote"
		Me.addnote.Size = New System.Drawing.Size(96, 24)
		Me.addnote.TabIndex = 11
		Me.addnote.Text = "Add Note"
		Me.addnote.UseVisualStyleBackColor = False
		'
		'jobhistory
		'
		Me.jobhistory.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.jobhistory.Appearance.Options.UseFont = True
		Me.jobhistory.DefaultButton = False
		Me.jobhistory.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.jobhistory.Location = New System.Drawing.Point(274, 14)
		Me.jobhistory.Name = "jobhistory"
		Me.jobhistory.Size = New System.Drawing.Size(96, 24)
		Me.jobhistory.TabIndex = 10
		Me.jobhistory.Text = "View Job History"
		Me.jobhistory.UseVisualStyleBackColor = False
		'
		'CRJob
		'
		Me.CRJob.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CRJob.Appearance.Options.UseFont = True
		Me.CRJob.DefaultButton = False
		Me.CRJob.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.CRJob.Location = New System.Drawing.Point(7, 14)
		Me.CRJob.Name = "CRJob"
		Me.CRJob.Size = New System.Drawing.Size(96, 24)
		Me.CRJob.TabIndex = 9
		Me.CRJob.Text = "Create Job"
		Me.CRJob.UseVisualStyleBackColor = False
		'
		'FleetReport
		'
		Me.FleetReport.AllowColumnMove = False
		Me.FleetReport.AllowSort = True
		Me.FleetReport.AllowUpdate = True
		Me.FleetReport.AllowUpdateOnBlur = False
		Me.FleetReport.AlternatingRows = True
		Me.FleetReport.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
		            Or System.Windows.Forms.AnchorStyles.Left) _
		            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.FleetReport.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.FleetReport.Appearance.Options.UseFont = True
		Me.FleetReport.AutoFilter = True
		Me.FleetReport.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.FleetReport.CaptionHeight = 17
		Me.FleetReport.CollapseColor = System.Drawing.Color.Black
		Me.FleetReport.Cursor = System.Windows.Forms.Cursors.Default
		Me.FleetReport.DataMember = ""
		Me.FleetReport.DataSource = Nothing
		Me.FleetReport.DataView = Nothing
		DmsData8.NoEvents = False
		DmsData8.OperatingSilent = False
		DmsData8.SessionId = ""
		Me.FleetReport.DmsDataControl = DmsData8
		Me.FleetReport.ExpandColor = System.Drawing.Color.Black
		Me.FleetReport.FetchRowStyles = True
		Me.FleetReport.FilterBar = False
		Me.FleetReport.GroupBar = False
		Me.FleetReport.GroupByCaption = "Drag a column header here to group by that column"
		Me.FleetReport.GroupSummary = DorleVo.DmsReport.GroupFooterMode.Sum
		Me.FleetReport.Heading = "Aftersales Contact Workflow"
		Me.FleetReport.Location = New System.Drawing.Point(7, 56)
		Me.FleetReport.MainViewStyle = DorleVo.DmsReport.ViewStyles.Grid
		Me.FleetReport.MarqueeStyle = Nothing
		Me.FleetReport.MultiSelect = False
		Me.FleetReport.Name = "FleetReport"
		Me.FleetReport.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
		Me.FleetReport.ScrollTrack = False
		Me.FleetReport.ShowSelectedCell = True
		Me.FleetReport.Size = New System.Drawing.Size(976, 540)
		Me.FleetReport.SourceDataView = Nothing
		Me.FleetReport.TabIndex = 7
		Me.FleetReport.ToolTipController = Nothing
		Me.FleetReport.WrapCellPointer = True
		'
		'FLdel
		'
		Me.FLdel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.FLdel.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.FLdel.Appearance.Options.UseFont = True
		Me.FLdel.DefaultButton = False
		Me.FLdel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.FLdel.Location = New System.Drawing.Point(873, 14)
		Me.FLdel.Name = "FLdel"
		Me.FLdel.Size = New System.Drawing.Size(96, 24)
		Me.FLdel.TabIndex = 8
		Me.FLdel.Text = "Delete"
		Me.FLdel.UseVisualStyleBackColor = False
		'
		'TabReport
		'
		Me.TabReport.Caption = "Report"
		Me.TabReport.Name = "TabReport"
		Me.TabReport.Size = New System.Drawing.Size(968, 587)
		'
		'dmsBtnQuickTools
		'
		Me.dmsBtnQuickTools.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
		Me.dmsBtnQuickTools.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.dmsBtnQuickTools.Appearance.ForeColor = System.Drawing.Color.White
		Me.dmsBtnQuickTools.Appearance.Options.UseFont = True
		Me.dmsBtnQuickTools.Appearance.Options.UseForeColor = True
		Me.dmsBtnQuickTools.DefaultButton = False
		Me.dmsBtnQuickTools.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.dmsBtnQuickTools.Location = New System.Drawing.Point(268, 688)
		Me.dmsBtnQuickTools.Name = "dmsBtnQuickTools"
		Me.dmsBtnQuickTools.Size = New System.Drawing.Size(120, 24)
		Me.dmsBtnQuickTools.TabIndex = 20
		Me.dmsBtnQuickTools.Text = "Quick Tools"
		Me.dmsBtnQuickTools.UseVisualStyleBackColor = False
		'
		'dmsBtnPolk
		'
		Me.dmsBtnPolk.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
		Me.dmsBtnPolk.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.dmsBtnPolk.Appearance.ForeColor = System.Drawing.Color.White
		Me.dmsBtnPolk.Appearance.Options.UseFont = True
		Me.dmsBtnPolk.Appearance.Options.UseForeColor = True
		Me.dmsBtnPolk.DefaultButton = False
		Me.dmsBtnPolk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.dmsBtnPolk.Location = New System.Drawing.Point(12, 687)
		Me.dmsBtnPolk.Name = "dmsBtnPolk"
		Me.dmsBtnPolk.Size = New System.Drawing.Size(120, 24)
		Me.dmsBtnPolk.TabIndex = 22
		Me.dmsBtnPolk.Text = "Polk Import"
		Me.dmsBtnPolk.UseVisualStyleBackColor = False
		Me.dmsBtnPolk.Visible = False
		'
		'frmAftersalesContactMangagement
		'
		Me.Appearance.Options.UseFont = True
		Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
		Me.ClientSize = New System.Drawing.Size(1008, 741)
		Me.Controls.Add(Me.dmsBtnPolk)
		Me.Controls.Add(Me.dmsBtnQuickTools)
		Me.Controls.Add(Me.tabCtlMain)
		Me.Controls.Add(Me.DmsButton4)
		Me.Controls.Add(Me.dmsBtnConfig)
		Me.KeyPreview = True
		Me.Name = "frmAftersalesContactMangagement"
		Me.Text = "Aftersales Contact Management System"
		Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
		Me.Controls.SetChildIndex(Me.dmsBtnConfig, 0)
		Me.Controls.SetChildIndex(Me.StatusBar1, 0)
		Me.Controls.SetChildIndex(Me.DmsButton4, 0)
		Me.Controls.SetChildIndex(Me.tabCtlMain, 0)
		Me.Controls.SetChildIndex(Me.dmsBtnQuickTools, 0)
		Me.Controls.SetChildIndex(Me.dmsBtnPolk, 0)
		CType(Me.dmsChkAll.Properties, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.tabCtlMain, System.ComponentModel.ISupportInitialize).EndInit()
		Me.tabCtlMain.ResumeLayout(False)
		Me.tpgMethods.ResumeLayout(False)
		Me.GroupBox3.ResumeLayout(False)
		Me.pnlMethods.ResumeLayout(False)
		Me.pnlMethodInner.ResumeLayout(False)
		Me.GroupBox2.ResumeLayout(False)
		Me.pnlMainList.ResumeLayout(False)
		Me.tpgDetailed.ResumeLayout(False)
		Me.tpgWF.ResumeLayout(False)
		Me.TabPage1.ResumeLayout(False)
		Me.pnlSessionLog.ResumeLayout(False)
		Me.pnlSessionLog.PerformLayout()
		Me.TabPage2.ResumeLayout(False)
		CType(Me.TabControl1, System.ComponentModel.ISupportInitialize).EndInit()
		Me.TabControl1.ResumeLayout(False)
		Me.TabPage3.ResumeLayout(False)
		Me.Panel2.ResumeLayout(False)
		Me.pnlSummaryReport.ResumeLayout(False)
		Me.pnlDets.ResumeLayout(False)
		Me.TabPage4.ResumeLayout(False)
		Me.TabPage5.ResumeLayout(False)
		Me.GroupBox1.ResumeLayout(False)
		Me.Panel1.ResumeLayout(False)
		Me.TabPage6.ResumeLayout(False)
		CType(Me.DmsCheckAll.Properties, System.ComponentModel.ISupportInitialize).EndInit()
		Me.FleetTab.ResumeLayout(False)
		CType(Me.TabPane1, System.ComponentModel.ISupportInitialize).EndInit()
		Me.TabPane1.ResumeLayout(False)
		Me.TabMain.ResumeLayout(False)
		Me.ResumeLayout(False)

	End Sub

End Class
