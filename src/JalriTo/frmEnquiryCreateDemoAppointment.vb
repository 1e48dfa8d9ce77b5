' Lets a salesperson book a demo-vehicle test drive for an enquiry from a scheduler. When the
' vehicle grid loads, it is filled with the user's branch vehicles and the calendar's working
' hours are set from the shift times. Picking a row stores that vehicle's stock id and
' registration and loads its diary from the back end into the scheduler storage. Dragging an
' appointment sends its new times back, and opening an empty future slot starts
' frmCustomerAppointment to create a test drive, closing this form on OK. Moving the calendar to a
' new start date reloads the diary.
Imports DorleVo
Imports DevExpress.XtraScheduler
Imports TalvoTia

Public Class frmEnquiryCreateDemoAppointment
    Private _followUp As Boolean = False
    Private _enquiryNo As String
    Private _customerid As String
    Private _isClosing As Boolean = False
    Private _calAppointmentLoaded As Boolean = False
    ''' <summary>
    ''' Internal date of the calendar start that was last loaded, or today until the first load.
    ''' VisibleIntervalChanged compares against it so the diary is reloaded only when the start date
    ''' really changes.
    ''' </summary>
    Private _date As String = ""
    Private _staffno As String = ""
    ''' <summary>
    ''' Stock id of the selected grid row. It stays empty until a row is picked, and new
    ''' appointments are refused while it is empty.
    ''' </summary>
    Private _vehId As String = ""
    Private _rptTestDriveLoaded As Boolean = False
    Private _selectedTime As TimeInterval
    ''' <summary>
    ''' While this is False, the navigation caption shows the stock number and interval changes
    ''' reload the diary.
    ''' </summary>
    Private _isInit As Boolean = False
    Private _regNo As String

#Region "create/close"
    ''' <summary>
    ''' The salesman argument, when not empty, replaces the logged-in user's staff number. That
    ''' number is then used for diary lookups and as the owner of created or moved appointments.
    ''' </summary>
    Public Sub New(ByVal custid As String, ByVal followUp As Boolean, ByVal enquiryNo As String, ByVal salesman As String)
        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        _date = clsDmsData.[Date]()
        _staffno = dmsuser.StaffNo

        _customerid = custid
        ' With CreateIfMissing, a Contact work record is available even when none is stored. The
        ' new-appointment path later reads Contact field 2 from it.
        dms.CreateRecord("Contact", "PARAMETERS", "TEMP", clsDmsData.ReadAction.CreateIfMissing)
        _followUp = followUp
        _enquiryNo = enquiryNo
        If salesman <> "" Then
            dms.data("Contact", 5, 1, 0) = salesman
            dms.data("Contact", 10, 0, 0) = salesman
            _staffno = salesman
        End If
    End Sub
#End Region

    ''' <summary>
    ''' Column 0 of the grid holds the stock id and column 4 the registration. The registration is
    ''' passed on to the create form.
    ''' </summary>
    Private Sub RptTestDrive_RowSelected(RowNo As Integer) Handles rptTestDrive.RowSelected
        Try
            _vehId = rptTestDrive(RowNo, 0)
            _regNo = rptTestDrive(RowNo, 4)
            PopulateTestDriveCal(_vehId)
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmCustomerContact.rptTestDrive_RowSelected - Error: " & ex.Message, Nothing)
        End Try
    End Sub
#Region "Demo calendar"

    ''' <summary>
    ''' Sends a dropped appointment's new dates and times to WIN.SALES.CREATE.EDIT.APPOINTMENT.
    ''' Workshop jobs (label 5) are refused so they are only changed on the job screen.
    ''' </summary>
    Private Sub CalTestDrive_AppointmentDrop(ByVal sender As Object, ByVal e As AppointmentDragEventArgs) Handles calTestDrive.AppointmentDrop
        Try
            If e.EditedAppointment.LabelKey = "5" Then
                clsDmsData.DmsMsgbox("Please edit the job time on the job screen.", MsgBoxStyle.OkOnly, "Can't drag a job appointment")
                Exit Sub
            End If
            _selectedTime = e.HitInterval
            Dim DayOfWeek As String = _selectedTime.Start.DayOfWeek
            ' DayOfWeek counts Sunday as 0, so it is remapped to make Monday 1 and Sunday 7.
            If DayOfWeek = 0 Then
                DayOfWeek = 7
            End If
            Dim dayStart As Date = calTestDrive.Start.ToShortDateString()
            If calTestDrive.ActiveViewType = SchedulerViewType.Day Then
                ' In day view the date is moved back to the Monday of the week. Example: a
                ' Wednesday drop gives day number 3, so the start goes back 2 days.
                dayStart = dayStart.AddDays(-DayOfWeek + 1)
            End If
            ' Non-reminder descriptions hold the original appointment on the first line and the
            ' remark on the second.
            Dim description As String() = e.EditedAppointment.Description.Split({Environment.NewLine}, StringSplitOptions.None)
            ' StatusKey is split at its first hyphen: the part before it is the resource id and
            ' the rest is the back-end resource id. A key without a hyphen makes Substring throw,
            ' and the catch below logs it.
            Dim ResourceId As String = e.EditedAppointment.StatusKey.ToString().Substring(0, e.EditedAppointment.StatusKey.ToString().IndexOf("-"))
            Dim DmsResourceId As String = e.EditedAppointment.StatusKey.ToString().Substring(e.EditedAppointment.StatusKey.ToString().IndexOf("-"c) + 1)
            dms.CreateRecordOnly("eApp")
            ' Reminders (label 3) store the subject and the whole description instead of the split
            ' lines.
            If e.EditedAppointment.LabelKey <> "3" Then
                dms.data("eApp", 1, 0, 0) = description(0)
            Else
                dms.data("eApp", 1, 0, 0) = e.EditedAppointment.Subject
            End If
            dms.data("eApp", 2, 0, 0) = e.EditedAppointment.Location
            dms.data("eApp", 3, 1, 0) = dms.Iconv(e.EditedAppointment.Start.ToShortDateString(), "D")
            dms.data("eApp", 3, 2, 0) = dms.Iconv(dayStart, "D")
            dms.data("eApp", 3, 3, 0) = DayOfWeek
            dms.data("eApp", 4, 0, 0) = dms.Iconv(e.EditedAppointment.Start.ToShortTimeString(), "MT")
            dms.data("eApp", 5, 0, 0) = dms.Iconv(e.EditedAppointment.End.ToShortDateString(), "D")
            dms.data("eApp", 6, 0, 0) = dms.Iconv(e.EditedAppointment.End.ToShortTimeString(), "MT")
            If e.EditedAppointment.LabelKey <> "3" Then
                ' A description with no second line makes the index throw here, and field 7 is
                ' left unset.
                Try
                    dms.data("eApp", 7, 0, 0) = description(1)
                Catch
                End Try
            Else
                dms.data("eApp", 7, 0, 0) = e.EditedAppointment.Description
            End If
            dms.data("eApp", 8, 0, 0) = e.EditedAppointment.LabelKey
            dms.data("eApp", 9, 0, 0) = ResourceId
            dms.data("eApp", 10, 0, 0) = DmsResourceId
            dms.data("eApp", 11, 0, 0) = _staffno
            dms.data("eApp", 12, 0, 0) = ""
            dms.data("eApp", 13, 0, 0) = "False"
            dms.CallProg("WIN.SALES.CREATE.EDIT.APPOINTMENT", dms.record("eApp"))
        Catch ex As Exception
            WriteDiagnostics("frmRecordCustomerContact_calTestDrive_AppointmentDrop - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub CalTestDrive_CustomizeDateNavigationBarCaption(ByVal sender As Object, ByVal e As _
        CustomizeDateNavigationBarCaptionEventArgs) Handles calTestDrive.CustomizeDateNavigationBarCaption
        If Not _isInit Then
            e.Caption = String.Format("Stock #" & _vehId & "                  {0:D} to {1:D}", e.Interval.Start.Date, e.Interval.[End].Date)
        End If
    End Sub

    Private Sub CalTestDrive_VisibleIntervalChanged(sender As Object, e As EventArgs) Handles calTestDrive.VisibleIntervalChanged
        If Not _isInit Then
            ' Calendar navigation fires this often. Comparing the start in internal date form with
            ' _date skips reloads that keep the same start date.
            If dms.Iconv(calTestDrive.Start.ToString("dd/MM/yyyy"), "D") <> _date Then
                PopulateTestDriveCal(_vehId)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Replaces the scheduler's built-in editor. Setting e.Handled stops that editor from opening
    ''' on every path that reaches it.
    ''' </summary>
    Private Sub CalTestDrive_EditAppointmentFormShowing(sender As Object, e As AppointmentFormEventArgs) Handles calTestDrive.EditAppointmentFormShowing
        Try
            _selectedTime = calTestDrive.SelectedInterval

            ' An empty description marks the slot as a new booking. PopulateTestDriveCal also sets
            ' the description of every loaded appointment to empty.
            Dim IsNew As Boolean = e.Appointment.Description = ""
            If Not IsNew Then
                Dim DayOfWeek As String = _selectedTime.Start.DayOfWeek
                If DayOfWeek = 0 Then
                    DayOfWeek = 7
                End If
                Dim dayStart As Date = calTestDrive.Start.ToShortDateString()

                Dim description As String() = e.Appointment.Description.Split({Environment.NewLine}, StringSplitOptions.None)
                Dim OriginalAppointment As String = description(0)
                Dim remark As String = ""
                ' Reminders carry no second description line, so remark stays empty
                ' for them.
                If e.Appointment.LabelKey <> "3" Then
                    remark = description(1)
                End If

                Using frmNew As New frmCustomerAppointment(e.Appointment.Subject, e.Appointment.StatusKey, OriginalAppointment, remark, e.Appointment.Location, e.Appointment.Start.ToShortDateString(), e.Appointment.Start.ToShortTimeString(), e.Appointment.End.ToShortTimeString(), e.Appointment.LabelKey, _enquiryNo, _staffno)
                    frmNew.ShowDialog()
                End Using
                e.Handled = True
            Else
                ' Slots dated before today are ignored without a message.
                If dms.Iconv(_selectedTime.Start.ToShortDateString(), "D") < clsDmsData.[Date]() Then
                    e.Handled = True
                    Exit Sub
                ElseIf (_vehId <> "") Then
                    _selectedTime = calTestDrive.SelectedInterval
                    Dim tStart As String = _selectedTime.Start.ToShortTimeString()
                    Dim tEnd As String = _selectedTime.End.ToShortTimeString()
                    Dim dateDay As String = _selectedTime.Start.ToString("dd/MM/yyyy")
                    ' The next value of the MESSAGE.NUMBER counter becomes the new appointment's
                    ' number. It is handed to the create form together with label "2" (test
                    ' drive).
                    Dim NoAppointment As String = dms.GetNextNumber("MESSAGE.NUMBER")

                    Dim DayOfWeek As String = _selectedTime.Start.DayOfWeek
                    If DayOfWeek = 0 Then
                        DayOfWeek = 7
                    End If
                    Dim dayStart As Date = calTestDrive.Start.ToShortDateString()

                    Using frmNew As New frmCustomerAppointment(dateDay, tStart, tEnd, "2", NoAppointment, DayOfWeek, dayStart, _customerid, _enquiryNo, dms.data("Contact", 2, 0, 0), _staffno, _vehId, _regNo)
                        frmNew.ShowDialog()
                        ' A successful booking closes this form as well. A cancelled one leaves it
                        ' open for another try.
                        If frmNew.DialogResult = DialogResult.OK Then
                            e.Handled = True
                            Me.Close()
                        Else
                            e.Handled = True
                        End If
                        Exit Sub
                    End Using
                Else
                    clsDmsData.DmsMsgbox("Please select a stock No", MsgBoxStyle.OkOnly, "")
                    e.Handled = True
                    Exit Sub
                End If
            End If
        Catch
        End Try

    End Sub

    ''' <summary>
    ''' Controls what the background color is for each appointment type.
    ''' </summary>
    Private Sub CalTestDrive_AppointmentViewInfoCustomizing(ByVal sender As Object, ByVal e As AppointmentViewInfoCustomizingEventArgs) _
        Handles calTestDrive.AppointmentViewInfoCustomizing
        Try
            Select Case e.ViewInfo.Appointment.LabelKey
                Case "1" 'collection
                    e.ViewInfo.Appearance.BackColor = Color.LightBlue
                Case "2" 'test drive
                    e.ViewInfo.Appearance.BackColor = Color.LightSalmon
                Case "3" 'reminders
                    e.ViewInfo.Appearance.BackColor = Color.LightGoldenrodYellow
                Case "4" 'holidays
                    e.ViewInfo.Appearance.BackColor = Color.LightGray
                Case "5" 'workshop
                    e.ViewInfo.Appearance.BackColor = Color.LightGreen
            End Select
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmCustomerContact.calTestDrive_AppointmentViewInfoCustomizing - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Asks WIN.DEMO.VEHICLE.DIARY for the vehicle's diary from the current calendar start and the
    ''' staff number, then rebuilds the storage from the reply. Each attribute of demoCal becomes
    ''' one appointment: 1.1 is the start date, optional 1.2 the end date, 2 and 3 are the start and
    ''' end seconds since midnight, 4 the subject, 5 the label and 7 the location.
    ''' </summary>
    Private Sub PopulateTestDriveCal(ByVal vehicleId As String)
        Try
            dms.PleaseWait("Loading Calendar")
            _date = dms.Iconv(calTestDrive.Start.ToString("dd/MM/yyyy"), "D")
            dms.CreateRecordOnly("tmp")
            dms.CreateRecordOnly("demoCal")
            dms.data("tmp", 1, 0, 0) = vehicleId
            dms.data("tmp", 2, 0, 0) = _date
            dms.data("tmp", 3, 0, 0) = _staffno
            dms.record("demoCal") = dms.CallProg("WIN.DEMO.VEHICLE.DIARY", dms.record("tmp"))
            calTestDrive.GoToDate(calTestDrive.Start.Date)

            calTestDriveStorage.Appointments.Clear()
            ' Clearing resources also removes the Test Drive Calendar resource added in
            ' PopulateTestDrive.
            calTestDriveStorage.Resources.Clear()
            Dim Eventt As Appointment = Nothing
            Dim ddateE As String() = Nothing
            For index As Integer = 1 To dms.Dcount("demoCal", 0, 0)
                Dim lastDate As String = ""
                Dim dates As String() = Nothing
                Dim ddate As String = dms.DateOConv(dms.data("demoCal", index, 1, 1))
                If dms.data("demoCal", index, 1, 2) <> "" Then
                    lastDate = dms.DateOConv(dms.data("demoCal", index, 1, 2))
                    dates = lastDate.Split("/"c)
                End If
                Eventt = calTestDriveStorage.CreateAppointment(AppointmentType.Normal)
                Dim subject As String = "", tag As String = ""
                ' Seconds are split into hours and minutes. Example: 34200 gives 9 and 30, and
                ' 32400 gives 9 and "00". Minutes under ten are not zero padded, so 32700 gives
                ' "5".
                Dim hourStart As String = CStr(Int(dms.datanumeric("demoCal", index, 2, 0) / 3600))
                Dim minuteStart As String = CStr(Int((dms.datanumeric("demoCal", index, 2, 0) Mod 3600) / 60))
                If minuteStart = "0" Then
                    minuteStart = "00"
                End If
                Dim hourEnd As String = CStr(Int(dms.datanumeric("demoCal", index, 3, 0) / 3600))
                Dim minuteEnd As String = CStr(Int((dms.datanumeric("demoCal", index, 3, 0) Mod 3600) / 60))
                If minuteEnd = "0" Then
                    minuteEnd = "00"
                End If
                Dim description As String = hourStart & ":" & minuteStart & " - " & hourEnd & ":" & minuteEnd
                subject = dms.data("demoCal", index, 4, 0)
                tag = dms.data("demoCal", index, 5, 0)
                Eventt.Subject = subject
                Eventt.Description = ""
                ' Reminders (label 3) get no location.
                If tag <> "3" Then
                    Eventt.Location = dms.data("demoCal", index, 7, 0)
                End If
                Eventt.LabelKey = tag
                ' The converted date is read as day/month/two-digit year, with "20" prefixed to
                ' the year. Example: "14/03/25" gives 14 March 2025.
                ddateE = ddate.Split("/"c)

                ' Because the tests are joined with Or, the appointment is added when any one part
                ' is non-empty. A blank part then makes CInt throw, and the catch stops the rest
                ' of the loop.
                If ddateE(1) <> "" Or ddateE(2) <> "" Or ddateE(0) <> "" Or hourStart <> "" Or minuteStart <> "" Or hourEnd <> "" Or minuteEnd <> "" Then
                    Eventt.Start = New Date(CInt("20" & ddateE(2)), CInt(ddateE(1)), CInt(ddateE(0)), CInt(Int(hourStart)), CInt(minuteStart), CInt("0"))
                    ' An appointment without an end date (1.2) ends on its start day.
                    If lastDate <> "" Then
                        Eventt.End = New Date(CInt("20" & dates(2)), CInt(dates(1)), CInt(dates(0)), CInt(Int(hourEnd)), CInt(minuteEnd), CInt("0"))
                    Else
                        Eventt.End = New Date(CInt("20" & ddateE(2)), CInt(ddateE(1)), CInt(ddateE(0)), CInt(Int(hourEnd)), CInt(minuteEnd), CInt("0"))
                    End If
                    calTestDriveStorage.Appointments.Add(Eventt)
                End If

            Next
            dms.PleaseWaitClear()
        Catch ex As Exception
            dms.PleaseWaitClear()
            WriteDiagnostics("JalriTo.frmCustomerContact.PopulateTestDriveCal() - Error: " & ex.Message, Nothing)
        End Try

    End Sub
