' Shows one salesman's week in a DevExpress scheduler and lets the manager add or open entries.
' Pressing View reads the staff record's shift hours into fields, and LoadCalendar then sends the
' staff number and the day number in _date to the WIN.SALES.ENQUIRY.CALENDAR.WEEK program and
' rebuilds the appointments from the returned record. Moving the view updates _date and reloads. A
' double-click on an empty slot stores the selected interval and opens a radial menu whose items
' create a task or an appointment through frmSalesAppointment, while a double-click on an entry
' opens that entry in the same form; each of these paths reloads the calendar once the dialog
' closes.
Imports DmsSalesOrder
Imports System.Threading
Imports System.Globalization
Imports Constants = Navigator.Core.Constants
Imports DorleVo.DmsTextBox
Imports DorleVo

Public Class frmSalesManagerViewSalesmanCalendar
    Inherits TalvoTia.frmDmsBase

    ''' <summary>
    ''' Internal day number sent to the calendar program; it starts as today and follows the first
    ''' shown day after each view change.
    ''' </summary>
    Private _date As Integer
    ''' <summary>
    ''' Shift start and end in seconds since midnight, set by BtnView_Click and read by LoadCalendar
    ''' for the work and visible hours.
    ''' </summary>
    Private _shiftStartTime As Integer
    Private _shiftEndTime As Integer
    ''' <summary>
    ''' Slot chosen on the last double-click or edit; CreateTask and CreateAppointment read its
    ''' start and end.
    ''' </summary>
    Private _selectedTime As DevExpress.XtraScheduler.TimeInterval
    ''' <summary>
    ''' Set when the edit handler has opened an existing entry, so the double-click handler skips
    ''' the radial menu once and then clears the flag.
    ''' </summary>
    Private _handled As Boolean = False

#Region " Constructor "
    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        _date = dms.Date()

        ' Add any initialization after the InitializeComponent() call.
        salesmanCalendarStorage.Resources.Add(salesmanCalendar.Storage.CreateResource("Salesman Calendar"))
        salesmanCalendar.OptionsView.FirstDayOfWeek = DevExpress.XtraScheduler.FirstDayOfWeek.Monday
        salesmanCalendar.GoToToday()

        RadialMenu1.CollapseOnOuterMouseClick = True
        RadialMenu1.CloseOnOuterMouseClick = True

        DmsTextBox1.Focus()

    End Sub
#End Region


