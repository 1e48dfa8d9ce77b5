''' <summary>
''' Shows a week scheduler of one staff member's appointments and opens a customer appointment
''' dialog when an entry or an empty slot is chosen. The constructor sets up a "Contact" record, the
''' start date and the staff number. Each change of the visible week converts the first visible date
''' and calls PopulateAppointmentCalendar, which sets the shift hours, asks the back-end program for
''' that week and rebuilds the appointment storage. The edit-form event sends existing entries to
''' frmCustomerAppointment using values parsed back from the appointment's fields. It sends empty
''' future slots there as a new appointment and then closes this form.
''' </summary>
Public Class frmEnquiryCreateAppointment
    Dim _calAppointmentLoaded As Boolean = False
    ''' <summary>
    ''' Date in the dms internal form returned by Iconv "D". It is replaced on every week change and
    ''' again inside PopulateAppointmentCalendar.
    ''' </summary>
    Dim _date As String = ""
    ''' <summary>
    ''' Starts as the logged-in user's number. The constructor replaces it with the salesman when
    ''' one is given, and it is used both for the calendar query and for new appointments.
    ''' </summary>
    Dim _staffNo As String = dmsuser.StaffNo
    Private _isInit As Boolean
    Private _followUp As Boolean = False
    Private _enquiryNo As String
    Private _customerid As String
    Private _isClosing As Boolean = False
    Public Sub New(custid As String, followUp As Boolean, enquiryNo As String, salesman As String)

        InitializeComponent()
        _date = DorleVo.clsDmsData.Date()
        _staffNo = dmsuser.StaffNo
        _customerid = custid
        ' The new "Contact" record is read again for field 2 when a new appointment dialog is
        ' opened from an empty slot.
        dms.CreateRecordOnly("Contact")
        _followUp = followUp
        _enquiryNo = enquiryNo
        ' With an empty salesman, the Contact fields stay unset and the logged-in user's calendar
        ' is shown.
        If salesman <> "" Then
            dms.set_data("Contact", 5, 1, 0, salesman)
            dms.set_data("Contact", 10, 0, 0, salesman)
            _staffNo = salesman
        End If
    End Sub
    Private Sub calAppointment_Click(sender As Object, e As EventArgs) Handles calAppointment.Click

    End Sub
    Private Sub frmEnquiryCreateAppointment_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        calAppointment.OptionsView.FirstDayOfWeek = DevExpress.XtraScheduler.FirstDayOfWeek.Monday

        calAppointment.GoToToday()
    End Sub
    Private _selectedTime As DevExpress.XtraScheduler.TimeInterval

    ''' <summary>
    ''' Reloads the calendar whenever the scheduler moves to another range, unless _isInit is set.
    ''' </summary>
    Private Sub CalAppointment_VisibleIntervalChanged(sender As Object, e As EventArgs) Handles calAppointment.VisibleIntervalChanged
        If _isInit Then Return

        Dim visibleDate As String = dms.Iconv(calAppointment.Start.ToString("dd/MM/yyyy"), "D")
        _date = visibleDate
        PopulateAppointmentCalendar()
    End Sub
    ''' <summary>
    ''' Colours each appointment by the type code that PopulateAppointmentCalendar stored in
    ''' LabelKey. Other codes keep the default look, and any error here is ignored.
    ''' </summary>
    Private Sub calAppointment_AppointmentViewInfoCustomizing(sender As Object, e As DevExpress.XtraScheduler.AppointmentViewInfoCustomizingEventArgs) Handles calAppointment.AppointmentViewInfoCustomizing
        Try
            Select Case e.ViewInfo.Appointment.LabelKey
                Case "1"
                    e.ViewInfo.Appearance.BackColor = Color.LightBlue
                Case "2"
                    e.ViewInfo.Appearance.BackColor = Color.LightSalmon
                Case "3"
                    e.ViewInfo.Appearance.BackColor = Color.LightGoldenrodYellow
                Case "4"
                    e.ViewInfo.Appearance.BackColor = Color.LightGray
                Case Else

            End Select

        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Fills the scheduler for the week starting at its first visible day, using the back-end
    ''' program's output for the current staff number.
    ''' </summary>
    Private Sub PopulateAppointmentCalendar()
        Try
            dms.PleaseWait("Loanding Calendar")
            Dim startTime As String = dmsuser.ShiftStartTime
            Dim EndTime As String = dmsuser.ShiftEndTime

            Me.calAppStorage.Resources.Add(Me.calAppointment.Storage.CreateResource("Week appointments"))
            ' Shift times are seconds after midnight. For 30600, StImes = Fix(30600/60/60) = 8 and
            ' StImem = 510 - 480 = 30, giving 08:30. The end time is split the same way, and the
            ' day view and the full week view both get these as work and visible hours.
            With calAppointment


                ''SET DAY SLOT

                Dim StImes As Integer = Fix(CInt(startTime) / 60 / 60)
                Dim StImem As Integer = CInt(startTime) / 60 - (StImes * 60)

                Dim EtImes As String = Math.Truncate(CInt(EndTime) / 60 / 60)
                Dim EtImem As Integer = CInt(EndTime) / 60 - (EtImes * 60)

                .Views.DayView.WorkTime.Start = New TimeSpan(0, StImes, StImem, 0)
                .Views.DayView.VisibleTime.Start = New TimeSpan(0, StImes, StImem, 0)
                .Views.DayView.WorkTime.End = New TimeSpan(0, EtImes, EtImem, 0)
                .Views.DayView.VisibleTime.End = New TimeSpan(0, EtImes, EtImem, 0)


                CType(.Views.FullWeekView, DevExpress.XtraScheduler.DayView).WorkTime.Start = New TimeSpan(0, StImes, StImem, 0)
                CType(.Views.FullWeekView, DevExpress.XtraScheduler.DayView).VisibleTime.Start = New TimeSpan(0, StImes, StImem, 0)
                CType(.Views.FullWeekView, DevExpress.XtraScheduler.DayView).WorkTime.End = New TimeSpan(0, EtImes, EtImem, 0)
                CType(.Views.FullWeekView, DevExpress.XtraScheduler.DayView).VisibleTime.End = New TimeSpan(0, EtImes, EtImem, 0)
            End With

            ' Re-read here because GoToToday or navigation may have moved the first visible day.
            Me._date = dms.Iconv(calAppointment.Start.ToString("dd/MM/yyyy"), "D")

            Dim CurDate As Date = dms.DateOConv(_date)

            Dim CurDateC As String = _date
            Dim _month As Integer = 0

            dms.CreateRecordOnly("tmp")
            dms.CreateRecordOnly("calendar")

            'Set Staff Number, IDX 1
            dms.set_data("tmp", 1, 0, 0, _staffNo)
            ' The "tmp" record carries staff number and internal date as the program's arguments.
            ' Its answer becomes the "calendar" record.
            dms.set_data("tmp", 2, 0, 0, _date)
            dms.set_record("calendar", dms.CallProg("WIN.SALES.ENQUIRY.CALENDAR.WEEK", dms.get_record("tmp")))

            ' With no entries the method leaves before clearing storage, so the appointments
            ' already shown stay on screen.
            If dms.get_Dcount("calendar", 0, 0) <= 0 Then

                dms.PleaseWaitClear()
                Exit Sub
            End If

            Me.calAppointment.GoToDate(calAppointment.Start.Date)

            calAppStorage.Appointments.Clear()
            calAppStorage.Resources.Clear()

            Dim apptTest As DevExpress.XtraScheduler.Appointment = Nothing
            Dim Calunit() As String = Nothing
            Dim d3 As Date
            ' Value positions 1 to 7 are the days from the first visible day. Each day's subvalues
            ' are its appointments: field 2 start seconds, 3 end seconds, 8 type, and 4 to 7 text.
            For ccount As Integer = 1 To 7 Step 1
                Dim dCount As Integer = dms.get_Dcount("calendar", 1, ccount)
                d3 = calAppointment.Start.Date
                d3.AddDays(ccount - 1)

                ' _date is a day count, so adding the day offset gives that day's internal date:
                ' day 3 is _date + 2.
                CurDateC = _date + ccount - 1

                For i As Integer = 1 To dCount Step 1
                    apptTest = Me.calAppStorage.CreateAppointment(DevExpress.XtraScheduler.AppointmentType.Normal)
                    Dim startt As String = ""
                    Dim endt As String = ""
                    Dim showtime As String = ""
                    Dim shh As String = ""
                    Dim shm As String = ""
                    Dim ehh As String = ""
                    Dim ehm As String = ""

                    ' Seconds become hour and minute parts, so 34200 gives 9 and 30. Only a zero
                    ' minute is padded, to "00".
                    shh = Int(dms.get_datanumeric("calendar", 2, ccount, i) / 3600)
                    shm = Int((dms.get_datanumeric("calendar", 2, ccount, i) Mod 3600) / 60)
                    If shm = "0" Then shm = "00"
                    ehh = Int(dms.get_datanumeric("calendar", 3, ccount, i) / 3600)
                    ehm = Int((dms.get_datanumeric("calendar", 3, ccount, i) Mod 3600) / 60)
                    If ehm = "0" Then ehm = "00"
                    showtime = shh & ":" & shm & " - " & ehh & ":" & ehm
                    startt = dms.get_data("calendar", 4, ccount, i)
                    endt = dms.get_data("calendar", 5, ccount, i)
                    Dim Loc As String = dms.get_data("calendar", 6, ccount, i)
                    Dim Type As String = dms.get_data("calendar", 8, ccount, i)

                    ' Type 3 uses field 5 as subject and field 6 alone as description. Other types
                    ' put fields 5 and 6 on separate lines, which the edit handler splits apart
                    ' again.
                    If Type <> "3" Then
                        apptTest.Subject = startt
                        apptTest.Description = endt & vbNewLine & Loc
                        apptTest.Location = dms.get_data("calendar", 7, ccount, i)
                    Else
                        apptTest.Subject = endt
                        apptTest.Description = Loc
                    End If
                    apptTest.LabelKey = Type
                    ' Fields 1 and 10 are joined with "-" and handed on unchanged to the
                    ' appointment dialog.
                    apptTest.StatusKey = dms.get_data("calendar", 1, ccount, i) & "-" & dms.get_data("calendar", 10, ccount, i)

                    ' DateOConv output is read as day/month/two-digit year, and "20" is prefixed.
                    ' "05/03/24" becomes 5 March 2024 at the computed hour and minute.
                    Calunit = dms.DateOConv(CurDateC).Split("/"c)
                    apptTest.Start = New DateTime("20" & Calunit(2), Calunit(1), Calunit(0), Int(shh), shm, "0")
                    apptTest.End = New DateTime("20" & Calunit(2), Calunit(1), Calunit(0), Int(ehh), ehm, "0")

                    Me.calAppStorage.Appointments.Add(apptTest)
                Next

            Next
            dms.PleaseWaitClear()

        Catch ex As Exception
            ' The wait message is cleared before the error box, so it does not stay up behind it.
            dms.PleaseWaitClear()
            clsDmsData.DmsMsgbox(ex.Message, MsgBoxStyle.Critical, "Calendar")
        End Try

    End Sub
    ''' <summary>
    ''' A non-empty description marks an appointment built by PopulateAppointmentCalendar, which
    ''' opens the detail dialog. An empty one is a free slot, which opens the new-appointment
    ''' dialog.
    ''' </summary>
    Private Sub calAppointment_EditAppointmentFormShowing(sender As Object, e As DevExpress.XtraScheduler.AppointmentFormEventArgs) Handles calAppointment.EditAppointmentFormShowing
        Try

            _selectedTime = calAppointment.SelectedInterval
            If e.Appointment.Description <> "" Then
                Dim day As String = _selectedTime.Start.DayOfWeek
                If day = 0 Then day = 7

                Dim _curDate As String = CDate(calAppointment.Start.ToShortDateString())
                ' The first line is field 5 for ordinary entries and field 6 for type 3. A second
                ' line exists only for types other than 3, hence the LabelKey check.
                Dim descriptsplt() As String = e.Appointment.Description.Split({Environment.NewLine}, StringSplitOptions.None)
                Dim tel As String = descriptsplt(0)

                Dim remark As String = ""
                If e.Appointment.LabelKey <> "3" Then
                    remark = descriptsplt(1)
                End If

                Using frmEnquiry As New frmCustomerAppointment(e.Appointment.Subject, CStr(e.Appointment.StatusKey), tel, remark, e.Appointment.Location, e.Appointment.Start.ToShortDateString, e.Appointment.Start.ToShortTimeString, e.Appointment.End.ToShortTimeString, CStr(e.Appointment.LabelKey), _enquiryNo, _staffNo)
                    frmEnquiry.ShowDialog()
                End Using
                ' Marking the event handled stops the scheduler's built-in edit form from opening
                ' after the dialog.
                e.Handled = True
            Else
                ' Slots on dates before today are refused without a message.
                If dms.Iconv(_selectedTime.Start.ToShortDateString(), "D") < dms.Date() Then
                    e.Handled = True
                    Exit Sub
                End If
                _selectedTime = calAppointment.SelectedInterval
                Dim startTime As String = _selectedTime.Start.ToShortTimeString
                Dim EndTime As String = _selectedTime.End.ToShortTimeString
                Dim selDate As String = _selectedTime.Start.ToString("dd/MM/yyyy")
                ' A fresh MESSAGE.NUMBER is taken before the dialog opens and is passed to it as
                ' the new entry's number.
                Dim number As String = dms.GetNextNumber("MESSAGE.NUMBER")
                ' DayOfWeek gives Sunday as 0, so it is mapped to 7, making Monday 1 through
                ' Sunday 7.
                Dim day As String = _selectedTime.Start.DayOfWeek
                If day = 0 Then day = 7
                Dim _curDate As Date = CDate(calAppointment.Start.ToShortDateString())
                Using frmEnquiryApp As New frmCustomerAppointment(selDate, startTime, EndTime, "1", number, day, _curDate, _customerid, _enquiryNo, dms.get_data("Contact", 2, 0, 0), _staffNo, "", "")
                    frmEnquiryApp.ShowDialog()
                End Using
                e.Handled = True

                ' The form closes once the new-appointment dialog returns, whatever was done in
                ' it.
                Me.Close()
            End If
        Catch ex As Exception

        End Try

    End Sub

End Class