#End Region

#Region "Test drive RowSource"

    Private Sub rptTestDrive_Load(sender As Object, e As EventArgs) Handles rptTestDrive.Load
        PopulateTestDrive()
    End Sub

    ''' <summary>
    ''' Runs as an Async Sub from the grid's Load event, so nothing waits for it, and any error is
    ''' swallowed without logging.
    ''' </summary>
    Private Async Sub PopulateTestDrive()
        Try
            dms.CreateRecordOnly("tmp")
            dms.data("tmp", 1, 0, 0) = dmsuser.BranchNo
            Await rptTestDrive.PopulateCallAsync("WIN.SALES.DEMO.VEHICLES", dms.record("tmp"), False)
            rptTestDrive.AutoWidthColumn()
            Dim shiftStart As String = dmsuser.ShiftStartTime
            Dim shiftEnd As String = dmsuser.ShiftEndTime

            calTestDriveStorage.Resources.Add(calTestDrive.Storage.CreateResource("Test Drive Calendar"))
            ' The shift times are seconds since midnight. Integer assignment rounds half to even,
            ' so 34200 (9:30) gives hour 10 and minute -30. TimeSpan normalises that back to 9:30.
            Dim hrStart As Integer = CInt(shiftStart) / 60 / 60
            Dim minStart As Integer = (CInt(shiftStart) / 60) - (hrStart * 60)
            ' The end hour is truncated with Fix, so 63000 (17:30) gives 17 and minute 30.
            Dim hrEnd As String = Fix(CInt(shiftEnd) / 60 / 60)
            Dim minEnd As Integer = (CInt(shiftEnd) / 60) - (hrEnd * 60)
            calTestDrive.Views.DayView.WorkTime.Start = New TimeSpan(0, hrStart, minStart, 0)
            calTestDrive.Views.DayView.VisibleTime.Start = New TimeSpan(0, hrStart, minStart, 0)
            calTestDrive.Views.DayView.WorkTime.[End] = New TimeSpan(0, hrEnd, minEnd, 0)
            calTestDrive.Views.DayView.VisibleTime.[End] = New TimeSpan(0, hrEnd, minEnd, 0)
            calTestDrive.Views.FullWeekView.WorkTime.Start = New TimeSpan(0, hrStart, minStart, 0)
            calTestDrive.Views.FullWeekView.VisibleTime.Start = New TimeSpan(0, hrStart, minStart, 0)
            calTestDrive.Views.FullWeekView.WorkTime.[End] = New TimeSpan(0, hrEnd, minEnd, 0)
            calTestDrive.Views.FullWeekView.VisibleTime.[End] = New TimeSpan(0, hrEnd, minEnd, 0)
            calTestDrive.GoToDate(Today)
            ' The calendar is enabled only after the vehicles are loaded and the working hours are
            ' set.
            calTestDrive.Enabled = True
        Catch
        End Try
    End Sub

#End Region
End Class
