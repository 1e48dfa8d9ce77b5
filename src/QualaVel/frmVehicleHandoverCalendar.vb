''' <summary>
''' Shows a branch's vehicle handovers in a DevExpress scheduler. In scheduling mode it also lets
''' the user pick a future slot, which is handed back through ScheduledDate and ScheduledTime. When
''' the form is first shown, PopulateDiaryData fetches the rows from a back-end program keyed by the
''' user's branch number and turns each row into an appointment, and the view then moves to today.
''' Each appointment keeps its stock number in StatusKey, which the edit handler uses to open the
''' vehicle and then reload the diary. The ribbon buttons and the custom right-click popup run the
''' same view, navigation and print actions, but each popup item hides the menu first.
''' </summary>
Public Class frmVehicleHandoverCalendar
    Inherits TalvoTia.frmDmsBase

#Region "Properties"
    ''' <summary>
    ''' Set only by the constructor. When False, double-clicking the scheduler does nothing, so the
    ''' form can only be viewed.
    ''' </summary>
    Private _isToScheduler As Boolean
    ''' <summary>
    ''' Written only by the double-click handler in scheduling mode. It stays Nothing if the form is
    ''' closed any other way, so callers should check for OK first.
    ''' </summary>
    Private _ScheduledDate As String
    Private _ScheduledTime As String
    ''' <summary>
    ''' A caller reads this after ShowDialog returns OK. It holds the chosen slot's start formatted
    ''' with the pattern dd/MM/yyyy.
    ''' </summary>
    Public Property ScheduledDate As String
        Get
            Return _ScheduledDate
        End Get
        Set(value As String)
            _ScheduledDate = value
        End Set
    End Property
    ''' <summary>
    ''' The chosen slot's start formatted as 24-hour HH:mm, so a slot starting at 14:30 gives
    ''' "14:30".
    ''' </summary>
    Public Property ScheduledTime As String
        Get
            Return _ScheduledTime
        End Get
        Set(value As String)
            _ScheduledTime = value
        End Set
    End Property
#End Region

#Region " Form Load Event "
    ''' <summary>
    ''' With the default False, the form opens only for viewing, and a double-click cannot return a
    ''' slot.
    ''' </summary>
    Public Sub New(Optional ByVal isToSchedule As Boolean = False)

        ' This call is required by the designer.
        InitializeComponent()
        _isToScheduler = isToSchedule
        ' Add any initialization after the InitializeComponent() call.
    End Sub

    ''' <summary>
    ''' The data is fetched only once the form is on screen. GoToToday runs after loading so the
    ''' first view shows today's handovers.
    ''' </summary>
    Private Sub FrmVehicleHandoverCalendar_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        PopulateDiaryData()
        ScHandover.GoToToday()
    End Sub

#End Region

#Region " Private Methods "
    ''' <summary>
    ''' Puts the branch number in field (1,0,0) of the "tmp" request record and passes it to the
    ''' back-end program. The result is stored as the "Data" record, and BuildDataSet converts it.
    ''' Each row of the first table then becomes a one-hour appointment.
    ''' </summary>
    Private Sub PopulateDiaryData()
        Try
            dms.CreateRecordOnly("Data")
            dms.CreateRecordOnly("tmp")
            dms.set_data("tmp", 1, 0, 0, CStr(TalvoTia.frmDmsBase.dmsuser.BranchNo))
            dms.set_record("Data", dms.CallProg("WIN.VEHICLES.DELIVERY.SCHEDULE", dms.get_record("tmp")))
            ' Clearing first means a later reload, such as after a vehicle is edited, replaces the
            ' diary instead of adding duplicate appointments.
            DsHandover.Appointments.Clear()
            DsHandover.Resources.Clear()
            Dim ds As DataSet = dms.BuildDataSet("Data")
            Dim apt As DevExpress.XtraScheduler.Appointment
            Dim skipped As Integer = 0
            For Each dr As DataRow In ds.Tables(0).Rows
                apt = DsHandover.CreateAppointment(DevExpress.XtraScheduler.AppointmentType.Normal)
                apt.Subject = dr.Item("Customer") & " - " & dr.Item("Reg No")
                apt.Description = "Salesman: " & dr.Item("Salesman") & vbCrLf & "Stock No: " & dr.Item("Stock No") & vbCrLf & "Vehicle: " & dr.Item("Make") & " " & dr.Item("Model") & vbCrLf & "Px: " & dr.Item("Px")
                ' StatusKey is used only to carry the stock number here.
                ' EditAppointmentFormShowing reads it to decide which vehicle to open.
                apt.StatusKey = dr.Item("Stock No")
                ' CDate parses with the current culture. A row with a blank or unparseable date is
                ' skipped and counted, and the remaining rows are still loaded.
                Try
                    apt.Start = CDate(dr.Item("Delivery Date"))
                Catch dateEx As Exception
                    skipped += 1
                    Continue For
                End Try
                ' Every handover is drawn as exactly one hour. A delivery date with no time part
                ' starts at midnight.
                apt.End = apt.Start.AddHours(1)
                DsHandover.Appointments.Add(apt)
            Next
            ' The problem rows are reported once, as a total count, after all rows have been read,
            ' rather than with one message per row.
            If skipped > 0 Then
                WriteDiagnostics("frmVehicleHandoverCalendar.RetrieveDiaryData() - Rows without a valid delivery date: " & skipped, Nothing)
                DorleVo.clsDmsData.DmsMsgbox(skipped & " handover(s) could not be shown because the delivery date is missing or invalid.", MsgBoxStyle.OkOnly, "Warning")
            End If
        Catch ex As Exception
            ' Failures are logged and reported, and the diary shows whatever had loaded before the error.
            WriteDiagnostics("frmVehicleHandoverCalendar.RetrieveDiaryData() - Error: " & ex.Message, Nothing)
            DorleVo.clsDmsData.DmsMsgbox("The handover diary could not be fully loaded.", MsgBoxStyle.OkOnly, "Error")
        End Try
    End Sub
