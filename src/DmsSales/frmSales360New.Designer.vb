Partial Class frmSales360New
    Inherits TalvoTia.frmDmsBase

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSales360New))
        Dim PushTransition1 As DevExpress.Utils.Animation.PushTransition = New DevExpress.Utils.Animation.PushTransition()
        Dim TimeRuler1 As DevExpress.XtraScheduler.TimeRuler = New DevExpress.XtraScheduler.TimeRuler()
        Dim TimeRuler2 As DevExpress.XtraScheduler.TimeRuler = New DevExpress.XtraScheduler.TimeRuler()
        Dim TimeRuler3 As DevExpress.XtraScheduler.TimeRuler = New DevExpress.XtraScheduler.TimeRuler()
        Dim TableColumnDefinition6 As DevExpress.XtraEditors.TableLayout.TableColumnDefinition = New DevExpress.XtraEditors.TableLayout.TableColumnDefinition()
        Dim TableColumnDefinition7 As DevExpress.XtraEditors.TableLayout.TableColumnDefinition = New DevExpress.XtraEditors.TableLayout.TableColumnDefinition()
        Dim TableColumnDefinition8 As DevExpress.XtraEditors.TableLayout.TableColumnDefinition = New DevExpress.XtraEditors.TableLayout.TableColumnDefinition()
        Dim TableColumnDefinition9 As DevExpress.XtraEditors.TableLayout.TableColumnDefinition = New DevExpress.XtraEditors.TableLayout.TableColumnDefinition()
        Dim TableColumnDefinition10 As DevExpress.XtraEditors.TableLayout.TableColumnDefinition = New DevExpress.XtraEditors.TableLayout.TableColumnDefinition()
        Dim TableRowDefinition6 As DevExpress.XtraEditors.TableLayout.TableRowDefinition = New DevExpress.XtraEditors.TableLayout.TableRowDefinition()
        Dim TableRowDefinition7 As DevExpress.XtraEditors.TableLayout.TableRowDefinition = New DevExpress.XtraEditors.TableLayout.TableRowDefinition()
        Dim TableRowDefinition8 As DevExpress.XtraEditors.TableLayout.TableRowDefinition = New DevExpress.XtraEditors.TableLayout.TableRowDefinition()
        Dim TableRowDefinition9 As DevExpress.XtraEditors.TableLayout.TableRowDefinition = New DevExpress.XtraEditors.TableLayout.TableRowDefinition()
        Dim TableSpan5 As DevExpress.XtraEditors.TableLayout.TableSpan = New DevExpress.XtraEditors.TableLayout.TableSpan()
        Dim TableSpan6 As DevExpress.XtraEditors.TableLayout.TableSpan = New DevExpress.XtraEditors.TableLayout.TableSpan()
        Dim TableSpan7 As DevExpress.XtraEditors.TableLayout.TableSpan = New DevExpress.XtraEditors.TableLayout.TableSpan()
        Dim TableSpan8 As DevExpress.XtraEditors.TableLayout.TableSpan = New DevExpress.XtraEditors.TableLayout.TableSpan()
        Dim TileViewItemElement7 As DevExpress.XtraGrid.Views.Tile.TileViewItemElement = New DevExpress.XtraGrid.Views.Tile.TileViewItemElement()
        Dim TileViewItemElement8 As DevExpress.XtraGrid.Views.Tile.TileViewItemElement = New DevExpress.XtraGrid.Views.Tile.TileViewItemElement()
        Dim TileViewItemElement9 As DevExpress.XtraGrid.Views.Tile.TileViewItemElement = New DevExpress.XtraGrid.Views.Tile.TileViewItemElement()
        Dim TileViewItemElement10 As DevExpress.XtraGrid.Views.Tile.TileViewItemElement = New DevExpress.XtraGrid.Views.Tile.TileViewItemElement()
        Dim TileViewItemElement11 As DevExpress.XtraGrid.Views.Tile.TileViewItemElement = New DevExpress.XtraGrid.Views.Tile.TileViewItemElement()
        Dim TileViewItemElement12 As DevExpress.XtraGrid.Views.Tile.TileViewItemElement = New DevExpress.XtraGrid.Views.Tile.TileViewItemElement()
        Dim TileViewItemElement13 As DevExpress.XtraGrid.Views.Tile.TileViewItemElement = New DevExpress.XtraGrid.Views.Tile.TileViewItemElement()
        Dim TileViewItemElement14 As DevExpress.XtraGrid.Views.Tile.TileViewItemElement = New DevExpress.XtraGrid.Views.Tile.TileViewItemElement()
        Dim TileViewItemElement15 As DevExpress.XtraGrid.Views.Tile.TileViewItemElement = New DevExpress.XtraGrid.Views.Tile.TileViewItemElement()
        Dim TileViewItemElement16 As DevExpress.XtraGrid.Views.Tile.TileViewItemElement = New DevExpress.XtraGrid.Views.Tile.TileViewItemElement()
        Dim TileViewItemElement17 As DevExpress.XtraGrid.Views.Tile.TileViewItemElement = New DevExpress.XtraGrid.Views.Tile.TileViewItemElement()
        Dim TableColumnDefinition1 As DevExpress.XtraEditors.TableLayout.TableColumnDefinition = New DevExpress.XtraEditors.TableLayout.TableColumnDefinition()
        Dim TableColumnDefinition2 As DevExpress.XtraEditors.TableLayout.TableColumnDefinition = New DevExpress.XtraEditors.TableLayout.TableColumnDefinition()
        Dim TableRowDefinition1 As DevExpress.XtraEditors.TableLayout.TableRowDefinition = New DevExpress.XtraEditors.TableLayout.TableRowDefinition()
        Dim TableRowDefinition2 As DevExpress.XtraEditors.TableLayout.TableRowDefinition = New DevExpress.XtraEditors.TableLayout.TableRowDefinition()
        Dim TableRowDefinition3 As DevExpress.XtraEditors.TableLayout.TableRowDefinition = New DevExpress.XtraEditors.TableLayout.TableRowDefinition()
        Dim TableRowDefinition4 As DevExpress.XtraEditors.TableLayout.TableRowDefinition = New DevExpress.XtraEditors.TableLayout.TableRowDefinition()
        Dim TableRowDefinition5 As DevExpress.XtraEditors.TableLayout.TableRowDefinition = New DevExpress.XtraEditors.TableLayout.TableRowDefinition()
        Dim TableSpan1 As DevExpress.XtraEditors.TableLayout.TableSpan = New DevExpress.XtraEditors.TableLayout.TableSpan()
        Dim TableSpan2 As DevExpress.XtraEditors.TableLayout.TableSpan = New DevExpress.XtraEditors.TableLayout.TableSpan()
        Dim TileViewItemElement1 As DevExpress.XtraGrid.Views.Tile.TileViewItemElement = New DevExpress.XtraGrid.Views.Tile.TileViewItemElement()
        Dim TileViewItemElement2 As DevExpress.XtraGrid.Views.Tile.TileViewItemElement = New DevExpress.XtraGrid.Views.Tile.TileViewItemElement()
        Dim TileViewItemElement3 As DevExpress.XtraGrid.Views.Tile.TileViewItemElement = New DevExpress.XtraGrid.Views.Tile.TileViewItemElement()
        Dim TileViewItemElement4 As DevExpress.XtraGrid.Views.Tile.TileViewItemElement = New DevExpress.XtraGrid.Views.Tile.TileViewItemElement()
        Dim TileViewItemElement5 As DevExpress.XtraGrid.Views.Tile.TileViewItemElement = New DevExpress.XtraGrid.Views.Tile.TileViewItemElement()
        Dim TileViewItemElement6 As DevExpress.XtraGrid.Views.Tile.TileViewItemElement = New DevExpress.XtraGrid.Views.Tile.TileViewItemElement()
        Dim TileViewItemElement18 As DevExpress.XtraGrid.Views.Tile.TileViewItemElement = New DevExpress.XtraGrid.Views.Tile.TileViewItemElement()
        Dim DmsData1 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Dim DmsData2 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Dim DmsData3 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Me.Type = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.CustomerName = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.Purpose = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.EnqNo = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.Clock = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.FollowUp = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.TileViewColumn2 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.TileViewColumn5 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.TileViewColumn3 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.TileViewColumn6 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.TileViewColumn7 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.TileViewColumn8 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.TileViewColumn4 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.TileViewColumn1 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.todayCalendarStorage = New DevExpress.XtraScheduler.SchedulerStorage(Me.components)
        Me.RibbonControl1 = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.btnCreateEnquiry = New DevExpress.XtraBars.BarButtonItem()
        Me.btnRefresh = New DevExpress.XtraBars.BarButtonItem()
        Me.btnCustomer = New DevExpress.XtraBars.BarButtonItem()
        Me.btnMail = New DevExpress.XtraBars.BarButtonItem()
        Me.btnAddReminder = New DevExpress.XtraBars.BarButtonItem()
        Me.btnQuotationOrder = New DevExpress.XtraBars.BarButtonItem()
        Me.btnWeekView = New DevExpress.XtraBars.BarButtonItem()
        Me.btnAllEnquiries = New DevExpress.XtraBars.BarButtonItem()
        Me.btnMainView = New DevExpress.XtraBars.BarButtonItem()
        Me.btnClose = New DevExpress.XtraBars.BarButtonItem()
        Me.btnNewTask = New DevExpress.XtraBars.BarButtonItem()
        Me.btnNewAppointment = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem13 = New DevExpress.XtraBars.BarButtonItem()
        Me.btnHandoverDiary = New DevExpress.XtraBars.BarButtonItem()
        Me.btnStockList = New DevExpress.XtraBars.BarButtonItem()
        Me.btnOrderBook = New DevExpress.XtraBars.BarButtonItem()
        Me.btnDayView = New DevExpress.XtraBars.BarButtonItem()
        Me.btnMonthView = New DevExpress.XtraBars.BarButtonItem()
        Me.btnEnquiriesViewTabular = New DevExpress.XtraBars.BarButtonItem()
        Me.btnGridEnquiryBoard = New DevExpress.XtraBars.BarButtonItem()
        Me.btnEnquiriesFilterDueOnly = New DevExpress.XtraBars.BarToggleSwitchItem()
        Me.btnViewOtherSalesExec = New DevExpress.XtraBars.BarButtonItem()
        Me.barEditDate = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemDateEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemDateEdit()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.btnPxQuote = New DevExpress.XtraBars.BarButtonItem()
        Me.ribbonCalendar = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup10 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup6 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup9 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.ribbonTasks = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup7 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup13 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup8 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.ribbonEnquiries = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup3 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup12 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup11 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.rbpReport = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup4 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup5 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RepositoryItemTrackBar1 = New DevExpress.XtraEditors.Repository.RepositoryItemTrackBar()
        Me.WorkspaceManager1 = New DevExpress.Utils.WorkspaceManager(Me.components)
        Me.RadialMenu1 = New DevExpress.XtraBars.Ribbon.RadialMenu(Me.components)
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.XtraTabControl1 = New DorleVo.NavTabControl()
        Me.XtraTabPageCalendar = New DevExpress.XtraTab.XtraTabPage()
        Me.todayCalendar = New DevExpress.XtraScheduler.SchedulerControl()
        Me.XtraTabPageTasks = New DevExpress.XtraTab.XtraTabPage()
        Me.TileView = New DevExpress.XtraGrid.GridControl()
        Me.gridViewTasks = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn10 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn11 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn12 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn13 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.TileView2 = New DevExpress.XtraGrid.Views.Tile.TileView()
        Me.Progress = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.XtraTabPageEnquiries = New DevExpress.XtraTab.XtraTabPage()
        Me.DmsLookup1 = New DorleVo.DmsLookup()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.gridEnquiries = New DevExpress.XtraGrid.GridControl()
        Me.TileView1 = New DevExpress.XtraGrid.Views.Tile.TileView()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.XtraTabPageReminders = New DevExpress.XtraTab.XtraTabPage()
        Me.rtpReminders = New DorleVo.DmsReport()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.allEnquiriesReport = New DorleVo.DmsReport()
        Me.ribbonDashboard = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup14 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPage2 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.XtraTabDashboard = New DevExpress.XtraTab.XtraTabPage()
        Me.reactDashboard = New DorleVo.DmsReact()
        CType(Me.todayCalendarStorage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemDateEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemDateEdit1.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTrackBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadialMenu1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPageCalendar.SuspendLayout()
        CType(Me.todayCalendar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPageTasks.SuspendLayout()
        CType(Me.TileView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gridViewTasks, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TileView2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPageEnquiries.SuspendLayout()
        CType(Me.gridEnquiries, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TileView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPageReminders.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        Me.XtraTabDashboard.SuspendLayout()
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
        'TileViewColumn2
        '
        Me.TileViewColumn2.Caption = "Enquiry No"
        Me.TileViewColumn2.FieldName = "Ref"
        Me.TileViewColumn2.Name = "TileViewColumn2"
        Me.TileViewColumn2.Visible = True
        Me.TileViewColumn2.VisibleIndex = 1
        '
        'TileViewColumn5
        '
        Me.TileViewColumn5.Caption = "Next Contact"
        Me.TileViewColumn5.FieldName = "Next Contact"
        Me.TileViewColumn5.Name = "TileViewColumn5"
        Me.TileViewColumn5.UnboundType = DevExpress.Data.UnboundColumnType.DateTime
        Me.TileViewColumn5.Visible = True
        Me.TileViewColumn5.VisibleIndex = 4
        '
        'TileViewColumn3
        '
        Me.TileViewColumn3.Caption = "Customer"
        Me.TileViewColumn3.FieldName = "Customer"
        Me.TileViewColumn3.Name = "TileViewColumn3"
        Me.TileViewColumn3.Visible = True
        Me.TileViewColumn3.VisibleIndex = 2
        '
        'TileViewColumn6
        '
        Me.TileViewColumn6.Caption = "Reason"
        Me.TileViewColumn6.FieldName = "Reason"
        Me.TileViewColumn6.Name = "TileViewColumn6"
        Me.TileViewColumn6.Visible = True
        Me.TileViewColumn6.VisibleIndex = 5
        '
        'TileViewColumn7
        '
        Me.TileViewColumn7.Caption = "Age"
        Me.TileViewColumn7.FieldName = "Age"
        Me.TileViewColumn7.Name = "TileViewColumn7"
        Me.TileViewColumn7.Visible = True
        Me.TileViewColumn7.VisibleIndex = 6
        '
        'TileViewColumn8
        '
        Me.TileViewColumn8.Caption = "Vehicle Wanted"
        Me.TileViewColumn8.FieldName = "Vehicle Wanted"
        Me.TileViewColumn8.Name = "TileViewColumn8"
        Me.TileViewColumn8.Visible = True
        Me.TileViewColumn8.VisibleIndex = 7
        '
        'TileViewColumn4
        '
        Me.TileViewColumn4.Caption = "Type"
        Me.TileViewColumn4.FieldName = "Type"
        Me.TileViewColumn4.Name = "TileViewColumn4"
        Me.TileViewColumn4.Visible = True
        Me.TileViewColumn4.VisibleIndex = 3
        '
        'TileViewColumn1
        '
        Me.TileViewColumn1.Caption = "Stage"
        Me.TileViewColumn1.FieldName = "Stage"
        Me.TileViewColumn1.Name = "TileViewColumn1"
        Me.TileViewColumn1.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[True]
        Me.TileViewColumn1.Visible = True
        Me.TileViewColumn1.VisibleIndex = 0
        '
        'RibbonControl1
        '
        Me.RibbonControl1.AllowMinimizeRibbon = False
        Me.RibbonControl1.AutoSizeItems = True
        Me.RibbonControl1.ExpandCollapseItem.Id = 0
        Me.RibbonControl1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl1.ExpandCollapseItem, Me.btnCreateEnquiry, Me.btnRefresh, Me.btnCustomer, Me.btnMail, Me.btnAddReminder, Me.btnQuotationOrder, Me.btnWeekView, Me.btnAllEnquiries, Me.btnMainView, Me.btnClose, Me.btnNewTask, Me.btnNewAppointment, Me.BarButtonItem13, Me.btnHandoverDiary, Me.btnStockList, Me.btnOrderBook, Me.btnDayView, Me.btnMonthView, Me.btnEnquiriesViewTabular, Me.btnGridEnquiryBoard, Me.btnEnquiriesFilterDueOnly, Me.btnViewOtherSalesExec, Me.barEditDate, Me.BarButtonItem1, Me.BarButtonItem2, Me.btnPxQuote})
        Me.RibbonControl1.Location = New System.Drawing.Point(5, 0)
        Me.RibbonControl1.MaxItemId = 19
        Me.RibbonControl1.Name = "RibbonControl1"
        Me.RibbonControl1.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.ribbonCalendar, Me.ribbonTasks, Me.ribbonEnquiries, Me.rbpReport, Me.ribbonDashboard})
        Me.RibbonControl1.PopupShowMode = DevExpress.XtraBars.PopupShowMode.Inplace
        Me.RibbonControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemDateEdit1, Me.RepositoryItemTrackBar1})
        Me.RibbonControl1.ShowApplicationButton = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonControl1.ShowQatLocationSelector = False
        Me.RibbonControl1.ShowToolbarCustomizeItem = False
        Me.RibbonControl1.Size = New System.Drawing.Size(1345, 133)
        Me.RibbonControl1.Toolbar.ShowCustomizeItem = False
        Me.RibbonControl1.ToolbarLocation = DevExpress.XtraBars.Ribbon.RibbonQuickAccessToolbarLocation.Hidden
        '
        'btnCreateEnquiry
        '
        Me.btnCreateEnquiry.Caption = "Create Enquiry"
        Me.btnCreateEnquiry.CausesValidation = True
        Me.btnCreateEnquiry.Id = 1
        Me.btnCreateEnquiry.ImageOptions.Image = CType(resources.GetObject("btnCreateEnquiry.ImageOptions.Image"), System.Drawing.Image)
        Me.btnCreateEnquiry.ImageOptions.LargeImage = CType(resources.GetObject("btnCreateEnquiry.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnCreateEnquiry.Name = "btnCreateEnquiry"
        '
        'btnRefresh
        '
        Me.btnRefresh.Caption = "Refresh"
        Me.btnRefresh.CausesValidation = True
        Me.btnRefresh.Id = 2
        Me.btnRefresh.ImageOptions.Image = CType(resources.GetObject("btnRefresh.ImageOptions.Image"), System.Drawing.Image)
        Me.btnRefresh.ImageOptions.LargeImage = CType(resources.GetObject("btnRefresh.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnRefresh.Name = "btnRefresh"
        '
        'btnCustomer
        '
        Me.btnCustomer.Caption = "Customer"
        Me.btnCustomer.CausesValidation = True
        Me.btnCustomer.Id = 3
        Me.btnCustomer.ImageOptions.Image = CType(resources.GetObject("btnCustomer.ImageOptions.Image"), System.Drawing.Image)
        Me.btnCustomer.ImageOptions.LargeImage = CType(resources.GetObject("btnCustomer.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnCustomer.Name = "btnCustomer"
        '
        'btnMail
        '
        Me.btnMail.Caption = "Mail"
        Me.btnMail.CausesValidation = True
        Me.btnMail.Id = 4
        Me.btnMail.ImageOptions.Image = CType(resources.GetObject("btnMail.ImageOptions.Image"), System.Drawing.Image)
        Me.btnMail.ImageOptions.LargeImage = CType(resources.GetObject("btnMail.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnMail.Name = "btnMail"
        '
        'btnAddReminder
        '
        Me.btnAddReminder.Caption = "Add Reminder"
        Me.btnAddReminder.CausesValidation = True
        Me.btnAddReminder.Id = 5
        Me.btnAddReminder.ImageOptions.Image = CType(resources.GetObject("btnAddReminder.ImageOptions.Image"), System.Drawing.Image)
        Me.btnAddReminder.ImageOptions.LargeImage = CType(resources.GetObject("btnAddReminder.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnAddReminder.Name = "btnAddReminder"
        '
        'btnQuotationOrder
        '
        Me.btnQuotationOrder.Caption = "Quotation / Order"
        Me.btnQuotationOrder.CausesValidation = True
        Me.btnQuotationOrder.Id = 6
        Me.btnQuotationOrder.ImageOptions.Image = CType(resources.GetObject("btnQuotationOrder.ImageOptions.Image"), System.Drawing.Image)
        Me.btnQuotationOrder.ImageOptions.LargeImage = CType(resources.GetObject("btnQuotationOrder.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnQuotationOrder.Name = "btnQuotationOrder"
        '
        'btnWeekView
        '
        Me.btnWeekView.Caption = "Week View"
        Me.btnWeekView.CausesValidation = True
        Me.btnWeekView.Id = 7
        Me.btnWeekView.ImageOptions.Image = CType(resources.GetObject("btnWeekView.ImageOptions.Image"), System.Drawing.Image)
        Me.btnWeekView.ImageOptions.LargeImage = CType(resources.GetObject("btnWeekView.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnWeekView.Name = "btnWeekView"
        '
        'btnAllEnquiries
        '
        Me.btnAllEnquiries.Caption = "All Enquiries"
        Me.btnAllEnquiries.CausesValidation = True
        Me.btnAllEnquiries.Id = 8
        Me.btnAllEnquiries.ImageOptions.Image = CType(resources.GetObject("btnAllEnquiries.ImageOptions.Image"), System.Drawing.Image)
        Me.btnAllEnquiries.ImageOptions.LargeImage = CType(resources.GetObject("btnAllEnquiries.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnAllEnquiries.Name = "btnAllEnquiries"
        '
        'btnMainView
        '
        Me.btnMainView.Caption = "Main View"
        Me.btnMainView.CausesValidation = True
        Me.btnMainView.Id = 9
        Me.btnMainView.ImageOptions.Image = CType(resources.GetObject("btnMainView.ImageOptions.Image"), System.Drawing.Image)
        Me.btnMainView.ImageOptions.LargeImage = CType(resources.GetObject("btnMainView.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnMainView.Name = "btnMainView"
        '
        'btnClose
        '
        Me.btnClose.Caption = "Close"
        Me.btnClose.CausesValidation = True
        Me.btnClose.Id = 10
        Me.btnClose.ImageOptions.Image = CType(resources.GetObject("btnClose.ImageOptions.Image"), System.Drawing.Image)
        Me.btnClose.ImageOptions.LargeImage = CType(resources.GetObject("btnClose.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnClose.Name = "btnClose"
        '
        'btnNewTask
        '
        Me.btnNewTask.Caption = "New Task"
        Me.btnNewTask.Id = 12
        Me.btnNewTask.ImageOptions.Image = CType(resources.GetObject("btnNewTask.ImageOptions.Image"), System.Drawing.Image)
        Me.btnNewTask.ImageOptions.LargeImage = CType(resources.GetObject("btnNewTask.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnNewTask.Name = "btnNewTask"
        '
        'btnNewAppointment
        '
        Me.btnNewAppointment.Caption = "New Appointment"
        Me.btnNewAppointment.Id = 13
        Me.btnNewAppointment.ImageOptions.Image = CType(resources.GetObject("btnNewAppointment.ImageOptions.Image"), System.Drawing.Image)
        Me.btnNewAppointment.ImageOptions.LargeImage = CType(resources.GetObject("btnNewAppointment.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnNewAppointment.Name = "btnNewAppointment"
        '
        'BarButtonItem13
        '
        Me.BarButtonItem13.Caption = "Week View"
        Me.BarButtonItem13.Id = 15
        Me.BarButtonItem13.ImageOptions.Image = CType(resources.GetObject("BarButtonItem13.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem13.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem13.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem13.Name = "BarButtonItem13"
        '
        'btnHandoverDiary
        '
        Me.btnHandoverDiary.Caption = "Handover Diary"
        Me.btnHandoverDiary.CausesValidation = True
        Me.btnHandoverDiary.Id = 1
        Me.btnHandoverDiary.ImageOptions.Image = CType(resources.GetObject("btnHandoverDiary.ImageOptions.Image"), System.Drawing.Image)
        Me.btnHandoverDiary.ImageOptions.LargeImage = CType(resources.GetObject("btnHandoverDiary.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnHandoverDiary.Name = "btnHandoverDiary"
        '
        'btnStockList
        '
        Me.btnStockList.Caption = "Stock List"
        Me.btnStockList.CausesValidation = True
        Me.btnStockList.Id = 2
        Me.btnStockList.ImageOptions.Image = CType(resources.GetObject("btnStockList.ImageOptions.Image"), System.Drawing.Image)
        Me.btnStockList.ImageOptions.LargeImage = CType(resources.GetObject("btnStockList.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnStockList.Name = "btnStockList"
        '
        'btnOrderBook
        '
        Me.btnOrderBook.Caption = "Order Book"
        Me.btnOrderBook.CausesValidation = True
        Me.btnOrderBook.Id = 3
        Me.btnOrderBook.ImageOptions.Image = CType(resources.GetObject("btnOrderBook.ImageOptions.Image"), System.Drawing.Image)
        Me.btnOrderBook.ImageOptions.LargeImage = CType(resources.GetObject("btnOrderBook.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnOrderBook.Name = "btnOrderBook"
        '
        'btnDayView
        '
        Me.btnDayView.Caption = "Day View"
        Me.btnDayView.Id = 5
        Me.btnDayView.ImageOptions.Image = CType(resources.GetObject("btnDayView.ImageOptions.Image"), System.Drawing.Image)
        Me.btnDayView.ImageOptions.LargeImage = CType(resources.GetObject("btnDayView.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnDayView.Name = "btnDayView"
        '
        'btnMonthView
        '
        Me.btnMonthView.Caption = "Month View"
        Me.btnMonthView.Id = 6
        Me.btnMonthView.ImageOptions.Image = CType(resources.GetObject("btnMonthView.ImageOptions.Image"), System.Drawing.Image)
        Me.btnMonthView.ImageOptions.LargeImage = CType(resources.GetObject("btnMonthView.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnMonthView.Name = "btnMonthView"
        '
        'btnEnquiriesViewTabular
        '
        Me.btnEnquiriesViewTabular.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.Check
        Me.btnEnquiriesViewTabular.Caption = "Table"
        Me.btnEnquiriesViewTabular.Id = 7
        Me.btnEnquiriesViewTabular.ImageOptions.Image = CType(resources.GetObject("btnEnquiriesViewTabular.ImageOptions.Image"), System.Drawing.Image)
        Me.btnEnquiriesViewTabular.ImageOptions.LargeImage = CType(resources.GetObject("btnEnquiriesViewTabular.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnEnquiriesViewTabular.Name = "btnEnquiriesViewTabular"
        '
        'btnGridEnquiryBoard
        '
        Me.btnGridEnquiryBoard.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.Check
        Me.btnGridEnquiryBoard.Caption = "Board"
        Me.btnGridEnquiryBoard.Id = 8
        Me.btnGridEnquiryBoard.ImageOptions.Image = CType(resources.GetObject("btnGridEnquiryBoard.ImageOptions.Image"), System.Drawing.Image)
        Me.btnGridEnquiryBoard.ImageOptions.LargeImage = CType(resources.GetObject("btnGridEnquiryBoard.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnGridEnquiryBoard.Name = "btnGridEnquiryBoard"
        '
        'btnEnquiriesFilterDueOnly
        '
        Me.btnEnquiriesFilterDueOnly.Caption = "Current and Overdue Only"
        Me.btnEnquiriesFilterDueOnly.Id = 10
        Me.btnEnquiriesFilterDueOnly.ImageOptions.ImageUri.Uri = "outlook%20inspired/shipmentawaiting"
        Me.btnEnquiriesFilterDueOnly.ImageOptions.SvgImage = CType(resources.GetObject("btnEnquiriesFilterDueOnly.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnEnquiriesFilterDueOnly.Name = "btnEnquiriesFilterDueOnly"
        '
        'btnViewOtherSalesExec
        '
        Me.btnViewOtherSalesExec.Caption = "View Sales Exec"
        Me.btnViewOtherSalesExec.Id = 11
        Me.btnViewOtherSalesExec.ImageOptions.Image = CType(resources.GetObject("btnViewOtherSalesExec.ImageOptions.Image"), System.Drawing.Image)
        Me.btnViewOtherSalesExec.ImageOptions.LargeImage = CType(resources.GetObject("btnViewOtherSalesExec.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnViewOtherSalesExec.Name = "btnViewOtherSalesExec"
        '
        'barEditDate
        '
        Me.barEditDate.CaptionAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.barEditDate.Edit = Me.RepositoryItemDateEdit1
        Me.barEditDate.EditWidth = 100
        Me.barEditDate.Id = 12
        Me.barEditDate.Name = "barEditDate"
        '
        'RepositoryItemDateEdit1
        '
        Me.RepositoryItemDateEdit1.AutoHeight = False
        Me.RepositoryItemDateEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemDateEdit1.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemDateEdit1.Name = "RepositoryItemDateEdit1"
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.Caption = "All Enquiries"
        Me.BarButtonItem1.Id = 16
        Me.BarButtonItem1.ImageOptions.Image = CType(resources.GetObject("BarButtonItem1.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem1.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem1.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem1.Name = "BarButtonItem1"
        '
        'BarButtonItem2
        '
        Me.BarButtonItem2.Caption = "All Enquiries"
        Me.BarButtonItem2.Id = 17
        Me.BarButtonItem2.ImageOptions.Image = CType(resources.GetObject("BarButtonItem2.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem2.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem2.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem2.Name = "BarButtonItem2"
        '
        'btnPxQuote
        '
        Me.btnPxQuote.Caption = "Quick Px Quotation"
        Me.btnPxQuote.Id = 18
        Me.btnPxQuote.ImageOptions.LargeImage = CType(resources.GetObject("btnPxQuote.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnPxQuote.Name = "btnPxQuote"
        '
        'ribbonCalendar
        '
        Me.ribbonCalendar.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup10, Me.RibbonPageGroup6, Me.RibbonPageGroup9, Me.RibbonPageGroup2})
        Me.ribbonCalendar.ImageOptions.SvgImage = CType(resources.GetObject("ribbonCalendar.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.ribbonCalendar.Name = "ribbonCalendar"
        Me.ribbonCalendar.Text = "Calendar"
        '
        'RibbonPageGroup10
        '
        Me.RibbonPageGroup10.ItemLinks.Add(Me.btnCreateEnquiry)
        Me.RibbonPageGroup10.ItemLinks.Add(Me.btnRefresh)
        Me.RibbonPageGroup10.ItemLinks.Add(Me.btnCustomer)
        Me.RibbonPageGroup10.ItemLinks.Add(Me.btnMail)
        Me.RibbonPageGroup10.ItemLinks.Add(Me.btnAddReminder)
        Me.RibbonPageGroup10.ItemLinks.Add(Me.btnQuotationOrder)
        Me.RibbonPageGroup10.ItemLinks.Add(Me.btnPxQuote)
        Me.RibbonPageGroup10.Name = "RibbonPageGroup10"
        Me.RibbonPageGroup10.Text = "Actions"
        '
        'RibbonPageGroup6
        '
        Me.RibbonPageGroup6.ItemLinks.Add(Me.btnWeekView)
        Me.RibbonPageGroup6.ItemLinks.Add(Me.btnDayView)
        Me.RibbonPageGroup6.Name = "RibbonPageGroup6"
        Me.RibbonPageGroup6.Text = "Calendar View"
        '
        'RibbonPageGroup9
        '
        Me.RibbonPageGroup9.ItemLinks.Add(Me.btnHandoverDiary)
        Me.RibbonPageGroup9.Name = "RibbonPageGroup9"
        Me.RibbonPageGroup9.Text = "Reports"
        '
        'RibbonPageGroup2
        '
        Me.RibbonPageGroup2.ItemLinks.Add(Me.btnClose)
        Me.RibbonPageGroup2.Name = "RibbonPageGroup2"
        Me.RibbonPageGroup2.Text = "RibbonPageGroup2"
        '
        'ribbonTasks
        '
        Me.ribbonTasks.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup7, Me.RibbonPageGroup13, Me.RibbonPageGroup8})
        Me.ribbonTasks.ImageOptions.SvgImage = CType(resources.GetObject("ribbonTasks.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.ribbonTasks.Name = "ribbonTasks"
        Me.ribbonTasks.Text = "Tasks"
        '
        'RibbonPageGroup7
        '
        Me.RibbonPageGroup7.ItemLinks.Add(Me.btnRefresh)
        Me.RibbonPageGroup7.ItemLinks.Add(Me.btnCreateEnquiry)
        Me.RibbonPageGroup7.ItemLinks.Add(Me.btnCustomer)
        Me.RibbonPageGroup7.ItemLinks.Add(Me.btnMail)
        Me.RibbonPageGroup7.ItemLinks.Add(Me.btnQuotationOrder)
        Me.RibbonPageGroup7.ItemLinks.Add(Me.btnPxQuote)
        Me.RibbonPageGroup7.Name = "RibbonPageGroup7"
        Me.RibbonPageGroup7.Text = "Actions"
        '
        'RibbonPageGroup13
        '
        Me.RibbonPageGroup13.ItemLinks.Add(Me.barEditDate)
        Me.RibbonPageGroup13.Name = "RibbonPageGroup13"
        Me.RibbonPageGroup13.Text = "Date"
        '
        'RibbonPageGroup8
        '
        Me.RibbonPageGroup8.ItemLinks.Add(Me.btnClose)
        Me.RibbonPageGroup8.Name = "RibbonPageGroup8"
        Me.RibbonPageGroup8.Text = "Close"
        '
        'ribbonEnquiries
        '
        Me.ribbonEnquiries.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup1, Me.RibbonPageGroup3, Me.RibbonPageGroup12, Me.RibbonPageGroup11})
        Me.ribbonEnquiries.ImageOptions.SvgImage = CType(resources.GetObject("ribbonEnquiries.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.ribbonEnquiries.Name = "ribbonEnquiries"
        Me.ribbonEnquiries.Text = "Enquiries"
        '
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnCreateEnquiry)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnRefresh)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnCustomer)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnMail)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnAddReminder)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnQuotationOrder)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnPxQuote)
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        Me.RibbonPageGroup1.Text = "Enquiries / Contacts"
        '
        'RibbonPageGroup3
        '
        Me.RibbonPageGroup3.ItemLinks.Add(Me.btnEnquiriesViewTabular)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.btnGridEnquiryBoard)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.btnViewOtherSalesExec)
        Me.RibbonPageGroup3.Name = "RibbonPageGroup3"
        Me.RibbonPageGroup3.Text = "View"
        '
        'RibbonPageGroup12
        '
        Me.RibbonPageGroup12.ImageOptions.Image = CType(resources.GetObject("RibbonPageGroup12.ImageOptions.Image"), System.Drawing.Image)
        Me.RibbonPageGroup12.ItemLinks.Add(Me.btnEnquiriesFilterDueOnly)
        Me.RibbonPageGroup12.Name = "RibbonPageGroup12"
        Me.RibbonPageGroup12.Text = "Filters"
        '
        'RibbonPageGroup11
        '
        Me.RibbonPageGroup11.ItemLinks.Add(Me.btnClose)
        Me.RibbonPageGroup11.Name = "RibbonPageGroup11"
        Me.RibbonPageGroup11.Text = "Close"
        '
        'rbpReport
        '
        Me.rbpReport.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup4, Me.RibbonPageGroup5})
        Me.rbpReport.ImageOptions.Image = CType(resources.GetObject("rbpReport.ImageOptions.Image"), System.Drawing.Image)
        Me.rbpReport.Name = "rbpReport"
        Me.rbpReport.Text = "Reports"
        '
        'RibbonPageGroup4
        '
        Me.RibbonPageGroup4.ItemLinks.Add(Me.btnHandoverDiary)
        Me.RibbonPageGroup4.ItemLinks.Add(Me.btnStockList)
        Me.RibbonPageGroup4.ItemLinks.Add(Me.btnOrderBook)
        Me.RibbonPageGroup4.ItemLinks.Add(Me.BarButtonItem2)
        Me.RibbonPageGroup4.Name = "RibbonPageGroup4"
        '
        'RibbonPageGroup5
        '
        Me.RibbonPageGroup5.ItemLinks.Add(Me.btnClose)
        Me.RibbonPageGroup5.Name = "RibbonPageGroup5"
        '
        'RepositoryItemTrackBar1
        '
        Me.RepositoryItemTrackBar1.LabelAppearance.Options.UseTextOptions = True
        Me.RepositoryItemTrackBar1.LabelAppearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.RepositoryItemTrackBar1.Name = "RepositoryItemTrackBar1"
        '
        'WorkspaceManager1
        '
        Me.WorkspaceManager1.TargetControl = Me
        Me.WorkspaceManager1.TransitionType = PushTransition1
        '
        'RadialMenu1
        '
        Me.RadialMenu1.Glyph = CType(resources.GetObject("RadialMenu1.Glyph"), System.Drawing.Image)
        Me.RadialMenu1.InnerRadius = 40
        Me.RadialMenu1.ItemAutoSize = DevExpress.XtraBars.Ribbon.RadialMenuItemAutoSize.None
        Me.RadialMenu1.ItemLinks.Add(Me.btnNewTask)
        Me.RadialMenu1.ItemLinks.Add(Me.btnNewAppointment)
        Me.RadialMenu1.Name = "RadialMenu1"
        Me.RadialMenu1.Ribbon = Me.RibbonControl1
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 300000
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XtraTabControl1.AppearancePage.Header.Font = New System.Drawing.Font("Segoe UI", 15.0!)
        Me.XtraTabControl1.AppearancePage.Header.Options.UseFont = True
        Me.XtraTabControl1.AppearancePage.HeaderActive.Font = New System.Drawing.Font("Segoe UI", 15.0!)
        Me.XtraTabControl1.AppearancePage.HeaderActive.Options.UseFont = True
        Me.XtraTabControl1.Location = New System.Drawing.Point(0, 151)
        Me.XtraTabControl1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.XtraTabControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPageCalendar
        Me.XtraTabControl1.Size = New System.Drawing.Size(1350, 584)
        Me.XtraTabControl1.TabIndex = 15
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPageCalendar, Me.XtraTabPageTasks, Me.XtraTabPageEnquiries, Me.XtraTabPageReminders, Me.XtraTabPage1, Me.XtraTabDashboard})
        '
        'XtraTabPageCalendar
        '
        Me.XtraTabPageCalendar.Appearance.PageClient.BackColor = System.Drawing.Color.White
        Me.XtraTabPageCalendar.Appearance.PageClient.Options.UseBackColor = True
        Me.XtraTabPageCalendar.Controls.Add(Me.todayCalendar)
        Me.XtraTabPageCalendar.Name = "XtraTabPageCalendar"
        Me.XtraTabPageCalendar.Size = New System.Drawing.Size(1346, 543)
        Me.XtraTabPageCalendar.Text = "Calendar"
        '
        'todayCalendar
        '
        Me.todayCalendar.DataStorage = Me.todayCalendarStorage
        Me.todayCalendar.Dock = System.Windows.Forms.DockStyle.Fill
        Me.todayCalendar.Location = New System.Drawing.Point(0, 0)
        Me.todayCalendar.MenuManager = Me.RibbonControl1
        Me.todayCalendar.Name = "todayCalendar"
        Me.todayCalendar.Size = New System.Drawing.Size(1346, 543)
        Me.todayCalendar.Start = New Date(2018, 4, 16, 0, 0, 0, 0)
        Me.todayCalendar.TabIndex = 3
        Me.todayCalendar.Text = "SchedulerControl1"
        Me.todayCalendar.Views.DayView.AppointmentDisplayOptions.AppointmentHeight = 4
        Me.todayCalendar.Views.DayView.TimeRulers.Add(TimeRuler1)
        Me.todayCalendar.Views.FullWeekView.Enabled = True
        Me.todayCalendar.Views.FullWeekView.TimeRulers.Add(TimeRuler2)
        Me.todayCalendar.Views.MonthView.Enabled = False
        Me.todayCalendar.Views.WorkWeekView.TimeRulers.Add(TimeRuler3)
        Me.todayCalendar.Views.YearView.UseOptimizedScrolling = False
        '
        'XtraTabPageTasks
        '
        Me.XtraTabPageTasks.Appearance.PageClient.BackColor = System.Drawing.Color.White
        Me.XtraTabPageTasks.Appearance.PageClient.Options.UseBackColor = True
        Me.XtraTabPageTasks.Controls.Add(Me.TileView)
        Me.XtraTabPageTasks.Name = "XtraTabPageTasks"
        Me.XtraTabPageTasks.Size = New System.Drawing.Size(1346, 543)
        Me.XtraTabPageTasks.Text = "Tasks"
        '
        'TileView
        '
        Me.TileView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TileView.Location = New System.Drawing.Point(0, 0)
        Me.TileView.MainView = Me.gridViewTasks
        Me.TileView.MenuManager = Me.RibbonControl1
        Me.TileView.Name = "TileView"
        Me.TileView.Size = New System.Drawing.Size(1346, 543)
        Me.TileView.TabIndex = 7
        Me.TileView.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gridViewTasks, Me.TileView2})
        '
        'gridViewTasks
        '
        Me.gridViewTasks.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn7, Me.GridColumn8, Me.GridColumn9, Me.GridColumn10, Me.GridColumn11, Me.GridColumn12, Me.GridColumn13})
        Me.gridViewTasks.GridControl = Me.TileView
        Me.gridViewTasks.GroupCount = 1
        Me.gridViewTasks.Name = "gridViewTasks"
        Me.gridViewTasks.OptionsBehavior.AutoExpandAllGroups = True
        Me.gridViewTasks.OptionsBehavior.Editable = False
        Me.gridViewTasks.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.GridColumn10, DevExpress.Data.ColumnSortOrder.Ascending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.GridColumn12, DevExpress.Data.ColumnSortOrder.Descending)})
        '
        'GridColumn7
        '
        Me.GridColumn7.Caption = "Enquiry No"
        Me.GridColumn7.FieldName = "EnqNo"
        Me.GridColumn7.Name = "GridColumn7"
        Me.GridColumn7.Visible = True
        Me.GridColumn7.VisibleIndex = 0
        '
        'GridColumn8
        '
        Me.GridColumn8.FieldName = "CustomerName"
        Me.GridColumn8.Name = "GridColumn8"
        Me.GridColumn8.Visible = True
        Me.GridColumn8.VisibleIndex = 1
        '
        'GridColumn9
        '
        Me.GridColumn9.Caption = "Description"
        Me.GridColumn9.FieldName = "Purpose"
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
        Me.GridColumn11.Caption = "Comments"
        Me.GridColumn11.FieldName = "Progress"
        Me.GridColumn11.Name = "GridColumn11"
        Me.GridColumn11.Visible = True
        Me.GridColumn11.VisibleIndex = 3
        '
        'GridColumn12
        '
        Me.GridColumn12.Caption = "Follow Up Date"
        Me.GridColumn12.FieldName = "Clock"
        Me.GridColumn12.Name = "GridColumn12"
        Me.GridColumn12.Visible = True
        Me.GridColumn12.VisibleIndex = 4
        '
        'GridColumn13
        '
        Me.GridColumn13.FieldName = "FollowUp"
        Me.GridColumn13.Name = "GridColumn13"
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
        '
        'TableColumnDefinition6
        '
        TableColumnDefinition6.Length.Value = 58.0R
        '
        'TableColumnDefinition7
        '
        TableColumnDefinition7.Length.Value = 204.0R
        '
        'TableColumnDefinition8
        '
        TableColumnDefinition8.Length.Value = 55.0R
        '
        'TableColumnDefinition9
        '
        TableColumnDefinition9.Length.Value = 32.0R
        '
        'TableColumnDefinition10
        '
        TableColumnDefinition10.Length.Value = 27.0R
        '
        'TileView2.TileColumns
        '
        Me.TileView2.TileColumns.Add(TableColumnDefinition6)
        Me.TileView2.TileColumns.Add(TableColumnDefinition7)
        Me.TileView2.TileColumns.Add(TableColumnDefinition8)
        Me.TileView2.TileColumns.Add(TableColumnDefinition9)
        Me.TileView2.TileColumns.Add(TableColumnDefinition10)
        '
        'TableRowDefinition6
        '
        TableRowDefinition6.Length.Value = 21.0R
        '
        'TableRowDefinition7
        '
        TableRowDefinition7.Length.Value = 5.0R
        '
        'TableRowDefinition9
        '
        TableRowDefinition9.Length.Value = 26.0R
        '
        'TileView2.TileRows
        '
        Me.TileView2.TileRows.Add(TableRowDefinition6)
        Me.TileView2.TileRows.Add(TableRowDefinition7)
        Me.TileView2.TileRows.Add(TableRowDefinition8)
        Me.TileView2.TileRows.Add(TableRowDefinition9)
        '
        'TableSpan5
        '
        TableSpan5.ColumnIndex = 1
        TableSpan5.RowIndex = 1
        TableSpan5.RowSpan = 3
        '
        'TableSpan6
        '
        TableSpan6.ColumnIndex = 3
        TableSpan6.RowSpan = 3
        '
        'TableSpan7
        '
        TableSpan7.ColumnIndex = 4
        TableSpan7.RowSpan = 3
        '
        'TableSpan8
        '
        TableSpan8.ColumnIndex = 1
        TableSpan8.ColumnSpan = 2
        '
        'TileView2.TileSpans
        '
        Me.TileView2.TileSpans.Add(TableSpan5)
        Me.TileView2.TileSpans.Add(TableSpan6)
        Me.TileView2.TileSpans.Add(TableSpan7)
        Me.TileView2.TileSpans.Add(TableSpan8)
        '
        'TileViewItemElement7
        '
        TileViewItemElement7.Column = Me.Type
        TileViewItemElement7.ImageOptions.ImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileViewItemElement7.ImageOptions.ImageScaleMode = DevExpress.XtraEditors.TileItemImageScaleMode.Squeeze
        TileViewItemElement7.Name = "Type"
        TileViewItemElement7.RowIndex = 3
        TileViewItemElement7.Text = "Type"
        TileViewItemElement7.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileViewItemElement7.TextVisible = False
        '
        'TileViewItemElement8
        '
        TileViewItemElement8.Appearance.Normal.Font = New System.Drawing.Font("Tahoma", 11.0!)
        TileViewItemElement8.Appearance.Normal.ForeColor = System.Drawing.Color.DarkBlue
        TileViewItemElement8.Appearance.Normal.Options.UseFont = True
        TileViewItemElement8.Appearance.Normal.Options.UseForeColor = True
        TileViewItemElement8.Column = Me.CustomerName
        TileViewItemElement8.ColumnIndex = 1
        TileViewItemElement8.ImageOptions.ImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileViewItemElement8.ImageOptions.ImageScaleMode = DevExpress.XtraEditors.TileItemImageScaleMode.Squeeze
        TileViewItemElement8.Name = "CustomerName"
        TileViewItemElement8.Text = "CustomerName"
        TileViewItemElement8.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        '
        'TileViewItemElement9
        '
        TileViewItemElement9.Column = Me.Purpose
        TileViewItemElement9.ColumnIndex = 1
        TileViewItemElement9.ImageOptions.ImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileViewItemElement9.ImageOptions.ImageScaleMode = DevExpress.XtraEditors.TileItemImageScaleMode.Squeeze
        TileViewItemElement9.Name = "Purpose"
        TileViewItemElement9.RowIndex = 2
        TileViewItemElement9.Text = "Purpose"
        TileViewItemElement9.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleLeft
        '
        'TileViewItemElement10
        '
        TileViewItemElement10.Appearance.Normal.Font = New System.Drawing.Font("Tahoma", 11.0!)
        TileViewItemElement10.Appearance.Normal.ForeColor = System.Drawing.Color.DimGray
        TileViewItemElement10.Appearance.Normal.Options.UseFont = True
        TileViewItemElement10.Appearance.Normal.Options.UseForeColor = True
        TileViewItemElement10.Column = Me.EnqNo
        TileViewItemElement10.ImageOptions.ImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileViewItemElement10.ImageOptions.ImageScaleMode = DevExpress.XtraEditors.TileItemImageScaleMode.Squeeze
        TileViewItemElement10.Text = "EnqNo"
        TileViewItemElement10.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        '
        'TileViewItemElement11
        '
        TileViewItemElement11.ColumnIndex = 4
        TileViewItemElement11.ImageOptions.Image = CType(resources.GetObject("resource.Image"), System.Drawing.Image)
        TileViewItemElement11.ImageOptions.ImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileViewItemElement11.Name = "Presentation"
        TileViewItemElement11.RowIndex = 3
        TileViewItemElement11.Text = "Presentation"
        TileViewItemElement11.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileViewItemElement11.TextVisible = False
        '
        'TileViewItemElement12
        '
        TileViewItemElement12.ColumnIndex = 4
        TileViewItemElement12.ImageOptions.Image = CType(resources.GetObject("resource.Image1"), System.Drawing.Image)
        TileViewItemElement12.ImageOptions.ImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileViewItemElement12.Name = "Demo"
        TileViewItemElement12.RowIndex = 2
        TileViewItemElement12.Text = "Demo"
        TileViewItemElement12.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileViewItemElement12.TextVisible = False
        '
        'TileViewItemElement13
        '
        TileViewItemElement13.ColumnIndex = 3
        TileViewItemElement13.ImageOptions.Image = CType(resources.GetObject("resource.Image2"), System.Drawing.Image)
        TileViewItemElement13.ImageOptions.ImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileViewItemElement13.Name = "Px"
        TileViewItemElement13.RowIndex = 3
        TileViewItemElement13.Text = "Px"
        TileViewItemElement13.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileViewItemElement13.TextVisible = False
        '
        'TileViewItemElement14
        '
        TileViewItemElement14.ColumnIndex = 3
        TileViewItemElement14.ImageOptions.Image = CType(resources.GetObject("resource.Image3"), System.Drawing.Image)
        TileViewItemElement14.ImageOptions.ImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileViewItemElement14.ImageOptions.ImageScaleMode = DevExpress.XtraEditors.TileItemImageScaleMode.NoScale
        TileViewItemElement14.Name = "Quotation"
        TileViewItemElement14.RowIndex = 2
        TileViewItemElement14.Text = "Quotation"
        TileViewItemElement14.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileViewItemElement14.TextVisible = False
        '
        'TileViewItemElement15
        '
        TileViewItemElement15.Appearance.Normal.Font = New System.Drawing.Font("Tahoma", 5.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TileViewItemElement15.Appearance.Normal.Options.UseFont = True
        TileViewItemElement15.ColumnIndex = 2
        TileViewItemElement15.ImageOptions.ImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileViewItemElement15.ImageOptions.ImageScaleMode = DevExpress.XtraEditors.TileItemImageScaleMode.Squeeze
        TileViewItemElement15.Name = "ClockImg"
        TileViewItemElement15.RowIndex = 3
        TileViewItemElement15.Text = "ClockImg"
        TileViewItemElement15.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileViewItemElement15.TextVisible = False
        '
        'TileViewItemElement16
        '
        TileViewItemElement16.Appearance.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TileViewItemElement16.Appearance.Normal.Options.UseFont = True
        TileViewItemElement16.Column = Me.Clock
        TileViewItemElement16.ColumnIndex = 2
        TileViewItemElement16.ImageOptions.ImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileViewItemElement16.ImageOptions.ImageScaleMode = DevExpress.XtraEditors.TileItemImageScaleMode.Squeeze
        TileViewItemElement16.Name = "Clock"
        TileViewItemElement16.RowIndex = 3
        TileViewItemElement16.Text = "Clock"
        TileViewItemElement16.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        '
        'TileViewItemElement17
        '
        TileViewItemElement17.Column = Me.FollowUp
        TileViewItemElement17.ImageOptions.ImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileViewItemElement17.ImageOptions.ImageScaleMode = DevExpress.XtraEditors.TileItemImageScaleMode.Squeeze
        TileViewItemElement17.Name = "FollowUp"
        TileViewItemElement17.RowIndex = 1
        TileViewItemElement17.Text = "FollowUp"
        TileViewItemElement17.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileViewItemElement17.TextVisible = False
        '
        'TileView2.TileTemplate
        '
        Me.TileView2.TileTemplate.Add(TileViewItemElement7)
        Me.TileView2.TileTemplate.Add(TileViewItemElement8)
        Me.TileView2.TileTemplate.Add(TileViewItemElement9)
        Me.TileView2.TileTemplate.Add(TileViewItemElement10)
        Me.TileView2.TileTemplate.Add(TileViewItemElement11)
        Me.TileView2.TileTemplate.Add(TileViewItemElement12)
        Me.TileView2.TileTemplate.Add(TileViewItemElement13)
        Me.TileView2.TileTemplate.Add(TileViewItemElement14)
        Me.TileView2.TileTemplate.Add(TileViewItemElement15)
        Me.TileView2.TileTemplate.Add(TileViewItemElement16)
        Me.TileView2.TileTemplate.Add(TileViewItemElement17)
        '
        'Progress
        '
        Me.Progress.Caption = "Progress"
        Me.Progress.FieldName = "Progress"
        Me.Progress.Name = "Progress"
        Me.Progress.Visible = True
        Me.Progress.VisibleIndex = 4
        '
        'XtraTabPageEnquiries
        '
        Me.XtraTabPageEnquiries.Appearance.PageClient.BackColor = System.Drawing.Color.White
        Me.XtraTabPageEnquiries.Appearance.PageClient.Options.UseBackColor = True
        Me.XtraTabPageEnquiries.Controls.Add(Me.DmsLookup1)
        Me.XtraTabPageEnquiries.Controls.Add(Me.LabelControl1)
        Me.XtraTabPageEnquiries.Controls.Add(Me.gridEnquiries)
        Me.XtraTabPageEnquiries.Name = "XtraTabPageEnquiries"
        Me.XtraTabPageEnquiries.Size = New System.Drawing.Size(1346, 543)
        Me.XtraTabPageEnquiries.Text = "Enquiries"
        '
        'DmsLookup1
        '
        Me.DmsLookup1.AllowCreate = False
        Me.DmsLookup1.Amc = 1
        Me.DmsLookup1.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup1.Appearance.Options.UseFont = True
        Me.DmsLookup1.CacheResults = True
        Me.DmsLookup1.DefaultValue = "1"
        Me.DmsLookup1.Description = Nothing
        Me.DmsLookup1.DmsDataControl = Nothing
        Me.DmsLookup1.DmsRecordName = "Pipeline"
        Me.DmsLookup1.IsCompany = False
        Me.DmsLookup1.Location = New System.Drawing.Point(85, 3)
        Me.DmsLookup1.LookupAmc = "1"
        Me.DmsLookup1.LookupData = ""
        Me.DmsLookup1.LookupFileName = "PROFILE.TABLES"
        Me.DmsLookup1.LookupItemName = "DMS.SALES360.PIPELINES"
        Me.DmsLookup1.Name = "DmsLookup1"
        Me.DmsLookup1.Size = New System.Drawing.Size(294, 24)
        Me.DmsLookup1.Svmc = 0
        Me.DmsLookup1.TabIndex = 10
        Me.DmsLookup1.Value = Nothing
        Me.DmsLookup1.Vmc = 0
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 10.25!, System.Drawing.FontStyle.Bold)
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(11, 3)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(52, 17)
        Me.LabelControl1.TabIndex = 9
        Me.LabelControl1.Text = "Pipeline"
        '
        'gridEnquiries
        '
        Me.gridEnquiries.AllowDrop = True
        Me.gridEnquiries.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gridEnquiries.Location = New System.Drawing.Point(0, 31)
        Me.gridEnquiries.MainView = Me.TileView1
        Me.gridEnquiries.MenuManager = Me.RibbonControl1
        Me.gridEnquiries.Name = "gridEnquiries"
        Me.gridEnquiries.Size = New System.Drawing.Size(1348, 528)
        Me.gridEnquiries.TabIndex = 8
        Me.gridEnquiries.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.TileView1, Me.GridView1})
        '
        'TileView1
        '
        Me.TileView1.Appearance.Group.Font = New System.Drawing.Font("Segoe UI Light", 18.0!)
        Me.TileView1.Appearance.Group.ForeColor = System.Drawing.Color.Black
        Me.TileView1.Appearance.Group.Options.UseFont = True
        Me.TileView1.Appearance.Group.Options.UseForeColor = True
        Me.TileView1.Appearance.ItemHovered.BorderColor = System.Drawing.Color.Red
        Me.TileView1.Appearance.ItemHovered.Options.UseBorderColor = True
        Me.TileView1.Appearance.ItemSelected.BorderColor = System.Drawing.Color.Red
        Me.TileView1.Appearance.ItemSelected.Options.UseBorderColor = True
        Me.TileView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.TileViewColumn1, Me.TileViewColumn2, Me.TileViewColumn3, Me.TileViewColumn4, Me.TileViewColumn5, Me.TileViewColumn6, Me.TileViewColumn7, Me.TileViewColumn8})
        Me.TileView1.ColumnSet.GroupColumn = Me.TileViewColumn1
        Me.TileView1.GridControl = Me.gridEnquiries
        Me.TileView1.Name = "TileView1"
        Me.TileView1.OptionsDragDrop.AllowDrag = True
        Me.TileView1.OptionsFind.AllowFindPanel = False
        Me.TileView1.OptionsFind.AlwaysVisible = True
        Me.TileView1.OptionsFind.Condition = DevExpress.Data.Filtering.FilterCondition.Contains
        Me.TileView1.OptionsTiles.GroupTextPadding = New System.Windows.Forms.Padding(0, -1, -1, -1)
        Me.TileView1.OptionsTiles.IndentBetweenGroups = 28
        Me.TileView1.OptionsTiles.IndentBetweenItems = 6
        Me.TileView1.OptionsTiles.ItemSize = New System.Drawing.Size(245, 110)
        Me.TileView1.OptionsTiles.LayoutMode = DevExpress.XtraGrid.Views.Tile.TileViewLayoutMode.List
        Me.TileView1.OptionsTiles.Padding = New System.Windows.Forms.Padding(0)
        Me.TileView1.OptionsTiles.RowCount = 0
        Me.TileView1.OptionsTiles.VerticalContentAlignment = DevExpress.Utils.VertAlignment.Top
        Me.TileView1.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.TileViewColumn1, DevExpress.Data.ColumnSortOrder.Ascending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.TileViewColumn6, DevExpress.Data.ColumnSortOrder.Descending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.TileViewColumn2, DevExpress.Data.ColumnSortOrder.Descending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.TileViewColumn5, DevExpress.Data.ColumnSortOrder.Descending)})
        '
        'TableColumnDefinition1
        '
        TableColumnDefinition1.Length.Value = 77.0R
        '
        'TableColumnDefinition2
        '
        TableColumnDefinition2.Length.Value = 144.0R
        '
        'TileView1.TileColumns
        '
        Me.TileView1.TileColumns.Add(TableColumnDefinition1)
        Me.TileView1.TileColumns.Add(TableColumnDefinition2)
        '
        'TableRowDefinition1
        '
        TableRowDefinition1.Length.Value = 21.0R
        '
        'TableRowDefinition2
        '
        TableRowDefinition2.Length.Value = 0.0R
        '
        'TableRowDefinition4
        '
        TableRowDefinition4.Length.Value = 26.0R
        '
        'TableRowDefinition5
        '
        TableRowDefinition5.Length.Value = 40.0R
        '
        'TileView1.TileRows
        '
        Me.TileView1.TileRows.Add(TableRowDefinition1)
        Me.TileView1.TileRows.Add(TableRowDefinition2)
        Me.TileView1.TileRows.Add(TableRowDefinition3)
        Me.TileView1.TileRows.Add(TableRowDefinition4)
        Me.TileView1.TileRows.Add(TableRowDefinition5)
        '
        'TableSpan1
        '
        TableSpan1.ColumnIndex = 1
        TableSpan1.RowIndex = 1
        TableSpan1.RowSpan = 3
        '
        'TableSpan2
        '
        TableSpan2.ColumnIndex = 1
        TableSpan2.ColumnSpan = 2
        '
        'TileView1.TileSpans
        '
        Me.TileView1.TileSpans.Add(TableSpan1)
        Me.TileView1.TileSpans.Add(TableSpan2)
        '
        'TileViewItemElement1
        '
        TileViewItemElement1.Appearance.Hovered.BorderColor = System.Drawing.Color.Blue
        TileViewItemElement1.Appearance.Hovered.Options.UseBorderColor = True
        TileViewItemElement1.Appearance.Normal.BorderColor = System.Drawing.Color.Black
        TileViewItemElement1.Appearance.Normal.Options.UseBorderColor = True
        TileViewItemElement1.ImageOptions.ImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileViewItemElement1.ImageOptions.ImageScaleMode = DevExpress.XtraEditors.TileItemImageScaleMode.Squeeze
        TileViewItemElement1.Name = "FollowUp"
        TileViewItemElement1.RowIndex = 1
        TileViewItemElement1.Text = "FollowUp"
        TileViewItemElement1.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileViewItemElement1.TextVisible = False
        '
        'TileViewItemElement2
        '
        TileViewItemElement2.Column = Me.TileViewColumn2
        TileViewItemElement2.ImageOptions.ImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileViewItemElement2.ImageOptions.ImageScaleMode = DevExpress.XtraEditors.TileItemImageScaleMode.Squeeze
        TileViewItemElement2.Text = "TileViewColumn2"
        TileViewItemElement2.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        '
        'TileViewItemElement3
        '
        TileViewItemElement3.Appearance.Normal.FontStyleDelta = System.Drawing.FontStyle.Bold
        TileViewItemElement3.Appearance.Normal.Options.UseFont = True
        TileViewItemElement3.Column = Me.TileViewColumn5
        TileViewItemElement3.ImageOptions.ImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileViewItemElement3.ImageOptions.ImageScaleMode = DevExpress.XtraEditors.TileItemImageScaleMode.Squeeze
        TileViewItemElement3.RowIndex = 3
        TileViewItemElement3.Text = "TileViewColumn5"
        TileViewItemElement3.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        '
        'TileViewItemElement4
        '
        TileViewItemElement4.Appearance.Normal.FontStyleDelta = System.Drawing.FontStyle.Bold
        TileViewItemElement4.Appearance.Normal.Options.UseFont = True
        TileViewItemElement4.Column = Me.TileViewColumn3
        TileViewItemElement4.ColumnIndex = 1
        TileViewItemElement4.ImageOptions.ImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileViewItemElement4.ImageOptions.ImageScaleMode = DevExpress.XtraEditors.TileItemImageScaleMode.Squeeze
        TileViewItemElement4.Text = "TileViewColumn3"
        TileViewItemElement4.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleLeft
        '
        'TileViewItemElement5
        '
        TileViewItemElement5.Column = Me.TileViewColumn6
        TileViewItemElement5.ColumnIndex = 1
        TileViewItemElement5.ImageOptions.ImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileViewItemElement5.ImageOptions.ImageScaleMode = DevExpress.XtraEditors.TileItemImageScaleMode.Squeeze
        TileViewItemElement5.RowIndex = 1
        TileViewItemElement5.Text = "TileViewColumn6"
        TileViewItemElement5.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleLeft
        '
        'TileViewItemElement6
        '
        TileViewItemElement6.Column = Me.TileViewColumn7
        TileViewItemElement6.ImageOptions.ImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileViewItemElement6.ImageOptions.ImageScaleMode = DevExpress.XtraEditors.TileItemImageScaleMode.Squeeze
        TileViewItemElement6.RowIndex = 3
        TileViewItemElement6.Text = "TileViewColumn7"
        TileViewItemElement6.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        '
        'TileViewItemElement18
        '
        TileViewItemElement18.Column = Me.TileViewColumn8
        TileViewItemElement18.ColumnIndex = 1
        TileViewItemElement18.ImageOptions.ImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileViewItemElement18.ImageOptions.ImageScaleMode = DevExpress.XtraEditors.TileItemImageScaleMode.ZoomOutside
        TileViewItemElement18.RowIndex = 4
        TileViewItemElement18.Text = "TileViewColumn8"
        TileViewItemElement18.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleLeft
        '
        'TileView1.TileTemplate
        '
        Me.TileView1.TileTemplate.Add(TileViewItemElement1)
        Me.TileView1.TileTemplate.Add(TileViewItemElement2)
        Me.TileView1.TileTemplate.Add(TileViewItemElement3)
        Me.TileView1.TileTemplate.Add(TileViewItemElement4)
        Me.TileView1.TileTemplate.Add(TileViewItemElement5)
        Me.TileView1.TileTemplate.Add(TileViewItemElement6)
        Me.TileView1.TileTemplate.Add(TileViewItemElement18)
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn2, Me.GridColumn3, Me.GridColumn4, Me.GridColumn5, Me.GridColumn6})
        Me.GridView1.GridControl = Me.gridEnquiries
        Me.GridView1.GroupCount = 1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.AutoExpandAllGroups = True
        Me.GridView1.OptionsBehavior.Editable = False
        Me.GridView1.OptionsView.ShowAutoFilterRow = True
        Me.GridView1.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.GridColumn1, DevExpress.Data.ColumnSortOrder.Ascending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.GridColumn2, DevExpress.Data.ColumnSortOrder.Descending)})
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "Stage"
        Me.GridColumn1.FieldName = "Stage"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 1
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "Enquiry No"
        Me.GridColumn2.FieldName = "Ref"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 0
        Me.GridColumn2.Width = 107
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "Customer"
        Me.GridColumn3.FieldName = "Customer"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 1
        Me.GridColumn3.Width = 303
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "Type"
        Me.GridColumn4.FieldName = "Type"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 2
        Me.GridColumn4.Width = 303
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = "Next Contact"
        Me.GridColumn5.FieldName = "Next Contact"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 4
        Me.GridColumn5.Width = 157
        '
        'GridColumn6
        '
        Me.GridColumn6.Caption = "Reason"
        Me.GridColumn6.FieldName = "Reason"
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.Visible = True
        Me.GridColumn6.VisibleIndex = 3
        Me.GridColumn6.Width = 453
        '
        'XtraTabPageReminders
        '
        Me.XtraTabPageReminders.Appearance.PageClient.BackColor = System.Drawing.Color.White
        Me.XtraTabPageReminders.Appearance.PageClient.Options.UseBackColor = True
        Me.XtraTabPageReminders.Controls.Add(Me.rtpReminders)
        Me.XtraTabPageReminders.Name = "XtraTabPageReminders"
        Me.XtraTabPageReminders.Size = New System.Drawing.Size(1346, 543)
        Me.XtraTabPageReminders.Text = "Reminders"
        '
        'rtpReminders
        '
        Me.rtpReminders.AllowColumnMove = True
        Me.rtpReminders.AllowSort = True
        Me.rtpReminders.AllowUpdate = False
        Me.rtpReminders.AllowUpdateOnBlur = False
        Me.rtpReminders.AlternatingRows = False
        Me.rtpReminders.Appearance.BorderColor = System.Drawing.Color.DarkGray
        Me.rtpReminders.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtpReminders.Appearance.Options.UseBorderColor = True
        Me.rtpReminders.Appearance.Options.UseFont = True
        Me.rtpReminders.AutoFilter = True
        Me.rtpReminders.CacheResults = False
        Me.rtpReminders.CaptionHeight = 0
        Me.rtpReminders.CollapseColor = System.Drawing.Color.Empty
        Me.rtpReminders.ComboBoxSource = Nothing
        Me.rtpReminders.Cursor = System.Windows.Forms.Cursors.Default
        Me.rtpReminders.DataMember = ""
        Me.rtpReminders.DataSource = Nothing
        Me.rtpReminders.DataView = Nothing
        Me.rtpReminders.DisableDefaultRightClick = False
        DmsData1.NoEvents = False
        DmsData1.OperatingSilent = False
        DmsData1.SessionId = Nothing
        Me.rtpReminders.DmsDataControl = DmsData1
        Me.rtpReminders.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rtpReminders.ExpandColor = System.Drawing.Color.Empty
        Me.rtpReminders.ExportInProgress = False
        Me.rtpReminders.FetchRowStyles = False
        Me.rtpReminders.FilterBar = False
        Me.rtpReminders.GroupBar = False
        Me.rtpReminders.GroupByCaption = Nothing
        Me.rtpReminders.GroupSummary = DorleVo.DmsReport.GroupFooterMode.None
        Me.rtpReminders.Heading = Nothing
        Me.rtpReminders.Location = New System.Drawing.Point(0, 0)
        Me.rtpReminders.LookupDataSource = Nothing
        Me.rtpReminders.MainViewStyle = DorleVo.DmsReport.ViewStyles.Grid
        Me.rtpReminders.MarqueeStyle = Nothing
        Me.rtpReminders.MultiSelect = False
        Me.rtpReminders.Name = "rtpReminders"
        Me.rtpReminders.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.rtpReminders.ScrollTrack = False
        Me.rtpReminders.ShowSelectedCell = True
        Me.rtpReminders.Size = New System.Drawing.Size(1346, 543)
        Me.rtpReminders.SourceDataView = Nothing
        Me.rtpReminders.TabIndex = 11
        Me.rtpReminders.TimeAwareColouring = False
        Me.rtpReminders.ToolTipController = Nothing
        Me.rtpReminders.WrapCellPointer = False
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Appearance.PageClient.BackColor = System.Drawing.Color.White
        Me.XtraTabPage1.Appearance.PageClient.Options.UseBackColor = True
        Me.XtraTabPage1.Controls.Add(Me.allEnquiriesReport)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(1346, 543)
        Me.XtraTabPage1.Text = "All Enquiries"
        '
        'allEnquiriesReport
        '
        Me.allEnquiriesReport.AllowColumnMove = True
        Me.allEnquiriesReport.AllowSort = True
        Me.allEnquiriesReport.AllowUpdate = False
        Me.allEnquiriesReport.AllowUpdateOnBlur = False
        Me.allEnquiriesReport.AlternatingRows = False
        Me.allEnquiriesReport.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.allEnquiriesReport.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.allEnquiriesReport.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.allEnquiriesReport.Appearance.Options.UseBorderColor = True
        Me.allEnquiriesReport.Appearance.Options.UseFont = True
        Me.allEnquiriesReport.AutoFilter = True
        Me.allEnquiriesReport.CacheResults = False
        Me.allEnquiriesReport.CaptionHeight = 0
        Me.allEnquiriesReport.CollapseColor = System.Drawing.Color.Empty
        Me.allEnquiriesReport.ComboBoxSource = Nothing
        Me.allEnquiriesReport.Cursor = System.Windows.Forms.Cursors.Default
        Me.allEnquiriesReport.DataMember = ""
        Me.allEnquiriesReport.DataSource = Nothing
        Me.allEnquiriesReport.DataView = Nothing
        Me.allEnquiriesReport.DisableDefaultRightClick = False
        DmsData2.NoEvents = False
        DmsData2.OperatingSilent = False
        DmsData2.SessionId = Nothing
        Me.allEnquiriesReport.DmsDataControl = DmsData2
        Me.allEnquiriesReport.ExpandColor = System.Drawing.Color.Empty
        Me.allEnquiriesReport.ExportInProgress = False
        Me.allEnquiriesReport.FetchRowStyles = False
        Me.allEnquiriesReport.FilterBar = False
        Me.allEnquiriesReport.GroupBar = False
        Me.allEnquiriesReport.GroupByCaption = Nothing
        Me.allEnquiriesReport.GroupSummary = DorleVo.DmsReport.GroupFooterMode.FirstColumn
        Me.allEnquiriesReport.Heading = Nothing
        Me.allEnquiriesReport.Location = New System.Drawing.Point(3, 3)
        Me.allEnquiriesReport.LookupDataSource = Nothing
        Me.allEnquiriesReport.MainViewStyle = DorleVo.DmsReport.ViewStyles.Grid
        Me.allEnquiriesReport.MarqueeStyle = Nothing
        Me.allEnquiriesReport.MultiSelect = False
        Me.allEnquiriesReport.Name = "allEnquiriesReport"
        Me.allEnquiriesReport.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.allEnquiriesReport.ScrollTrack = False
        Me.allEnquiriesReport.ShowSelectedCell = True
        Me.allEnquiriesReport.Size = New System.Drawing.Size(1334, 521)
        Me.allEnquiriesReport.SourceDataView = Nothing
        Me.allEnquiriesReport.TabIndex = 0
        Me.allEnquiriesReport.TimeAwareColouring = False
        Me.allEnquiriesReport.ToolTipController = Nothing
        Me.allEnquiriesReport.WrapCellPointer = False
        '
        'ribbonDashboard
        '
        Me.ribbonDashboard.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup14})
        Me.ribbonDashboard.ImageOptions.Image = CType(resources.GetObject("ribbonDashboard.ImageOptions.Image"), System.Drawing.Image)
        Me.ribbonDashboard.Name = "ribbonDashboard"
        Me.ribbonDashboard.Text = "Dashboard"
        '
        'RibbonPageGroup14
        '
        Me.RibbonPageGroup14.Name = "RibbonPageGroup14"
        Me.RibbonPageGroup14.Text = "RibbonPageGroup14"
        '
        'RibbonPage2
        '
        Me.RibbonPage2.Name = "RibbonPage2"
        Me.RibbonPage2.Text = "RibbonPage2"
        '
        'XtraTabDashboard
        '
        Me.XtraTabDashboard.Appearance.PageClient.BackColor = System.Drawing.Color.White
        Me.XtraTabDashboard.Appearance.PageClient.Options.UseBackColor = True
        Me.XtraTabDashboard.Controls.Add(Me.reactDashboard)
        Me.XtraTabDashboard.Name = "XtraTabDashboard"
        Me.XtraTabDashboard.Size = New System.Drawing.Size(1346, 543)
        Me.XtraTabDashboard.Text = "Dashboard"
        '
        'reactDashboard
        '
        DmsData3.NoEvents = False
        DmsData3.OperatingSilent = False
        DmsData3.SessionId = Nothing
        Me.reactDashboard.DmsDataControl = DmsData3
        Me.reactDashboard.Dock = System.Windows.Forms.DockStyle.Fill
        Me.reactDashboard.Location = New System.Drawing.Point(0, 0)
        Me.reactDashboard.Mode = "PROD"
        Me.reactDashboard.Name = "reactDashboard"
        Me.reactDashboard.Parameters = Nothing
        Me.reactDashboard.RecordName = Nothing
        Me.reactDashboard.Routine = Nothing
        Me.reactDashboard.Routing = Nothing
        Me.reactDashboard.Size = New System.Drawing.Size(1346, 543)
        Me.reactDashboard.TabIndex = 0
        Me.reactDashboard.UrlSuffix = Nothing
        Me.reactDashboard.User = Nothing
        '
        'frmSales360New
        '
        Me.AllowDrop = True
        Me.Appearance.BackColor = System.Drawing.Color.AliceBlue
        Me.Appearance.BorderColor = System.Drawing.Color.Gray
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseBorderColor = True
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1350, 734)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.RibbonControl1)
        Me.IconOptions.Icon = CType(resources.GetObject("frmSales360New.IconOptions.Icon"), System.Drawing.Icon)
        Me.IconOptions.SvgImage = CType(resources.GetObject("frmSales360New.IconOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "frmSales360New"
        Me.Text = "Sales 360 [BR: 0 CO: ]"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.RibbonControl1, 0)
        Me.Controls.SetChildIndex(Me.XtraTabControl1, 0)
        CType(Me.todayCalendarStorage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemDateEdit1.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemDateEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTrackBar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadialMenu1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPageCalendar.ResumeLayout(False)
        CType(Me.todayCalendar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPageTasks.ResumeLayout(False)
        CType(Me.TileView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gridViewTasks, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TileView2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPageEnquiries.ResumeLayout(False)
        Me.XtraTabPageEnquiries.PerformLayout()
        CType(Me.gridEnquiries, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TileView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPageReminders.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        Me.XtraTabDashboard.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
