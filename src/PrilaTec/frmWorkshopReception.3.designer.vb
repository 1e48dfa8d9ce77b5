Partial Class frmWorkshopReception
    Inherits TalvoTia.frmDmsBase

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmWorkshopReception))
        Dim ClsDmsData1 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Dim ClsDmsData2 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Dim ClsDmsData3 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Dim TableColumnDefinition1 As DevExpress.XtraEditors.TableLayout.TableColumnDefinition = New DevExpress.XtraEditors.TableLayout.TableColumnDefinition()
        Dim TableColumnDefinition2 As DevExpress.XtraEditors.TableLayout.TableColumnDefinition = New DevExpress.XtraEditors.TableLayout.TableColumnDefinition()
        Dim TableColumnDefinition3 As DevExpress.XtraEditors.TableLayout.TableColumnDefinition = New DevExpress.XtraEditors.TableLayout.TableColumnDefinition()
        Dim TableColumnDefinition4 As DevExpress.XtraEditors.TableLayout.TableColumnDefinition = New DevExpress.XtraEditors.TableLayout.TableColumnDefinition()
        Dim TableColumnDefinition5 As DevExpress.XtraEditors.TableLayout.TableColumnDefinition = New DevExpress.XtraEditors.TableLayout.TableColumnDefinition()
        Dim TableRowDefinition1 As DevExpress.XtraEditors.TableLayout.TableRowDefinition = New DevExpress.XtraEditors.TableLayout.TableRowDefinition()
        Dim TableRowDefinition2 As DevExpress.XtraEditors.TableLayout.TableRowDefinition = New DevExpress.XtraEditors.TableLayout.TableRowDefinition()
        Dim TableRowDefinition3 As DevExpress.XtraEditors.TableLayout.TableRowDefinition = New DevExpress.XtraEditors.TableLayout.TableRowDefinition()
        Dim TableRowDefinition4 As DevExpress.XtraEditors.TableLayout.TableRowDefinition = New DevExpress.XtraEditors.TableLayout.TableRowDefinition()
        Dim TableSpan1 As DevExpress.XtraEditors.TableLayout.TableSpan = New DevExpress.XtraEditors.TableLayout.TableSpan()
        Dim TableSpan2 As DevExpress.XtraEditors.TableLayout.TableSpan = New DevExpress.XtraEditors.TableLayout.TableSpan()
        Dim TableSpan3 As DevExpress.XtraEditors.TableLayout.TableSpan = New DevExpress.XtraEditors.TableLayout.TableSpan()
        Dim TableSpan4 As DevExpress.XtraEditors.TableLayout.TableSpan = New DevExpress.XtraEditors.TableLayout.TableSpan()
        Dim TileViewItemElement1 As DevExpress.XtraGrid.Views.Tile.TileViewItemElement = New DevExpress.XtraGrid.Views.Tile.TileViewItemElement()
        Dim TileViewItemElement2 As DevExpress.XtraGrid.Views.Tile.TileViewItemElement = New DevExpress.XtraGrid.Views.Tile.TileViewItemElement()
        Dim TileViewItemElement3 As DevExpress.XtraGrid.Views.Tile.TileViewItemElement = New DevExpress.XtraGrid.Views.Tile.TileViewItemElement()
        Dim TileViewItemElement4 As DevExpress.XtraGrid.Views.Tile.TileViewItemElement = New DevExpress.XtraGrid.Views.Tile.TileViewItemElement()
        Dim TileViewItemElement5 As DevExpress.XtraGrid.Views.Tile.TileViewItemElement = New DevExpress.XtraGrid.Views.Tile.TileViewItemElement()
        Dim TileViewItemElement6 As DevExpress.XtraGrid.Views.Tile.TileViewItemElement = New DevExpress.XtraGrid.Views.Tile.TileViewItemElement()
        Dim TileViewItemElement7 As DevExpress.XtraGrid.Views.Tile.TileViewItemElement = New DevExpress.XtraGrid.Views.Tile.TileViewItemElement()
        Dim TileViewItemElement8 As DevExpress.XtraGrid.Views.Tile.TileViewItemElement = New DevExpress.XtraGrid.Views.Tile.TileViewItemElement()
        Dim TileViewItemElement9 As DevExpress.XtraGrid.Views.Tile.TileViewItemElement = New DevExpress.XtraGrid.Views.Tile.TileViewItemElement()
        Dim TileViewItemElement10 As DevExpress.XtraGrid.Views.Tile.TileViewItemElement = New DevExpress.XtraGrid.Views.Tile.TileViewItemElement()
        Dim TileViewItemElement11 As DevExpress.XtraGrid.Views.Tile.TileViewItemElement = New DevExpress.XtraGrid.Views.Tile.TileViewItemElement()
        Me.Type = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.CustomerName = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.Purpose = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.EnqNo = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.Clock = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.FollowUp = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.GroupBox1 = New DorleVo.DmsGroupControl()
        Me.lblCategory = New DorleVo.DmsLabel()
        Me.btnNextDay = New DorleVo.DmsButton()
        Me.btnPrevDay = New DorleVo.DmsButton()
        Me.txtDiaryDate = New DorleVo.DmsTextBox()
        Me.lblDiaryDate = New DorleVo.DmsLabel()
        Me.chkMotDiary = New DorleVo.DmsCheckBox()
        Me.chkFilterPartsOnly = New DorleVo.DmsCheckBox()
        Me.chkFilterToday = New DorleVo.DmsCheckBox()
        Me.chkMyJobsOnly = New DorleVo.DmsCheckBox()
        Me.rptReception = New DorleVo.DmsReport()
        Me.tabControl1 = New DorleVo.NavTabControl()
        Me.tabReception = New DevExpress.XtraTab.XtraTabPage()
        Me.grpWarnings = New DorleVo.DmsGroupControl()
        Me.pnlFollowups = New DevExpress.XtraEditors.PanelControl()
        Me.lbFollowups = New DorleVo.DmsLabel()
        Me.DmsLabel3 = New DorleVo.DmsLabel()
        Me.pnlWarningsVHC = New DevExpress.XtraEditors.PanelControl()
        Me.lblVhcWarnings = New DorleVo.DmsLabel()
        Me.DmsLabel1 = New DorleVo.DmsLabel()
        Me.pnlWarningsBookings = New DevExpress.XtraEditors.PanelControl()
        Me.lblBookingsWarning = New DorleVo.DmsLabel()
        Me.lblWarnings = New DorleVo.DmsLabel()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.DmsGroupControl1 = New DorleVo.DmsGroupControl()
        Me.VScrollBar1 = New DevExpress.XtraEditors.VScrollBar()
        Me.panelMot = New System.Windows.Forms.Panel()
        Me.tabSalesJobs = New DevExpress.XtraTab.XtraTabPage()
        Me.cbEnablePreview = New DorleVo.DmsCheckBox()
        Me.RibbonControl1 = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.btnAppointment = New DevExpress.XtraBars.BarButtonItem()
        Me.btnSearchJob = New DevExpress.XtraBars.BarButtonItem()
        Me.btnViewDiary = New DevExpress.XtraBars.BarButtonItem()
        Me.btnSubContract = New DevExpress.XtraBars.BarButtonItem()
        Me.btnViewCustomer = New DevExpress.XtraBars.BarButtonItem()
        Me.btnPreCheck = New DevExpress.XtraBars.BarButtonItem()
        Me.btnPartsOrderReport = New DevExpress.XtraBars.BarButtonItem()
        Me.btnViewMotDiary = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.btnChangeBranch = New DevExpress.XtraBars.BarButtonItem()
        Me.btnLogout = New DevExpress.XtraBars.BarButtonItem()
        Me.btnClose = New DevExpress.XtraBars.BarButtonItem()
        Me.btnMyJobsOnly = New DevExpress.XtraBars.BarButtonItem()
        Me.btnTodaysJobsOnly = New DevExpress.XtraBars.BarButtonItem()
        Me.btnFilterAwaitingParts = New DevExpress.XtraBars.BarButtonItem()
        Me.btnSelectReceptionist = New DevExpress.XtraBars.BarButtonItem()
        Me.btnRefresh = New DevExpress.XtraBars.BarButtonItem()
        Me.Appointment = New DevExpress.XtraBars.BarButtonGroup()
        Me.btnAppointmentSales = New DevExpress.XtraBars.BarButtonItem()
        Me.ToggleSwitch1 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem3 = New DevExpress.XtraBars.BarButtonItem()
        Me.btnWorkshopControl = New DevExpress.XtraBars.BarButtonItem()
        Me.btnCategoryFilter = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.jobPage = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.QutationsWS = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup4 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup3 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.btnExportSalesJobs = New DorleVo.DmsButton()
        Me.rptSalesWork = New DorleVo.DmsReport()
        Me.tabvehicledashboard = New DevExpress.XtraTab.XtraTabPage()
        Me.tabFollowUps = New DevExpress.XtraTab.XtraTabPage()
        Me.tabEstimates = New DevExpress.XtraTab.XtraTabPage()
        Me.tabBookingsforApproval = New DevExpress.XtraTab.XtraTabPage()
        Me.rptBookingsforApproval = New DorleVo.DmsReport()
        Me.TabVhcJobs = New DevExpress.XtraTab.XtraTabPage()
        Me.VhcKanbanReport1 = New PrilaTec.VhcKanbanReport()
        Me.tabFollowUpsNew = New DevExpress.XtraTab.XtraTabPage()
        Me.TileView = New DevExpress.XtraGrid.GridControl()
        Me.gridViewFollowUps = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn10 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn11 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn12 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.TileView2 = New DevExpress.XtraGrid.Views.Tile.TileView()
        Me.Progress = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.tabTCard = New DevExpress.XtraTab.XtraTabPage()
        Me.SchedulerStorage1 = New DevExpress.XtraScheduler.SchedulerStorage(Me.components)
        Me.PopupControlContainer1 = New DevExpress.XtraBars.PopupControlContainer(Me.components)
        Me.BarToggleSwitchItem1 = New DevExpress.XtraBars.BarToggleSwitchItem()
        Me.TCardToolTip = New DevExpress.Utils.ToolTipController(Me.components)
        Me.BehaviorManager1 = New DevExpress.Utils.Behaviors.BehaviorManager(Me.components)
        Me.BarButtonItem4 = New DevExpress.XtraBars.BarButtonItem()
        Me.chkControllerView = New DorleVo.DmsCheckBox()
        CType(Me.GroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.chkMotDiary.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkFilterPartsOnly.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkFilterToday.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkMyJobsOnly.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabControl1.SuspendLayout()
        Me.tabReception.SuspendLayout()
        CType(Me.grpWarnings, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpWarnings.SuspendLayout()
        CType(Me.pnlFollowups, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlFollowups.SuspendLayout()
        CType(Me.pnlWarningsVHC, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlWarningsVHC.SuspendLayout()
        CType(Me.pnlWarningsBookings, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlWarningsBookings.SuspendLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.DmsGroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DmsGroupControl1.SuspendLayout()
        Me.tabSalesJobs.SuspendLayout()
        CType(Me.cbEnablePreview.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabBookingsforApproval.SuspendLayout()
        Me.TabVhcJobs.SuspendLayout()
        Me.tabFollowUpsNew.SuspendLayout()
        CType(Me.TileView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gridViewFollowUps, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TileView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SchedulerStorage1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PopupControlContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BehaviorManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkControllerView.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'imgIcons
        '
        Me.imgIcons.ImageStream = CType(resources.GetObject("imgIcons.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imgIcons.Images.SetKeyName(0, "")
        Me.imgIcons.Images.SetKeyName(1, "red.ico")
        Me.imgIcons.Images.SetKeyName(2, "green.ico")
        Me.imgIcons.Images.SetKeyName(3, "appointment.ico")
        Me.imgIcons.Images.SetKeyName(4, "collectiontick.ico")
        Me.imgIcons.Images.SetKeyName(5, "collectionno.ico")
        Me.imgIcons.Images.SetKeyName(6, "collectionunknown16.ico")
        Me.imgIcons.Images.SetKeyName(7, "close.ico")
        Me.imgIcons.Images.SetKeyName(8, "closeblack.ico")
        Me.imgIcons.Images.SetKeyName(9, "dashboard.ico")
        Me.imgIcons.Images.SetKeyName(10, "search.ico")
        Me.imgIcons.Images.SetKeyName(11, "classification.ico")
        Me.imgIcons.Images.SetKeyName(12, "foldercolor.ico")
        Me.imgIcons.Images.SetKeyName(13, "photo.ico")
        Me.imgIcons.Images.SetKeyName(14, "user.ico")
        Me.imgIcons.Images.SetKeyName(15, "UserBoss.ico")
        Me.imgIcons.Images.SetKeyName(16, "keycustomer.ico")
        Me.imgIcons.Images.SetKeyName(17, "user.ico")
        Me.imgIcons.Images.SetKeyName(18, "refresh.ico")
        Me.imgIcons.Images.SetKeyName(19, "approve16.ico")
        Me.imgIcons.Images.SetKeyName(20, "OrderNo.ico")
        Me.imgIcons.Images.SetKeyName(21, "Warning.ico")
        Me.imgIcons.Images.SetKeyName(22, "taskCategory.ico")
        '
        'Type
        '
        Me.Type.FieldName = "Type"
        Me.Type.Name = "Type"
        Me.Type.Visible = True
        Me.Type.VisibleIndex = 3
        '
        'CustomerName
        '
        Me.CustomerName.FieldName = "CustomerName"
        Me.CustomerName.Name = "CustomerName"
        Me.CustomerName.Visible = True
        Me.CustomerName.VisibleIndex = 1
        '
        'Purpose
        '
        Me.Purpose.Caption = "Description"
        Me.Purpose.FieldName = "Purpose"
        Me.Purpose.Name = "Purpose"
        Me.Purpose.Visible = True
        Me.Purpose.VisibleIndex = 2
        '
        'EnqNo
        '
        Me.EnqNo.FieldName = "EnqNo"
        Me.EnqNo.Name = "EnqNo"
        Me.EnqNo.Visible = True
        Me.EnqNo.VisibleIndex = 0
        '
        'Clock
        '
        Me.Clock.FieldName = "Clock"
        Me.Clock.Name = "Clock"
        Me.Clock.Visible = True
        Me.Clock.VisibleIndex = 5
        '
        'FollowUp
        '
        Me.FollowUp.FieldName = "FollowUp"
        Me.FollowUp.Name = "FollowUp"
        Me.FollowUp.Visible = True
        Me.FollowUp.VisibleIndex = 6
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Appearance.BackColor = System.Drawing.Color.AliceBlue
        Me.GroupBox1.Appearance.Options.UseBackColor = True
        Me.GroupBox1.Controls.Add(Me.chkControllerView)
        Me.GroupBox1.Controls.Add(Me.lblCategory)
        Me.GroupBox1.Controls.Add(Me.btnNextDay)
        Me.GroupBox1.Controls.Add(Me.btnPrevDay)
        Me.GroupBox1.Controls.Add(Me.txtDiaryDate)
        Me.GroupBox1.Controls.Add(Me.lblDiaryDate)
        Me.GroupBox1.Controls.Add(Me.chkMotDiary)
        Me.GroupBox1.Controls.Add(Me.chkFilterPartsOnly)
        Me.GroupBox1.Controls.Add(Me.chkFilterToday)
        Me.GroupBox1.Controls.Add(Me.chkMyJobsOnly)
        Me.GroupBox1.Location = New System.Drawing.Point(9, 480)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox1.Size = New System.Drawing.Size(880, 59)
        Me.GroupBox1.TabIndex = 3
        Me.GroupBox1.Text = "Filters"
        '
        'lblCategory
        '
        Me.lblCategory.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblCategory.ImageAlign = Nothing
        Me.lblCategory.Location = New System.Drawing.Point(480, 34)
        Me.lblCategory.Name = "lblCategory"
        Me.lblCategory.Size = New System.Drawing.Size(0, 13)
        Me.lblCategory.TabIndex = 8
        Me.lblCategory.TextAlign = Nothing
        '
        'btnNextDay
        '
        Me.btnNextDay.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnNextDay.Appearance.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNextDay.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnNextDay.Appearance.Options.UseBackColor = True
        Me.btnNextDay.Appearance.Options.UseFont = True
        Me.btnNextDay.Appearance.Options.UseForeColor = True
        Me.btnNextDay.DefaultButton = False
        Me.btnNextDay.DmsDataControl = Nothing
        Me.btnNextDay.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnNextDay.Location = New System.Drawing.Point(847, 27)
        Me.btnNextDay.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnNextDay.Name = "btnNextDay"
        Me.btnNextDay.Size = New System.Drawing.Size(32, 23)
        Me.btnNextDay.TabIndex = 7
        Me.btnNextDay.Text = ">>"
        Me.btnNextDay.UseVisualStyleBackColor = False
        Me.btnNextDay.Visible = False
        '
        'btnPrevDay
        '
        Me.btnPrevDay.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnPrevDay.Appearance.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPrevDay.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnPrevDay.Appearance.Options.UseBackColor = True
        Me.btnPrevDay.Appearance.Options.UseFont = True
        Me.btnPrevDay.Appearance.Options.UseForeColor = True
        Me.btnPrevDay.DefaultButton = False
        Me.btnPrevDay.DmsDataControl = Nothing
        Me.btnPrevDay.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPrevDay.Location = New System.Drawing.Point(687, 27)
        Me.btnPrevDay.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnPrevDay.Name = "btnPrevDay"
        Me.btnPrevDay.Size = New System.Drawing.Size(32, 23)
        Me.btnPrevDay.TabIndex = 6
        Me.btnPrevDay.Text = "<<"
        Me.btnPrevDay.UseVisualStyleBackColor = False
        Me.btnPrevDay.Visible = False
        '
        'txtDiaryDate
        '
        Me.txtDiaryDate.AIPrompt = ""
        Me.txtDiaryDate.Amc = 1
        Me.txtDiaryDate.Appearance.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDiaryDate.Appearance.Options.UseFont = True
        Me.txtDiaryDate.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtDiaryDate.DmsDataControl = Nothing
        Me.txtDiaryDate.HintText = ""
        Me.txtDiaryDate.IsModified = False
        Me.txtDiaryDate.IsSage = False
        Me.txtDiaryDate.Location = New System.Drawing.Point(727, 26)
        Me.txtDiaryDate.MultiLine = False
        Me.txtDiaryDate.MultiLineSeperator = "ü"
        Me.txtDiaryDate.Name = "txtDiaryDate"
        Me.txtDiaryDate.Password = False
        Me.txtDiaryDate.ReadOnly = False
        Me.txtDiaryDate.RecordName = "DiaryDate"
        Me.txtDiaryDate.SelectionStart = 0
        Me.txtDiaryDate.Size = New System.Drawing.Size(114, 24)
        Me.txtDiaryDate.Svmc = 0
        Me.txtDiaryDate.TabIndex = 5
        Me.txtDiaryDate.Type = DorleVo.DmsTextBox.DataType.DateType
        Me.txtDiaryDate.Visible = False
        Me.txtDiaryDate.Vmc = 0
        Me.txtDiaryDate.WordWrap = False
        '
        'lblDiaryDate
        '
        Me.lblDiaryDate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblDiaryDate.ImageAlign = Nothing
        Me.lblDiaryDate.Location = New System.Drawing.Point(623, 30)
        Me.lblDiaryDate.Name = "lblDiaryDate"
        Me.lblDiaryDate.Size = New System.Drawing.Size(51, 13)
        Me.lblDiaryDate.TabIndex = 4
        Me.lblDiaryDate.Text = "Diary Date"
        Me.lblDiaryDate.TextAlign = Nothing
        Me.lblDiaryDate.Visible = False
        '
        'chkMotDiary
        '
        Me.chkMotDiary.Amc = 4
        Me.chkMotDiary.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.chkMotDiary.DmsDataControl = Nothing
        Me.chkMotDiary.enabled = True
        Me.chkMotDiary.FlatStyle = Nothing
        Me.chkMotDiary.Location = New System.Drawing.Point(363, 30)
        Me.chkMotDiary.Name = "chkMotDiary"
        Me.chkMotDiary.Properties.Appearance.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkMotDiary.Properties.Appearance.Options.UseFont = True
        Me.chkMotDiary.Properties.Caption = "View Bay Diary"
        Me.chkMotDiary.RecordName = "Filters"
        Me.chkMotDiary.Size = New System.Drawing.Size(123, 19)
        Me.chkMotDiary.Svmc = 0
        Me.chkMotDiary.TabIndex = 3
        Me.chkMotDiary.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.chkMotDiary.TextImageRelation = Nothing
        Me.chkMotDiary.UseVisualStyleBackColor = False
        Me.chkMotDiary.Vmc = 0
        '
        'chkFilterPartsOnly
        '
        Me.chkFilterPartsOnly.Amc = 3
        Me.chkFilterPartsOnly.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.chkFilterPartsOnly.DmsDataControl = Nothing
        Me.chkFilterPartsOnly.enabled = True
        Me.chkFilterPartsOnly.FlatStyle = Nothing
        Me.chkFilterPartsOnly.Location = New System.Drawing.Point(244, 30)
        Me.chkFilterPartsOnly.Name = "chkFilterPartsOnly"
        Me.chkFilterPartsOnly.Properties.Appearance.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkFilterPartsOnly.Properties.Appearance.Options.UseFont = True
        Me.chkFilterPartsOnly.Properties.Caption = "All Parts Orders"
        Me.chkFilterPartsOnly.RecordName = "Filters"
        Me.chkFilterPartsOnly.Size = New System.Drawing.Size(136, 19)
        Me.chkFilterPartsOnly.Svmc = 0
        Me.chkFilterPartsOnly.TabIndex = 2
        Me.chkFilterPartsOnly.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.chkFilterPartsOnly.TextImageRelation = Nothing
        Me.chkFilterPartsOnly.UseVisualStyleBackColor = False
        Me.chkFilterPartsOnly.Vmc = 0
        '
        'chkFilterToday
        '
        Me.chkFilterToday.Amc = 2
        Me.chkFilterToday.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.chkFilterToday.DmsDataControl = Nothing
        Me.chkFilterToday.enabled = True
        Me.chkFilterToday.FlatStyle = Nothing
        Me.chkFilterToday.Location = New System.Drawing.Point(120, 30)
        Me.chkFilterToday.Name = "chkFilterToday"
        Me.chkFilterToday.Properties.Appearance.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkFilterToday.Properties.Appearance.Options.UseFont = True
        Me.chkFilterToday.Properties.Caption = "Todays Jobs Only"
        Me.chkFilterToday.RecordName = "Filters"
        Me.chkFilterToday.Size = New System.Drawing.Size(136, 19)
        Me.chkFilterToday.Svmc = 0
        Me.chkFilterToday.TabIndex = 1
        Me.chkFilterToday.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.chkFilterToday.TextImageRelation = Nothing
        Me.chkFilterToday.UseVisualStyleBackColor = False
        Me.chkFilterToday.Vmc = 0
        '
        'chkMyJobsOnly
        '
        Me.chkMyJobsOnly.Amc = 1
        Me.chkMyJobsOnly.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.chkMyJobsOnly.DmsDataControl = Nothing
        Me.chkMyJobsOnly.enabled = True
        Me.chkMyJobsOnly.FlatStyle = Nothing
        Me.chkMyJobsOnly.Location = New System.Drawing.Point(8, 30)
        Me.chkMyJobsOnly.Name = "chkMyJobsOnly"
        Me.chkMyJobsOnly.Properties.Appearance.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkMyJobsOnly.Properties.Appearance.Options.UseFont = True
        Me.chkMyJobsOnly.Properties.Caption = "My Jobs Only"
        Me.chkMyJobsOnly.RecordName = "Filters"
        Me.chkMyJobsOnly.Size = New System.Drawing.Size(104, 19)
        Me.chkMyJobsOnly.Svmc = 0
        Me.chkMyJobsOnly.TabIndex = 0
        Me.chkMyJobsOnly.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.chkMyJobsOnly.TextImageRelation = Nothing
        Me.chkMyJobsOnly.UseVisualStyleBackColor = False
        Me.chkMyJobsOnly.Vmc = 0
        '
        'rptReception
        '
        Me.rptReception.AllowColumnMove = False
        Me.rptReception.AllowSort = True
        Me.rptReception.AllowUpdate = False
        Me.rptReception.AllowUpdateOnBlur = False
        Me.rptReception.AlternatingRows = False
        Me.rptReception.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rptReception.Appearance.ForeColor = System.Drawing.Color.MidnightBlue
        Me.rptReception.Appearance.Options.UseFont = True
        Me.rptReception.Appearance.Options.UseForeColor = True
        Me.rptReception.AutoFilter = True
        Me.rptReception.CacheResults = False
        Me.rptReception.CaptionHeight = 17
        Me.rptReception.CollapseColor = System.Drawing.Color.Black
        Me.rptReception.ComboBoxSource = Nothing
        Me.rptReception.Cursor = System.Windows.Forms.Cursors.Default
        Me.rptReception.DataMember = ""
        Me.rptReception.DataSource = Nothing
        Me.rptReception.DataView = Nothing
        Me.rptReception.DisableDefaultRightClick = False
        ClsDmsData1.NoEvents = False
        ClsDmsData1.OperatingSilent = False
        ClsDmsData1.SessionId = Nothing
        Me.rptReception.DmsDataControl = ClsDmsData1
        Me.rptReception.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rptReception.ExpandColor = System.Drawing.Color.Black
        Me.rptReception.ExportInProgress = False
        Me.rptReception.FetchRowStyles = True
        Me.rptReception.FilterBar = False
        Me.rptReception.GroupBar = False
        Me.rptReception.GroupByCaption = "Drag a column header here to group by that column"
        Me.rptReception.GroupSummary = DorleVo.DmsReport.GroupFooterMode.Singleline
        Me.rptReception.Heading = "Report"
        Me.rptReception.Location = New System.Drawing.Point(4, 23)
        Me.rptReception.LookupDataSource = Nothing
        Me.rptReception.MainViewStyle = DorleVo.DmsReport.ViewStyles.Grid
        Me.rptReception.MarqueeStyle = Nothing
        Me.rptReception.MultiSelect = False
        Me.rptReception.Name = "rptReception"
        Me.rptReception.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.rptReception.ScrollTrack = False
        Me.rptReception.ShowSelectedCell = True
        Me.rptReception.Size = New System.Drawing.Size(1320, 378)
        Me.rptReception.SourceDataView = Nothing
        Me.rptReception.TabIndex = 5
        Me.rptReception.ToolTipController = Nothing
        Me.rptReception.WrapCellPointer = True
        '
        'tabControl1
        '
        Me.tabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tabControl1.HeaderLocation = DevExpress.XtraTab.TabHeaderLocation.Bottom
        Me.tabControl1.Location = New System.Drawing.Point(0, 97)
        Me.tabControl1.Name = "tabControl1"
        Me.tabControl1.SelectedTabPage = Me.tabReception
        Me.tabControl1.Size = New System.Drawing.Size(1350, 580)
        Me.tabControl1.TabIndex = 6
        Me.tabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tabReception, Me.tabSalesJobs, Me.tabvehicledashboard, Me.tabFollowUps, Me.tabEstimates, Me.tabBookingsforApproval, Me.TabVhcJobs, Me.tabFollowUpsNew})
        '
        'tabReception
        '
        Me.tabReception.AutoScroll = True
        Me.tabReception.Controls.Add(Me.grpWarnings)
        Me.tabReception.Controls.Add(Me.lblWarnings)
        Me.tabReception.Controls.Add(Me.PanelControl2)
        Me.tabReception.Controls.Add(Me.panelMot)
        Me.tabReception.Controls.Add(Me.GroupBox1)
        Me.tabReception.Name = "tabReception"
        Me.tabReception.Size = New System.Drawing.Size(1344, 552)
        Me.tabReception.Text = "Reception"
        '
        'grpWarnings
        '
        Me.grpWarnings.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpWarnings.Appearance.BackColor = System.Drawing.Color.AliceBlue
        Me.grpWarnings.Appearance.Options.UseBackColor = True
        Me.grpWarnings.Controls.Add(Me.pnlFollowups)
        Me.grpWarnings.Controls.Add(Me.pnlWarningsVHC)
        Me.grpWarnings.Controls.Add(Me.pnlWarningsBookings)
        Me.grpWarnings.Location = New System.Drawing.Point(895, 480)
        Me.grpWarnings.Name = "grpWarnings"
        Me.grpWarnings.Padding = New System.Windows.Forms.Padding(2)
        Me.grpWarnings.ShowCaption = False
        Me.grpWarnings.Size = New System.Drawing.Size(446, 69)
        Me.grpWarnings.TabIndex = 12
        '
        'pnlFollowups
        '
        Me.pnlFollowups.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.pnlFollowups.Appearance.Options.UseBackColor = True
        Me.pnlFollowups.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnlFollowups.Controls.Add(Me.lbFollowups)
        Me.pnlFollowups.Controls.Add(Me.DmsLabel3)
        Me.pnlFollowups.Location = New System.Drawing.Point(297, 5)
        Me.pnlFollowups.Name = "pnlFollowups"
        Me.pnlFollowups.Size = New System.Drawing.Size(140, 60)
        Me.pnlFollowups.TabIndex = 2
        '
        'lbFollowups
        '
        Me.lbFollowups.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbFollowups.Appearance.Options.UseFont = True
        Me.lbFollowups.Appearance.Options.UseTextOptions = True
        Me.lbFollowups.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lbFollowups.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lbFollowups.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lbFollowups.ImageAlign = Nothing
        Me.lbFollowups.Location = New System.Drawing.Point(3, 22)
        Me.lbFollowups.Name = "lbFollowups"
        Me.lbFollowups.Size = New System.Drawing.Size(133, 16)
        Me.lbFollowups.TabIndex = 2
        Me.lbFollowups.TextAlign = "center"
        '
        'DmsLabel3
        '
        Me.DmsLabel3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel3.ImageAlign = Nothing
        Me.DmsLabel3.Location = New System.Drawing.Point(103, 25)
        Me.DmsLabel3.Name = "DmsLabel3"
        Me.DmsLabel3.Size = New System.Drawing.Size(0, 13)
        Me.DmsLabel3.TabIndex = 1
        Me.DmsLabel3.TextAlign = Nothing
        '
        'pnlWarningsVHC
        '
        Me.pnlWarningsVHC.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.pnlWarningsVHC.Appearance.Options.UseBackColor = True
        Me.pnlWarningsVHC.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnlWarningsVHC.Controls.Add(Me.lblVhcWarnings)
        Me.pnlWarningsVHC.Controls.Add(Me.DmsLabel1)
        Me.pnlWarningsVHC.Location = New System.Drawing.Point(151, 5)
        Me.pnlWarningsVHC.Name = "pnlWarningsVHC"
        Me.pnlWarningsVHC.Size = New System.Drawing.Size(140, 60)
        Me.pnlWarningsVHC.TabIndex = 1
        '
        'lblVhcWarnings
        '
        Me.lblVhcWarnings.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVhcWarnings.Appearance.Options.UseFont = True
        Me.lblVhcWarnings.Appearance.Options.UseTextOptions = True
        Me.lblVhcWarnings.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblVhcWarnings.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblVhcWarnings.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblVhcWarnings.ImageAlign = Nothing
        Me.lblVhcWarnings.Location = New System.Drawing.Point(3, 22)
        Me.lblVhcWarnings.Name = "lblVhcWarnings"
        Me.lblVhcWarnings.Size = New System.Drawing.Size(134, 19)
        Me.lblVhcWarnings.TabIndex = 2
        Me.lblVhcWarnings.TextAlign = "center"
        '
        'DmsLabel1
        '
        Me.DmsLabel1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel1.ImageAlign = Nothing
        Me.DmsLabel1.Location = New System.Drawing.Point(103, 25)
        Me.DmsLabel1.Name = "DmsLabel1"
        Me.DmsLabel1.Size = New System.Drawing.Size(0, 13)
        Me.DmsLabel1.TabIndex = 1
        Me.DmsLabel1.TextAlign = Nothing
        '
        'pnlWarningsBookings
        '
        Me.pnlWarningsBookings.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.pnlWarningsBookings.Appearance.Options.UseBackColor = True
        Me.pnlWarningsBookings.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnlWarningsBookings.Controls.Add(Me.lblBookingsWarning)
        Me.pnlWarningsBookings.Location = New System.Drawing.Point(5, 5)
        Me.pnlWarningsBookings.Name = "pnlWarningsBookings"
        Me.pnlWarningsBookings.Size = New System.Drawing.Size(140, 60)
        Me.pnlWarningsBookings.TabIndex = 0
        '
        'lblBookingsWarning
        '
        Me.lblBookingsWarning.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBookingsWarning.Appearance.Options.UseFont = True
        Me.lblBookingsWarning.Appearance.Options.UseTextOptions = True
        Me.lblBookingsWarning.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblBookingsWarning.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblBookingsWarning.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblBookingsWarning.ImageAlign = Nothing
        Me.lblBookingsWarning.Location = New System.Drawing.Point(5, 22)
        Me.lblBookingsWarning.Name = "lblBookingsWarning"
        Me.lblBookingsWarning.Size = New System.Drawing.Size(132, 19)
        Me.lblBookingsWarning.TabIndex = 0
        Me.lblBookingsWarning.TextAlign = ""
        '
        'lblWarnings
        '
        Me.lblWarnings.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblWarnings.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblWarnings.Appearance.ForeColor = System.Drawing.Color.White
        Me.lblWarnings.Appearance.Options.UseBackColor = True
        Me.lblWarnings.Appearance.Options.UseForeColor = True
        Me.lblWarnings.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblWarnings.ImageAlign = Nothing
        Me.lblWarnings.Location = New System.Drawing.Point(772, 383)
        Me.lblWarnings.Name = "lblWarnings"
        Me.lblWarnings.Size = New System.Drawing.Size(0, 13)
        Me.lblWarnings.TabIndex = 7
        Me.lblWarnings.TextAlign = Nothing
        Me.lblWarnings.Visible = False
        '
        'PanelControl2
        '
        Me.PanelControl2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl2.Controls.Add(Me.DmsGroupControl1)
        Me.PanelControl2.Controls.Add(Me.VScrollBar1)
        Me.PanelControl2.Location = New System.Drawing.Point(1, 1)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(1354, 473)
        Me.PanelControl2.TabIndex = 11
        '
        'DmsGroupControl1
        '
        Me.DmsGroupControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DmsGroupControl1.Appearance.BackColor = System.Drawing.Color.AliceBlue
        Me.DmsGroupControl1.Appearance.Options.UseBackColor = True
        Me.DmsGroupControl1.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.DmsGroupControl1.AppearanceCaption.ForeColor = System.Drawing.Color.White
        Me.DmsGroupControl1.AppearanceCaption.Options.UseFont = True
        Me.DmsGroupControl1.AppearanceCaption.Options.UseForeColor = True
        Me.DmsGroupControl1.Controls.Add(Me.rptReception)
        Me.DmsGroupControl1.Location = New System.Drawing.Point(12, 43)
        Me.DmsGroupControl1.Name = "DmsGroupControl1"
        Me.DmsGroupControl1.Padding = New System.Windows.Forms.Padding(2)
        Me.DmsGroupControl1.Size = New System.Drawing.Size(1328, 405)
        Me.DmsGroupControl1.TabIndex = 12
        Me.DmsGroupControl1.Text = "Jobs"
        '
        'VScrollBar1
        '
        Me.VScrollBar1.Dock = System.Windows.Forms.DockStyle.Right
        Me.VScrollBar1.Location = New System.Drawing.Point(1337, 2)
        Me.VScrollBar1.Name = "VScrollBar1"
        Me.VScrollBar1.Size = New System.Drawing.Size(15, 469)
        Me.VScrollBar1.TabIndex = 11
        Me.VScrollBar1.Visible = False
        '
        'panelMot
        '
        Me.panelMot.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.panelMot.Location = New System.Drawing.Point(1077, 4)
        Me.panelMot.Name = "panelMot"
        Me.panelMot.Size = New System.Drawing.Size(280, 445)
        Me.panelMot.TabIndex = 6
        '
        'tabSalesJobs
        '
        Me.tabSalesJobs.Controls.Add(Me.cbEnablePreview)
        Me.tabSalesJobs.Controls.Add(Me.btnExportSalesJobs)
        Me.tabSalesJobs.Controls.Add(Me.rptSalesWork)
        Me.tabSalesJobs.Name = "tabSalesJobs"
        Me.tabSalesJobs.Size = New System.Drawing.Size(1344, 552)
        Me.tabSalesJobs.Text = "Sales Work"
        '
        'cbEnablePreview
        '
        Me.cbEnablePreview.Amc = 0
        Me.cbEnablePreview.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cbEnablePreview.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.cbEnablePreview.DmsDataControl = Nothing
        Me.cbEnablePreview.enabled = True
        Me.cbEnablePreview.FlatStyle = Nothing
        Me.cbEnablePreview.Location = New System.Drawing.Point(1017, 56)
        Me.cbEnablePreview.MenuManager = Me.RibbonControl1
        Me.cbEnablePreview.Name = "cbEnablePreview"
        Me.cbEnablePreview.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbEnablePreview.Properties.Appearance.Options.UseFont = True
        Me.cbEnablePreview.Properties.Caption = "Enable Preview"
        Me.cbEnablePreview.RecordName = Nothing
        Me.cbEnablePreview.Size = New System.Drawing.Size(97, 19)
        Me.cbEnablePreview.Svmc = 0
        Me.cbEnablePreview.TabIndex = 8
        Me.cbEnablePreview.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.cbEnablePreview.TextImageRelation = Nothing
        Me.cbEnablePreview.UseVisualStyleBackColor = False
        Me.cbEnablePreview.Vmc = 0
        '
        'RibbonControl1
        '
        Me.RibbonControl1.ExpandCollapseItem.Id = 0
        Me.RibbonControl1.Images = Me.imgIcons
        Me.RibbonControl1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl1.ExpandCollapseItem, Me.btnAppointment, Me.btnSearchJob, Me.btnViewDiary, Me.btnSubContract, Me.btnViewCustomer, Me.btnPreCheck, Me.btnPartsOrderReport, Me.btnViewMotDiary, Me.BarButtonItem1, Me.btnChangeBranch, Me.btnLogout, Me.btnClose, Me.btnMyJobsOnly, Me.btnTodaysJobsOnly, Me.btnFilterAwaitingParts, Me.btnSelectReceptionist, Me.btnRefresh, Me.Appointment, Me.btnAppointmentSales, Me.ToggleSwitch1, Me.BarButtonItem2, Me.BarButtonItem3, Me.btnWorkshopControl, Me.btnCategoryFilter})
        Me.RibbonControl1.LargeImages = Me.imgIcons
        Me.RibbonControl1.Location = New System.Drawing.Point(5, 0)
        Me.RibbonControl1.MaxItemId = 28
        Me.RibbonControl1.Name = "RibbonControl1"
        Me.RibbonControl1.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage1})
        Me.RibbonControl1.ShowApplicationButton = DevExpress.Utils.DefaultBoolean.False
        Me.RibbonControl1.ShowPageHeadersMode = DevExpress.XtraBars.Ribbon.ShowPageHeadersMode.Hide
        Me.RibbonControl1.Size = New System.Drawing.Size(1345, 114)
        Me.RibbonControl1.ToolbarLocation = DevExpress.XtraBars.Ribbon.RibbonQuickAccessToolbarLocation.Hidden
        '
        'btnAppointment
        '
        Me.btnAppointment.Caption = "Appointment"
        Me.btnAppointment.CausesValidation = True
        Me.btnAppointment.Id = 0
        Me.btnAppointment.ImageOptions.Image = CType(resources.GetObject("btnAppointment.ImageOptions.Image"), System.Drawing.Image)
        Me.btnAppointment.ImageOptions.ImageIndex = 1
        Me.btnAppointment.ImageOptions.LargeImage = CType(resources.GetObject("btnAppointment.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnAppointment.ImageOptions.LargeImageIndex = 1
        Me.btnAppointment.Name = "btnAppointment"
        '
        'btnSearchJob
        '
        Me.btnSearchJob.Caption = "Job Search"
        Me.btnSearchJob.CausesValidation = True
        Me.btnSearchJob.Id = 1
        Me.btnSearchJob.ImageOptions.Image = CType(resources.GetObject("btnSearchJob.ImageOptions.Image"), System.Drawing.Image)
        Me.btnSearchJob.ImageOptions.LargeImage = CType(resources.GetObject("btnSearchJob.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnSearchJob.ImageOptions.LargeImageIndex = 18
        Me.btnSearchJob.Name = "btnSearchJob"
        '
        'btnViewDiary
        '
        Me.btnViewDiary.Caption = "View Diary"
        Me.btnViewDiary.CausesValidation = True
        Me.btnViewDiary.Id = 2
        Me.btnViewDiary.ImageOptions.Image = CType(resources.GetObject("btnViewDiary.ImageOptions.Image"), System.Drawing.Image)
        Me.btnViewDiary.ImageOptions.LargeImage = CType(resources.GetObject("btnViewDiary.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnViewDiary.ImageOptions.LargeImageIndex = 20
        Me.btnViewDiary.Name = "btnViewDiary"
        '
        'btnSubContract
        '
        Me.btnSubContract.Caption = "Sub Contract"
        Me.btnSubContract.CausesValidation = True
        Me.btnSubContract.Id = 3
        Me.btnSubContract.ImageOptions.Image = CType(resources.GetObject("btnSubContract.ImageOptions.Image"), System.Drawing.Image)
        Me.btnSubContract.ImageOptions.LargeImage = CType(resources.GetObject("btnSubContract.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnSubContract.ImageOptions.LargeImageIndex = 13
        Me.btnSubContract.Name = "btnSubContract"
        '
        'btnViewCustomer
        '
        Me.btnViewCustomer.Caption = "Customer"
        Me.btnViewCustomer.CausesValidation = True
        Me.btnViewCustomer.Id = 4
        Me.btnViewCustomer.ImageOptions.Image = CType(resources.GetObject("btnViewCustomer.ImageOptions.Image"), System.Drawing.Image)
        Me.btnViewCustomer.ImageOptions.LargeImage = CType(resources.GetObject("btnViewCustomer.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnViewCustomer.ImageOptions.LargeImageIndex = 4
        Me.btnViewCustomer.Name = "btnViewCustomer"
        '
        'btnPreCheck
        '
        Me.btnPreCheck.Caption = "Pre-Check Report"
        Me.btnPreCheck.CausesValidation = True
        Me.btnPreCheck.Id = 5
        Me.btnPreCheck.ImageOptions.Image = CType(resources.GetObject("btnPreCheck.ImageOptions.Image"), System.Drawing.Image)
        Me.btnPreCheck.ImageOptions.LargeImage = CType(resources.GetObject("btnPreCheck.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnPreCheck.ImageOptions.LargeImageIndex = 20
        Me.btnPreCheck.Name = "btnPreCheck"
        '
        'btnPartsOrderReport
        '
        Me.btnPartsOrderReport.Caption = "Parts Order Report"
        Me.btnPartsOrderReport.CausesValidation = True
        Me.btnPartsOrderReport.Id = 6
        Me.btnPartsOrderReport.ImageOptions.Image = CType(resources.GetObject("btnPartsOrderReport.ImageOptions.Image"), System.Drawing.Image)
        Me.btnPartsOrderReport.ImageOptions.LargeImage = CType(resources.GetObject("btnPartsOrderReport.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnPartsOrderReport.ImageOptions.LargeImageIndex = 20
        Me.btnPartsOrderReport.Name = "btnPartsOrderReport"
        '
        'btnViewMotDiary
        '
        Me.btnViewMotDiary.Caption = "Bay Diary"
        Me.btnViewMotDiary.CausesValidation = True
        Me.btnViewMotDiary.Id = 7
        Me.btnViewMotDiary.ImageOptions.Image = CType(resources.GetObject("btnViewMotDiary.ImageOptions.Image"), System.Drawing.Image)
        Me.btnViewMotDiary.ImageOptions.LargeImage = CType(resources.GetObject("btnViewMotDiary.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnViewMotDiary.ImageOptions.LargeImageIndex = 20
        Me.btnViewMotDiary.Name = "btnViewMotDiary"
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.Caption = "Collections Report"
        Me.BarButtonItem1.CausesValidation = True
        Me.BarButtonItem1.Id = 8
        Me.BarButtonItem1.ImageOptions.Image = CType(resources.GetObject("BarButtonItem1.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem1.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem1.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem1.ImageOptions.LargeImageIndex = 20
        Me.BarButtonItem1.Name = "BarButtonItem1"
        '
        'btnChangeBranch
        '
        Me.btnChangeBranch.Caption = "Change Branch"
        Me.btnChangeBranch.CausesValidation = True
        Me.btnChangeBranch.Id = 9
        Me.btnChangeBranch.ImageOptions.Image = CType(resources.GetObject("btnChangeBranch.ImageOptions.Image"), System.Drawing.Image)
        Me.btnChangeBranch.ImageOptions.LargeImage = CType(resources.GetObject("btnChangeBranch.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnChangeBranch.ImageOptions.LargeImageIndex = 11
        Me.btnChangeBranch.Name = "btnChangeBranch"
        '
        'btnLogout
        '
        Me.btnLogout.Caption = "Log Out"
        Me.btnLogout.CausesValidation = True
        Me.btnLogout.Id = 10
        Me.btnLogout.ImageOptions.Image = CType(resources.GetObject("btnLogout.ImageOptions.Image"), System.Drawing.Image)
        Me.btnLogout.ImageOptions.LargeImage = CType(resources.GetObject("btnLogout.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnLogout.ImageOptions.LargeImageIndex = 2
        Me.btnLogout.Name = "btnLogout"
        '
        'btnClose
        '
        Me.btnClose.Caption = "Close"
        Me.btnClose.CausesValidation = True
        Me.btnClose.Id = 11
        Me.btnClose.ImageOptions.Image = CType(resources.GetObject("btnClose.ImageOptions.Image"), System.Drawing.Image)
        Me.btnClose.ImageOptions.LargeImage = CType(resources.GetObject("btnClose.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnClose.ImageOptions.LargeImageIndex = 0
        Me.btnClose.Name = "btnClose"
        '
        'btnMyJobsOnly
        '
        Me.btnMyJobsOnly.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.Check
        Me.btnMyJobsOnly.Caption = "My Jobs Only"
        Me.btnMyJobsOnly.CausesValidation = True
        Me.btnMyJobsOnly.Id = 12
        Me.btnMyJobsOnly.ImageOptions.Image = CType(resources.GetObject("btnMyJobsOnly.ImageOptions.Image"), System.Drawing.Image)
        Me.btnMyJobsOnly.ImageOptions.LargeImage = CType(resources.GetObject("btnMyJobsOnly.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnMyJobsOnly.ImageOptions.LargeImageIndex = 18
        Me.btnMyJobsOnly.Name = "btnMyJobsOnly"
        '
        'btnTodaysJobsOnly
        '
        Me.btnTodaysJobsOnly.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.Check
        Me.btnTodaysJobsOnly.Caption = "Todays Jobs"
        Me.btnTodaysJobsOnly.CausesValidation = True
        Me.btnTodaysJobsOnly.Id = 13
        Me.btnTodaysJobsOnly.ImageOptions.LargeImage = CType(resources.GetObject("btnTodaysJobsOnly.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnTodaysJobsOnly.ImageOptions.LargeImageIndex = 18
        Me.btnTodaysJobsOnly.Name = "btnTodaysJobsOnly"
        '
        'btnFilterAwaitingParts
        '
        Me.btnFilterAwaitingParts.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.Check
        Me.btnFilterAwaitingParts.Caption = "Awaiting Parts Only"
        Me.btnFilterAwaitingParts.CausesValidation = True
        Me.btnFilterAwaitingParts.Id = 14
        Me.btnFilterAwaitingParts.ImageOptions.Image = CType(resources.GetObject("btnFilterAwaitingParts.ImageOptions.Image"), System.Drawing.Image)
        Me.btnFilterAwaitingParts.ImageOptions.LargeImage = CType(resources.GetObject("btnFilterAwaitingParts.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnFilterAwaitingParts.ImageOptions.LargeImageIndex = 12
        Me.btnFilterAwaitingParts.Name = "btnFilterAwaitingParts"
        '
        'btnSelectReceptionist
        '
        Me.btnSelectReceptionist.Caption = "Select Receptionist"
        Me.btnSelectReceptionist.CausesValidation = True
        Me.btnSelectReceptionist.Enabled = False
        Me.btnSelectReceptionist.Id = 15
        Me.btnSelectReceptionist.ImageOptions.Image = CType(resources.GetObject("btnSelectReceptionist.ImageOptions.Image"), System.Drawing.Image)
        Me.btnSelectReceptionist.ImageOptions.LargeImage = CType(resources.GetObject("btnSelectReceptionist.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnSelectReceptionist.ImageOptions.LargeImageIndex = 3
        Me.btnSelectReceptionist.Name = "btnSelectReceptionist"
        '
        'btnRefresh
        '
        Me.btnRefresh.Caption = "Refresh"
        Me.btnRefresh.CausesValidation = True
        Me.btnRefresh.Id = 16
        Me.btnRefresh.ImageOptions.Image = CType(resources.GetObject("btnRefresh.ImageOptions.Image"), System.Drawing.Image)
        Me.btnRefresh.ImageOptions.LargeImage = CType(resources.GetObject("btnRefresh.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnRefresh.ImageOptions.LargeImageIndex = 10
        Me.btnRefresh.Name = "btnRefresh"
        '
        'Appointment
        '
        Me.Appointment.Caption = "BarButtonGroup1"
        Me.Appointment.Id = 17
        Me.Appointment.ImageOptions.LargeImageIndex = 1
        Me.Appointment.Name = "Appointment"
        '
        'btnAppointmentSales
        '
        Me.btnAppointmentSales.Caption = "Sales Appointment"
        Me.btnAppointmentSales.CausesValidation = True
        Me.btnAppointmentSales.Id = 18
        Me.btnAppointmentSales.ImageOptions.Image = CType(resources.GetObject("btnAppointmentSales.ImageOptions.Image"), System.Drawing.Image)
        Me.btnAppointmentSales.ImageOptions.ImageIndex = 1
        Me.btnAppointmentSales.ImageOptions.LargeImage = CType(resources.GetObject("btnAppointmentSales.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnAppointmentSales.ImageOptions.LargeImageIndex = 1
        Me.btnAppointmentSales.Name = "btnAppointmentSales"
        '
        'ToggleSwitch1
        '
        Me.ToggleSwitch1.Caption = "Grid View"
        Me.ToggleSwitch1.CausesValidation = True
        Me.ToggleSwitch1.Id = 20
        Me.ToggleSwitch1.ImageOptions.LargeImage = CType(resources.GetObject("ToggleSwitch1.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.ToggleSwitch1.Name = "ToggleSwitch1"
        '
        'BarButtonItem2
        '
        Me.BarButtonItem2.Caption = "New Quotations"
        Me.BarButtonItem2.Id = 22
        Me.BarButtonItem2.ImageOptions.Image = CType(resources.GetObject("BarButtonItem2.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem2.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem2.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem2.Name = "BarButtonItem2"
        '
        'BarButtonItem3
        '
        Me.BarButtonItem3.Caption = "View Quotation"
        Me.BarButtonItem3.Id = 23
        Me.BarButtonItem3.ImageOptions.Image = CType(resources.GetObject("BarButtonItem3.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem3.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem3.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem3.Name = "BarButtonItem3"
        '
        'btnWorkshopControl
        '
        Me.btnWorkshopControl.Caption = "Workshop Control"
        Me.btnWorkshopControl.Id = 26
        Me.btnWorkshopControl.ImageOptions.SvgImage = CType(resources.GetObject("btnWorkshopControl.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnWorkshopControl.Name = "btnWorkshopControl"
        Me.btnWorkshopControl.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'btnCategoryFilter
        '
        Me.btnCategoryFilter.Caption = "Category"
        Me.btnCategoryFilter.Id = 27
        Me.btnCategoryFilter.ImageOptions.SvgImage = CType(resources.GetObject("btnCategoryFilter.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnCategoryFilter.Name = "btnCategoryFilter"
        '
        'RibbonPage1
        '
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.jobPage, Me.QutationsWS, Me.RibbonPageGroup1, Me.RibbonPageGroup2, Me.RibbonPageGroup4, Me.RibbonPageGroup3})
        Me.RibbonPage1.Name = "RibbonPage1"
        Me.RibbonPage1.Text = "RibbonPage1"
        '
        'jobPage
        '
        Me.jobPage.ItemLinks.Add(Me.btnAppointment)
        Me.jobPage.ItemLinks.Add(Me.btnAppointmentSales)
        Me.jobPage.ItemLinks.Add(Me.btnSearchJob)
        Me.jobPage.ItemLinks.Add(Me.btnSubContract)
        Me.jobPage.Name = "jobPage"
        Me.jobPage.Text = "Jobs"
        '
        'QutationsWS
        '
        Me.QutationsWS.ItemLinks.Add(Me.BarButtonItem2)
        Me.QutationsWS.ItemLinks.Add(Me.BarButtonItem3)
        Me.QutationsWS.Name = "QutationsWS"
        Me.QutationsWS.Text = "Qutations"
        '
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnViewCustomer)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnPreCheck)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnViewDiary)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnPartsOrderReport)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnViewMotDiary)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem1)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.ToggleSwitch1)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnWorkshopControl)
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        Me.RibbonPageGroup1.Text = "View"
        '
        'RibbonPageGroup2
        '
        Me.RibbonPageGroup2.ItemLinks.Add(Me.btnRefresh)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.btnChangeBranch)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.btnLogout)
        Me.RibbonPageGroup2.Name = "RibbonPageGroup2"
        Me.RibbonPageGroup2.Text = "Utilities"
        '
        'RibbonPageGroup4
        '
        Me.RibbonPageGroup4.ItemLinks.Add(Me.btnMyJobsOnly)
        Me.RibbonPageGroup4.ItemLinks.Add(Me.btnTodaysJobsOnly)
        Me.RibbonPageGroup4.ItemLinks.Add(Me.btnFilterAwaitingParts)
        Me.RibbonPageGroup4.ItemLinks.Add(Me.btnSelectReceptionist)
        Me.RibbonPageGroup4.ItemLinks.Add(Me.btnCategoryFilter)
        Me.RibbonPageGroup4.Name = "RibbonPageGroup4"
        Me.RibbonPageGroup4.Text = "Filter"
        '
        'RibbonPageGroup3
        '
        Me.RibbonPageGroup3.ItemLinks.Add(Me.btnClose)
        Me.RibbonPageGroup3.Name = "RibbonPageGroup3"
        Me.RibbonPageGroup3.Text = "Close"
        '
        'btnExportSalesJobs
        '
        Me.btnExportSalesJobs.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnExportSalesJobs.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnExportSalesJobs.Appearance.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExportSalesJobs.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnExportSalesJobs.Appearance.Options.UseBackColor = True
        Me.btnExportSalesJobs.Appearance.Options.UseFont = True
        Me.btnExportSalesJobs.Appearance.Options.UseForeColor = True
        Me.btnExportSalesJobs.DefaultButton = False
        Me.btnExportSalesJobs.DmsDataControl = Nothing
        Me.btnExportSalesJobs.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnExportSalesJobs.Location = New System.Drawing.Point(1017, 415)
        Me.btnExportSalesJobs.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnExportSalesJobs.Name = "btnExportSalesJobs"
        Me.btnExportSalesJobs.Size = New System.Drawing.Size(51, 18)
        Me.btnExportSalesJobs.TabIndex = 7
        Me.btnExportSalesJobs.Text = "Export"
        Me.btnExportSalesJobs.UseVisualStyleBackColor = False
        '
        'rptSalesWork
        '
        Me.rptSalesWork.AllowColumnMove = False
        Me.rptSalesWork.AllowSort = True
        Me.rptSalesWork.AllowUpdate = False
        Me.rptSalesWork.AllowUpdateOnBlur = False
        Me.rptSalesWork.AlternatingRows = True
        Me.rptSalesWork.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rptSalesWork.Appearance.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rptSalesWork.Appearance.Options.UseFont = True
        Me.rptSalesWork.AutoFilter = True
        Me.rptSalesWork.CacheResults = False
        Me.rptSalesWork.CaptionHeight = 17
        Me.rptSalesWork.CollapseColor = System.Drawing.Color.Black
        Me.rptSalesWork.ComboBoxSource = Nothing
        Me.rptSalesWork.Cursor = System.Windows.Forms.Cursors.Default
        Me.rptSalesWork.DataMember = ""
        Me.rptSalesWork.DataSource = Nothing
        Me.rptSalesWork.DataView = Nothing
        Me.rptSalesWork.DisableDefaultRightClick = False
        ClsDmsData2.NoEvents = False
        ClsDmsData2.OperatingSilent = False
        ClsDmsData2.SessionId = Nothing
        Me.rptSalesWork.DmsDataControl = ClsDmsData2
        Me.rptSalesWork.ExpandColor = System.Drawing.Color.Black
        Me.rptSalesWork.ExportInProgress = False
        Me.rptSalesWork.FetchRowStyles = True
        Me.rptSalesWork.FilterBar = False
        Me.rptSalesWork.GroupBar = False
        Me.rptSalesWork.GroupByCaption = "Drag a column header here to group by that column"
        Me.rptSalesWork.GroupSummary = DorleVo.DmsReport.GroupFooterMode.Singleline
        Me.rptSalesWork.Heading = "Report"
        Me.rptSalesWork.Location = New System.Drawing.Point(7, 7)
        Me.rptSalesWork.LookupDataSource = Nothing
        Me.rptSalesWork.MainViewStyle = DorleVo.DmsReport.ViewStyles.Grid
        Me.rptSalesWork.MarqueeStyle = Nothing
        Me.rptSalesWork.MultiSelect = False
        Me.rptSalesWork.Name = "rptSalesWork"
        Me.rptSalesWork.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.rptSalesWork.ScrollTrack = False
        Me.rptSalesWork.ShowSelectedCell = True
        Me.rptSalesWork.Size = New System.Drawing.Size(1004, 426)
        Me.rptSalesWork.SourceDataView = Nothing
        Me.rptSalesWork.TabIndex = 6
        Me.rptSalesWork.ToolTipController = Nothing
        Me.rptSalesWork.WrapCellPointer = True
        '
        'tabvehicledashboard
        '
        Me.tabvehicledashboard.Name = "tabvehicledashboard"
        Me.tabvehicledashboard.Size = New System.Drawing.Size(1344, 552)
        Me.tabvehicledashboard.Text = "Preparation Dashboard"
        '
        'tabFollowUps
        '
        Me.tabFollowUps.Name = "tabFollowUps"
        Me.tabFollowUps.Size = New System.Drawing.Size(1344, 552)
        Me.tabFollowUps.Text = "Follow Ups"
        '
        'tabEstimates
        '
        Me.tabEstimates.Name = "tabEstimates"
        Me.tabEstimates.Size = New System.Drawing.Size(1344, 552)
        Me.tabEstimates.Text = "Estimates"
        '
        'tabBookingsforApproval
        '
        Me.tabBookingsforApproval.Controls.Add(Me.rptBookingsforApproval)
        Me.tabBookingsforApproval.Name = "tabBookingsforApproval"
        Me.tabBookingsforApproval.Size = New System.Drawing.Size(1344, 552)
        Me.tabBookingsforApproval.Text = "Bookings for Approval"
        '
        'rptBookingsforApproval
        '
        Me.rptBookingsforApproval.AllowColumnMove = False
        Me.rptBookingsforApproval.AllowSort = True
        Me.rptBookingsforApproval.AllowUpdate = False
        Me.rptBookingsforApproval.AllowUpdateOnBlur = False
        Me.rptBookingsforApproval.AlternatingRows = False
        Me.rptBookingsforApproval.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rptBookingsforApproval.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rptBookingsforApproval.Appearance.Options.UseFont = True
        Me.rptBookingsforApproval.AutoFilter = True
        Me.rptBookingsforApproval.CacheResults = False
        Me.rptBookingsforApproval.CaptionHeight = 17
        Me.rptBookingsforApproval.CollapseColor = System.Drawing.Color.Black
        Me.rptBookingsforApproval.ComboBoxSource = Nothing
        Me.rptBookingsforApproval.Cursor = System.Windows.Forms.Cursors.Default
        Me.rptBookingsforApproval.DataMember = ""
        Me.rptBookingsforApproval.DataSource = Nothing
        Me.rptBookingsforApproval.DataView = Nothing
        Me.rptBookingsforApproval.DisableDefaultRightClick = False
        ClsDmsData3.NoEvents = False
        ClsDmsData3.OperatingSilent = False
        ClsDmsData3.SessionId = Nothing
        Me.rptBookingsforApproval.DmsDataControl = ClsDmsData3
        Me.rptBookingsforApproval.ExpandColor = System.Drawing.Color.Black
        Me.rptBookingsforApproval.ExportInProgress = False
        Me.rptBookingsforApproval.FetchRowStyles = True
        Me.rptBookingsforApproval.FilterBar = False
        Me.rptBookingsforApproval.GroupBar = False
        Me.rptBookingsforApproval.GroupByCaption = "Drag a column header here to group by that column"
        Me.rptBookingsforApproval.GroupSummary = DorleVo.DmsReport.GroupFooterMode.Singleline
        Me.rptBookingsforApproval.Heading = "Report"
        Me.rptBookingsforApproval.Location = New System.Drawing.Point(7, 7)
        Me.rptBookingsforApproval.LookupDataSource = Nothing
        Me.rptBookingsforApproval.MainViewStyle = DorleVo.DmsReport.ViewStyles.Grid
        Me.rptBookingsforApproval.MarqueeStyle = Nothing
        Me.rptBookingsforApproval.MultiSelect = False
        Me.rptBookingsforApproval.Name = "rptBookingsforApproval"
        Me.rptBookingsforApproval.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.rptBookingsforApproval.ScrollTrack = False
        Me.rptBookingsforApproval.ShowSelectedCell = True
        Me.rptBookingsforApproval.Size = New System.Drawing.Size(1059, 426)
        Me.rptBookingsforApproval.SourceDataView = Nothing
        Me.rptBookingsforApproval.TabIndex = 0
        Me.rptBookingsforApproval.ToolTipController = Nothing
        Me.rptBookingsforApproval.WrapCellPointer = True
        '
        'TabVhcJobs
        '
        Me.TabVhcJobs.Controls.Add(Me.VhcKanbanReport1)
        Me.TabVhcJobs.Name = "TabVhcJobs"
        Me.TabVhcJobs.PageVisible = False
        Me.TabVhcJobs.Size = New System.Drawing.Size(1344, 552)
        Me.TabVhcJobs.Text = "Vhc Jobs"
        '
        'VhcKanbanReport1
        '
        Me.VhcKanbanReport1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.VhcKanbanReport1.Location = New System.Drawing.Point(9, 17)
        Me.VhcKanbanReport1.Name = "VhcKanbanReport1"
        Me.VhcKanbanReport1.Size = New System.Drawing.Size(1057, 411)
        Me.VhcKanbanReport1.TabIndex = 0
        '
        'tabFollowUpsNew
        '
        Me.tabFollowUpsNew.Controls.Add(Me.TileView)
        Me.tabFollowUpsNew.Name = "tabFollowUpsNew"
        Me.tabFollowUpsNew.Size = New System.Drawing.Size(1344, 552)
        Me.tabFollowUpsNew.Text = "Communication"
        '
        'TileView
        '
        Me.TileView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TileView.Location = New System.Drawing.Point(0, 0)
        Me.TileView.MainView = Me.gridViewFollowUps
        Me.TileView.MenuManager = Me.RibbonControl1
        Me.TileView.Name = "TileView"
        Me.TileView.Size = New System.Drawing.Size(1344, 552)
        Me.TileView.TabIndex = 8
        Me.TileView.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gridViewFollowUps, Me.TileView2})
        '
        'gridViewFollowUps
        '
        Me.gridViewFollowUps.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn7, Me.GridColumn8, Me.GridColumn9, Me.GridColumn10, Me.GridColumn11, Me.GridColumn12, Me.GridColumn1})
        Me.gridViewFollowUps.GridControl = Me.TileView
        Me.gridViewFollowUps.GroupCount = 1
        Me.gridViewFollowUps.Name = "gridViewFollowUps"
        Me.gridViewFollowUps.OptionsBehavior.AutoExpandAllGroups = True
        Me.gridViewFollowUps.OptionsBehavior.Editable = False
        Me.gridViewFollowUps.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.GridColumn10, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'GridColumn7
        '
        Me.GridColumn7.Caption = "JobNo"
        Me.GridColumn7.FieldName = "JobNo"
        Me.GridColumn7.Name = "GridColumn7"
        Me.GridColumn7.Visible = True
        Me.GridColumn7.VisibleIndex = 0
        '
        'GridColumn8
        '
        Me.GridColumn8.Caption = "Customer Name"
        Me.GridColumn8.FieldName = "CustomerName"
        Me.GridColumn8.Name = "GridColumn8"
        Me.GridColumn8.Visible = True
        Me.GridColumn8.VisibleIndex = 1
        '
        'GridColumn9
        '
        Me.GridColumn9.Caption = "Details"
        Me.GridColumn9.FieldName = "Details"
        Me.GridColumn9.Name = "GridColumn9"
        Me.GridColumn9.Visible = True
        Me.GridColumn9.VisibleIndex = 2
        '
        'GridColumn10
        '
        Me.GridColumn10.FieldName = "Type"
        Me.GridColumn10.Name = "GridColumn10"
        Me.GridColumn10.Visible = True
        Me.GridColumn10.VisibleIndex = 3
        '
        'GridColumn11
        '
        Me.GridColumn11.Caption = "Follow Up Date"
        Me.GridColumn11.FieldName = "FollowUpDate"
        Me.GridColumn11.Name = "GridColumn11"
        Me.GridColumn11.Visible = True
        Me.GridColumn11.VisibleIndex = 3
        '
        'GridColumn12
        '
        Me.GridColumn12.Caption = "Staff"
        Me.GridColumn12.FieldName = "Staff"
        Me.GridColumn12.Name = "GridColumn12"
        Me.GridColumn12.Visible = True
        Me.GridColumn12.VisibleIndex = 4
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "taskNo"
        Me.GridColumn1.FieldName = "taskNo"
        Me.GridColumn1.Name = "GridColumn1"
        '
        'TileView2
        '
        Me.TileView2.Appearance.Group.Font = New System.Drawing.Font("Segoe UI Light", 18.0!)
        Me.TileView2.Appearance.Group.ForeColor = System.Drawing.Color.Black
        Me.TileView2.Appearance.Group.Options.UseFont = True
        Me.TileView2.Appearance.Group.Options.UseForeColor = True
        Me.TileView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.EnqNo, Me.CustomerName, Me.Purpose, Me.Type, Me.Progress, Me.Clock, Me.FollowUp})
        Me.TileView2.ColumnSet.GroupColumn = Me.Type
        Me.TileView2.GridControl = Me.TileView
        Me.TileView2.Name = "TileView2"
        Me.TileView2.OptionsTiles.IndentBetweenGroups = 61
        Me.TileView2.OptionsTiles.IndentBetweenItems = 13
        Me.TileView2.OptionsTiles.ItemSize = New System.Drawing.Size(400, 69)
        Me.TileView2.OptionsTiles.LayoutMode = DevExpress.XtraGrid.Views.Tile.TileViewLayoutMode.List
        Me.TileView2.OptionsTiles.RowCount = 0
        Me.TileView2.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.Type, DevExpress.Data.ColumnSortOrder.Ascending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.Clock, DevExpress.Data.ColumnSortOrder.Descending)})
        TableColumnDefinition1.Length.Value = 58.0R
        TableColumnDefinition2.Length.Value = 204.0R
        TableColumnDefinition3.Length.Value = 55.0R
        TableColumnDefinition4.Length.Value = 32.0R
        TableColumnDefinition5.Length.Value = 27.0R
        Me.TileView2.TileColumns.Add(TableColumnDefinition1)
        Me.TileView2.TileColumns.Add(TableColumnDefinition2)
        Me.TileView2.TileColumns.Add(TableColumnDefinition3)
        Me.TileView2.TileColumns.Add(TableColumnDefinition4)
        Me.TileView2.TileColumns.Add(TableColumnDefinition5)
        TableRowDefinition1.Length.Value = 21.0R
        TableRowDefinition2.Length.Value = 5.0R
        TableRowDefinition4.Length.Value = 26.0R
        Me.TileView2.TileRows.Add(TableRowDefinition1)
        Me.TileView2.TileRows.Add(TableRowDefinition2)
        Me.TileView2.TileRows.Add(TableRowDefinition3)
        Me.TileView2.TileRows.Add(TableRowDefinition4)
        TableSpan1.ColumnIndex = 1
        TableSpan1.RowIndex = 1
        TableSpan1.RowSpan = 3
        TableSpan2.ColumnIndex = 3
        TableSpan2.RowSpan = 3
        TableSpan3.ColumnIndex = 4
        TableSpan3.RowSpan = 3
        TableSpan4.ColumnIndex = 1
        TableSpan4.ColumnSpan = 2
        Me.TileView2.TileSpans.Add(TableSpan1)
        Me.TileView2.TileSpans.Add(TableSpan2)
        Me.TileView2.TileSpans.Add(TableSpan3)
        Me.TileView2.TileSpans.Add(TableSpan4)
        TileViewItemElement1.Column = Me.Type
        TileViewItemElement1.ImageOptions.ImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileViewItemElement1.ImageOptions.ImageScaleMode = DevExpress.XtraEditors.TileItemImageScaleMode.ZoomInside
        TileViewItemElement1.Name = "Type"
        TileViewItemElement1.RowIndex = 3
        TileViewItemElement1.Text = "Type"
        TileViewItemElement1.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileViewItemElement1.TextVisible = False
        TileViewItemElement2.Appearance.Normal.Font = New System.Drawing.Font("Tahoma", 11.0!)
        TileViewItemElement2.Appearance.Normal.ForeColor = System.Drawing.Color.DarkBlue
        TileViewItemElement2.Appearance.Normal.Options.UseFont = True
        TileViewItemElement2.Appearance.Normal.Options.UseForeColor = True
        TileViewItemElement2.Column = Me.CustomerName
        TileViewItemElement2.ColumnIndex = 1
        TileViewItemElement2.ImageOptions.ImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileViewItemElement2.ImageOptions.ImageScaleMode = DevExpress.XtraEditors.TileItemImageScaleMode.ZoomInside
        TileViewItemElement2.Name = "CustomerName"
        TileViewItemElement2.Text = "CustomerName"
        TileViewItemElement2.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileViewItemElement3.Column = Me.Purpose
        TileViewItemElement3.ColumnIndex = 1
        TileViewItemElement3.ImageOptions.ImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileViewItemElement3.ImageOptions.ImageScaleMode = DevExpress.XtraEditors.TileItemImageScaleMode.ZoomInside
        TileViewItemElement3.Name = "Purpose"
        TileViewItemElement3.RowIndex = 2
        TileViewItemElement3.Text = "Purpose"
        TileViewItemElement3.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleLeft
        TileViewItemElement4.Appearance.Normal.Font = New System.Drawing.Font("Tahoma", 11.0!)
        TileViewItemElement4.Appearance.Normal.ForeColor = System.Drawing.Color.DimGray
        TileViewItemElement4.Appearance.Normal.Options.UseFont = True
        TileViewItemElement4.Appearance.Normal.Options.UseForeColor = True
        TileViewItemElement4.Column = Me.EnqNo
        TileViewItemElement4.ImageOptions.ImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileViewItemElement4.ImageOptions.ImageScaleMode = DevExpress.XtraEditors.TileItemImageScaleMode.ZoomInside
        TileViewItemElement4.Text = "EnqNo"
        TileViewItemElement4.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileViewItemElement5.ColumnIndex = 4
        TileViewItemElement5.ImageOptions.Image = CType(resources.GetObject("resource.Image"), System.Drawing.Image)
        TileViewItemElement5.ImageOptions.ImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileViewItemElement5.Name = "Presentation"
        TileViewItemElement5.RowIndex = 3
        TileViewItemElement5.Text = "Presentation"
        TileViewItemElement5.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileViewItemElement5.TextVisible = False
        TileViewItemElement6.ColumnIndex = 4
        TileViewItemElement6.ImageOptions.Image = CType(resources.GetObject("resource.Image1"), System.Drawing.Image)
        TileViewItemElement6.ImageOptions.ImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileViewItemElement6.Name = "Demo"
        TileViewItemElement6.RowIndex = 2
        TileViewItemElement6.Text = "Demo"
        TileViewItemElement6.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileViewItemElement6.TextVisible = False
        TileViewItemElement7.ColumnIndex = 3
        TileViewItemElement7.ImageOptions.Image = CType(resources.GetObject("resource.Image2"), System.Drawing.Image)
        TileViewItemElement7.ImageOptions.ImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileViewItemElement7.Name = "Px"
        TileViewItemElement7.RowIndex = 3
        TileViewItemElement7.Text = "Px"
        TileViewItemElement7.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileViewItemElement7.TextVisible = False
        TileViewItemElement8.ColumnIndex = 3
        TileViewItemElement8.ImageOptions.Image = CType(resources.GetObject("resource.Image3"), System.Drawing.Image)
        TileViewItemElement8.ImageOptions.ImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileViewItemElement8.ImageOptions.ImageScaleMode = DevExpress.XtraEditors.TileItemImageScaleMode.Squeeze
        TileViewItemElement8.Name = "Quotation"
        TileViewItemElement8.RowIndex = 2
        TileViewItemElement8.Text = "Quotation"
        TileViewItemElement8.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileViewItemElement8.TextVisible = False
        TileViewItemElement9.Appearance.Normal.Font = New System.Drawing.Font("Tahoma", 5.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TileViewItemElement9.Appearance.Normal.Options.UseFont = True
        TileViewItemElement9.ColumnIndex = 2
        TileViewItemElement9.ImageOptions.ImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileViewItemElement9.ImageOptions.ImageScaleMode = DevExpress.XtraEditors.TileItemImageScaleMode.ZoomInside
        TileViewItemElement9.Name = "ClockImg"
        TileViewItemElement9.RowIndex = 3
        TileViewItemElement9.Text = "ClockImg"
        TileViewItemElement9.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileViewItemElement9.TextVisible = False
        TileViewItemElement10.Appearance.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TileViewItemElement10.Appearance.Normal.Options.UseFont = True
        TileViewItemElement10.Column = Me.Clock
        TileViewItemElement10.ColumnIndex = 2
        TileViewItemElement10.ImageOptions.ImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileViewItemElement10.ImageOptions.ImageScaleMode = DevExpress.XtraEditors.TileItemImageScaleMode.ZoomInside
        TileViewItemElement10.Name = "Clock"
        TileViewItemElement10.RowIndex = 3
        TileViewItemElement10.Text = "Clock"
        TileViewItemElement10.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileViewItemElement11.Column = Me.FollowUp
        TileViewItemElement11.ImageOptions.ImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileViewItemElement11.ImageOptions.ImageScaleMode = DevExpress.XtraEditors.TileItemImageScaleMode.ZoomInside
        TileViewItemElement11.Name = "FollowUp"
        TileViewItemElement11.RowIndex = 1
        TileViewItemElement11.Text = "FollowUp"
        TileViewItemElement11.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileViewItemElement11.TextVisible = False
        Me.TileView2.TileTemplate.Add(TileViewItemElement1)
        Me.TileView2.TileTemplate.Add(TileViewItemElement2)
        Me.TileView2.TileTemplate.Add(TileViewItemElement3)
        Me.TileView2.TileTemplate.Add(TileViewItemElement4)
        Me.TileView2.TileTemplate.Add(TileViewItemElement5)
        Me.TileView2.TileTemplate.Add(TileViewItemElement6)
        Me.TileView2.TileTemplate.Add(TileViewItemElement7)
        Me.TileView2.TileTemplate.Add(TileViewItemElement8)
        Me.TileView2.TileTemplate.Add(TileViewItemElement9)
        Me.TileView2.TileTemplate.Add(TileViewItemElement10)
        Me.TileView2.TileTemplate.Add(TileViewItemElement11)
        '
        'Progress
        '
        Me.Progress.Caption = "Progress"
        Me.Progress.FieldName = "Progress"
        Me.Progress.Name = "Progress"
        Me.Progress.Visible = True
        Me.Progress.VisibleIndex = 4
        '
        'tabTCard
        '
        Me.tabTCard.Name = "tabTCard"
        Me.tabTCard.Size = New System.Drawing.Size(1010, 556)
        Me.tabTCard.Text = "'T' Card View"
        '
        'SchedulerStorage1
        '
        Me.SchedulerStorage1.EnableReminders = False
        '
        'PopupControlContainer1
        '
        Me.PopupControlContainer1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PopupControlContainer1.Location = New System.Drawing.Point(0, 0)
        Me.PopupControlContainer1.Name = "PopupControlContainer1"
        Me.PopupControlContainer1.Ribbon = Me.RibbonControl1
        Me.PopupControlContainer1.Size = New System.Drawing.Size(250, 130)
        Me.PopupControlContainer1.TabIndex = 9
        Me.PopupControlContainer1.Visible = False
        '
        'BarToggleSwitchItem1
        '
        Me.BarToggleSwitchItem1.Caption = "BarToggleSwitchItem1"
        Me.BarToggleSwitchItem1.Id = 24
        Me.BarToggleSwitchItem1.Name = "BarToggleSwitchItem1"
        '
        'BarButtonItem4
        '
        Me.BarButtonItem4.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.Check
        Me.BarButtonItem4.Caption = "Awaiting Parts Only"
        Me.BarButtonItem4.CausesValidation = True
        Me.BarButtonItem4.Id = 14
        Me.BarButtonItem4.ImageOptions.Image = CType(resources.GetObject("BarButtonItem4.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem4.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem4.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem4.ImageOptions.LargeImageIndex = 12
        Me.BarButtonItem4.Name = "BarButtonItem4"
        '
        'chkControllerView
        '
        Me.chkControllerView.Amc = 5
        Me.chkControllerView.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.chkControllerView.DmsDataControl = Nothing
        Me.chkControllerView.enabled = True
        Me.chkControllerView.FlatStyle = Nothing
        Me.chkControllerView.Location = New System.Drawing.Point(480, 30)
        Me.chkControllerView.Name = "chkControllerView"
        Me.chkControllerView.Properties.Appearance.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkControllerView.Properties.Appearance.Options.UseFont = True
        Me.chkControllerView.Properties.Caption = "ControllerView"
        Me.chkControllerView.RecordName = "Filters"
        Me.chkControllerView.Size = New System.Drawing.Size(123, 19)
        Me.chkControllerView.Svmc = 0
        Me.chkControllerView.TabIndex = 9
        Me.chkControllerView.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.chkControllerView.TextImageRelation = Nothing
        Me.chkControllerView.UseVisualStyleBackColor = False
        Me.chkControllerView.Vmc = 0
        '
        'frmWorkshopReception
        '
        Me.Appearance.BackColor = System.Drawing.Color.White
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(1350, 689)
        Me.Controls.Add(Me.RibbonControl1)
        Me.Controls.Add(Me.tabControl1)
        Me.Controls.Add(Me.PopupControlContainer1)
        Me.IconOptions.Icon = CType(resources.GetObject("frmWorkshopReception.IconOptions.Icon"), System.Drawing.Icon)
        Me.IconOptions.SvgImage = CType(resources.GetObject("frmWorkshopReception.IconOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.KeyPreview = True
        Me.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "frmWorkshopReception"
        Me.Text = "Service Reception [BR: 0 CO: ]"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Controls.SetChildIndex(Me.PopupControlContainer1, 0)
        Me.Controls.SetChildIndex(Me.tabControl1, 0)
        Me.Controls.SetChildIndex(Me.RibbonControl1, 0)
        CType(Me.GroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.chkMotDiary.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkFilterPartsOnly.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkFilterToday.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkMyJobsOnly.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabControl1.ResumeLayout(False)
        Me.tabReception.ResumeLayout(False)
        Me.tabReception.PerformLayout()
        CType(Me.grpWarnings, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpWarnings.ResumeLayout(False)
        CType(Me.pnlFollowups, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlFollowups.ResumeLayout(False)
        Me.pnlFollowups.PerformLayout()
        CType(Me.pnlWarningsVHC, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlWarningsVHC.ResumeLayout(False)
        Me.pnlWarningsVHC.PerformLayout()
        CType(Me.pnlWarningsBookings, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlWarningsBookings.ResumeLayout(False)
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.DmsGroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DmsGroupControl1.ResumeLayout(False)
        Me.tabSalesJobs.ResumeLayout(False)
        CType(Me.cbEnablePreview.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabBookingsforApproval.ResumeLayout(False)
        Me.TabVhcJobs.ResumeLayout(False)
        Me.tabFollowUpsNew.ResumeLayout(False)
        CType(Me.TileView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gridViewFollowUps, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TileView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SchedulerStorage1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PopupControlContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BehaviorManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkControllerView.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
