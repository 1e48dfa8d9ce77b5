<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmVehicleHandoverCalendar
    Inherits TalvoTia.frmDmsBase

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        components = New ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmVehicleHandoverCalendar))
        Dim TimeRuler1 As DevExpress.XtraScheduler.TimeRuler = New DevExpress.XtraScheduler.TimeRuler
        Dim TimeRuler2 As DevExpress.XtraScheduler.TimeRuler = New DevExpress.XtraScheduler.TimeRuler
        Dim TimeRuler3 As DevExpress.XtraScheduler.TimeRuler = New DevExpress.XtraScheduler.TimeRuler
        ScHandover = New DevExpress.XtraScheduler.SchedulerControl
        DsHandover = New DevExpress.XtraScheduler.SchedulerDataStorage(components)
        TtcHandover = New DevExpress.Utils.ToolTipController(components)
        rmHandover = New DevExpress.XtraBars.Ribbon.RadialMenu(components)
        bbiPrint = New DevExpress.XtraBars.BarButtonItem
        bbiGoToDate = New DevExpress.XtraBars.BarButtonItem
        bbiGoToToday = New DevExpress.XtraBars.BarButtonItem
        bsiChangeView = New DevExpress.XtraBars.BarSubItem
        bbiDayView = New DevExpress.XtraBars.BarButtonItem
        bbiFullWeekView = New DevExpress.XtraBars.BarButtonItem
        bbiMonthView = New DevExpress.XtraBars.BarButtonItem
        bbiAgendaView = New DevExpress.XtraBars.BarButtonItem
        bbiTimelineView = New DevExpress.XtraBars.BarButtonItem
        BarManager1 = New DevExpress.XtraBars.BarManager(components)
        barDockControlTop = New DevExpress.XtraBars.BarDockControl
        barDockControlBottom = New DevExpress.XtraBars.BarDockControl
        barDockControlLeft = New DevExpress.XtraBars.BarDockControl
        barDockControlRight = New DevExpress.XtraBars.BarDockControl
        RibbonControl1 = New DevExpress.XtraBars.Ribbon.RibbonControl
        BtnGoToToday = New DevExpress.XtraBars.BarButtonItem
        BtnGoToDate = New DevExpress.XtraBars.BarButtonItem
        btnPrint = New DevExpress.XtraBars.BarButtonItem
        btnDayView = New DevExpress.XtraBars.BarButtonItem
        btnWeekView = New DevExpress.XtraBars.BarButtonItem
        btnMonthView = New DevExpress.XtraBars.BarButtonItem
        btnAgendaView = New DevExpress.XtraBars.BarButtonItem
        btnTimelineView = New DevExpress.XtraBars.BarButtonItem
        RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage
        RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup
        RibbonPageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup
        btnClose = New DevExpress.XtraBars.BarButtonItem
        RibbonPageGroup3 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup
        CType(ScHandover, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(DsHandover, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(rmHandover, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(RibbonControl1, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'BaseClassToolTip
        '
        Me.BaseClassToolTip.Active = False
        '
        'ScHandover
        '
        Me.ScHandover.ActiveViewType = DevExpress.XtraScheduler.SchedulerViewType.FullWeek
        Me.ScHandover.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.ScHandover.DataStorage = Me.DsHandover
        Me.ScHandover.LimitInterval.Duration = System.TimeSpan.Parse("2921939.23:59:59.9999999")
        Me.ScHandover.LimitInterval.Start = New Date(2000, 1, 1, 0, 0, 0, 0)
        Me.ScHandover.Location = New System.Drawing.Point(9, 127)
        Me.ScHandover.Name = "ScHandover"
        Me.ScHandover.OptionsCustomization.AllowAppointmentCopy = DevExpress.XtraScheduler.UsedAppointmentType.None
        Me.ScHandover.OptionsCustomization.AllowAppointmentCreate = DevExpress.XtraScheduler.UsedAppointmentType.None
        Me.ScHandover.OptionsCustomization.AllowAppointmentDelete = DevExpress.XtraScheduler.UsedAppointmentType.None
        Me.ScHandover.OptionsCustomization.AllowAppointmentDrag = DevExpress.XtraScheduler.UsedAppointmentType.None
        Me.ScHandover.OptionsCustomization.AllowAppointmentDragBetweenResources = DevExpress.XtraScheduler.UsedAppointmentType.None
        Me.ScHandover.OptionsCustomization.AllowAppointmentMultiSelect = False
        Me.ScHandover.OptionsCustomization.AllowDisplayAppointmentFlyout = False
        Me.ScHandover.OptionsView.ToolTipVisibility = DevExpress.XtraScheduler.ToolTipVisibility.Always
        Me.ScHandover.Size = New System.Drawing.Size(1332, 573)
        Me.ScHandover.Start = New Date(2019, 4, 15, 0, 0, 0, 0)
        Me.ScHandover.TabIndex = 2
        Me.ScHandover.Text = "SchedulerControl1"
        Me.ScHandover.ToolTipController = Me.TtcHandover
        Me.ScHandover.Views.AgendaView.AppointmentDisplayOptions.ShowLabel = False
        Me.ScHandover.Views.AgendaView.AppointmentDisplayOptions.ShowRecurrence = False
        Me.ScHandover.Views.AgendaView.AppointmentDisplayOptions.ShowReminder = False
        Me.ScHandover.Views.DayView.AppointmentDisplayOptions.AppointmentHeight = 100
        Me.ScHandover.Views.DayView.ShowWorkTimeOnly = True
        Me.ScHandover.Views.DayView.TimeRulers.Add(TimeRuler1)
        Me.ScHandover.Views.DayView.WorkTime = New DevExpress.XtraScheduler.WorkTimeInterval(System.TimeSpan.Parse("08:00:00"), System.TimeSpan.Parse("21:00:00"))
        Me.ScHandover.Views.FullWeekView.AppointmentDisplayOptions.AppointmentHeight = 100
        Me.ScHandover.Views.FullWeekView.Enabled = True
        Me.ScHandover.Views.FullWeekView.ShowWorkTimeOnly = True
        Me.ScHandover.Views.FullWeekView.TimeRulers.Add(TimeRuler2)
        Me.ScHandover.Views.FullWeekView.WorkTime = New DevExpress.XtraScheduler.WorkTimeInterval(System.TimeSpan.Parse("08:00:00"), System.TimeSpan.Parse("21:00:00"))
        Me.ScHandover.Views.GanttView.AppointmentDisplayOptions.AppointmentHeight = 100
        Me.ScHandover.Views.GanttView.Enabled = False
        Me.ScHandover.Views.TimelineView.CellsAutoHeightOptions.Enabled = True
        Me.ScHandover.Views.TimelineView.Enabled = False
        Me.ScHandover.Views.WeekView.Enabled = False
        Me.ScHandover.Views.WorkWeekView.Enabled = False
        Me.ScHandover.Views.WorkWeekView.TimeRulers.Add(TimeRuler3)
        '
        'DsHandover
        '
        Me.DsHandover.AppointmentDependencies.AutoReload = False
        '
        'TtcHandover
        '
        Me.TtcHandover.ToolTipType = DevExpress.Utils.ToolTipType.SuperTip
        '
        'rmHandover
        '
        Me.rmHandover.Glyph = CType(resources.GetObject("rmHandover.Glyph"), System.Drawing.Image)
        Me.rmHandover.InnerRadius = 40
        Me.rmHandover.ItemAutoSize = DevExpress.XtraBars.Ribbon.RadialMenuItemAutoSize.Default
        Me.rmHandover.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.bbiPrint), New DevExpress.XtraBars.LinkPersistInfo(Me.bbiGoToDate), New DevExpress.XtraBars.LinkPersistInfo(Me.bbiGoToToday), New DevExpress.XtraBars.LinkPersistInfo(Me.bsiChangeView)})
        Me.rmHandover.Manager = Me.BarManager1
        Me.rmHandover.Name = "rmHandover"
        '
        'bbiPrint
        '
        Me.bbiPrint.Caption = "Print"
        Me.bbiPrint.Id = 0
        Me.bbiPrint.ImageOptions.Image = CType(resources.GetObject("bbiPrint.ImageOptions.Image"), System.Drawing.Image)
        Me.bbiPrint.ImageOptions.LargeImage = CType(resources.GetObject("bbiPrint.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.bbiPrint.Name = "bbiPrint"
        '
        'bbiGoToDate
        '
        Me.bbiGoToDate.Caption = "Go To Date"
        Me.bbiGoToDate.Id = 1
        Me.bbiGoToDate.ImageOptions.Image = CType(resources.GetObject("bbiGoToDate.ImageOptions.Image"), System.Drawing.Image)
        Me.bbiGoToDate.ImageOptions.LargeImage = CType(resources.GetObject("bbiGoToDate.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.bbiGoToDate.Name = "bbiGoToDate"
        '
        'bbiGoToToday
        '
        Me.bbiGoToToday.Caption = "Go To Today"
        Me.bbiGoToToday.Id = 2
        Me.bbiGoToToday.ImageOptions.Image = CType(resources.GetObject("bbiGoToToday.ImageOptions.Image"), System.Drawing.Image)
        Me.bbiGoToToday.ImageOptions.LargeImage = CType(resources.GetObject("bbiGoToToday.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.bbiGoToToday.Name = "bbiGoToToday"
        '
        'bsiChangeView
        '
        Me.bsiChangeView.Caption = "Change View"
        Me.bsiChangeView.Id = 3
        Me.bsiChangeView.ImageOptions.Image = CType(resources.GetObject("bsiChangeView.ImageOptions.Image"), System.Drawing.Image)
        Me.bsiChangeView.ImageOptions.LargeImage = CType(resources.GetObject("bsiChangeView.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.bsiChangeView.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.bbiDayView), New DevExpress.XtraBars.LinkPersistInfo(Me.bbiFullWeekView), New DevExpress.XtraBars.LinkPersistInfo(Me.bbiMonthView), New DevExpress.XtraBars.LinkPersistInfo(Me.bbiAgendaView), New DevExpress.XtraBars.LinkPersistInfo(Me.bbiTimelineView)})
        Me.bsiChangeView.Name = "bsiChangeView"
        '
        'bbiDayView
        '
        Me.bbiDayView.Caption = "Day View"
        Me.bbiDayView.Id = 5
        Me.bbiDayView.ImageOptions.Image = CType(resources.GetObject("bbiDayView.ImageOptions.Image"), System.Drawing.Image)
        Me.bbiDayView.ImageOptions.LargeImage = CType(resources.GetObject("bbiDayView.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.bbiDayView.Name = "bbiDayView"
        '
        'bbiFullWeekView
        '
        Me.bbiFullWeekView.Caption = "Full Week View"
        Me.bbiFullWeekView.Id = 6
        Me.bbiFullWeekView.ImageOptions.Image = CType(resources.GetObject("bbiFullWeekView.ImageOptions.Image"), System.Drawing.Image)
        Me.bbiFullWeekView.ImageOptions.LargeImage = CType(resources.GetObject("bbiFullWeekView.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.bbiFullWeekView.Name = "bbiFullWeekView"
        '
        'bbiMonthView
        '
        Me.bbiMonthView.Caption = "Month View"
        Me.bbiMonthView.Id = 7
        Me.bbiMonthView.ImageOptions.Image = CType(resources.GetObject("bbiMonthView.ImageOptions.Image"), System.Drawing.Image)
        Me.bbiMonthView.ImageOptions.LargeImage = CType(resources.GetObject("bbiMonthView.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.bbiMonthView.Name = "bbiMonthView"
        '
        'bbiAgendaView
        '
        Me.bbiAgendaView.Caption = "Agenda View"
        Me.bbiAgendaView.Id = 8
        Me.bbiAgendaView.ImageOptions.Image = CType(resources.GetObject("bbiAgendaView.ImageOptions.Image"), System.Drawing.Image)
        Me.bbiAgendaView.ImageOptions.LargeImage = CType(resources.GetObject("bbiAgendaView.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.bbiAgendaView.Name = "bbiAgendaView"
        '
        'bbiTimelineView
        '
        Me.bbiTimelineView.Caption = "Timeline View"
        Me.bbiTimelineView.Id = 9
        Me.bbiTimelineView.ImageOptions.Image = CType(resources.GetObject("bbiTimelineView.ImageOptions.Image"), System.Drawing.Image)
        Me.bbiTimelineView.ImageOptions.LargeImage = CType(resources.GetObject("bbiTimelineView.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.bbiTimelineView.Name = "bbiTimelineView"
        '
        'BarManager1
        '
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.bbiPrint, Me.bbiGoToDate, Me.bbiGoToToday, Me.bsiChangeView, Me.bbiDayView, Me.bbiFullWeekView, Me.bbiMonthView, Me.bbiAgendaView, Me.bbiTimelineView})
        Me.BarManager1.MaxItemId = 10
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Manager = Me.BarManager1
        Me.barDockControlTop.Size = New System.Drawing.Size(1350, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 709)
        Me.barDockControlBottom.Manager = Me.BarManager1
        Me.barDockControlBottom.Size = New System.Drawing.Size(1350, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Manager = Me.BarManager1
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 709)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(1350, 0)
        Me.barDockControlRight.Manager = Me.BarManager1
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 709)
        '
        'RibbonControl1
        '
        Me.RibbonControl1.ExpandCollapseItem.Id = 0
        Me.RibbonControl1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl1.ExpandCollapseItem, Me.BtnGoToToday, Me.BtnGoToDate, Me.btnPrint, Me.btnDayView, Me.btnWeekView, Me.btnMonthView, Me.btnAgendaView, Me.btnTimelineView, Me.RibbonControl1.SearchEditItem, Me.btnClose})
        Me.RibbonControl1.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl1.MaxItemId = 11
        Me.RibbonControl1.Name = "RibbonControl1"
        Me.RibbonControl1.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage1})
        Me.RibbonControl1.ShowApplicationButton = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonControl1.ShowDisplayOptionsMenuButton = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonControl1.ShowExpandCollapseButton = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonControl1.ShowPageHeadersInFormCaption = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonControl1.ShowPageHeadersMode = DevExpress.XtraBars.Ribbon.ShowPageHeadersMode.ShowOnMultiplePages
        Me.RibbonControl1.ShowQatLocationSelector = False
        Me.RibbonControl1.ShowToolbarCustomizeItem = False
        Me.RibbonControl1.Size = New System.Drawing.Size(1350, 124)
        Me.RibbonControl1.Toolbar.ShowCustomizeItem = False
        '
        'BtnGoToToday
        '
        Me.BtnGoToToday.Caption = "Go To Today"
        Me.BtnGoToToday.Id = 1
        Me.BtnGoToToday.ImageOptions.Image = CType(resources.GetObject("BtnGoToToday.ImageOptions.Image"), System.Drawing.Image)
        Me.BtnGoToToday.ImageOptions.LargeImage = CType(resources.GetObject("BtnGoToToday.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BtnGoToToday.Name = "BtnGoToToday"
        '
        'BtnGoToDate
        '
        Me.BtnGoToDate.Caption = "Go To Date"
        Me.BtnGoToDate.Id = 2
        Me.BtnGoToDate.ImageOptions.Image = CType(resources.GetObject("BtnGoToDate.ImageOptions.Image"), System.Drawing.Image)
        Me.BtnGoToDate.ImageOptions.LargeImage = CType(resources.GetObject("BtnGoToDate.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BtnGoToDate.Name = "BtnGoToDate"
        '
        'btnPrint
        '
        Me.btnPrint.Caption = "Print"
        Me.btnPrint.Id = 3
        Me.btnPrint.ImageOptions.Image = CType(resources.GetObject("btnPrint.ImageOptions.Image"), System.Drawing.Image)
        Me.btnPrint.ImageOptions.LargeImage = CType(resources.GetObject("btnPrint.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnPrint.Name = "btnPrint"
        '
        'btnDayView
        '
        Me.btnDayView.Caption = "Day View"
        Me.btnDayView.Id = 5
        Me.btnDayView.ImageOptions.Image = CType(resources.GetObject("btnDayView.ImageOptions.Image"), System.Drawing.Image)
        Me.btnDayView.ImageOptions.LargeImage = CType(resources.GetObject("btnDayView.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnDayView.Name = "btnDayView"
        '
        'btnWeekView
        '
        Me.btnWeekView.Caption = "Week View"
        Me.btnWeekView.Id = 6
        Me.btnWeekView.ImageOptions.Image = CType(resources.GetObject("btnWeekView.ImageOptions.Image"), System.Drawing.Image)
        Me.btnWeekView.ImageOptions.LargeImage = CType(resources.GetObject("btnWeekView.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnWeekView.Name = "btnWeekView"
        '
        'btnMonthView
        '
        Me.btnMonthView.Caption = "Month View"
        Me.btnMonthView.Id = 7
        Me.btnMonthView.ImageOptions.Image = CType(resources.GetObject("btnMonthView.ImageOptions.Image"), System.Drawing.Image)
        Me.btnMonthView.ImageOptions.LargeImage = CType(resources.GetObject("btnMonthView.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnMonthView.Name = "btnMonthView"
        '
        'btnAgendaView
        '
        Me.btnAgendaView.Caption = "Agenda View"
        Me.btnAgendaView.Id = 8
        Me.btnAgendaView.ImageOptions.Image = CType(resources.GetObject("btnAgendaView.ImageOptions.Image"), System.Drawing.Image)
        Me.btnAgendaView.ImageOptions.LargeImage = CType(resources.GetObject("btnAgendaView.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnAgendaView.Name = "btnAgendaView"
        '
        'btnTimelineView
        '
        Me.btnTimelineView.Caption = "Timeline View"
        Me.btnTimelineView.Id = 9
        Me.btnTimelineView.ImageOptions.Image = CType(resources.GetObject("btnTimelineView.ImageOptions.Image"), System.Drawing.Image)
        Me.btnTimelineView.ImageOptions.LargeImage = CType(resources.GetObject("btnTimelineView.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnTimelineView.Name = "btnTimelineView"
        '
        'RibbonPage1
        '
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup1, Me.RibbonPageGroup2, Me.RibbonPageGroup3})
        Me.RibbonPage1.Name = "RibbonPage1"
        Me.RibbonPage1.Text = "RibbonPage1"
        '
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BtnGoToToday)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BtnGoToDate)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnPrint)
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        Me.RibbonPageGroup1.Text = "General"
        '
        'RibbonPageGroup2
        '
        Me.RibbonPageGroup2.ItemLinks.Add(Me.btnDayView)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.btnWeekView)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.btnMonthView)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.btnAgendaView)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.btnTimelineView)
        Me.RibbonPageGroup2.Name = "RibbonPageGroup2"
        Me.RibbonPageGroup2.Text = "Views"
        '
        'btnClose
        '
        Me.btnClose.Caption = "Close"
        Me.btnClose.Id = 10
        Me.btnClose.ImageOptions.Image = CType(resources.GetObject("btnClose.ImageOptions.Image"), System.Drawing.Image)
        Me.btnClose.ImageOptions.LargeImage = CType(resources.GetObject("btnClose.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnClose.Name = "btnClose"
        '
        'RibbonPageGroup3
        '
        Me.RibbonPageGroup3.ItemLinks.Add(Me.btnClose)
        Me.RibbonPageGroup3.Name = "RibbonPageGroup3"
        Me.RibbonPageGroup3.Text = "Close"
        '
        'frmVehicleHandoverCalendar
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1350, 709)
        Me.Controls.Add(Me.RibbonControl1)
        Me.Controls.Add(Me.ScHandover)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.IconOptions.Icon = CType(resources.GetObject("frmVehicleHandoverCalendar.IconOptions.Icon"), System.Drawing.Icon)
        Me.Name = "frmVehicleHandoverCalendar"
        Me.Text = "Vehicle Handover Diary"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Controls.SetChildIndex(Me.barDockControlTop, 0)
        Me.Controls.SetChildIndex(Me.barDockControlBottom, 0)
        Me.Controls.SetChildIndex(Me.barDockControlRight, 0)
        Me.Controls.SetChildIndex(Me.barDockControlLeft, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.ScHandover, 0)
        Me.Controls.SetChildIndex(Me.RibbonControl1, 0)
        CType(ScHandover, System.ComponentModel.ISupportInitialize).EndInit()
        CType(DsHandover, System.ComponentModel.ISupportInitialize).EndInit()
        CType(rmHandover, System.ComponentModel.ISupportInitialize).EndInit()
        CType(BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(RibbonControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents CalendarControl1 As DevExpress.XtraEditors.Controls.CalendarControl
    Friend WithEvents ScHandover As DevExpress.XtraScheduler.SchedulerControl
    Friend WithEvents DsHandover As DevExpress.XtraScheduler.SchedulerDataStorage
    Friend WithEvents rmHandover As DevExpress.XtraBars.Ribbon.RadialMenu
    Friend WithEvents bbiPrint As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents bbiGoToDate As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents bbiGoToToday As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents bsiChangeView As DevExpress.XtraBars.BarSubItem
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents bbiDayView As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents bbiFullWeekView As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents bbiMonthView As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents bbiAgendaView As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents bbiTimelineView As DevExpress.XtraBars.BarButtonItem
    Private WithEvents TtcHandover As DevExpress.Utils.ToolTipController
    Friend WithEvents RibbonControl1 As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents BtnGoToToday As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BtnGoToDate As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPrint As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnDayView As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnWeekView As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnMonthView As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnAgendaView As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnTimelineView As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnClose As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup3 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
End Class
