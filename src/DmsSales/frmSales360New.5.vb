' Drives the Sales 360 scheduler: it creates new entries, opens existing ones for editing and
' reloads calendar data when the visible range changes. Each create or edit path reads the
' selected interval and turns the weekday into Monday=1 through Sunday=7. It then opens a modal
' frmSalesAppointment and, once that closes, reloads the week or day calendar to match the active
' view. The _isInit flag is cleared once the form handle exists and gates the interval-change
' handler. _date remembers the last loaded start date, so repeated events for the same start are
' ignored.
Imports DevExpress.XtraScheduler
Imports TalvoTia


Partial Public Class frmSales360New
    Inherits frmDmsBase
    Implements ifrmSales360

    ''' <summary>
    ''' Opens the appointment dialog with kind code "3" over the selected interval, using a freshly
    ''' drawn message number.
    ''' </summary>
    Private Async Sub CreateTask()
        Dim strStart As String
        Dim strEnd As String
        Dim Meetingdate As String
        Dim MeetingNumber As String
        Dim DayofWeek As String
        Dim Startdate As Date


        strStart = _selectedTime.Start.ToShortTimeString
        strEnd = _selectedTime.End.ToShortTimeString
        Meetingdate = _selectedTime.Start.ToString("dd/MM/yyyy")
        MeetingNumber = dms.GetNextNumber("MESSAGE.NUMBER")
        DayofWeek = _selectedTime.Start.DayOfWeek


        ' DayOfWeek counts Sunday as 0, so mapping it to 7 gives Monday=1 through Sunday=7, which
        ' the Monday offset below depends on.
        If DayofWeek = 0 Then
            DayofWeek = 7
        End If

        Startdate = todayCalendar.Start.ToShortDateString

        If todayCalendar.ActiveViewType = SchedulerViewType.Day Then

            ' In Day view the start is moved back to the Monday of that week; for a Wednesday,
            ' DayofWeek is 3, so this is AddDays(-2).
            Startdate = Startdate.AddDays(-DayofWeek + 1)
        End If


        Using frmapp = New frmSalesAppointment(Meetingdate, strStart, strEnd, "3", MeetingNumber, DayofWeek, Startdate, _staffno, "")
            frmapp.ShowDialog()
        End Using

        ' Reloads whichever view is showing so that changes made in the dialog appear.
        If todayCalendar.ActiveViewType = SchedulerViewType.FullWeek Then
            Await PopulateWeekCalendar()
        Else
            Await PopulateDayCalendar()
        End If
    End Sub

    ''' <summary>
    ''' Follows the same flow as CreateTask but passes kind code "1"; keep both in step when the
    ''' dialog arguments change.
    ''' </summary>
    Private Async Sub CreateAppointment()
        Dim strStart As String
        Dim strEnd As String
        Dim Meetingdate As String
        Dim MeetingNumber As String
        Dim DayofWeek As String
        Dim Startdate As Date


        strStart = _selectedTime.Start.ToShortTimeString
        strEnd = _selectedTime.End.ToShortTimeString
        Meetingdate = _selectedTime.Start.ToString("dd/MM/yyyy")
        MeetingNumber = dms.GetNextNumber("MESSAGE.NUMBER")
        DayofWeek = _selectedTime.Start.DayOfWeek


        If DayofWeek = 0 Then
            DayofWeek = 7
        End If

        Startdate = todayCalendar.Start.ToShortDateString

        If todayCalendar.ActiveViewType = SchedulerViewType.Day Then

            Startdate = Startdate.AddDays(-DayofWeek + 1)
        End If


        Using frmapit = New frmSalesAppointment(Meetingdate, strStart, strEnd, "1", MeetingNumber, DayofWeek, Startdate, _staffno, "")
            frmapit.ShowDialog()
        End Using

        If todayCalendar.ActiveViewType = SchedulerViewType.FullWeek Then
            Await PopulateWeekCalendar()
        Else
            Await PopulateDayCalendar()
        End If
    End Sub

    Private Async Sub FrmNewSalesToolkit_HandleCreated(sender As Object, e As EventArgs) Handles Me.HandleCreated
        Try
            Me.RadialMenu1.CollapseOnOuterMouseClick = True
            Me.RadialMenu1.CloseOnOuterMouseClick = True

            todayCalendar.OptionsView.FirstDayOfWeek = FirstDayOfWeek.Monday
            ' Cleared before GoToToday so that the VisibleIntervalChanged handler, which returns
            ' early while _isInit is set, can load data for the new range.
            _isInit = False ' <<< ENABLE user interactions after handle is ready

            todayCalendar.GoToToday()
            Await PopulateOutstandingEnquiries()
        Catch ex As Exception
            ' Do not rethrow; allow app to continue
            WriteDiagnostics("frmSales360New.vb_HandleCreated - Error: " & ex.Message, Nothing)
            ' The error is logged and shown but not rethrown, so the form stays open.
            clsDmsData.DmsMsgbox(ex.Message, MsgBoxStyle.Exclamation, "Sales 360")
        End Try
    End Sub


    Private Async Sub BtnCreateEnquiry_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCreateEnquiry.ItemClick
        Await CreateEnquiry()
    End Sub

    Private Async Sub TodayCalendar_VisibleIntervalChanged(sender As Object, e As EventArgs) Handles todayCalendar.VisibleIntervalChanged
        If _isInit Then Return
        ' The start date is converted with dms.Iconv and compared with _date, so an event whose
        ' start has not changed does nothing.
        Dim dateCheck = dms.Iconv(todayCalendar.Start.ToString("dd/MM/yyyy"), "D")
        If dateCheck = _date Then Return

        ' Week view reloads only the week calendar, while any other view reloads the day calendar
        ' and then the task list.
        If todayCalendar.ActiveViewType = SchedulerViewType.FullWeek Then
            _date = dateCheck
            Await PopulateWeekCalendar()
        Else
            _date = dateCheck

            Await PopulateDayCalendar()
            Await PopulateTasks()
        End If
    End Sub

    Private Async Sub TodayCalendar_EditAppointmentFormShowing(sender As Object, e As AppointmentFormEventArgs) Handles todayCalendar.EditAppointmentFormShowing
        _selectedTime = todayCalendar.SelectedInterval
        ' Only entries with a subject or description open the custom dialog, and both branches set
        ' e.Handled so the scheduler's built-in edit form is not shown.
        If e.Appointment.Description <> "" Or e.Appointment.Subject <> "" Then
            RadialMenu1.Collapse(False)

            Dim strDayofWeek As String
            Dim startdate As Date

            strDayofWeek = _selectedTime.Start.DayOfWeek
            If strDayofWeek = 0 Then
                strDayofWeek = 7
            End If

            startdate = todayCalendar.Start.ToShortDateString

            If todayCalendar.ActiveViewType = SchedulerViewType.Day Then

                ' Gives the same Monday offset as CreateTask: -(3 - 1) = -2 for a Wednesday.
                startdate = startdate.AddDays(-(strDayofWeek - 1))
            End If

            ' The first description line is the client name and, except for label key "3", the
            ' second line is the client number.
            Dim appointmentDetails As String() = e.Appointment.Description.Split({Environment.NewLine}, StringSplitOptions.None)
            Dim clientName As String = appointmentDetails(0)
            Dim clientNo As String = ""
            If e.Appointment.LabelKey <> "3" Then
                clientNo = appointmentDetails(1)
            End If
            ' StatusKey is read as action-reason split at the first hyphen; "Call-Booked" gives
            ' action "Call" and status_reason "Booked".
            Dim action As String = e.Appointment.StatusKey.ToString.Substring(0, e.Appointment.StatusKey.ToString.IndexOf("-"))
            Dim status_reason As String = e.Appointment.StatusKey.ToString.Substring(e.Appointment.StatusKey.ToString.IndexOf("-"c) + 1)

            Using frm = New frmSalesAppointment(e.Appointment.Subject(), action,
                                               clientName,
                                               clientNo,
                                               e.Appointment.Location,
                                               e.Appointment.Start.ToShortDateString,
                                               e.Appointment.Start.ToShortTimeString,
                                               e.Appointment.End.ToShortTimeString,
                                                e.Appointment.LabelKey,
                                                strDayofWeek,
                                                startdate,
                                                status_reason,
                                                _staffno
                                               )
                frm.ShowDialog()
            End Using

            e.Handled = True
            If todayCalendar.ActiveViewType = SchedulerViewType.FullWeek Then
                Await PopulateWeekCalendar()
            Else
                Await PopulateDayCalendar()
            End If
        Else
            e.Handled = True

        End If
    End Sub
End Class
