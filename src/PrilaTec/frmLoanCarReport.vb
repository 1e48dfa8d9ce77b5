' Shows the branch's loan-car bookings in a read-only week scheduler, with one resource per car.
' On load it sets up the scheduler, asks the server program for the car list and adds a resource
' for each car code. It then stores the chosen date in the "tmp" record and turns every booking
' into an appointment on that car's resource. Each booking gets its label from whether it is
' unavailable, out or reserved. Its text is hidden on the bar and shown only as a tooltip. Editing
' the date field moves the scheduler's start but does not fetch the bookings again.
Imports DorleVo
Imports TalvoTia
Imports DevExpress.XtraScheduler

Public Class frmLoanCarReport

    Private Sub frmLoanCarReport_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Try
            ' Every change action is set to None so users can view bookings but cannot alter them;
            ' the flyout is left on so details can still be seen.
            SchedulerControl1.OptionsCustomization.AllowAppointmentCreate = UsedAppointmentType.None
            SchedulerControl1.OptionsCustomization.AllowAppointmentDelete = UsedAppointmentType.None
            SchedulerControl1.OptionsCustomization.AllowAppointmentDrag = UsedAppointmentType.None
            SchedulerControl1.OptionsCustomization.AllowAppointmentEdit = UsedAppointmentType.None
            SchedulerControl1.OptionsCustomization.AllowAppointmentResize = UsedAppointmentType.None
            SchedulerControl1.OptionsCustomization.AllowDisplayAppointmentFlyout = True

            SchedulerControl1.Views.FullWeekView.ShowAllDayArea = False
            SchedulerControl1.Views.FullWeekView.GroupType = SchedulerGroupType.Resource
            SchedulerControl1.Views.FullWeekView.ResourcesPerPage = 7
            ' The view opens scrolled so that its top row is 06:00.
            SchedulerControl1.Views.FullWeekView.TopRowTime = TimeSpan.FromHours(6)
            SchedulerControl1.Views.FullWeekView.AppointmentDisplayOptions.StatusDisplayType = AppointmentStatusDisplayType.Never
            SchedulerControl1.Views.FullWeekView.NavigationButtonVisibility = NavigationButtonVisibility.Always

            dms.CreateRecordOnly("tmp")
            dms.CreateRecordOnly("LoanCars")
            ' Field 1 carries the branch number to the program, and the program's reply replaces
            ' the whole record.
            dms.set_data("LoanCars", 1, 0, 0, dmsuser.BranchNo)
            dms.set_record("LoanCars", dms.CallProg("WIN.LOANCAR.LIST", dms.get_record("LoanCars")))

            ' The loop runs up to the number of car codes in field 2, and the name is read from
            ' field 1 at the same index.
            For i1 As Integer = 1 To dms.get_Dcount("LoanCars", 2, 0)
                Dim loanCarCodeValue As String = dms.get_data("LoanCars", 2, i1, 0)
                Dim loanCarName As String = dms.get_data("LoanCars", 1, i1, 0)

                ' Rows with a blank code get no resource, so bookings for such a car have no
                ' column to appear in.
                If String.IsNullOrEmpty(loanCarCodeValue) = False Then
                    Dim newResource As DevExpress.XtraScheduler.Resource = SchedulerDataStorage1.CreateResource(loanCarCodeValue)
                    newResource.Caption = loanCarName
                    SchedulerDataStorage1.Resources.Items.Add(newResource)
                End If
            Next i1


            ' The date is stored before LoadAllBookings because that method reads it back to set
            ' the scheduler start.
            dms.set_data("tmp", 1, 0, 0, DorleVo.clsDmsData.Date)
            dms.RefreshControls()
            LoadAllBookings()

        Catch ex As Exception
            WriteDiagnostics("frmLoanCarReport_Load - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub LoadAllBookings()
        Try
            Dim selectedDate As Date
            ' If the stored date does not parse, the start is left as it was.
            If Date.TryParse(dms.get_dataDate("tmp", 1, 0, 0), selectedDate) Then
                SchedulerControl1.Start = selectedDate
            End If

            ' Clearing first stops a repeated load from showing the same booking twice.
            SchedulerDataStorage1.Appointments.Clear()

            dms.CreateRecordOnly("AllBookings")
            dms.set_data("AllBookings", 1, 0, 0, dmsuser.BranchNo)
            dms.set_record("AllBookings", dms.CallProg("WIN.LOANCAR.GET.ALL.BOOKINGS", dms.get_record("AllBookings")))

            For i1 As Integer = 1 To dms.get_Dcount("AllBookings", 1, 0)
                Dim loanCarCodeValue As String = dms.get_data("AllBookings", 1, i1, 0)
                Dim startDateValue As String = dms.get_dataDate("AllBookings", 2, i1, 0)
                Dim startTimeValue As String = dms.get_dataTime("AllBookings", 3, i1, 0)
                Dim endDateValue As String = dms.get_dataDate("AllBookings", 4, i1, 0)
                Dim endTimeValue As String = dms.get_dataTime("AllBookings", 5, i1, 0)
                Dim bookingNoValue As String = dms.get_data("AllBookings", 6, i1, 0)
                Dim vehicleRegValue As String = dms.get_data("AllBookings", 7, i1, 0)
                ' Only the exact text "1" counts as out; any other value means reserved.
                Dim isOutValue As Boolean = (dms.get_data("AllBookings", 8, i1, 0) = "1")


                If String.IsNullOrEmpty(startDateValue) = False Then

                    Dim startDateTime As Date = ToDateTime(startDateValue, startTimeValue)
                    Dim endDateTime As Date = ToDateTime(endDateValue, endTimeValue)
                    ' A Date of Nothing is MinValue, so a start that fails to parse drops the
                    ' booking. So do an unparsable end and any booking of zero length, since the
                    ' end must come strictly after the start.
                    If startDateTime <> Nothing AndAlso endDateTime > startDateTime Then

                        Dim newAppointment As Appointment = SchedulerDataStorage1.CreateAppointment(AppointmentType.Normal)
                        newAppointment.Start = startDateTime
                        newAppointment.End = endDateTime
                        newAppointment.ResourceId = loanCarCodeValue

                        ' The booking number "N/A" marks a blocked period and wins over the out
                        ' flag.
                        If bookingNoValue = "N/A" Then

                            newAppointment.Subject = "Unavailable" & If(String.IsNullOrEmpty(vehicleRegValue), "", " - " & vehicleRegValue)
                            ' Label keys 5, 1 and 10 pick entries from the storage's label
                            ' collection to tell the three states apart.
                            newAppointment.LabelKey = 5

                        ElseIf isOutValue Then

                            newAppointment.Subject = "Out - Job " & bookingNoValue & If(String.IsNullOrEmpty(vehicleRegValue), "", " | " & vehicleRegValue)
                            newAppointment.LabelKey = 1

                        Else

                            newAppointment.Subject = "Reserved - Job " & bookingNoValue & If(String.IsNullOrEmpty(vehicleRegValue), "", " | " & vehicleRegValue)
                            newAppointment.LabelKey = 10

                        End If

                        SchedulerDataStorage1.Appointments.Add(newAppointment)

                    End If

                End If
            Next i1
        Catch ex As Exception
            WriteDiagnostics("frmLoanCarReport.LoadAllBookings - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub SchedulerControl1_InitAppointmentDisplayText(sender As System.Object, e As AppointmentDisplayTextEventArgs) Handles SchedulerControl1.InitAppointmentDisplayText
        ' The bar shows no text, so the subject is seen only through the tooltip set below.
        e.Text = ""
    End Sub

    Private Sub SchedulerControl1_AppointmentViewInfoCustomizing(sender As System.Object, e As AppointmentViewInfoCustomizingEventArgs) Handles SchedulerControl1.AppointmentViewInfoCustomizing
        CType(e.ViewInfo, DevExpress.XtraScheduler.Drawing.SelectableIntervalViewInfo).ToolTipText = e.ViewInfo.Appointment.Subject
    End Sub

    ''' <summary>
    ''' Joins the date and time text and parses them with the current culture. A missing time
    ''' becomes 08:00, so a date with an empty time parses as that day at 08:00. A blank date or a
    ''' failed parse returns Nothing.
    ''' </summary>
    Private Function ToDateTime(dateStr As String, timeStr As String) As Date
        If String.IsNullOrEmpty(dateStr) Then Return Nothing
        Dim parsed As Date
        ' The null-conditional Trim means a time of Nothing takes the 08:00 default instead of
        ' throwing.
        Dim combined As String = dateStr.Trim() & " " & If(String.IsNullOrEmpty(timeStr?.Trim()), "08:00", timeStr.Trim())
        If Date.TryParse(combined, parsed) Then Return parsed
        Return Nothing
    End Function

    ''' <summary>
    ''' Only the scheduler start moves here; the appointments already loaded stay as they are.
    ''' </summary>
    Private Sub txtDate_DmsUpdated() Handles txtDate.DmsUpdated
        Dim selectedDate As Date
        If Date.TryParse(dms.get_dataDate("tmp", 1, 0, 0), selectedDate) Then
            SchedulerControl1.Start = selectedDate
        End If
    End Sub

End Class