#End Region

#Region " Event Procedures "
    Private Sub ScHandover_MouseDoubleClick(sender As Object, e As MouseEventArgs) Handles ScHandover.MouseDoubleClick
        If _isToScheduler Then
            ' The check compares the full date and time, so an earlier slot on the current day is
            ' also refused. At 14:30, for example, a 14:00 slot is rejected.
            If ScHandover.SelectedInterval.Start < Now Then
                DorleVo.clsDmsData.DmsMsgbox("Cannot select a historical date!", MsgBoxStyle.OkOnly, "Error")
                Return
            End If
            Me.ScheduledDate = ScHandover.SelectedInterval.Start.ToString("dd/MM/yyyy")
            Me.ScheduledTime = ScHandover.SelectedInterval.Start.ToString("HH:mm")
            ' Setting DialogResult before Close lets a ShowDialog caller see OK and then read both
            ' properties.
            Me.DialogResult = DialogResult.OK
            Me.Close()
        End If
    End Sub


    ''' <summary>
    ''' Builds a rich tooltip only when the pointer is over an appointment. The title is the
    ''' appointment's subject and the body is the description from its view info.
    ''' </summary>
    Private Sub TtcHandover_BeforeShow(sender As Object, e As DevExpress.Utils.ToolTipControllerShowEventArgs) Handles TtcHandover.BeforeShow
        Dim aptViewInfo As DevExpress.XtraScheduler.Drawing.AppointmentViewInfo = TryCast((TryCast(sender, DevExpress.Utils.ToolTipController)).ActiveObject, DevExpress.XtraScheduler.Drawing.AppointmentViewInfo)
        ' Over empty cells or other parts of the control, the handler returns without touching
        ' e.SuperTip.
        If aptViewInfo Is Nothing Then Return
        Dim sTip As New DevExpress.Utils.SuperToolTip()
        Dim contents As New DevExpress.Utils.SuperToolTipSetupArgs()
        contents.Title.Text = aptViewInfo.Appointment.Subject
        contents.Contents.Text = aptViewInfo.Description
        sTip.Setup(contents)
        e.SuperTip = sTip
    End Sub

    Private Sub ScHandover_AppointmentViewInfoCustomizing(sender As Object, e As DevExpress.XtraScheduler.AppointmentViewInfoCustomizingEventArgs) Handles ScHandover.AppointmentViewInfoCustomizing
        Dim apt As DevExpress.XtraScheduler.Appointment = e.ViewInfo.Appointment
        ' The check runs every time an appointment is drawn. Handovers that start after the
        ' current moment are tinted light purple, and past ones keep the normal appearance.
        If apt.Start > Now Then
            e.ViewInfo.Appearance.BackColor = Color.FromArgb(243, 226, 255)
        End If
    End Sub
    Private Sub ScHandover_EditAppointmentFormShowing(sender As Object, e As DevExpress.XtraScheduler.AppointmentFormEventArgs) Handles ScHandover.EditAppointmentFormShowing
        ' For appointments that carry a stock number, the vehicle screen opens instead of the
        ' scheduler's own edit form, because Handled = True suppresses that form. The diary is
        ' then reloaded so it picks up any changes.
        If e.Appointment.StatusKey <> "" Then
            Dim veh As New Vehicle
            veh.showVehicle(CStr(e.Appointment.StatusKey))
            e.Handled = True
            PopulateDiaryData()
        End If
    End Sub
    Private Sub ScHandover_PopupMenuShowing(sender As Object, e As DevExpress.XtraScheduler.PopupMenuShowingEventArgs) Handles ScHandover.PopupMenuShowing
        ' Empties the scheduler's built-in menu and shows rmHandover at the cursor instead.
        ' MousePosition is in screen coordinates, which ShowPopup receives here.
        DirectCast(e.Menu, DevExpress.Utils.Menu.DXSubMenuItem).Items.Clear()
        Dim p = MousePosition
        rmHandover.ShowPopup(p)
        rmHandover.Expand()
    End Sub
    Private Sub BbiPrint_ItemPress(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles bbiPrint.ItemPress
        ' Each popup item closes the menu before acting, so it does not stay open over the print
        ' or go-to-date dialog.
        rmHandover.HidePopup()
        ScHandover.ShowPrintOptionsForm()
    End Sub

    Private Sub BbiGoToDate_ItemPress(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles bbiGoToDate.ItemPress
        rmHandover.HidePopup()
        ScHandover.ShowGotoDateForm()
    End Sub

    Private Sub BbiGoToToday_ItemPress(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles bbiGoToToday.ItemPress
        rmHandover.HidePopup()
        ScHandover.GoToToday()
    End Sub

    Private Sub BbiDayView_ItemPress(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles bbiDayView.ItemPress
        rmHandover.HidePopup()
        ScHandover.ActiveViewType = DevExpress.XtraScheduler.SchedulerViewType.Day
    End Sub

    Private Sub BbiFullWeekView_ItemPress(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles bbiFullWeekView.ItemPress
        ScHandover.ActiveViewType = DevExpress.XtraScheduler.SchedulerViewType.FullWeek
        rmHandover.HidePopup()
    End Sub

    Private Sub BbiMonthView_ItemPress(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles bbiMonthView.ItemPress
        rmHandover.HidePopup()
        ScHandover.ActiveViewType = DevExpress.XtraScheduler.SchedulerViewType.Month
    End Sub

    Private Sub BbiAgendaView_ItemPress(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles bbiAgendaView.ItemPress
        rmHandover.HidePopup()
        ScHandover.ActiveViewType = DevExpress.XtraScheduler.SchedulerViewType.Agenda
    End Sub

    Private Sub BbiTimelineView_ItemPress(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles bbiTimelineView.ItemPress
        rmHandover.HidePopup()
        ScHandover.ActiveViewType = DevExpress.XtraScheduler.SchedulerViewType.Timeline
    End Sub

    ''' <summary>
    ''' The ribbon buttons act directly, because no popup is open when they are clicked.
    ''' </summary>
    Private Sub BtnGoToToday_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BtnGoToToday.ItemClick
        ScHandover.GoToToday()
    End Sub

    Private Sub BtnGoToDate_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BtnGoToDate.ItemClick
        ScHandover.ShowGotoDateForm()
    End Sub

    Private Sub BtnPrint_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPrint.ItemClick
        ScHandover.ShowPrintOptionsForm()
    End Sub

    Private Sub BtnTimelineView_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnTimelineView.ItemClick
        ScHandover.ActiveViewType = DevExpress.XtraScheduler.SchedulerViewType.Timeline
    End Sub

    Private Sub BtnDayView_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnDayView.ItemClick
        ScHandover.ActiveViewType = DevExpress.XtraScheduler.SchedulerViewType.Day
    End Sub

    Private Sub BtnWeekView_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnWeekView.ItemClick
        ScHandover.ActiveViewType = DevExpress.XtraScheduler.SchedulerViewType.FullWeek
    End Sub

    Private Sub BtnMonthView_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnMonthView.ItemClick
        ScHandover.ActiveViewType = DevExpress.XtraScheduler.SchedulerViewType.Month
    End Sub

    Private Sub BtnAgendaView_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAgendaView.ItemClick
        ScHandover.ActiveViewType = DevExpress.XtraScheduler.SchedulerViewType.Agenda
    End Sub

    Private Sub btnClose_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnClose.ItemClick
        ' DialogResult is not set to OK on this path, so a caller in scheduling mode receives no
        ' selected slot.
        Me.Hide()
        Me.Close()
    End Sub
#End Region

End Class
