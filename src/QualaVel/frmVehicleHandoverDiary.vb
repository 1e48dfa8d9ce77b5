' Shows a read-only week diary of vehicle handovers for the user's branch, and can also act as a
' picker that returns a chosen date and time. On load the calendar is set to a seven-day timetable
' starting today, and PopulateData fills it once with one locked appointment per returned row. The
' week buttons and the date picker only move the seven visible dates; they do not reload bookings.
' Clicking a booking opens that vehicle by the stock number kept in its Tag. When the caller sets
' Schedule, clicking the same slot twice fills Date and Time and closes the form with OK.
Imports DorleVo
Imports Extensions

Public Class frmVehicleHandoverDiary

    Private _LicenseKey As String
    Public Property LicenseKey() As String
        Get
            Return _LicenseKey
        End Get
        Set(ByVal Value As String)
            _LicenseKey = Value
        End Set
    End Property

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Private Sub frmVehicleHandoverDiary_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try

            ' The date list and VisibleColumns are both seven, so every visible column is one
            ' consecutive day starting today.
            With Calendar1
                .Date = Now
                .CurrentView = MindFusion.Scheduling.WinForms.CalendarView.Timetable
                With .TimetableSettings
                    .Orientation = MindFusion.Scheduling.WinForms.Orientation.Vertical
                    .Dates.Clear()
                    .Dates.Add(Now)
                    .Dates.Add(Now.AddDays(1))
                    .Dates.Add(Now.AddDays(2))
                    .Dates.Add(Now.AddDays(3))
                    .Dates.Add(Now.AddDays(4))
                    .Dates.Add(Now.AddDays(5))
                    .Dates.Add(Now.AddDays(6))
                    .VisibleColumns = 7
                End With
                .TimetableSettings.StartTime = 540
                .TimetableSettings.EndTime = 1200
            End With

            ' Called only here, so bookings are loaded once for the life of the form.
            PopulateData()
        Catch ex As Exception
            WriteDiagnostics("QualaVel.frmVehicleHandoverDiary.frmVehicleHandoverDiary_Load - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub PopulateData()


        Try
            'get data set for diary
            With dms
                ' The branch number goes into a scratch record, and that record is the only
                ' argument passed to the server routine.
                .CreateRecordOnly("tmp")
                .data("tmp", 1, 0, 0) = TalvoTia.frmDmsBase.dmsuser.BranchNo
                .CreateRecordOnly("Data")
                .record("Data") = .CallProg("WIN.VEHICLES.DELIVERY.SCHEDULE", .record("tmp"))
            End With
            ' The routine's result in the "Data" record is turned into a DataSet, and only its
            ' first table is read.
            Dim ds As DataSet = dms.BuildDataSet("Data")

            Dim objAppointment As MindFusion.Scheduling.Item
            Dim dr As DataRow
            Dim skipped As Integer = 0
            ' An empty result adds no bookings. A result with no table throws; it is logged and reported.
            For Each dr In ds.Tables(0).Rows

                objAppointment = New MindFusion.Scheduling.Appointment
                ' Colour is passed to Color.FromArgb as a packed ARGB integer, so each row
                ' supplies its own booking colour.
                objAppointment.Style.Brush = New MindFusion.Drawing.SolidBrush(Color.FromArgb(dr("Colour")))
                objAppointment.Style.TextColor = Color.White
                ' The stock number kept here is what Calendar1_ItemClick reads back to open the
                ' vehicle.
                objAppointment.Tag = dr("Stock No")
                ' A row with a blank or unparseable date is skipped and counted.
                Try
                    objAppointment.StartTime = CType(dr("Delivery Date"), Date)
                Catch dateEx As Exception
                    skipped += 1
                    ' The appointment built so far is dropped without being added to the schedule.
                    Continue For
                End Try
                ' Time is a length in hours; for example, a start of 10:00 with Time 1.5 ends at
                ' 11:30.
                objAppointment.EndTime = objAppointment.StartTime.AddHours(dr("Time"))

                objAppointment.HeaderText = dr("Stock No") & " - " & dr("Customer")
                objAppointment.DescriptionText = dr("Make") & " " & dr("Model") & vbCrLf & _
                                                 dr("Salesman") & vbCrLf & _
                                                 dr("Px")

                ' Locked so users cannot move or resize bookings in the diary.
                objAppointment.Locked = True
                Calendar1.Schedule.Items.Add(objAppointment)
            Next
            If skipped > 0 Then
                WriteDiagnostics("QualaVel.frmVehicleHandoverDiary.PopulateData - Rows without a valid delivery date: " & skipped)
                clsDmsData.DmsMsgbox(skipped & " handover(s) could not be shown because the delivery date is missing or invalid.", MsgBoxStyle.OkOnly, "Warning")
            End If

        Catch ex As Exception
            WriteDiagnostics("QualaVel.frmVehicleHandoverDiary.PopulateData - Error: " & ex.Message)
            ' Appointments added before the failure stay on the calendar.
            clsDmsData.DmsMsgbox("The handover diary could not be fully loaded.", MsgBoxStyle.OkOnly, "Error")
        End Try
    End Sub

    Private Sub btnClose_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnClose.ItemClick
        Try
            ' Cancel tells a caller in picking mode that no slot was chosen, as opposed to the OK
            ' set by Calendar1_DateClick.
            Me.DialogResult = Windows.Forms.DialogResult.Cancel
            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("QualaVel.frmVehicleHandoverDiary.btnClose_ItemClick - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btnNextWeek_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNextWeek.ItemClick
        Try
            ' Moves the anchor forward one week and rebuilds the seven columns from it, as on
            ' load.
            Calendar1.Date = Calendar1.Date.AddDays(7)
            With Calendar1.TimetableSettings
                .Dates.Clear()
                .Dates.Add(Calendar1.Date)
                .Dates.Add(Calendar1.Date.AddDays(1))
                .Dates.Add(Calendar1.Date.AddDays(2))
                .Dates.Add(Calendar1.Date.AddDays(3))
                .Dates.Add(Calendar1.Date.AddDays(4))
                .Dates.Add(Calendar1.Date.AddDays(5))
                .Dates.Add(Calendar1.Date.AddDays(6))
            End With
        Catch ex As Exception
            WriteDiagnostics("QualaVel.frmVehicleHandoverDiary.btnNextWeek_ItemClick - Error: " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Set by the caller to turn slot clicks into a selection; Date and Time hold the picked slot
    ''' as short date and time strings.
    ''' </summary>
    Public Property Schedule() As Boolean
    Public Property [Date]() As String
    Public Property Time() As String
    Private Sub btnPreviousWeek_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPreviousWeek.ItemClick
        Try
            ' Same as the next-week button, but the anchor moves back seven days.
            Calendar1.Date = Calendar1.Date.AddDays(-7)
            With Calendar1.TimetableSettings
                .Dates.Clear()
                .Dates.Add(Calendar1.Date)
                .Dates.Add(Calendar1.Date.AddDays(1))
                .Dates.Add(Calendar1.Date.AddDays(2))
                .Dates.Add(Calendar1.Date.AddDays(3))
                .Dates.Add(Calendar1.Date.AddDays(4))
                .Dates.Add(Calendar1.Date.AddDays(5))
                .Dates.Add(Calendar1.Date.AddDays(6))
            End With
        Catch ex As Exception
            WriteDiagnostics("QualaVel.frmVehicleHandoverDiary.btnPreviousWeek_ItemClick - Error: " & ex.Message)
        End Try
    End Sub
    Private Sub Calendar1_ItemClick(ByVal sender As Object, ByVal e As MindFusion.Scheduling.WinForms.ItemMouseEventArgs) Handles Calendar1.ItemClick
        Try
            ' Every item added by PopulateData is an Appointment, so this cast and the Tag stock
            ' number hold for any clicked booking.
            Dim sStockNumber As String = CStr(CType(e.Item, MindFusion.Scheduling.Appointment).Tag)
            Dim frm As QualaVel.Vehicle = New QualaVel.Vehicle
            frm.showVehicle(sStockNumber)
        Catch ex As Exception
            WriteDiagnostics("QualaVel.frmVehicleHandoverDiary.Calendar1_ItemClick - Error: " & ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' _clickdate holds the last slot clicked. _clickCount is set to 1 on the first click and is
    ''' never reset, so from then on a slot is picked whenever it matches the previous click.
    ''' </summary>
    Private _clickCount As Integer
    Private _clickdate As Date
    Private Sub Calendar1_DateClick(ByVal sender As Object, ByVal e As MindFusion.Scheduling.WinForms.ResourceDateEventArgs) Handles Calendar1.DateClick
        Try
            If Schedule Then
                ' A click on a different slot only records it, so the same slot must be clicked
                ' twice in a row to choose it.
                If _clickdate = e.Date And _clickCount >= 1 Then
                    [Date] = e.Date.ToShortDateString
                    Time = e.Date.ToShortTimeString
                    Me.DialogResult = Windows.Forms.DialogResult.OK
                    Me.Close()
                Else
                    _clickdate = e.Date
                    _clickCount = 1
                End If
            End If
        Catch ex As Exception
            WriteDiagnostics("QualaVel.frmVehicleHandoverDiary.Calendar1_DateClick - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub Calendar1_Draw(ByVal sender As Object, ByVal e As MindFusion.Scheduling.WinForms.CustomDrawArgs) Handles Calendar1.Draw
        Try
            ' Only timetable cells are drawn here; other elements keep the calendar's default
            ' drawing.
            If e.Element = MindFusion.Scheduling.WinForms.CustomDrawElements.Timetable Then
                'draw a line at the top of an hour
                If (e.StartTime.TotalMinutes Mod 60) = 0 Then
                    e.Graphics.DrawLine(Pens.Black, e.Bounds.Left, 0, e.Bounds.Left, e.Bounds.Bottom)
                End If
                ' Shading alternates by whole hour: a cell at 10:30 has TotalHours 10.5, Int gives
                ' 10, which is even, so it is light grey, while 11:00 gives 11 and is white.
                If Int(e.StartTime.TotalHours) Mod 2 = 0 Then
                    e.Graphics.FillRectangle(Brushes.LightGray, e.Bounds)
                Else
                    e.Graphics.FillRectangle(Brushes.White, e.Bounds)
                End If
                'draw a line for all cells (after the fill, which would cover it)
                e.Graphics.DrawLine(Pens.Black, e.Bounds.Left, e.Bounds.Top, e.Bounds.Right, e.Bounds.Top)
                'if minutes is zero then draw a double line
                If (e.StartTime.TotalMinutes Mod 60) = 0 Then
                    ' The left edge is drawn again on hour cells, since the fill above paints over
                    ' the first one.
                    e.Graphics.DrawLine(Pens.Black, e.Bounds.Left, 0, e.Bounds.Left, e.Bounds.Bottom)
                End If
            End If
        Catch ex As Exception
            WriteDiagnostics("QualaVel.frmVehicleHandoverDiary.Calendar1_Draw - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btnPrint_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPrint.ItemClick
        Try
            ' Landscape is set on each print so the week's seven columns are printed across the
            ' page.
            Calendar1.PrintOptions.Landscape = True
            Calendar1.Print()
        Catch ex As Exception
            WriteDiagnostics("QualaVel.frmVehicleHandoverDiary.btnPrint_ItemClick - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btnSelectDate_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSelectDate.ItemClick
        Try
            Dim x As New frmSelectDate
            If x.ShowDialog = Windows.Forms.DialogResult.OK Then
                ' The dialog's day count is added to a fixed base date; for example, a count of 10
                ' gives 10 January 1968. The seven columns are then rebuilt from that day.
                Calendar1.Date = New Date(CInt("1967"), CInt("12"), CInt("31")).AddDays(CInt(x.Date))
                With Calendar1.TimetableSettings
                    .Dates.Clear()
                    .Dates.Add(Calendar1.Date)
                    .Dates.Add(Calendar1.Date.AddDays(1))
                    .Dates.Add(Calendar1.Date.AddDays(2))
                    .Dates.Add(Calendar1.Date.AddDays(3))
                    .Dates.Add(Calendar1.Date.AddDays(4))
                    .Dates.Add(Calendar1.Date.AddDays(5))
                    .Dates.Add(Calendar1.Date.AddDays(6))
                End With

            End If
            ' The picker is disposed whether or not a date was chosen.
            x.Dispose()
        Catch ex As Exception
            WriteDiagnostics("QualaVel.frmVehicleHandoverDiary.btnSelectDate_ItemClick - Error: " & ex.Message)
        End Try
    End Sub
End Class
