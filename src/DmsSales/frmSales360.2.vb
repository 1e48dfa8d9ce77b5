Partial Public Class frmSales360
    Inherits TalvoTia.frmDmsBase
    Implements DmsSales.ifrmSales360

    ''' -----------------------------------------------------------------------------
    '''<summary>
    ''' Required by Windows Form Designer
    ''' </summary>
    ''' <remarks>
    ''' Do not modify the contents of this method with the code editor.
    ''' </remarks>
    ''' -----------------------------------------------------------------------------
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSales360))
        Dim TimeRuler2 As DevExpress.XtraScheduler.TimeRuler = New DevExpress.XtraScheduler.TimeRuler()
        Dim TimeRuler3 As DevExpress.XtraScheduler.TimeRuler = New DevExpress.XtraScheduler.TimeRuler()
        Dim TimeRuler6 As DevExpress.XtraScheduler.TimeRuler = New DevExpress.XtraScheduler.TimeRuler()
        Dim PushTransition1 As DevExpress.Utils.Animation.PushTransition = New DevExpress.Utils.Animation.PushTransition()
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
        Dim TileViewItemElement4 As DevExpress.XtraGrid.Views.Tile.TileViewItemElement = New DevExpress.XtraGrid.Views.Tile.TileViewItemElement()
        Dim TileViewItemElement22 As DevExpress.XtraGrid.Views.Tile.TileViewItemElement = New DevExpress.XtraGrid.Views.Tile.TileViewItemElement()
        Dim TileViewItemElement6 As DevExpress.XtraGrid.Views.Tile.TileViewItemElement = New DevExpress.XtraGrid.Views.Tile.TileViewItemElement()
        Dim TileViewItemElement7 As DevExpress.XtraGrid.Views.Tile.TileViewItemElement = New DevExpress.XtraGrid.Views.Tile.TileViewItemElement()
        Dim TileViewItemElement13 As DevExpress.XtraGrid.Views.Tile.TileViewItemElement = New DevExpress.XtraGrid.Views.Tile.TileViewItemElement()
        Dim TileViewItemElement14 As DevExpress.XtraGrid.Views.Tile.TileViewItemElement = New DevExpress.XtraGrid.Views.Tile.TileViewItemElement()
        Dim TileViewItemElement17 As DevExpress.XtraGrid.Views.Tile.TileViewItemElement = New DevExpress.XtraGrid.Views.Tile.TileViewItemElement()
        Dim TileViewItemElement9 As DevExpress.XtraGrid.Views.Tile.TileViewItemElement = New DevExpress.XtraGrid.Views.Tile.TileViewItemElement()
        Dim TileViewItemElement10 As DevExpress.XtraGrid.Views.Tile.TileViewItemElement = New DevExpress.XtraGrid.Views.Tile.TileViewItemElement()
        Dim clsDmsData1 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Dim clsDmsData2 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Me.Type = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.CustomerName = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.Purpose = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.EnqNo = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.Clock = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.FollowUp = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.Progress = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.todayCalendar = New DevExpress.XtraScheduler.SchedulerControl()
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
        Me.BarButtonItem14 = New DevExpress.XtraBars.BarButtonItem()
        Me.btnHandoverDiary = New DevExpress.XtraBars.BarButtonItem()
        Me.btnStockList = New DevExpress.XtraBars.BarButtonItem()
        Me.btnOrderBook = New DevExpress.XtraBars.BarButtonItem()
        Me.btnTelephoneBook = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup3 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.rbpReport = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup4 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup5 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.WorkspaceManager1 = New DevExpress.Utils.WorkspaceManager()
        Me.RadialMenu1 = New DevExpress.XtraBars.Ribbon.RadialMenu(Me.components)
        Me.TileView = New DevExpress.XtraGrid.GridControl()
        Me.TileView2 = New DevExpress.XtraGrid.Views.Tile.TileView()
        Me.rptOutstandingEnquiries = New DorleVo.DmsReport()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.tabActivity = New DorleVo.NavTabControl()
        Me.tpgOverdue = New DevExpress.XtraTab.XtraTabPage()
        Me.tpgReminders = New DevExpress.XtraTab.XtraTabPage()
        Me.rtpReminders = New DorleVo.DmsReport()
        CType(Me.todayCalendar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.todayCalendarStorage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadialMenu1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TileView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TileView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tabActivity, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabActivity.SuspendLayout()
        Me.tpgOverdue.SuspendLayout()
        Me.tpgReminders.SuspendLayout()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.StatusBar1.Location = New System.Drawing.Point(1, 690)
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
        'Progress
        '
        Me.Progress.Caption = "Progress"
        Me.Progress.FieldName = "Progress"
        Me.Progress.Name = "Progress"
        Me.Progress.Visible = True
        Me.Progress.VisibleIndex = 4
        '
        'todayCalendar
        '
        Me.todayCalendar.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.todayCalendar.DataStorage = Me.todayCalendarStorage
        Me.todayCalendar.Location = New System.Drawing.Point(9, 122)
        Me.todayCalendar.MenuManager = Me.RibbonControl1
        Me.todayCalendar.Name = "todayCalendar"
        Me.todayCalendar.Size = New System.Drawing.Size(487, 563)
        Me.todayCalendar.Start = New Date(2018, 4, 16, 0, 0, 0, 0)
        Me.todayCalendar.TabIndex = 2
        Me.todayCalendar.Text = "SchedulerControl1"
        Me.todayCalendar.Views.DayView.AppointmentDisplayOptions.AppointmentHeight = 4
        Me.todayCalendar.Views.DayView.TimeRulers.Add(TimeRuler2)
        Me.todayCalendar.Views.FullWeekView.Enabled = True
        Me.todayCalendar.Views.FullWeekView.TimeRulers.Add(TimeRuler3)
        Me.todayCalendar.Views.MonthView.Enabled = False
        Me.todayCalendar.Views.WorkWeekView.TimeRulers.Add(TimeRuler6)
        '
        'RibbonControl1
        '
        Me.RibbonControl1.AllowMinimizeRibbon = False
        Me.RibbonControl1.AutoSizeItems = True
        Me.RibbonControl1.ExpandCollapseItem.Id = 0
        Me.RibbonControl1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl1.ExpandCollapseItem, Me.btnCreateEnquiry, Me.btnRefresh, Me.btnCustomer, Me.btnMail, Me.btnAddReminder, Me.btnQuotationOrder, Me.btnWeekView, Me.btnAllEnquiries, Me.btnMainView, Me.btnClose, Me.btnNewTask, Me.btnNewAppointment, Me.BarButtonItem13, Me.BarButtonItem14, Me.btnHandoverDiary, Me.btnStockList, Me.btnOrderBook, Me.btnTelephoneBook})
        Me.RibbonControl1.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl1.MaxItemId = 5
        Me.RibbonControl1.Name = "RibbonControl1"
        Me.RibbonControl1.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage1, Me.rbpReport})
        Me.RibbonControl1.PopupShowMode = DevExpress.XtraBars.PopupShowMode.Classic
        Me.RibbonControl1.ShowQatLocationSelector = False
        Me.RibbonControl1.ShowToolbarCustomizeItem = False
        Me.RibbonControl1.Size = New System.Drawing.Size(1350, 116)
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
        'BarButtonItem14
        '
        Me.BarButtonItem14.Caption = "Agenda View"
        Me.BarButtonItem14.Id = 16
        Me.BarButtonItem14.ImageOptions.Image = CType(resources.GetObject("BarButtonItem14.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem14.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem14.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem14.Name = "BarButtonItem14"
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
        'btnTelephoneBook
        '
        Me.btnTelephoneBook.Caption = "Telephone Book"
        Me.btnTelephoneBook.CausesValidation = True
        Me.btnTelephoneBook.Id = 4
        Me.btnTelephoneBook.ImageOptions.Image = CType(resources.GetObject("btnTelephoneBook.ImageOptions.Image"), System.Drawing.Image)
        Me.btnTelephoneBook.ImageOptions.LargeImage = CType(resources.GetObject("btnTelephoneBook.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnTelephoneBook.Name = "btnTelephoneBook"
        '
        'RibbonPage1
        '
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup1, Me.RibbonPageGroup2, Me.RibbonPageGroup3})
        Me.RibbonPage1.Name = "RibbonPage1"
        Me.RibbonPage1.Text = "Enquiry Management"
        '
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnCreateEnquiry)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnRefresh)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnCustomer)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnMail)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnAddReminder)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnQuotationOrder)
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        Me.RibbonPageGroup1.Text = "Enquiries / Contacts"
        '
        'RibbonPageGroup2
        '
        Me.RibbonPageGroup2.ItemLinks.Add(Me.btnWeekView)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.btnAllEnquiries)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.btnMainView)
        Me.RibbonPageGroup2.Name = "RibbonPageGroup2"
        Me.RibbonPageGroup2.Text = "Alternative Views"
        '
        'RibbonPageGroup3
        '
        Me.RibbonPageGroup3.ItemLinks.Add(Me.btnClose)
        Me.RibbonPageGroup3.ItemsLayout = DevExpress.XtraBars.Ribbon.RibbonPageGroupItemsLayout.TwoRows
        Me.RibbonPageGroup3.Name = "RibbonPageGroup3"
        '
        'rbpReport
        '
        Me.rbpReport.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup4, Me.RibbonPageGroup5})
        Me.rbpReport.Name = "rbpReport"
        Me.rbpReport.Text = "Reports"
        '
        'RibbonPageGroup4
        '
        Me.RibbonPageGroup4.ItemLinks.Add(Me.btnHandoverDiary)
        Me.RibbonPageGroup4.ItemLinks.Add(Me.btnStockList)
        Me.RibbonPageGroup4.ItemLinks.Add(Me.btnOrderBook)
        Me.RibbonPageGroup4.ItemLinks.Add(Me.btnTelephoneBook)
        Me.RibbonPageGroup4.Name = "RibbonPageGroup4"
        '
        'RibbonPageGroup5
        '
        Me.RibbonPageGroup5.ItemLinks.Add(Me.btnClose)
        Me.RibbonPageGroup5.Name = "RibbonPageGroup5"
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
        'TileView
        '
        Me.TileView.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TileView.Location = New System.Drawing.Point(506, 122)
        Me.TileView.MainView = Me.TileView2
        Me.TileView.MenuManager = Me.RibbonControl1
        Me.TileView.Name = "TileView"
        Me.TileView.Size = New System.Drawing.Size(834, 221)
        Me.TileView.TabIndex = 5
        Me.TileView.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.TileView2})
        '
        'TileView2
        '
        Me.TileView2.Appearance.GroupText.Font = New System.Drawing.Font("Segoe UI Light", 18.0!)
        Me.TileView2.Appearance.GroupText.ForeColor = System.Drawing.Color.Black
        Me.TileView2.Appearance.GroupText.Options.UseFont = True
        Me.TileView2.Appearance.GroupText.Options.UseForeColor = True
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
        TileViewItemElement4.Column = Me.Purpose
        TileViewItemElement4.ColumnIndex = 1
        TileViewItemElement4.ImageOptions.ImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileViewItemElement4.ImageOptions.ImageScaleMode = DevExpress.XtraEditors.TileItemImageScaleMode.ZoomInside
        TileViewItemElement4.Name = "Purpose"
        TileViewItemElement4.RowIndex = 2
        TileViewItemElement4.Text = "Purpose"
        TileViewItemElement4.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleLeft
        TileViewItemElement22.Appearance.Normal.Font = New System.Drawing.Font("Tahoma", 11.0!)
        TileViewItemElement22.Appearance.Normal.ForeColor = System.Drawing.Color.DimGray
        TileViewItemElement22.Appearance.Normal.Options.UseFont = True
        TileViewItemElement22.Appearance.Normal.Options.UseForeColor = True
        TileViewItemElement22.Column = Me.EnqNo
        TileViewItemElement22.ImageOptions.ImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileViewItemElement22.ImageOptions.ImageScaleMode = DevExpress.XtraEditors.TileItemImageScaleMode.ZoomInside
        TileViewItemElement22.Text = "EnqNo"
        TileViewItemElement22.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileViewItemElement6.ColumnIndex = 4
        TileViewItemElement6.ImageOptions.Image = CType(resources.GetObject("resource.Image"), System.Drawing.Image)
        TileViewItemElement6.ImageOptions.ImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileViewItemElement6.Name = "Presentation"
        TileViewItemElement6.RowIndex = 3
        TileViewItemElement6.Text = "Presentation"
        TileViewItemElement6.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileViewItemElement6.TextVisible = False
        TileViewItemElement7.ColumnIndex = 4
        TileViewItemElement7.ImageOptions.Image = CType(resources.GetObject("resource.Image1"), System.Drawing.Image)
        TileViewItemElement7.ImageOptions.ImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileViewItemElement7.Name = "Demo"
        TileViewItemElement7.RowIndex = 2
        TileViewItemElement7.Text = "Demo"
        TileViewItemElement7.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileViewItemElement7.TextVisible = False
        TileViewItemElement13.ColumnIndex = 3
        TileViewItemElement13.ImageOptions.Image = CType(resources.GetObject("resource.Image2"), System.Drawing.Image)
        TileViewItemElement13.ImageOptions.ImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileViewItemElement13.Name = "Px"
        TileViewItemElement13.RowIndex = 3
        TileViewItemElement13.Text = "Px"
        TileViewItemElement13.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileViewItemElement13.TextVisible = False
        TileViewItemElement14.ColumnIndex = 3
        TileViewItemElement14.ImageOptions.Image = CType(resources.GetObject("resource.Image3"), System.Drawing.Image)
        TileViewItemElement14.ImageOptions.ImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileViewItemElement14.ImageOptions.ImageScaleMode = DevExpress.XtraEditors.TileItemImageScaleMode.NoScale
        TileViewItemElement14.Name = "Quotation"
        TileViewItemElement14.RowIndex = 2
        TileViewItemElement14.Text = "Quotation"
        TileViewItemElement14.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileViewItemElement14.TextVisible = False
        TileViewItemElement17.Appearance.Normal.Font = New System.Drawing.Font("Tahoma", 5.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TileViewItemElement17.Appearance.Normal.Options.UseFont = True
        TileViewItemElement17.ColumnIndex = 2
        TileViewItemElement17.ImageOptions.ImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileViewItemElement17.ImageOptions.ImageScaleMode = DevExpress.XtraEditors.TileItemImageScaleMode.ZoomInside
        TileViewItemElement17.Name = "ClockImg"
        TileViewItemElement17.RowIndex = 3
        TileViewItemElement17.Text = "ClockImg"
        TileViewItemElement17.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileViewItemElement17.TextVisible = False
        TileViewItemElement9.Appearance.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TileViewItemElement9.Appearance.Normal.Options.UseFont = True
        TileViewItemElement9.Column = Me.Clock
        TileViewItemElement9.ColumnIndex = 2
        TileViewItemElement9.ImageOptions.ImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileViewItemElement9.ImageOptions.ImageScaleMode = DevExpress.XtraEditors.TileItemImageScaleMode.ZoomInside
        TileViewItemElement9.Name = "Clock"
        TileViewItemElement9.RowIndex = 3
        TileViewItemElement9.Text = "Clock"
        TileViewItemElement9.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileViewItemElement10.Column = Me.FollowUp
        TileViewItemElement10.ImageOptions.ImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileViewItemElement10.ImageOptions.ImageScaleMode = DevExpress.XtraEditors.TileItemImageScaleMode.ZoomInside
        TileViewItemElement10.Name = "FollowUp"
        TileViewItemElement10.RowIndex = 1
        TileViewItemElement10.Text = "FollowUp"
        TileViewItemElement10.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileViewItemElement10.TextVisible = False
        Me.TileView2.TileTemplate.Add(TileViewItemElement1)
        Me.TileView2.TileTemplate.Add(TileViewItemElement2)
        Me.TileView2.TileTemplate.Add(TileViewItemElement4)
        Me.TileView2.TileTemplate.Add(TileViewItemElement22)
        Me.TileView2.TileTemplate.Add(TileViewItemElement6)
        Me.TileView2.TileTemplate.Add(TileViewItemElement7)
        Me.TileView2.TileTemplate.Add(TileViewItemElement13)
        Me.TileView2.TileTemplate.Add(TileViewItemElement14)
        Me.TileView2.TileTemplate.Add(TileViewItemElement17)
        Me.TileView2.TileTemplate.Add(TileViewItemElement9)
        Me.TileView2.TileTemplate.Add(TileViewItemElement10)
        '
        'rptOutstandingEnquiries
        '
        Me.rptOutstandingEnquiries.AllowColumnMove = True
        Me.rptOutstandingEnquiries.AllowSort = True
        Me.rptOutstandingEnquiries.AllowUpdate = False
        Me.rptOutstandingEnquiries.AllowUpdateOnBlur = False
        Me.rptOutstandingEnquiries.AlternatingRows = False
        Me.rptOutstandingEnquiries.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rptOutstandingEnquiries.Appearance.BorderColor = System.Drawing.Color.DarkGray
        Me.rptOutstandingEnquiries.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rptOutstandingEnquiries.Appearance.Options.UseBorderColor = True
        Me.rptOutstandingEnquiries.Appearance.Options.UseFont = True
        Me.rptOutstandingEnquiries.AutoFilter = True
        Me.rptOutstandingEnquiries.CaptionHeight = 0
        Me.rptOutstandingEnquiries.CollapseColor = System.Drawing.Color.Empty
        Me.rptOutstandingEnquiries.Cursor = System.Windows.Forms.Cursors.Default
        Me.rptOutstandingEnquiries.DataMember = ""
        Me.rptOutstandingEnquiries.DataSource = Nothing
        Me.rptOutstandingEnquiries.DataView = Nothing
        clsDmsData1.NoEvents = False
        clsDmsData1.OperatingSilent = False
        clsDmsData1.SessionId = Nothing
        Me.rptOutstandingEnquiries.DmsDataControl = clsDmsData1
        Me.rptOutstandingEnquiries.ExpandColor = System.Drawing.Color.Empty
        Me.rptOutstandingEnquiries.FetchRowStyles = False
        Me.rptOutstandingEnquiries.FilterBar = False
        Me.rptOutstandingEnquiries.GroupBar = False
        Me.rptOutstandingEnquiries.GroupByCaption = Nothing
        Me.rptOutstandingEnquiries.GroupSummary = DorleVo.DmsReport.GroupFooterMode.GroupNone
        Me.rptOutstandingEnquiries.Heading = Nothing
        Me.rptOutstandingEnquiries.Location = New System.Drawing.Point(9, 9)
        Me.rptOutstandingEnquiries.MainViewStyle = DorleVo.DmsReport.ViewStyles.GridView
        Me.rptOutstandingEnquiries.MarqueeStyle = Nothing
        Me.rptOutstandingEnquiries.MultiSelect = False
        Me.rptOutstandingEnquiries.Name = "rptOutstandingEnquiries"
        Me.rptOutstandingEnquiries.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.rptOutstandingEnquiries.ScrollTrack = False
        Me.rptOutstandingEnquiries.ShowSelectedCell = True
        Me.rptOutstandingEnquiries.Size = New System.Drawing.Size(815, 252)
        Me.rptOutstandingEnquiries.SourceDataView = Nothing
        Me.rptOutstandingEnquiries.TabIndex = 9
        Me.rptOutstandingEnquiries.ToolTipController = Nothing
        Me.rptOutstandingEnquiries.WrapCellPointer = False
        '
        'LabelControl1
        '
        Me.LabelControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 18.0!)
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseTextOptions = True
        Me.LabelControl1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl1.Location = New System.Drawing.Point(906, 415)
        Me.LabelControl1.MinimumSize = New System.Drawing.Size(181, 32)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(181, 32)
        Me.LabelControl1.TabIndex = 11
        Me.LabelControl1.Text = "Overdue Contacts"
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 300000
        '
        'tabActivity
        '
        Me.tabActivity.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tabActivity.AppearancePage.Header.Font = New System.Drawing.Font("Segoe UI Light", 18.0!)
        Me.tabActivity.AppearancePage.Header.Options.UseFont = True
        Me.tabActivity.AppearancePage.Header.Options.UseTextOptions = True
        Me.tabActivity.AppearancePage.Header.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.tabActivity.Location = New System.Drawing.Point(506, 372)
        Me.tabActivity.Name = "tabActivity"
        Me.tabActivity.PageImagePosition = DevExpress.XtraTab.TabPageImagePosition.None
        Me.tabActivity.SelectedTabPage = Me.tpgOverdue
        Me.tabActivity.Size = New System.Drawing.Size(839, 317)
        Me.tabActivity.TabIndex = 13
        Me.tabActivity.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tpgOverdue, Me.tpgReminders})
        '
        'tpgOverdue
        '
        Me.tpgOverdue.Controls.Add(Me.rptOutstandingEnquiries)
        Me.tpgOverdue.Name = "tpgOverdue"
        Me.tpgOverdue.Size = New System.Drawing.Size(833, 270)
        Me.tpgOverdue.Text = "Overdue Contacts"
        '
        'tpgReminders
        '
        Me.tpgReminders.Controls.Add(Me.rtpReminders)
        Me.tpgReminders.Name = "tpgReminders"
        Me.tpgReminders.Size = New System.Drawing.Size(833, 270)
        Me.tpgReminders.Text = "Reminders"
        '
        'rtpReminders
        '
        Me.rtpReminders.AllowColumnMove = True
        Me.rtpReminders.AllowSort = True
        Me.rtpReminders.AllowUpdate = False
        Me.rtpReminders.AllowUpdateOnBlur = False
        Me.rtpReminders.AlternatingRows = False
        Me.rtpReminders.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rtpReminders.Appearance.BorderColor = System.Drawing.Color.DarkGray
        Me.rtpReminders.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtpReminders.Appearance.Options.UseBorderColor = True
        Me.rtpReminders.Appearance.Options.UseFont = True
        Me.rtpReminders.AutoFilter = True
        Me.rtpReminders.CaptionHeight = 0
        Me.rtpReminders.CollapseColor = System.Drawing.Color.Empty
        Me.rtpReminders.Cursor = System.Windows.Forms.Cursors.Default
        Me.rtpReminders.DataMember = ""
        Me.rtpReminders.DataSource = Nothing
        Me.rtpReminders.DataView = Nothing
        clsDmsData2.NoEvents = False
        clsDmsData2.OperatingSilent = False
        clsDmsData2.SessionId = Nothing
        Me.rtpReminders.DmsDataControl = clsDmsData2
        Me.rtpReminders.ExpandColor = System.Drawing.Color.Empty
        Me.rtpReminders.FetchRowStyles = False
        Me.rtpReminders.FilterBar = False
        Me.rtpReminders.GroupBar = False
        Me.rtpReminders.GroupByCaption = Nothing
        Me.rtpReminders.GroupSummary = DorleVo.DmsReport.GroupFooterMode.GroupNone
        Me.rtpReminders.Heading = Nothing
        Me.rtpReminders.Location = New System.Drawing.Point(9, 9)
        Me.rtpReminders.MainViewStyle = DorleVo.DmsReport.ViewStyles.GridView
        Me.rtpReminders.MarqueeStyle = Nothing
        Me.rtpReminders.MultiSelect = False
        Me.rtpReminders.Name = "rtpReminders"
        Me.rtpReminders.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.rtpReminders.ScrollTrack = False
        Me.rtpReminders.ShowSelectedCell = True
        Me.rtpReminders.Size = New System.Drawing.Size(815, 252)
        Me.rtpReminders.SourceDataView = Nothing
        Me.rtpReminders.TabIndex = 10
        Me.rtpReminders.ToolTipController = Nothing
        Me.rtpReminders.WrapCellPointer = False
        '
        'frmNewSalesToolkit
        '
        Me.AllowDrop = True
        Me.Appearance.BorderColor = System.Drawing.Color.Gray
        Me.Appearance.Options.UseBorderColor = True
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1350, 693)
        Me.Controls.Add(Me.tabActivity)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.TileView)
        Me.Controls.Add(Me.RibbonControl1)
        Me.Controls.Add(Me.todayCalendar)
        Me.Name = "frmNewSalesToolkit"
        Me.Text = "Sales 360"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Controls.SetChildIndex(Me.todayCalendar, 0)
        Me.Controls.SetChildIndex(Me.RibbonControl1, 0)
        Me.Controls.SetChildIndex(Me.TileView, 0)
        Me.Controls.SetChildIndex(Me.LabelControl1, 0)
        Me.Controls.SetChildIndex(Me.tabActivity, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        CType(Me.todayCalendar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.todayCalendarStorage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadialMenu1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TileView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TileView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tabActivity, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabActivity.ResumeLayout(False)
        Me.tpgOverdue.ResumeLayout(False)
        Me.tpgReminders.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
