' Shows one day's MOT bookings as DevExpress scheduler columns side by side, one column per bay,
' and lets the user open, create, drag, or cut and paste bookings between bays. On Load the named
' program WIN.WORKS.SHOW.MOT.DIARY is called for the date given to the constructor. Its first
' field gives the bay count, and addMenus uses it to build one SchedulerControl and
' SchedulerStorage per bay through makeDiary. PopulateWhileYouWait repeats the call and rebuilds
' every bay's appointments from the result, and it runs again after each double-click, drop or
' paste. Bookings move through WIN.WORKS.MOVE.MOT.BOOKING, either on drop or through the Cut/Paste
' menu, which passes state between clicks in CurrentSc and NoPark.
Imports DevExpress.XtraScheduler
Imports System.ComponentModel
Imports MindFusion.Scheduling.WinForms

Public Class frmMotDiary

    ''' <summary>
    ''' Diary date as a string. It is sent unchanged to both named programs and is split by
    ''' DateOConv when appointment dates are built, so it must be in the form those calls accept.
    ''' </summary>
    Dim _Date As String
    ''' <summary>
    ''' Raised by PopulateWhileYouWait when the diary program reports zero bays. Closing is left to
    ''' whoever handles it.
    ''' </summary>
    Public Event CloseMe()
    ''' <summary>
    ''' Only stores the date. All data loading waits for the Load event, so nothing is fetched while
    ''' the form is being constructed.
    ''' </summary>
    Public Sub New(ByVal [Date] As String)

        ' This call is required by the designer.
        InitializeComponent()
        _Date = [Date]
    End Sub
    Private dv As DataView
    Private dt As DataTable
    Private _pointedDate As DateTime

    ''' <summary>
    ''' Parallel lists built by addMenus. Index i holds the control and storage for the bay named
    ''' i+1, so both lists must always be added to together.
    ''' </summary>
    Dim listControl As List(Of DevExpress.XtraScheduler.SchedulerControl) = New List(Of DevExpress.XtraScheduler.SchedulerControl)
    Dim listStorage As List(Of DevExpress.XtraScheduler.SchedulerStorage) = New List(Of DevExpress.XtraScheduler.SchedulerStorage)
    Dim list3 As ArrayList = New ArrayList
    ''' <summary>
    ''' Highest bay index, one less than the bay count. Loops run from 0 To NoOfBay, so a count of 3
    ''' gives 2 and three columns.
    ''' </summary>
    Private NoOfBay As Integer
    Friend WithEvents Calendar1 As Calendar
    Private _autorefresh As Boolean = True
    ''' <summary>
    ''' Control whose context menu was opened last. MENUnew_ItemClicked acts on it, so it must be
    ''' set by PopupMenuShowing before any menu click.
    ''' </summary>
    Private CurrentSc As SchedulerControl
    Private NoSel As String
    Private DrD As Boolean = False
    Private ParkCar As Boolean = False
    ''' <summary>
    ''' Subject of the booking taken by Cut. Paste sends it as the job to move.
    ''' </summary>
    Private NoPark As String
    ''' <summary>
    ''' Bay number of the control last dropped on or double-clicked, taken from the control's Name.
    ''' </summary>
    Private dragbay As Integer = 1
    Private dragJob As String = ""
    Private _DragBay As String

    ''' <summary>
    ''' Builds one fully configured bay column bound to the given storage. Its Name is the bay
    ''' number, which later handlers convert back to an integer to identify the bay.
    ''' </summary>
    Private Function makeDiary(ByVal id As String, ByVal schMotDiaryStorage As SchedulerStorage, ByVal TimerRuler As DevExpress.XtraScheduler.TimeRuler) As DevExpress.XtraScheduler.SchedulerControl
        Dim SC As DevExpress.XtraScheduler.SchedulerControl = New DevExpress.XtraScheduler.SchedulerControl
        SC.Height = Me.Height - 20
        ' Splits the form width evenly across NoOfBay + 1 columns. With an 1200-pixel form and
        ' three bays, each column is 400 pixels wide.
        SC.Width = Me.Width / (NoOfBay + 1)

        ' Short forms get 15-minute slots instead of 30, so each slot has room in less height.
        If Me.Height > 200 Then
            SC.Views.DayView.TimeScale = TimeSpan.Parse("00:30:00")

        Else
            SC.Views.DayView.TimeScale = TimeSpan.Parse("00:15:00")
        End If

        SC.Views.DayView.StatusLineWidth = 1
        SC.Views.TimelineView.GroupSeparatorWidth = 20
        SC.Appearance.Appointment.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        SC.Appearance.Appointment.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        SC.Appearance.Appointment.BorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        SC.Appearance.Appointment.ForeColor = System.Drawing.Color.Purple
        SC.Appearance.Appointment.Options.UseBackColor = True
        SC.Appearance.Appointment.Options.UseBorderColor = True
        SC.Appearance.Appointment.Options.UseForeColor = True
        SC.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(252, Byte), Integer))
        SC.ContextMenuStrip = Me.MENUnew
        SC.DataStorage = schMotDiaryStorage
        SC.DateNavigationBar.Visible = False
        ' Manual drag mode lets the drag and drop events below decide what a move does, instead of
        ' the control moving appointments itself.
        SC.DragDropMode = DevExpress.XtraScheduler.DragDropMode.Manual
        SC.LimitInterval.Duration = System.TimeSpan.Parse("2914641.00:00:00.9999999")
        SC.LimitInterval.Start = New Date(2015, 12, 17, 0, 0, 0, 0)
        ' Places the new column to the right of those already built. Because listControl.Count is
        ' read before this control is added, the third column (count 2) starts at 2 * width + 2.
        SC.Location = New System.Drawing.Point((listControl.Count * SC.Width) + 2, 5)
        SC.LookAndFeel.SkinMaskColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        SC.LookAndFeel.SkinMaskColor2 = System.Drawing.Color.DarkGray
        SC.LookAndFeel.SkinName = ""
        SC.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        SC.Name = id
        ' Only dragging is enabled. Copying, creating, resizing and in-place editing are turned
        ' off, so changes go through the double-click and menu handlers that call the named
        ' programs.
        SC.OptionsCustomization.AllowAppointmentConflicts = DevExpress.XtraScheduler.AppointmentConflictsMode.Allowed
        SC.OptionsCustomization.AllowAppointmentCopy = DevExpress.XtraScheduler.UsedAppointmentType.None
        SC.OptionsCustomization.AllowAppointmentCreate = DevExpress.XtraScheduler.UsedAppointmentType.None
        SC.OptionsCustomization.AllowAppointmentDrag = DevExpress.XtraScheduler.UsedAppointmentType.All
        SC.OptionsCustomization.AllowAppointmentMultiSelect = False
        SC.OptionsCustomization.AllowAppointmentResize = DevExpress.XtraScheduler.UsedAppointmentType.None
        SC.OptionsCustomization.AllowDisplayAppointmentDependencyForm = DevExpress.XtraScheduler.AllowDisplayAppointmentDependencyForm.Always
        SC.OptionsCustomization.AllowDisplayAppointmentForm = DevExpress.XtraScheduler.AllowDisplayAppointmentForm.Always
        SC.OptionsCustomization.AllowInplaceEditor = DevExpress.XtraScheduler.UsedAppointmentType.None
        SC.OptionsDragDrop.DragDropMode = DevExpress.XtraScheduler.DragDropMode.Manual
        SC.OptionsRangeControl.AllowChangeActiveView = False
        SC.OptionsRangeControl.AutoAdjustMode = False
        SC.OptionsRangeControl.AutoFormatScaleCaptions = False
        SC.OptionsView.NavigationButtons.Visibility = DevExpress.XtraScheduler.NavigationButtonVisibility.Never
        SC.OptionsView.ToolTipVisibility = DevExpress.XtraScheduler.ToolTipVisibility.Never
        SC.ContextMenuStrip = Me.MENUnew
        SC.Start = New Date(2016, 4, 19, 0, 0, 0, 0)
        SC.TabIndex = 4
        SC.Text = "MOT Diary"
        '
        'SchedulerControl.Views.DayView
        '
        SC.Views.DayView.Appearance.AllDayArea.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        SC.Views.DayView.Appearance.AllDayArea.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        SC.Views.DayView.Appearance.AllDayArea.BorderColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        SC.Views.DayView.Appearance.AllDayArea.ForeColor = System.Drawing.Color.Aqua
        SC.Views.DayView.Appearance.AllDayArea.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        SC.Views.DayView.Appearance.AllDayArea.Options.UseBackColor = True
        SC.Views.DayView.Appearance.AllDayArea.Options.UseBorderColor = True
        SC.Views.DayView.Appearance.AllDayArea.Options.UseForeColor = True
        SC.Views.DayView.Appearance.AllDayAreaSeparator.BackColor = System.Drawing.Color.Blue
        SC.Views.DayView.Appearance.AllDayAreaSeparator.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        SC.Views.DayView.Appearance.AllDayAreaSeparator.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        SC.Views.DayView.Appearance.AllDayAreaSeparator.ForeColor = System.Drawing.Color.Gray
        SC.Views.DayView.Appearance.AllDayAreaSeparator.Options.UseBackColor = True
        SC.Views.DayView.Appearance.AllDayAreaSeparator.Options.UseBorderColor = True
        SC.Views.DayView.Appearance.AllDayAreaSeparator.Options.UseForeColor = True
        SC.Views.DayView.Appearance.AlternateHeaderCaption.BackColor = System.Drawing.Color.Lime
        SC.Views.DayView.Appearance.AlternateHeaderCaption.Options.UseBackColor = True
        SC.Views.DayView.Appearance.Appointment.BackColor = System.Drawing.Color.CornflowerBlue
        SC.Views.DayView.Appearance.Appointment.BackColor2 = System.Drawing.Color.Blue
        SC.Views.DayView.Appearance.Appointment.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        SC.Views.DayView.Appearance.Appointment.Options.UseBackColor = True
        SC.Views.DayView.Appearance.Appointment.Options.UseBorderColor = True
        SC.Views.DayView.Appearance.Appointment.Options.UseForeColor = True
        SC.Views.DayView.Appearance.HeaderCaption.BackColor = System.Drawing.Color.Blue
        SC.Views.DayView.Appearance.HeaderCaption.Options.UseBackColor = True
        SC.Views.DayView.AppointmentDisplayOptions.ContinueArrowDisplayType = DevExpress.XtraScheduler.AppointmentContinueArrowDisplayType.Never
        SC.Views.DayView.NavigationButtonVisibility = DevExpress.XtraScheduler.NavigationButtonVisibility.Never
        SC.Views.DayView.ShowMoreButtons = False

        Dim sh As Integer
        Dim sm As Integer
        Dim eh As String
        Dim em As Integer
        ' Working hours come from fields 2 and 3 of the diary record, read as seconds since
        ' midnight. For example, 30600 gives hour 8 and minute 30. Only that range is shown,
        ' because ShowWorkTimeOnly is set below.
        sh = Fix(dms.datanumeric("WYW", 2) / 60 / 60)
        sm = (dms.datanumeric("WYW", 2) Mod 3600) / 60
        eh = Math.Truncate(dms.datanumeric("WYW", 3) / 60 / 60)
        em = (dms.datanumeric("WYW", 3) Mod 3600) / 60
        SC.Views.DayView.WorkTime.Start = New TimeSpan(0, sh, sm, 0)
        SC.Views.DayView.WorkTime.End = New TimeSpan(0, CType(eh, Integer), em, 0)
        SC.Views.DayView.ShowWorkTimeOnly = True
        SC.Views.DayView.VisibleTimeSnapMode = True

        ' Every view except Day is disabled, so the column can only show a single day.
        SC.Views.GanttView.Enabled = False
        SC.Views.MonthView.Enabled = False
        SC.Views.TimelineView.Appearance.AlternateHeaderCaption.BackColor = System.Drawing.Color.Red
        SC.Views.TimelineView.Appearance.AlternateHeaderCaption.Options.UseBackColor = True
        SC.Views.TimelineView.Appearance.Appointment.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        SC.Views.TimelineView.Appearance.Appointment.Options.UseBackColor = True
        SC.Views.TimelineView.Enabled = False
        SC.Views.WeekView.Enabled = False
        SC.Views.WorkWeekView.Enabled = False

        Return SC


    End Function
    ''' <summary>
    ''' Creates bays + 1 columns, since the argument is the highest index and not the count. Each
    ''' column gets its own storage and the shared event handlers. The order of the list additions
    ''' keeps index i matched to bay i+1.
    ''' </summary>
    Private Sub addMenus(ByVal bays As Integer)
        Dim i As Integer = 0
        For i = 0 To bays
            Dim tr As New DevExpress.XtraScheduler.TimeRuler
            Dim sch As SchedulerStorage = New SchedulerStorage(components)
            ' The integer i + 1 becomes the control's Name, so bay names start at 1.
            Dim sc As DevExpress.XtraScheduler.SchedulerControl = makeDiary(i + 1, sch, tr)
            AddHandler sc.DragEnter, AddressOf Me.onSchedulerControl_DragEnter
            AddHandler sc.DragDrop, AddressOf Me.onSchedulerControl_dragDrop
            AddHandler sc.DoubleClick, AddressOf Me.onSchedulerControl_DoubleClick
            AddHandler sc.AppointmentDrop, AddressOf Me.schMotDiaryControl1_AppointmentDrop
            AddHandler sc.AppointmentDrag, AddressOf Me.schMotDiaryControl1_AppointmentDrag
            AddHandler sc.PopupMenuShowing, AddressOf schMotDiaryControl_PopupMenuShowing
            listStorage.Add(sch)
            listControl.Add(sc)
            Me.Controls.Add(sc)
        Next
    End Sub
    ''' <summary>
    ''' Prints Calendar1, not the scheduler columns, in landscape and fitted to one page. Any
    ''' failure is only written to diagnostics.
    ''' </summary>
    Public Sub Print()
        Try
            Calendar1.PrintOptions.Landscape = True
            Calendar1.PrintOptions.FitToPage = True
            Calendar1.PrintPreview()
        Catch ex As Exception
            WriteDiagnostics("frmMotDiary.vb_Print - Error: " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' A double-click on a booking opens its job progress. A double-click on an empty slot asks
    ''' JobCard to create a booking at the selected slot's start, in the bay named by the control.
    ''' Either way the diary is reloaded afterwards.
    ''' </summary>
    Sub onSchedulerControl_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim SCH As New SchedulerControl
        SCH = CType(sender, SchedulerControl)
        Try
            Dim appts As AppointmentBaseCollection = Nothing
            appts = SCH.SelectedAppointments
            Dim currentBegin As DateTime = SCH.SelectedInterval.Start
            ' Only the first selected appointment matters, because multi-select is disabled in
            ' makeDiary.
            If appts.Count <> 0 Then
                JobCard.DisplayJobProgress(appts.Item(0).Subject)
            Else
                dragbay = CType(SCH.Name, Integer)
                Dim jc As New JobCard
                JobCard.CreateAppointment(currentBegin.ToShortDateString, currentBegin.ToShortTimeString, SCH.Name)
            End If
            PopulateWhileYouWait()
        Catch ex As Exception
            WriteDiagnostics("frmMotDiary.vb_dclick - Error: " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Records the dragged booking's subject before the drop. If nothing is selected, Item(0)
    ''' throws, and the exception is only logged.
    ''' </summary>
    Sub onSchedulerControl_DragEnter(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            Dim sch As New SchedulerControl
            Dim appts As AppointmentBaseCollection = CType(sender, SchedulerControl).SelectedAppointments
            dragJob = appts.Item(0).Subject.ToString
            DrD = True

        Catch ex As Exception
            WriteDiagnostics("frmMotDiary.vb_DragEnter - Error: " & ex.Message)
        End Try
    End Sub
    Private Sub schMotDiaryControl1_AppointmentDrag(ByVal sender As Object, ByVal e As DevExpress.XtraScheduler.AppointmentDragEventArgs)
    End Sub
    ''' <summary>
    ''' Moves the dropped booking by calling WIN.WORKS.MOVE.MOT.BOOKING with its subject, the diary
    ''' date, the new start in seconds and the target bay. It reloads whether or not the call
    ''' succeeds, so the columns always show stored data instead of where the user dropped the
    ''' booking.
    ''' </summary>
    Sub schMotDiaryControl1_AppointmentDrop(ByVal sender As Object, ByVal e As DevExpress.XtraScheduler.AppointmentDragEventArgs)

        Try
            Dim schMot As New SchedulerControl
            schMot = CType(sender, SchedulerControl)
            dragbay = schMot.Name
            Dim st As DateTime = e.EditedAppointment.Start
            Dim sh As Integer = e.EditedAppointment.Start.Hour
            Dim sm As Integer = e.EditedAppointment.Start.Minute
            Dim stime As Date = sh & ":" & sm
            Dim stot As Integer
            ' Seconds since midnight of the new start. A drop at 10:15 gives 10*3600 + 15*60 =
            ' 36900, the same units used for the work-time fields.
            stot = (sh * 60 * 60) + (sm * 60)


            ' The subject is taken from the control's current selection, not from
            ' e.EditedAppointment.
            dms.data("tmp", 1) = schMot.SelectedAppointments.Item(0).Subject
            dms.data("tmp", 2) = _Date
            dms.data("tmp", 3) = stot
            dms.data("tmp", 4) = dragbay
            dms.CreateRecordOnly("Result")
            dms.record("Result") = dms.CallProg("WIN.WORKS.MOVE.MOT.BOOKING", dms.record("tmp"))
            PopulateWhileYouWait()
        Catch ex As Exception
            WriteDiagnostics("frmMotDiary.vb_AppointmentDrop - Error: " & ex.Message)
            PopulateWhileYouWait()
        End Try

    End Sub
    Private Sub onSchedulerControl_dragDrop(ByVal sender As Object, ByVal e As System.EventArgs)


    End Sub
    ''' <summary>
    ''' Changes the diary date and reloads. It builds the columns first if Load has not yet done so,
    ''' because PopulateWhileYouWait indexes listControl by bay and would fail on empty lists.
    ''' </summary>
    Public Sub RefreshDate(ByVal [Date] As String)
        Try
            _Date = [Date]
            If listControl.Count = 0 Then addMenus(NoOfBay)
            PopulateWhileYouWait()
        Catch ex As Exception
            WriteDiagnostics("frmMotDiary.vb_RefreshDate - Error: " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Setting this property also starts or stops Timer1. Reading it returns only the stored flag.
    ''' </summary>
    Public Property autoRefresh() As Boolean
        Get
            Return _autorefresh
        End Get
        Set(ByVal value As Boolean)
            _autorefresh = value
            If (value = False) Then
                Timer1.[Stop]()
            Else
                Timer1.Start()
            End If
        End Set
    End Property

    ''' <summary>
    ''' Remembers which bay opened the menu, removes DevExpress's own menu items, and shows MENUnew
    ''' instead.
    ''' </summary>
    Private Sub schMotDiaryControl_PopupMenuShowing(sender As Object, e As DevExpress.XtraScheduler.PopupMenuShowingEventArgs)
        CurrentSc = CType(sender, SchedulerControl)
        CType(e.Menu, DevExpress.Utils.Menu.DXSubMenuItem).Items.Clear()

        ' These two lines keep Cut and Paste mutually exclusive, with Paste's state deciding. If
        ' Paste is enabled, Cut becomes disabled and Paste stays enabled. If Paste is disabled,
        ' Cut becomes enabled and Paste stays disabled.
        MENUnew.Items.Item("Cut").Enabled = Not MENUnew.Items.Item("Paste").Enabled
        MENUnew.Items.Item("Paste").Enabled = Not MENUnew.Items.Item("Cut").Enabled
        ' Paste clears the ContextMenuStrip of the bay it acted on, so it is attached again here
        ' each time the menu opens.
        sender.ContextMenuStrip = MENUnew

    End Sub
    Private Sub Timer1_Elapsed(ByVal sender As System.Object, ByVal e As System.Timers.ElapsedEventArgs) Handles Timer1.Elapsed
    End Sub

    Private Sub SchedulerControl_DragEnter(sender As Object, e As System.Windows.Forms.DragEventArgs)

    End Sub
    ''' <summary>
    ''' Cut and Paste make a two-step move. Cut stores the booking's subject in NoPark and hides the
    ''' booking from its column. Paste later sends NoPark with the slot selected in CurrentSc to the
    ''' move program. Both steps depend on CurrentSc having been set by PopupMenuShowing.
    ''' </summary>
    Private Sub MENUnew_ItemClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles MENUnew.ItemClicked

        Dim SchedulerControl As SchedulerControl = CurrentSc
        Dim Storage As SchedulerStorage = CType(SchedulerControl.DataStorage, SchedulerStorage)

        ' Paste takes the date and time from the start of the selected slot in the bay whose menu
        ' was opened, and the bay from that control's Name.
        If e.ClickedItem.Name = "Paste" Then
            Dim st As DateTime = CurrentSc.SelectedInterval.Start
            dms.data("tmpmove", 1) = NoPark
            dms.dataDate("tmpmove", 2) = st.ToShortDateString
            dms.dataTime("tmpmove", 3) = st.ToShortTimeString
            dms.data("tmpmove", 4) = CurrentSc.Name
            dms.CreateRecordOnly("Result")
            dms.record("Result") = dms.CallProg("WIN.WORKS.MOVE.MOT.BOOKING", dms.record("tmpmove"))
            ' A zero in the first result field is treated as failure. The second field is shown to
            ' the user as the message.
            If dms.data("Result", 1) = 0 Then
                DorleVo.clsDmsData.DmsMsgbox("Error: " & dms.data("Result", 2), MsgBoxStyle.Exclamation, "MOT Diary")
            End If
            ' Reload from stored data before resetting the menu, so the moved booking appears in
            ' its new bay.
            PopulateWhileYouWait()
            CurrentSc.ContextMenuStrip = Nothing
            MENUnew.Items.Item("Cut").Enabled = True
            MENUnew.Items.Item("Paste").Enabled = False
        End If

        If e.ClickedItem.Name = "Cut" Then
            ' With no booking selected, Cut does nothing, and the menu state stays as it was.
            If CurrentSc.SelectedAppointments.Count = 0 Then Exit Sub

            dms.CreateRecordOnly("tmpmove")
            Dim apt As Appointment
            apt = CurrentSc.SelectedAppointments.Item(0)
            NoPark = apt.Subject
            dms.data("tmpmove", 5) = _Date
            ' The booking is removed only from this column's storage. The next reload rebuilds
            ' every column from the program's result.
            CurrentSc.DeleteSelectedAppointments()

            MENUnew.Items.Item("Cut").Enabled = False
            MENUnew.Items.Item("Paste").Enabled = True
        End If

    End Sub
    ''' <summary>
    ''' Colours an appointment when its subject starts with one of bay 1's subjects (field 4, value
    ''' 1), using the colour name in field 9 at the same position. If several subjects match, the
    ''' last one in the list decides the colour.
    ''' </summary>
    Private Sub schMotDiaryControl1_AppointmentViewInfoCustomizing(ByVal sender As Object, ByVal e As DevExpress.XtraScheduler.AppointmentViewInfoCustomizingEventArgs)
        Dim r As Integer = dms.Dcount("WYW", 4, 1)
        Dim c As Integer

        For c = 1 To r
            If e.ViewInfo.Appointment.Subject.StartsWith(dms.data("WYW", 4, 1, c)) Then

                e.ViewInfo.Appearance.BackColor = System.Drawing.Color.FromName(dms.data("WYW", 9, 1, c))

            End If
        Next


    End Sub
    ''' <summary>
    ''' Same rule as the bay 1 handler, applied to value 2 of fields 4 and 9.
    ''' </summary>
    Private Sub schMotDiaryControl2_AppointmentViewInfoCustomizing(ByVal sender As Object, ByVal e As DevExpress.XtraScheduler.AppointmentViewInfoCustomizingEventArgs)

        Dim r As Integer = dms.Dcount("WYW", 4, 2)
        Dim c As Integer


        For c = 1 To r

            If e.ViewInfo.Appointment.Subject.StartsWith(dms.data("WYW", 4, 2, c)) Then

                e.ViewInfo.Appearance.BackColor = System.Drawing.Color.FromName(dms.data("WYW", 9, 2, c))

            End If

        Next

    End Sub
    ''' <summary>
    ''' Same rule again, applied to value 3 of fields 4 and 9.
    ''' </summary>
    Private Sub schMotDiaryControl3_AppointmentViewInfoCustomizing(ByVal sender As Object, ByVal e As DevExpress.XtraScheduler.AppointmentViewInfoCustomizingEventArgs)
        Dim r As Integer = dms.Dcount("WYW", 4, 3)
        Dim c As Integer

        For c = 1 To r
            If e.ViewInfo.Appointment.Subject.StartsWith(dms.data("WYW", 4, 3, c)) Then

                e.ViewInfo.Appearance.BackColor = System.Drawing.Color.FromName(dms.data("WYW", 9, 3, c))

            End If
        Next
    End Sub
    ''' <summary>
    ''' Fetches the diary once to learn the bay count, builds that many columns, then reloads
    ''' through PopulateWhileYouWait. Because the handler is Async Sub, the form can appear before
    ''' the columns exist.
    ''' </summary>
    Private Async Sub frmMotDiary_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Try
            dms.CreateRecordOnly("tmp")
            dms.CreateRecordOnly("WYW")
            dms.data("tmp", 1) = _Date
            ' The constant "2" and the branch number are sent with the date in every call to the
            ' diary program. PopulateWhileYouWait sends the same three values.
            dms.data("tmp", 2) = "2"
            dms.data("tmp", 3) = dmsuser.BranchNo

            dms.record("WYW") = Await dms.CallProgAsync("WIN.WORKS.SHOW.MOT.DIARY", dms.record("tmp"))
            ' Field 1 holds the bay count. Subtracting one turns it into the highest index that
            ' addMenus and PopulateWhileYouWait loop to.
            NoOfBay = dms.data("WYW", 1) - 1
            addMenus(NoOfBay)
            Me.Update()
            PopulateWhileYouWait()
        Catch ex As Exception
            WriteDiagnostics("frmMotDiary.vb_frmMotDiary_Load - Error: " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Re-fetches the diary and replaces every bay's resources and appointments with the returned
    ''' bookings. Because it is Async Sub, callers continue without waiting, and any error is only
    ''' logged.
    ''' </summary>
    Private Async Sub PopulateWhileYouWait()
        Try
            dms.CreateRecordOnly("tmp")
            dms.CreateRecordOnly("WYW")
            dms.data("tmp", 1) = _Date
            dms.data("tmp", 2) = "2"
            dms.data("tmp", 3) = dmsuser.BranchNo
            dms.record("WYW") = Await dms.CallProgAsync("WIN.WORKS.SHOW.MOT.DIARY", dms.record("tmp"))
            Timer1.Stop()
            ' A bay count of zero closes the diary through CloseMe, without touching the columns.
            If dms.data("WYW", 1) = 0 Then
                RaiseEvent CloseMe()

            Else
                Dim i As Integer
                ' Uses the bay count fixed when the columns were built, not the count in this
                ' response, so listControl and listStorage indexes stay in range.
                For i = 0 To NoOfBay
                    ' The form may have been closed while the await was pending. Stopping here
                    ' avoids working on disposed controls.
                    If Me.IsDisposed Then
                        Exit For
                    End If
                    listControl.Item(i).GoToDate(dms.dataDate("tmp", 1))
                    listStorage.Item(i).Appointments.Clear()
                    listStorage.Item(i).Resources.Clear()
                    Dim iPlusOne As Integer = i + 1
                    ' Because & binds more loosely than +, the resource id is "MOT" followed by i
                    ' + 2, while the caption uses i + 1. For i = 0 this gives id MOT2 and caption
                    ' "MOT Bay 1".
                    listStorage.Item(i).Resources.Add(listControl.Item(i).Storage.CreateResource("MOT" & iPlusOne + 1, "MOT Bay " & iPlusOne))
                    Dim apt1 As Appointment = Nothing
                    Dim ddate As Object = Nothing
                    Dim j As Integer
                    ' Field 4 at value i + 1 lists the bay's booking subjects. Its count sets how
                    ' many appointments are made. At any position j, fields 5, 6, 7, 8, 10 and 14
                    ' describe the same booking.
                    Dim c As Integer = dms.Dcount("WYW", 4, iPlusOne)
                    For j = 1 To c

                        apt1 = listStorage.Item(i).CreateAppointment(AppointmentType.Normal)
                        ' Start and end times in seconds, shown as H:MM. For example, 34200 gives
                        ' "9:30". A single-digit minute is padded with a leading zero.
                        Dim HS As String = Int(dms.datanumeric("WYW", 5, iPlusOne, j) / 3600)
                        Dim MS As String = (dms.datanumeric("WYW", 5, iPlusOne, j) Mod 3600) / 60
                        If MS.Length = 1 Then MS = "0" & MS
                        Dim HE As String = Int(dms.datanumeric("WYW", 6, iPlusOne, j) / 3600)
                        Dim [ME] As String = (dms.datanumeric("WYW", 6, iPlusOne, j) Mod 3600) / 60
                        If [ME].Length = 1 Then [ME] = "0" & [ME]
                        Dim timeStr As String
                        timeStr = HS & ":" & MS & " - " & HE & ":" & [ME]
                        ' The second description line joins field 8 and field 7 with a space, then
                        ' adds a comma and field 10.
                        Dim desc As String = dms.data("WYW", 8, iPlusOne, j) & " " & dms.data("WYW", 7, iPlusOne, j) & ", " & dms.data("WYW", 10, iPlusOne, j)

                        apt1.Subject = dms.data("WYW", 4, iPlusOne, j)
                        apt1.Description = timeStr & vbCrLf & desc
                        ' A "1" in field 14 marks the booking by adding "(W)" to its description.
                        If dms.data("WYW", 14, iPlusOne, j) = "1" Then
                            apt1.Description = apt1.Description & " (W)"
                        End If

                        ' DateOConv's result is split on "/" as day, month and two-digit year. The
                        ' year is prefixed with "20", so every appointment falls on the diary date
                        ' in the 2000s.
                        ddate = dms.DateOConv(_Date).Split("/")
                        ' The hour and minute come from the same seconds as the text above. For
                        ' example, 49500 gives Int(13.75) = 13 and 2700 / 60 = 45, so the booking
                        ' starts at 13:45.
                        apt1.Start = New Date("20" & ddate(2), ddate(1), ddate(0), Int(dms.datanumeric("WYW", 5, iPlusOne, j) / 3600), (dms.datanumeric("WYW", 5, iPlusOne, j) Mod 3600) / 60, "0")

                        apt1.End = New Date("20" & ddate(2), ddate(1), ddate(0), Int(dms.datanumeric("WYW", 6, iPlusOne, j) / 3600), (dms.datanumeric("WYW", 6, iPlusOne, j) Mod 3600) / 60, "0")
                        listStorage.Item(i).Appointments.Add(apt1)

                    Next

                Next

            End If

        Catch ex As Exception
            WriteDiagnostics("frmMotDiary.vb_PopulateWhileYouWait - Error: " & ex.Message)
        End Try
    End Sub

End Class
