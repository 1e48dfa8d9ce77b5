' Loads the sales screen's calendar, task tiles and activity list by calling backend programs
' through the dms record API and binding the replies to scheduler appointments and a tile view.
' RefreshScreen chooses the week calendar, the all-enquiry list or the day calendar from the
' active view type and the _allEnqScreen flag. It then loads tasks, and then outstanding enquiries
' or reminders depending on the selected tab. The day and week loaders share the "tmp" and
' "calendar" records and the appointment storage, which they clear before filling. Each loader
' logs its errors to diagnostics instead of raising them.
Imports DevExpress.XtraScheduler
Imports PrideRel
Imports System.Drawing.Drawing2D
Imports DevExpress.XtraPivotGrid
Imports DevExpress.XtraScheduler.Reporting

Partial Public Class frmSales360
    Inherits TalvoTia.frmDmsBase

    ''' <summary>
    ''' Each step is awaited in turn, so the calendar is loaded before tasks and tasks before the
    ''' activity list. Being an Async Sub, callers cannot await the refresh as a whole.
    ''' </summary>
    Private Async Sub RefreshScreen()
        If Me.todayCalendar.ActiveViewType = SchedulerViewType.FullWeek Then
            Await Me.PopulateWeekCalendar()
        Else
            ' Temporarily using the ALL ENQUIRY SCREEN
            If Me._allEnqScreen Then
                Await Me.PopulateAllEnquiry()
            Else
                Await Me.PopulateDayCalendar()
            End If
        End If
        Await Me.PopulateTasks()
        ' Only the tab named "tpgOverdue" shows outstanding enquiries, except on the all-enquiry
        ' screen, where it keeps the all-enquiry list. Any other tab falls through to reminders.
        If Me.tabActivity.SelectedTabPage.Name = "tpgOverdue" Then
            If Not Me._allEnqScreen Then Await PopulateOutstandingEnquiries()
        Else
            Await PopulateReminders()
        End If
    End Sub

    Private Async Function PopulateDayCalendar() As Task

        Try
            ' The request record carries the staff number in attribute 1 and the date in attribute
            ' 2. The reply replaces the whole "calendar" record.
            Me.dms.CreateRecordOnly("tmp")
            Me.dms.CreateRecordOnly("calendar")
            Me.dms.data("tmp", 1, 0, 0) = _staffno
            Me.dms.data("tmp", 2, 0, 0) = _date
            Me.dms.record("calendar") = Await dms.CallProgAsync("WIN.SALES.ENQUIRY.CALENDAR", Me.dms.record("tmp"))

            Me.todayCalendarStorage.Appointments.Clear()
            Me.todayCalendarStorage.Resources.Clear()

            ' An empty first value means the day has no appointments. The storage has already been
            ' cleared at this point, so the calendar shows empty.
            If Me.dms.data("calendar", 1, 1, 0) = "" Then
                Exit Function
            End If

            ' Each value position j of attribute 1 is one appointment, and attributes 2 to 10 hold
            ' its fields at the same position.
            For j As Integer = 1 To Me.dms.Dcount("calendar", 1, 0)

                Dim TimeSlotsApp As Appointment = Me.todayCalendarStorage.CreateAppointment(AppointmentType.Normal)
                ' Start and end fields are seconds since midnight. For example, 34200 gives
                ' Int(34200/3600) = 9 and (34200 Mod 3600)/60 = 30, which displays as 9:30.
                Dim strStartHour As String = Int(Me.dms.datanumeric("calendar", 2, j, 0) / 3600)
                Dim strStartMin As String = (Me.dms.datanumeric("calendar", 2, j, 0) Mod 3600) / 60

                ' A zero minute is padded so that the display reads 9:00 rather than 9:0.
                If strStartMin = "0" Then strStartMin = "00"

                Dim strEndHour As String = Int(Me.dms.datanumeric("calendar", 3, j, 0) / 3600)
                Dim strEndMin As String = (Me.dms.datanumeric("calendar", 3, j, 0) Mod 3600) / 60

                If strEndMin = "0" Then strEndMin = "00"

                Dim strTimeRange As String = strStartHour & ":" & strStartMin & " - " & strEndHour & ":" & strEndMin
                ' Sets the Subject and the Description accordingly
                Dim Vehicle, Customer, Desc, TeamCode As String
                Vehicle = dms.data("calendar", 4, j, 0)
                Customer = dms.data("calendar", 5, j, 0)
                Desc = dms.data("calendar", 6, j, 0)
                Teamcode = dms.data("calendar", 8, j, 0)

                ' For team code "3" the customer becomes the subject and no location is set. Other
                ' teams show the vehicle, with the customer and description below it.
                If (Teamcode <> "3") Then
                    TimeSlotsApp.Subject = Vehicle
                    TimeSlotsApp.Description = Customer & ControlChars.NewLine & Desc
                    TimeSlotsApp.Location = dms.data("calendar", 7, j, 0)
                Else
                    TimeSlotsApp.Subject = Customer
                    TimeSlotsApp.Description = Desc
                End If

                TimeSlotsApp.LabelKey = Teamcode
                ' The status key joins attribute 1 and attribute 10 with a hyphen, for example
                ' "A1-B2".
                TimeSlotsApp.StatusKey = dms.data("calendar", 1, j, 0) & "-" & dms.data("calendar", 10, j, 0)

                ' The converted date is split on "/" and used as day, month and two-digit year,
                ' with "20" prefixed to the year. For example, "05/03/24" becomes 5 March 2024 at
                ' the computed hour and minute.
                Dim StartDate As String() = Me.dms.DateOConv(_date).Split("/")
                TimeSlotsApp.Start = New Date("20" & StartDate(2), StartDate(1), StartDate(0), Int(strStartHour), Int(strStartMin), "0")
                TimeSlotsApp.End = New Date("20" & StartDate(2), StartDate(1), StartDate(0), Int(strEndHour), Int(strEndMin), "0")

                Me.todayCalendarStorage.Appointments.Add(TimeSlotsApp)
            Next

        Catch ex As Exception
            ' On failure the storage may be left partly filled, because appointments are added one
            ' at a time.
            WriteDiagnostics("frmSales360.vb_PopulateDayCalendar() - Error: " & ex.Message, Nothing)
        End Try

    End Function

    Private Async Function PopulateWeekCalendar() As Task
        Dim strTime As String
        Dim DateCal As String
        Dim NewDate As Date
        Dim arrDate As String()

        Try

            Me.dms.CreateRecordOnly("tmp")
            Me.dms.CreateRecordOnly("calendar")
            Me.dms.data("tmp", 1, 0, 0) = _staffno
            Me.dms.data("tmp", 2, 0, 0) = _date
            Me.dms.record("calendar") = Await dms.CallProgAsync("WIN.SALES.ENQUIRY.CALENDAR.WEEK", Me.dms.record("tmp"))

            Me.todayCalendarStorage.Appointments.Clear()
            Me.todayCalendarStorage.Resources.Clear()

            ' Dcount at attribute level 0 being positive means the reply holds at least one
            ' attribute, so the grid is filled.
            If Me.dms.Dcount("calendar", 0, 0) > 0 Then
                Me.todayCalendarStorage.Appointments.Clear()
                Me.todayCalendarStorage.Resources.Clear()

                ' The value position i is the weekday, 1 to 7, and the subvalue j indexes that
                ' day's appointments.
                For i As Integer = 1 To 7
                    For j As Integer = 1 To Me.dms.Dcount("calendar", 1, i)

                        Dim TimeSlotsApp As Appointment = Me.todayCalendarStorage.CreateAppointment(AppointmentType.Normal)
                        NewDate = Me.todayCalendar.Start.Date
                        NewDate = NewDate.AddDays(i - 1)
                        ' Each day's internal date is the base date offset by i - 1. For example,
                        ' i = 3 gives _date + 2.
                        DateCal = _date + i - 1
                        Dim strStartHour As String = Int(Me.dms.datanumeric("calendar", 2, i, j) / 3600)
                        ' Here the minutes are truncated with Int. For example, 45900 seconds
                        ' gives 12 hours and Int(2700/60) = 45 minutes.
                        Dim strStartMin As String = Int((Me.dms.datanumeric("calendar", 2, i, j) Mod 3600) / 60)

                        If strStartMin = "0" Then strStartMin = "00"

                        Dim strEndHour As String = Int(Me.dms.datanumeric("calendar", 3, i, j) / 3600)
                        Dim strEndMin As String = Int((Me.dms.datanumeric("calendar", 3, i, j) Mod 3600) / 60)

                        If strEndMin = "0" Then strEndMin = "00"

                        Dim strTimeRange As String = strStartHour & ":" & strStartMin & " - " & strEndHour & ":" & strEndMin
                        ' Sets the Subject and the Description accordingly

                        Dim Vehicle, Customer, Desc, TeamCode As String
                        Vehicle = dms.data("calendar", 4, i, j)
                        Customer = dms.data("calendar", 5, i, j)
                        Desc = dms.data("calendar", 6, i, j)
                        Teamcode = dms.data("calendar", 8, i, j)

                        If (Teamcode <> "3") Then
                            TimeSlotsApp.Subject = Vehicle
                            TimeSlotsApp.Description = Customer & ControlChars.NewLine & Desc
                            TimeSlotsApp.Location = dms.data("calendar", 7, i, j)
                        Else
                            TimeSlotsApp.Subject = Customer
                            TimeSlotsApp.Description = Desc
                        End If

                        TimeSlotsApp.LabelKey = Teamcode
                        TimeSlotsApp.StatusKey = dms.data("calendar", 1, i, j) & "-" & dms.data("calendar", 10, i, j)

                        arrDate = Me.dms.DateOConv(DateCal).Split("/")
                        TimeSlotsApp.Start = New Date("20" & arrDate(2), arrDate(1), arrDate(0), Int(strStartHour), Int(strStartMin), "0")
                        TimeSlotsApp.End = New Date("20" & arrDate(2), arrDate(1), arrDate(0), Int(strEndHour), Int(strEndMin), "0")
                        Me.todayCalendarStorage.Appointments.Add(TimeSlotsApp)
                    Next
                Next

            End If

        Catch ex As Exception
            ' A failure stops the loop, so only the days and appointments already added remain in
            ' the calendar.
            WriteDiagnostics("frmSales360.vb_PopulateWeekCalendar() - Error: " & ex.Message, Nothing)
        End Try
    End Function

    ''' <summary>
    ''' The request again passes the staff number and the date. The reply is converted into a data
    ''' set, and the default view of its first table is bound to the tile view.
    ''' </summary>
    Private Async Function PopulateTasks() As Task

        Try
            Me.dms.CreateRecordOnly("enq")
            Me.dms.data("enq", 1, 0, 0) = Me._staffno
            Me.dms.data("enq", 2, 0, 0) = Me._date
            Me.dms.CreateRecordOnly("Tiles")
            Me.dms.record("Tiles") = Await dms.CallProgAsync("WIN.SALES.CURRENT.TASKS", Me.dms.record("enq"))

            Dim tileData As DataView = Me.dms.BuildDataSet("Tiles").Tables(0).DefaultView
            Me.TileView.DataSource = tileData

        Catch ex As Exception
            ' Any failure leaves the tile view bound to whatever data source it had before.
            WriteDiagnostics("frmSales360.vb_PopulateTasks() - Error: " & ex.Message, Nothing)
        End Try
    End Function

End Class
