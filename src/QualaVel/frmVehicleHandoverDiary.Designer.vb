Partial Class frmVehicleHandoverDiary
    Inherits TalvoTia.frmDmsBase

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents RibbonControl1 As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents Calendar1 As MindFusion.Scheduling.WinForms.Calendar
    Friend WithEvents btnPreviousWeek As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnSelectDate As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnNextWeek As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnClose As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rpPrint As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnPrint As DevExpress.XtraBars.BarButtonItem
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmVehicleHandoverDiary))
        Me.RibbonControl1 = New DevExpress.XtraBars.Ribbon.RibbonControl
        Me.btnPreviousWeek = New DevExpress.XtraBars.BarButtonItem
        Me.btnSelectDate = New DevExpress.XtraBars.BarButtonItem
        Me.btnNextWeek = New DevExpress.XtraBars.BarButtonItem
        Me.btnClose = New DevExpress.XtraBars.BarButtonItem
        Me.btnPrint = New DevExpress.XtraBars.BarButtonItem
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup
        Me.rpPrint = New DevExpress.XtraBars.Ribbon.RibbonPageGroup
        Me.RibbonPageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup
        Me.Calendar1 = New MindFusion.Scheduling.WinForms.Calendar
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(24, 710)
        Me.StatusBar1.Name = "StatusBar1"
        Me.StatusBar1.Size = New System.Drawing.Size(1016, 24)
        '
        'imgIcons
        '
        Me.imgIcons.ImageStream = CType(resources.GetObject("imgIcons.ImageStream"), System.Windows.Forms.ImageListStreamer)
        '
        'RibbonControl1
        '
        Me.RibbonControl1.ApplicationIcon = Nothing
        Me.RibbonControl1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.btnPreviousWeek, Me.btnSelectDate, Me.btnNextWeek, Me.btnClose, Me.btnPrint})
        Me.RibbonControl1.LargeImages = Me.imgIcons
        Me.RibbonControl1.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl1.MaxItemId = 5
        Me.RibbonControl1.Name = "RibbonControl1"
        Me.RibbonControl1.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage1})
        Me.RibbonControl1.SelectedPage = Me.RibbonPage1
        Me.RibbonControl1.ShowPageHeadersMode = DevExpress.XtraBars.Ribbon.ShowPageHeadersMode.Hide
        Me.RibbonControl1.Size = New System.Drawing.Size(1016, 95)
        Me.RibbonControl1.ToolbarLocation = DevExpress.XtraBars.Ribbon.RibbonQuickAccessToolbarLocation.Hidden
        '
        'btnPreviousWeek
        '
        Me.btnPreviousWeek.Caption = "Previous Week"
        Me.btnPreviousWeek.Id = 0
        Me.btnPreviousWeek.LargeImageIndex = 23
        Me.btnPreviousWeek.Name = "btnPreviousWeek"
        '
        'btnSelectDate
        '
        Me.btnSelectDate.Caption = "Select Date"
        Me.btnSelectDate.Id = 1
        Me.btnSelectDate.LargeImageIndex = 25
        Me.btnSelectDate.Name = "btnSelectDate"
        '
        'btnNextWeek
        '
        Me.btnNextWeek.Caption = "Next Week"
        Me.btnNextWeek.Id = 2
        Me.btnNextWeek.LargeImageIndex = 24
        Me.btnNextWeek.Name = "btnNextWeek"
        '
        'btnClose
        '
        Me.btnClose.Caption = "Close"
        Me.btnClose.Id = 3
        Me.btnClose.LargeImageIndex = 0
        Me.btnClose.Name = "btnClose"
        '
        'btnPrint
        '
        Me.btnPrint.Caption = "Print"
        Me.btnPrint.Id = 4
        Me.btnPrint.LargeImageIndex = 15
        Me.btnPrint.Name = "btnPrint"
        '
        'RibbonPage1
        '
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup1, Me.rpPrint, Me.RibbonPageGroup2})
        Me.RibbonPage1.Name = "RibbonPage1"
        Me.RibbonPage1.Text = "RibbonPage1"
        '
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnPreviousWeek)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnSelectDate)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnNextWeek)
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        Me.RibbonPageGroup1.Text = "Date Selector"
        '
        'rpPrint
        '
        Me.rpPrint.ItemLinks.Add(Me.btnPrint)
        Me.rpPrint.Name = "rpPrint"
        Me.rpPrint.Text = "Print"
        '
        'RibbonPageGroup2
        '
        Me.RibbonPageGroup2.ItemLinks.Add(Me.btnClose)
        Me.RibbonPageGroup2.Name = "RibbonPageGroup2"
        Me.RibbonPageGroup2.Text = "Close"
        '
        'Calendar1
        '
        Me.Calendar1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Calendar1.CurrentView = MindFusion.Scheduling.WinForms.CalendarView.Timetable
        Me.Calendar1.CustomDraw = CType(1048576, MindFusion.Scheduling.WinForms.CustomDrawElements)
        Me.Calendar1.Date = New Date(2008, 10, 27, 0, 0, 0, 0)
        Me.Calendar1.DateTimeFormat = CType(resources.GetObject("Calendar1.DateTimeFormat"), System.Globalization.DateTimeFormatInfo)
        Me.Calendar1.DayRangeSettings.DaySettings.ShowToday = MindFusion.Scheduling.WinForms.State.[True]
        Me.Calendar1.DayRangeSettings.NumberOfDays = 7
        Me.Calendar1.DayRangeSettings.Orientation = MindFusion.Scheduling.WinForms.Orientation.Vertical
        Me.Calendar1.EndDate = New Date(2008, 11, 26, 0, 0, 0, 0)
        Me.Calendar1.Location = New System.Drawing.Point(3, 120)
        Me.Calendar1.Name = "Calendar1"
        Me.Calendar1.Size = New System.Drawing.Size(1008, 600)
        Me.Calendar1.TabIndex = 2
        Me.Calendar1.TimetableSettings.CellTime = System.TimeSpan.Parse("00:15:00")
        Me.Calendar1.TimetableSettings.ColumnBandSize = 5
        Me.Calendar1.TimetableSettings.Dates.Add(New Date(2008, 10, 27, 0, 0, 0, 0))
        Me.Calendar1.TimetableSettings.Dates.Add(New Date(2008, 10, 28, 0, 0, 0, 0))
        Me.Calendar1.TimetableSettings.Dates.Add(New Date(2008, 10, 29, 0, 0, 0, 0))
        Me.Calendar1.TimetableSettings.Dates.Add(New Date(2008, 10, 30, 0, 0, 0, 0))
        Me.Calendar1.TimetableSettings.Dates.Add(New Date(2008, 10, 31, 0, 0, 0, 0))
        Me.Calendar1.TimetableSettings.Dates.Add(New Date(2008, 11, 1, 0, 0, 0, 0))
        Me.Calendar1.TimetableSettings.Dates.Add(New Date(2008, 11, 2, 0, 0, 0, 0))
        Me.Calendar1.TimetableSettings.EndTime = 1800
        Me.Calendar1.TimetableSettings.HeaderDateFormat = "ddd MMM dd"
        Me.Calendar1.TimetableSettings.MainHeaderSize = 100
        Me.Calendar1.TimetableSettings.MaxAllDayItems = 1
        Me.Calendar1.TimetableSettings.Orientation = MindFusion.Scheduling.WinForms.Orientation.Vertical
        Me.Calendar1.TimetableSettings.RotateHeaderTexts = MindFusion.Scheduling.WinForms.State.[False]
        Me.Calendar1.TimetableSettings.RotateTimelineTexts = MindFusion.Scheduling.WinForms.State.[False]
        Me.Calendar1.TimetableSettings.ScrollStep = 7
        Me.Calendar1.TimetableSettings.ShowAM = MindFusion.Scheduling.WinForms.State.[False]
        Me.Calendar1.TimetableSettings.ShowCurrentTime = MindFusion.Scheduling.WinForms.State.[True]
        Me.Calendar1.TimetableSettings.ShowDayHeader = MindFusion.Scheduling.WinForms.State.[False]
        Me.Calendar1.TimetableSettings.SnapInterval = System.TimeSpan.Parse("01:00:00")
        Me.Calendar1.TimetableSettings.StartTime = 540
        Me.Calendar1.TimetableSettings.TwelveHourFormat = MindFusion.Scheduling.WinForms.State.[False]
        Me.Calendar1.WeekRangeSettings.DayOfWeekFormat = MindFusion.Scheduling.WinForms.DayOfWeekFormat.OneLetter
        Me.Calendar1.WeekRangeSettings.ViewStyle = MindFusion.Scheduling.WinForms.WeekRangeViewStyle.[Default]
        '
        'frmVehicleHandoverDiary
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(1016, 734)
        Me.Controls.Add(Me.Calendar1)
        Me.Controls.Add(Me.RibbonControl1)
        Me.Name = "frmVehicleHandoverDiary"
        Me.Text = "Vehicle Handover Diary"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Controls.SetChildIndex(Me.RibbonControl1, 0)
        Me.Controls.SetChildIndex(Me.Calendar1, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.ResumeLayout(False)

    End Sub

End Class