#Region " Methods "
    ''' <summary>
    ''' Rebuilds the scheduler's appointments for one week from the calendar program's reply; it
    ''' exits without loading when no staff number is set.
    ''' </summary>
    Private Sub LoadCalendar()
        Try

            If String.IsNullOrEmpty(dms.Data("StaffNo", 1, 0, 0)) Then
                Exit Sub
            End If

            dms.PleaseWait("Loading Calendar")

            salesmanCalendarStorage.Appointments.Clear()

            With salesmanCalendar

                ' Splits the shift seconds into hours and minutes, e.g. 30600 gives 8 hours and
                ' 510 - 480 = 30 minutes.
                Dim shiftStartHr As Integer = CInt(Fix(_shiftStartTime / 3600))
                Dim shiftStartMin As Integer = (_shiftStartTime / 60) - (shiftStartHr * 60)
                Dim shiftEndHr As String = Math.Truncate(_shiftEndTime / 3600)
                Dim shiftEndMin As Integer = (_shiftEndTime / 60) - (shiftEndHr * 60)

                .Views.FullWeekView.WorkTime.Start = New TimeSpan(0, shiftStartHr, shiftStartMin, 0)
                .Views.FullWeekView.VisibleTime.Start = New TimeSpan(0, shiftStartHr, shiftStartMin, 0)
                .Views.FullWeekView.WorkTime.End = New TimeSpan(0, shiftEndHr, shiftEndMin, 0)
                .Views.FullWeekView.VisibleTime.End = New TimeSpan(0, shiftEndHr, shiftEndMin, 0)

                Dim d As Date = .Start.Date
                Dim DateCal As String = _date

                dms.CreateRecordOnly("tmp")
                dms.CreateRecordOnly("calendar")

                dms.Data("tmp", 1, 0, 0) = dms.Data("StaffNo", 1, 0, 0)
                dms.Data("tmp", 2, 0, 0) = _date

                dms.Record("calendar") = dms.CallProg("WIN.SALES.ENQUIRY.CALENDAR.WEEK", dms.Record("tmp"))

                ' An empty reply leaves the appointments cleared above, so a week with no entries
                ' shows empty.
                If dms.Dcount("calendar", 0, 0) <= 0 Then
                    dms.PleaseWaitClear()
                    Exit Sub
                End If

                salesmanCalendar.GoToDate(.Start.Date)
                salesmanCalendarStorage.Appointments.Clear()
                ' Resources are cleared as well, so the resource added in the constructor is not
                ' kept after a load.
                salesmanCalendarStorage.Resources.Clear()

                Dim ap As DevExpress.XtraScheduler.Appointment = Nothing
                Dim dt As String() = Nothing

                ' One pass per day of the shown week, Monday first. i is the value position
                ' for that day in the calendar record.
                For i As Integer = 1 To 7

                    ' Number of entries for day i; each entry's fields sit at subvalue c2 of value
                    ' i.
                    Dim c As Integer = dms.Dcount("calendar", 1, i)

                    d = .Start.Date
                    d = d.AddDays(i - 1)

                    ' _date is an internal day number, so adding i - 1 steps through the
                    ' week's days.
                    DateCal = _date + i - 1

                    For c2 = 1 To c

                        ap = salesmanCalendarStorage.CreateAppointment(DevExpress.XtraScheduler.AppointmentType.Normal)

                        Dim timeRange As String = ""
                        Dim subject As String = ""
                        Dim desc As String = ""
                        Dim location As String = ""
                        Dim type As String = ""

                        ' Start and end are seconds since midnight, e.g. 30600 gives "8" and "30";
                        ' a whole hour gives "0" minutes, which is padded to "00".
                        Dim sHr As String = Int(dms.Datanumeric("calendar", 2, i, c2) / 3600)
                        Dim sMin As String = Int(((dms.Datanumeric("calendar", 2, i, c2) Mod 3600) / 60))

                        If sMin = "0" Then
                            sMin = "00"
                        End If

                        Dim eHr As String = Int(dms.Datanumeric("calendar", 3, i, c2) / 3600)
                        Dim eMin As String = Int(((dms.Datanumeric("calendar", 3, i, c2) Mod 3600) / 60))

                        If eMin = "0" Then
                            eMin = "00"
                        End If

                        timeRange = sHr & ":" & sMin & " - " & eHr & ":" & eMin
                        subject = dms.Data("calendar", 4, i, c2)
                        desc = dms.Data("calendar", 5, i, c2)
                        location = dms.Data("calendar", 6, i, c2)
                        type = dms.Data("calendar", 8, i, c2)

                        ' Type "3" entries, which CreateTask creates, take their subject from
                        ' field 5 and put only field 6 in the description; other types join fields
                        ' 5 and 6 with a line break, which the edit handler splits again.
                        If type <> "3" Then
                            ap.Subject = subject
                            ap.Description = desc & vbCrLf & location
                            ap.Location = dms.Data("calendar", 7, i, c2)
                        Else
                            ap.Subject = desc
                            ap.Description = location
                        End If

                        ap.LabelKey = type
                        ' Packs fields 1 and 10 joined by "-"; the edit handler splits at the
                        ' first "-" to get the state and reminder number back.
                        ap.StatusKey = dms.Data("calendar", 1, i, c2) & "-" & dms.Data("calendar", 10, i, c2)

                        ' The converted day is read as day/month/two-digit year, and "20" is put
                        ' in front of the year part.
                        dt = dms.DateOConv(DateCal).Split("/")

                        ap.Start = New Date("20" & dt(2), dt(1), dt(0), Int(sHr), sMin, "0")
                        ap.End = New Date("20" & dt(2), dt(1), dt(0), Int(eHr), eMin, "0")

                        salesmanCalendarStorage.Appointments.Add(ap)

                    Next

                Next

            End With

            dms.PleaseWaitClear()

        Catch ex As Exception
            dms.PleaseWaitClear()
            WriteDiagnostics("frmSalesManagerViewSalesmanCalendar_loadSalesman - Error: " + ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Opens frmSalesAppointment as type "3" for the selected slot with a fresh number from
    ''' MESSAGE.NUMBER, then reloads so the new entry shows.
    ''' </summary>
    Private Sub CreateTask()

        Dim weekDayNo As String = Nothing
        Dim startTime As String = _selectedTime.Start.ToShortTimeString
        Dim endTime As String = _selectedTime.End.ToShortTimeString
        Dim getdate As String = _selectedTime.Start.ToString("dd/MM/yyyy")
        Dim reminderNumber As String = dms.GetNextNumber("MESSAGE.NUMBER")

        ' DayOfWeek gives Sunday as 0, so it is mapped to 7, making Monday 1 through Sunday 7 to
        ' match the Monday-first week.
        weekDayNo = _selectedTime.Start.DayOfWeek
        If weekDayNo = 0 Then
            weekDayNo = 7
        End If

        ' First shown day of the view, passed on as the week start.
        Dim day As DateTime = salesmanCalendar.Start.ToShortDateString

        Using frmAppointment As New frmSalesAppointment(getdate, startTime, endTime, "3", reminderNumber, weekDayNo, day, dms.Data("StaffNo", 1, 0, 0), "")
            frmAppointment.ShowDialog()
        End Using

        LoadCalendar()

    End Sub

    ''' <summary>
    ''' Same flow as CreateTask, but the form is opened as type "1".
    ''' </summary>
    Private Sub CreateAppointment()

        Dim weekDayNo As String = Nothing
        Dim startTime As String = _selectedTime.Start.ToShortTimeString
        Dim endTime As String = _selectedTime.End.ToShortTimeString
        Dim getdate As String = _selectedTime.Start.ToString("dd/MM/yyyy")
        Dim quoteNumber As String = dms.GetNextNumber("MESSAGE.NUMBER")

        weekDayNo = _selectedTime.Start.DayOfWeek
        If weekDayNo = 0 Then
            weekDayNo = 7
        End If

        Dim day As DateTime = salesmanCalendar.Start.ToShortDateString

        Using frmAppointment As New frmSalesAppointment(getdate, startTime, endTime, "1", quoteNumber, weekDayNo, day, dms.Data("StaffNo", 1, 0, 0), "")
            frmAppointment.ShowDialog()
        End Using

        LoadCalendar()

    End Sub

#End Region

#Region " Events "

#Region " Events "
    Private Sub BtnView_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnView.Click
        Try

            dms.createrecord("salesman", "STAFF", dms.Data("StaffNo", 1, 0, 0), DorleVo.clsDmsData.ReadAction.ReadRecord)

            ' Values 1 and 2 of field 64 in the staff record hold the shift start and end in
            ' seconds since midnight.
            _shiftStartTime = dms.Datanumeric("salesman", 64, 1, 0)
            _shiftEndTime = dms.Datanumeric("salesman", 64, 2, 0)

            ' A missing start defaults to 28800 seconds, which LoadCalendar turns into 08:00; a
            ' missing end defaults to 64800, giving 18:00.
            If _shiftStartTime = 0 Then
                _shiftStartTime = 28800
            End If

            If _shiftEndTime = 0 Then
                _shiftEndTime = 64800
            End If

            LoadCalendar()

        Catch ex As Exception
            WriteDiagnostics("frmSalesManagerViewSalesmanCalendar_btnView_Click - Error: " + ex.Message, Nothing)
        End Try
    End Sub

    Private Sub SalesmanCalendar_VisibleIntervalChanged(ByVal sender As Object, ByVal e As EventArgs) Handles salesmanCalendar.VisibleIntervalChanged
        Try
            ' Turns the first shown day into the internal day number; the comparison means showing
            ' the same start again, as LoadCalendar's own GoToDate does, causes no second load.
            Dim d As Integer = dms.Iconv(salesmanCalendar.Start.ToString("dd/MM/yyyy"), "D")

            If d <> _date Then
                _date = d
                LoadCalendar()
            End If

        Catch ex As Exception
            WriteDiagnostics("frmSalesManagerViewSalesmanCalendar_salesmanCalendar_VisibleIntervalChanged - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub SalesmanCalendar_PopupMenuShowing(ByVal sender As Object, ByVal e As DevExpress.XtraScheduler.PopupMenuShowingEventArgs) Handles salesmanCalendar.PopupMenuShowing
        Try
            ' Removing every item leaves the scheduler with no right-click menu, so entries are
            ' added only through the radial menu.
            e.Menu.Items.Clear()

        Catch ex As Exception
            WriteDiagnostics("frmSalesManagerViewSalesmanCalendar_salesmanCalendar_salesmanCalendar_PopupMenuShowing - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub SalesmanCalendar_EditAppointmentFormShowing(ByVal sender As Object, ByVal e As DevExpress.XtraScheduler.AppointmentFormEventArgs) Handles salesmanCalendar.EditAppointmentFormShowing
        Try
            _selectedTime = salesmanCalendar.SelectedInterval

            ' Only an entry with text opens the sales form; an empty slot just suppresses the
            ' built-in editor and leaves _handled false, so the double-click shows the radial
            ' menu.
            If e.Appointment.Description <> "" Or e.Appointment.Subject <> "" Then
                Dim desc() As String = e.Appointment.Description.Split(New String() {Environment.NewLine}, StringSplitOptions.None)

                Dim day As String = _selectedTime.Start.DayOfWeek

                If day = 0 Then
                    day = 7
                End If

                Dim shoDay As DateTime = salesmanCalendar.Start.ToShortDateString

                ' In day view the start is the shown day, so it steps back to that week's Monday,
                ' e.g. a Wednesday (3) moves back 2 days.
                If salesmanCalendar.ActiveViewType = DevExpress.XtraScheduler.SchedulerViewType.Day Then
                    shoDay = shoDay.AddDays(-(day - 1))
                End If

                Dim state As String = e.Appointment.StatusKey.ToString.Substring(0, e.Appointment.StatusKey.ToString.IndexOf("-"))
                Dim reminderNumber As String = e.Appointment.StatusKey.ToString.Substring(e.Appointment.StatusKey.ToString.IndexOf("-"c) + 1)
                Dim subject As String = desc(0)
                Dim location As String = ""

                ' Only non-task entries carry a second description line, put there by
                ' LoadCalendar.
                If e.Appointment.LabelKey <> "3" Then
                    location = desc(1)
                End If

                Using frmAppointment As New frmSalesAppointment(e.Appointment.Subject, state, subject, location, e.Appointment.Location, e.Appointment.Start.ToShortDateString, e.Appointment.Start.ToShortTimeString, e.Appointment.End.ToShortTimeString, e.Appointment.LabelKey, day, shoDay, reminderNumber, dms.Data("StaffNo", 1, 0, 0))
                    frmAppointment.ShowDialog()
                End Using

                ' Suppresses the built-in editor and tells the double-click handler not to show
                ' the radial menu this time.
                e.Handled = True
                _handled = True

                LoadCalendar()

            Else
                e.Handled = True
            End If

        Catch ex As Exception
            ' Even on failure the built-in editor and the radial menu stay suppressed.
            e.Handled = True
            _handled = True
            WriteDiagnostics("frmSalesManagerViewSalesmanCalendar_salesmanCalendar_EditAppointmentFormShowing - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub SalesmanCalendar_AppointmentViewInfoCustomizing(ByVal sender As Object, ByVal e As DevExpress.XtraScheduler.AppointmentViewInfoCustomizingEventArgs) Handles salesmanCalendar.AppointmentViewInfoCustomizing
        Try
            ' Colours by entry type; any other key keeps the default appearance.
            Select Case e.ViewInfo.Appointment.LabelKey
                Case "1"
                    e.ViewInfo.Appearance.BackColor = Color.LightBlue
                Case "2"
                    e.ViewInfo.Appearance.BackColor = Color.LightSalmon
                Case "3"
                    e.ViewInfo.Appearance.BackColor = Color.LightGoldenrodYellow
            End Select
        Catch ex As Exception
            WriteDiagnostics("frmSalesManagerViewSalesmanCalendar_salesmanCalendar_AppointmentViewInfoCustomizing - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub BtnNewTask_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNewTask.ItemClick
        Try
            ' The dialog is shown on the UI thread once this click has been processed.
            Me.BeginInvoke(New System.Windows.Forms.MethodInvoker(AddressOf CreateTask))
            RadialMenu1.HidePopup()

        Catch ex As Exception
            WriteDiagnostics("frmSalesManagerViewSalesmanCalendar_btnNewTask_ItemClick - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub BtnNewAppointment_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNewAppointment.ItemClick
        Try
            Me.BeginInvoke(New System.Windows.Forms.MethodInvoker(AddressOf CreateAppointment))
            ' The popup is hidden at once, while CreateAppointment runs only after this handler
            ' returns.
            RadialMenu1.HidePopup()

        Catch ex As Exception
            WriteDiagnostics("frmSalesManagerViewSalesmanCalendar_btnNewAppointment_ItemClick - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub SalesmanCalendar_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles salesmanCalendar.MouseDoubleClick
        Try
            ' The interval is captured here so the chosen menu item later creates the entry for
            ' this slot.
            If Not _handled Then
                _selectedTime = salesmanCalendar.SelectedInterval
                Dim pt As Point = MousePosition
                RadialMenu1.ShowPopup(pt)
                RadialMenu1.Expand()
            End If
            _handled = False

        Catch ex As Exception
            WriteDiagnostics("frmSalesManagerViewSalesmanCalendar_salesmanCalendar_MouseDoubleClick - Error: " & ex.Message, Nothing)
        End Try
    End Sub

#End Region


#End Region


End Class
