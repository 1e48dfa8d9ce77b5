''' <summary>
''' Shows a branch's loan cars as scheduler columns with their existing bookings, lets the user pick
''' a car and adjust the requested pickup and return window, and hands the choice back to the
''' caller. The constructor seeds the shared dms "DateTime" record, which Load, the date and time
''' edit handlers, the conflict check and Confirm all read. Load builds the car resources, then
''' LoadAllBookings fills in the appointments. A single "&gt; Requested slot" appointment marks the
''' requested window on the selected car, and it is removed and re-added whenever the car or the
''' window changes. Confirm or the temporary-car dialog fills SelectedVehicle and closes the form
''' with OK.
''' </summary>
Public Class frmLoanCarCalendar
    ''' <summary>
    ''' Confirm fills this with eight elements: car id, registration, make, from date, from time and
    ''' three empty strings. The temporary-car dialog may instead fill it with whatever that dialog
    ''' returns.
    ''' </summary>
    Public SelectedVehicle() As String = {}
    ''' <summary>
    ''' Confirm fills this with the four raw DateTime record values in field order: from date, from
    ''' time, to date, to time.
    ''' </summary>
    Public SelectedDateTime() As String = {}
    ''' <summary>
    ''' When non-empty, this replaces the from time in the fifth slot of SelectedVehicle on Confirm.
    ''' </summary>
    Public ApptTime As String = String.Empty
    ''' <summary>
    ''' Holds the id of the chosen car resource. While it is empty, Confirm is blocked and no
    ''' requested-slot marker is drawn.
    ''' </summary>
    Public selectedLoanCarId As String = String.Empty

    Public Sub New(ByVal dateFrom As String, ByVal dateTo As String, ByVal timeFrom As String, ByVal timeTo As String)
        InitializeComponent()

        ' The field order differs from the parameter order: from date and from time go in fields 1
        ' and 2, return date and return time in fields 3 and 4.
        dms.data("DateTime", 1, 0, 0) = dateFrom
        dms.data("DateTime", 2, 0, 0) = timeFrom
        dms.data("DateTime", 3, 0, 0) = dateTo
        dms.data("DateTime", 4, 0, 0) = timeTo
    End Sub

    Private Sub frmLoanCarCalendar_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' Pushes the constructor's values into the bound date and time controls before the
            ' scheduler reads them.
            dms.RefreshControls()

            Dim parsedFromDate As DateTime
            ' An empty or unparseable from date falls back to today.
            If DateTime.TryParse(dms.dataDate("DateTime", 1, 0, 0), parsedFromDate) Then
                Me.SchedulerControl1.Start = parsedFromDate
            Else
                Me.SchedulerControl1.Start = DateTime.Today
            End If

            ' All appointment editing is switched off, so the only appointment changes are the
            ' ones made by this code.
            Me.SchedulerControl1.OptionsCustomization.AllowAppointmentCreate = DevExpress.XtraScheduler.UsedAppointmentType.None
            Me.SchedulerControl1.OptionsCustomization.AllowAppointmentDelete = DevExpress.XtraScheduler.UsedAppointmentType.None
            Me.SchedulerControl1.OptionsCustomization.AllowAppointmentDrag = DevExpress.XtraScheduler.UsedAppointmentType.None
            Me.SchedulerControl1.OptionsCustomization.AllowAppointmentEdit = DevExpress.XtraScheduler.UsedAppointmentType.None
            Me.SchedulerControl1.OptionsCustomization.AllowAppointmentResize = DevExpress.XtraScheduler.UsedAppointmentType.None
            Me.SchedulerControl1.Views.FullWeekView.ShowAllDayArea = False
            Me.SchedulerControl1.Views.FullWeekView.GroupType = DevExpress.XtraScheduler.SchedulerGroupType.Resource
            ' Cars are grouped side by side, seven per page, and the view opens scrolled to 06:00.
            Me.SchedulerControl1.Views.FullWeekView.ResourcesPerPage = 7
            Me.SchedulerControl1.Views.FullWeekView.TopRowTime = TimeSpan.FromHours(6)
            Me.SchedulerControl1.Views.FullWeekView.AppointmentDisplayOptions.StatusDisplayType = DevExpress.XtraScheduler.AppointmentStatusDisplayType.Never
            Me.SchedulerControl1.Views.FullWeekView.NavigationButtonVisibility = DevExpress.XtraScheduler.NavigationButtonVisibility.Never

            ' Field 1 carries the branch number in. The returned record holds car descriptions in
            ' field 1 and ids in field 2, one row per car.
            dms.CreateRecordOnly("LoanCars")
            dms.data("LoanCars", 1, 0, 0) = TalvoTia.frmDmsBase.dmsuser.BranchNo
            dms.record("LoanCars") = dms.CallProg("WIN.LOANCAR.LIST", dms.record("LoanCars"))

            ' Rows are counted by the id field, and rows with an empty id get no column.
            For i As Integer = 1 To dms.Dcount("LoanCars", 2, 0)
                Dim resourceId As String = dms.data("LoanCars", 2, i, 0)
                Dim resourceName As String = dms.data("LoanCars", 1, i, 0)
                If Not String.IsNullOrEmpty(resourceId) Then
                    Dim res As DevExpress.XtraScheduler.Resource = Me.SchedulerDataStorage1.CreateResource(resourceId)
                    res.Caption = resourceName
                    Me.SchedulerDataStorage1.Resources.Items.Add(res)
                End If
            Next

            LoadAllBookings()
        Catch ex As Exception
            ' Errors are only logged, and the form still opens with whatever was built before the
            ' failure.
            WriteDiagnostics("frmLoanCarCalendar_Load - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub LoadAllBookings()
        Try
            ' Clearing also removes any requested-slot marker, so the re-add below leaves at most
            ' one.
            Me.SchedulerDataStorage1.Appointments.Clear()

            dms.CreateRecordOnly("AllBookings")
            dms.data("AllBookings", 1, 0, 0) = TalvoTia.frmDmsBase.dmsuser.BranchNo
            dms.record("AllBookings") = dms.CallProg("WIN.LOANCAR.GET.ALL.BOOKINGS", dms.record("AllBookings"))

            ' Each row holds car id, from date, from time, to date, to time, job number, customer
            ' name and a checked-out flag, where "1" means the car is out.
            For i As Integer = 1 To dms.Dcount("AllBookings", 1, 0)
                Dim carId As String = dms.data("AllBookings", 1, i, 0)
                Dim fromDate As String = dms.dataDate("AllBookings", 2, i, 0)
                Dim fromTime As String = dms.dataTime("AllBookings", 3, i, 0)
                Dim toDate As String = dms.dataDate("AllBookings", 4, i, 0)
                Dim toTime As String = dms.dataTime("AllBookings", 5, i, 0)
                Dim jobNumber As String = dms.data("AllBookings", 6, i, 0)
                Dim customerName As String = dms.data("AllBookings", 7, i, 0)
                Dim isCheckedOut As Boolean = (dms.data("AllBookings", 8, i, 0) = "1")

                ' Rows with no from date are ignored.
                If Not String.IsNullOrEmpty(fromDate) Then
                    Dim start As DateTime = ToDateTime(fromDate, fromTime)
                    Dim [end] As DateTime = ToDateTime(toDate, toTime)

                    ' A row is dropped when its start is missing or unparseable, or when its end
                    ' is not after its start. A missing return date gives MinValue, so it always
                    ' fails this check.
                    If start <> DateTime.MinValue AndAlso [end] > start Then
                        Dim appt As DevExpress.XtraScheduler.Appointment = Me.SchedulerDataStorage1.CreateAppointment(DevExpress.XtraScheduler.AppointmentType.Normal)
                        appt.Start = start
                        appt.End = [end]
                        appt.ResourceId = carId
                        ' Job "N/A" marks a block with no job and takes precedence over the
                        ' checked-out flag. The label keys choose the colour: 5 for unavailable, 1
                        ' for out, 10 for reserved.
                        If jobNumber = "N/A" Then
                            appt.Subject = "Unavailable" & If(String.IsNullOrEmpty(customerName), "", " - " & customerName)
                            appt.LabelKey = 5
                        ElseIf isCheckedOut Then
                            appt.Subject = "Out - Job " & jobNumber & If(String.IsNullOrEmpty(customerName), "", " | " & customerName)
                            appt.LabelKey = 1 'important
                        Else
                            appt.Subject = "Reserved - Job " & jobNumber & If(String.IsNullOrEmpty(customerName), "", " | " & customerName)
                            appt.LabelKey = 10
                        End If
                        Me.SchedulerDataStorage1.Appointments.Add(appt)
                    End If
                End If
            Next

            ' Redraws the requested window when a car is already selected.
            If Not String.IsNullOrEmpty(selectedLoanCarId) Then
                AddRequestedWindow()
            End If

        Catch ex As Exception
            WriteDiagnostics("frmLoanCarCalendar.LoadAllBookings - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Draws the requested window from the DateTime record as a marker appointment on the selected
    ''' car. Callers remove any previous marker first, and any exception here is swallowed silently.
    ''' </summary>
    Private Sub AddRequestedWindow()
        Try
            If String.IsNullOrEmpty(selectedLoanCarId) Then Exit Sub

            Dim requestStart As DateTime = ToDateTime(dms.dataDate("DateTime", 1, 0, 0), dms.dataTime("DateTime", 2, 0, 0))
            Dim requestEnd As DateTime = ToDateTime(dms.dataDate("DateTime", 3, 0, 0), dms.dataTime("DateTime", 4, 0, 0))
            ' Nothing is drawn for an invalid or empty window, for example same dates with equal
            ' pickup and return times.
            If requestStart = DateTime.MinValue OrElse requestEnd <= requestStart Then Exit Sub

            Dim appt As DevExpress.XtraScheduler.Appointment = Me.SchedulerDataStorage1.CreateAppointment(DevExpress.XtraScheduler.AppointmentType.Normal)
            appt.Start = requestStart
            appt.End = requestEnd
            ' RemoveRequestedWindow and IsRequestedWindowFree find the marker by this exact
            ' subject, so all three must stay in step.
            appt.Subject = "> Requested slot"
            appt.LabelKey = 3
            appt.ResourceId = selectedLoanCarId

            Me.SchedulerDataStorage1.Appointments.Add(appt)

        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Blanks the text shown inside each cell, so the subject appears only as the tooltip set by
    ''' the handler below.
    ''' </summary>
    Private Sub SchedulerControl1_InitAppointmentDisplayText(sender As Object, e As DevExpress.XtraScheduler.AppointmentDisplayTextEventArgs) Handles SchedulerControl1.InitAppointmentDisplayText
        e.Text = ""
    End Sub

    Private Sub SchedulerControl1_AppointmentViewInfoCustomizing(sender As Object, e As DevExpress.XtraScheduler.AppointmentViewInfoCustomizingEventArgs) Handles SchedulerControl1.AppointmentViewInfoCustomizing
        DirectCast(e.ViewInfo, DevExpress.XtraScheduler.Drawing.SelectableIntervalViewInfo).ToolTipText = e.ViewInfo.Appointment.Subject
    End Sub

    ''' <summary>
    ''' Removes only the first marker found. This is enough because every add is preceded by a
    ''' removal or a full clear.
    ''' </summary>
    Private Sub RemoveRequestedWindow()
        Dim existing As DevExpress.XtraScheduler.Appointment = Nothing

        For Each a As DevExpress.XtraScheduler.Appointment In Me.SchedulerDataStorage1.Appointments.Items
            If a.Subject = "> Requested slot" Then
                existing = a
                Exit For
            End If
        Next

        If existing IsNot Nothing Then
            Me.SchedulerDataStorage1.Appointments.Remove(existing)
        End If
    End Sub
    ''' <summary>
    ''' Returns DateTime.MinValue for an empty date or for text TryParse rejects, and callers treat
    ''' MinValue as no value. A blank or whitespace time defaults to 08:00, so a date with time "  "
    ''' parses as that date at 08:00. Parsing follows the current culture.
    ''' </summary>
    Private Function ToDateTime(ByVal dateStr As String, ByVal timeStr As String) As DateTime
        If String.IsNullOrEmpty(dateStr) Then Return DateTime.MinValue
        Dim combined As String = dateStr.Trim() & " " & If(String.IsNullOrEmpty(timeStr?.Trim()), "08:00", timeStr.Trim())
        Dim result As DateTime
        Return If(DateTime.TryParse(combined, result), result, DateTime.MinValue)
    End Function

    ''' <summary>
    ''' A return date earlier than the new pickup date is raised to equal it. The calendar then
    ''' jumps to the pickup date and the marker is redrawn.
    ''' </summary>
    Private Sub txtBookDate_DmsUpdated() Handles txtBookDate.DmsUpdated
        If dms.datanumeric("DateTime", 3, 0, 0) < dms.datanumeric("DateTime", 1, 0, 0) Then
            dms.data("DateTime", 3, 0, 0) = dms.data("DateTime", 1, 0, 0)
            dms.RefreshControls()
        End If
        Dim parsedFromDate As DateTime
        If DateTime.TryParse(dms.dataDate("DateTime", 1, 0, 0), parsedFromDate) Then
            Me.SchedulerControl1.Start = parsedFromDate
        End If
        RemoveRequestedWindow()
        AddRequestedWindow()
    End Sub

    ''' <summary>
    ''' Applies the same clamp as the pickup date handler, so a return date set before pickup snaps
    ''' back to the pickup date.
    ''' </summary>
    Private Sub txtReturnDate_DmsUpdated() Handles txtReturnDate.DmsUpdated
        If dms.datanumeric("DateTime", 3, 0, 0) < dms.datanumeric("DateTime", 1, 0, 0) Then
            dms.data("DateTime", 3, 0, 0) = dms.data("DateTime", 1, 0, 0)
            dms.RefreshControls()
        End If
        RemoveRequestedWindow()
        AddRequestedWindow()
    End Sub

    ''' <summary>
    ''' Times are compared only when both dates are the same. In that case a return time earlier
    ''' than the pickup time is raised to equal it, which gives a zero-length window that
    ''' AddRequestedWindow skips.
    ''' </summary>
    Private Sub txtBookTime_DmsUpdated() Handles txtBookTime.DmsUpdated
        If dms.datanumeric("DateTime", 3, 0, 0) = dms.datanumeric("DateTime", 1, 0, 0) Then
            If dms.datanumeric("DateTime", 4, 0, 0) < dms.datanumeric("DateTime", 2, 0, 0) Then
                dms.data("DateTime", 4, 0, 0) = dms.data("DateTime", 2, 0, 0)
                dms.RefreshControls()
            End If
        End If
        RemoveRequestedWindow()
        AddRequestedWindow()
    End Sub

    ''' <summary>
    ''' Mirrors the pickup time handler for return time edits.
    ''' </summary>
    Private Sub txtReturnTime_DmsUpdated() Handles txtReturnTime.DmsUpdated
        If dms.datanumeric("DateTime", 3, 0, 0) = dms.datanumeric("DateTime", 1, 0, 0) Then
            If dms.datanumeric("DateTime", 4, 0, 0) < dms.datanumeric("DateTime", 2, 0, 0) Then
                dms.data("DateTime", 4, 0, 0) = dms.data("DateTime", 2, 0, 0)
                dms.RefreshControls()
            End If
        End If
        RemoveRequestedWindow()
        AddRequestedWindow()
    End Sub
    Private Sub SchedulerControl1_SelectionChanged(sender As Object, e As EventArgs) Handles SchedulerControl1.SelectionChanged
        Try
            Dim resource As DevExpress.XtraScheduler.Resource = Me.SchedulerControl1.SelectedResource
            ' Reselecting the car that is already chosen exits here, so the marker is not redrawn.
            If resource Is Nothing OrElse resource.Id Is Nothing Then Exit Sub

            Dim resourceId As String = resource.Id.ToString()
            If resourceId = selectedLoanCarId Then Exit Sub
            selectedLoanCarId = resourceId
            RemoveRequestedWindow()
            AddRequestedWindow()
            ' Finds the car's row by id and copies its description into the Selected record for
            ' the bound display.
            Dim pos As Integer = dms.locate("LoanCars", selectedLoanCarId, 2, 0)
            dms.data("Selected", 1, 0, 0) = dms.data("LoanCars", 1, pos, 0)
            dms.RefreshControls()
        Catch ex As Exception
            WriteDiagnostics("frmLoanCarCalendar.SchedulerControl1_SelectionChanged - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnConfirm_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnConfirm.Click
        Try
            If String.IsNullOrEmpty(selectedLoanCarId) Then
                DorleVo.clsDmsData.DmsMsgbox("Please select a loan car first.", vbExclamation, "No Car Selected")
                Exit Sub
            End If
            If Not IsRequestedWindowFree() Then
                DorleVo.clsDmsData.DmsMsgbox("This loan car is already booked during the requested period.", vbExclamation, "Booking Conflict")
                Exit Sub
            End If
            Dim carInfo As String = ""
            For i As Integer = 1 To dms.Dcount("LoanCars", 2, 0)
                If dms.data("LoanCars", 2, i, 0) = selectedLoanCarId Then
                    carInfo = dms.data("LoanCars", 1, i, 0)
                    Exit For
                End If
            Next
            ' The description is split on " - ". For "A - B - C" the registration is "B" and the
            ' make is "C", and any missing part becomes empty.
            Dim parts() As String = carInfo.Split(New String() {" - "}, StringSplitOptions.None)
            Dim regNumber As String = If(parts.Length > 1, parts(1).Trim(), "")
            Dim makeDesc As String = If(parts.Length > 2, parts(2).Trim(), "")

            ' The three trailing empty strings keep the array at eight elements.
            SelectedVehicle = {selectedLoanCarId, regNumber, makeDesc, dms.dataDate("DateTime", 1, 0, 0), If(String.IsNullOrEmpty(ApptTime), dms.dataTime("DateTime", 2, 0, 0), ApptTime), "", "", ""}
            SelectedDateTime = {dms.data("DateTime", 1, 0, 0), dms.data("DateTime", 2, 0, 0), dms.data("DateTime", 3, 0, 0), dms.data("DateTime", 4, 0, 0)}

            Me.DialogResult = DialogResult.OK
            Me.Close()

        Catch ex As Exception
            WriteDiagnostics("frmLoanCarCalendar.btnConfirm_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub
    ''' <summary>
    ''' Checks overlap with half-open intervals. A booking from 10:00 to 12:00 and a request from
    ''' 12:00 to 14:00 give 12:00 &lt; 12:00 as false, so back-to-back bookings do not conflict.
    ''' </summary>
    Private Function IsRequestedWindowFree() As Boolean
        Dim requestStart As DateTime = ToDateTime(dms.dataDate("DateTime", 1, 0, 0), dms.dataTime("DateTime", 2, 0, 0))
        Dim requestEnd As DateTime = ToDateTime(dms.dataDate("DateTime", 3, 0, 0), dms.dataTime("DateTime", 4, 0, 0))

        For Each a As DevExpress.XtraScheduler.Appointment In Me.SchedulerDataStorage1.Appointments.Items
            ' The marker is skipped so the request never conflicts with itself.
            If a.Subject = "> Requested slot" Then Continue For
            ' ResourceId is compared as a string with the stored id.
            Dim aResId As String = If(a.ResourceId IsNot Nothing, a.ResourceId.ToString(), "")
            If aResId = selectedLoanCarId AndAlso requestStart < a.End AndAlso requestEnd > a.Start Then
                Return False
            End If
        Next
        Return True
    End Function

    ''' <summary>
    ''' Offers a temporary car instead, passing the same four DateTime values. The form closes with
    ''' OK only if that dialog returned a non-empty selection.
    ''' </summary>
    Private Sub btnTemp_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnTemp.Click
        Try
            Using carsAlloc As New frmTempCarsAlloc(dms.data("DateTime", 1, 0, 0), dms.data("DateTime", 2, 0, 0), dms.data("DateTime", 3, 0, 0), dms.data("DateTime", 4, 0, 0))
                carsAlloc.ShowDialog()

                ' SelectedVehicle is overwritten even when nothing was chosen in that dialog.
                SelectedVehicle = carsAlloc.VehicleSelected
            End Using

            If SelectedVehicle IsNot Nothing AndAlso SelectedVehicle.Length > 0 Then
                Me.DialogResult = DialogResult.OK
                Me.Close()
            End If

        Catch ex As Exception
            WriteDiagnostics("frmLoanCarCalendar.btnTemp_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        ' SelectedVehicle and SelectedDateTime are left as they were.
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub
End Class
