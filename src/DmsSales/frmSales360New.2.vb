' Runs the Sales 360 form for one salesperson: an appointment scheduler, enquiry boards in tile
' and grid layouts, and ribbon buttons that open sales orders, messages, customers, stock lists
' and order reports. The constructors fix the staff number and set the calendar's working hours
' from the user's shift times, which are treated as seconds since midnight. Dragging or resizing
' an appointment packs its fields into the "eApp" record and sends it to a server program. Opening
' an enquiry subscribes RefreshScreen to its close event, so the form reloads, and the refresh
' button and timer take the same path. A calendar double-click shows a radial menu whose buttons
' start new tasks or appointments on their own STA threads.
Imports System.Threading
Imports DevExpress.XtraBars
Imports DevExpress.XtraScheduler
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports DevExpress.XtraGrid.Views.Tile
Imports DevExpress.XtraGrid.Views.Tile.ViewInfo
Imports DmsDiary
Imports DmsObjects
Imports DmsSalesOrder
Imports JalriTo
Imports QualaVel
Imports DorleVo
Imports System.ComponentModel

Partial Public Class frmSales360New
    Inherits TalvoTia.frmDmsBase
    Implements ifrmSales360


    ''' <summary>
    ''' Staff number the form works for. It filters the outstanding-orders report and is set by
    ''' whichever constructor runs.
    ''' </summary>
    Dim _staffno As String = ""

    ''' <summary>
    ''' When True, the next calendar double-click skips the radial menu. The double-click handler
    ''' clears it again on every call.
    ''' </summary>
    Dim _handled As Boolean = False
    Dim _allEnqLoaded As Boolean = False
    Dim _allEnqScreen As Boolean = False
    Dim _isInit As Boolean = True
    ''' <summary>
    ''' Opens the form for the logged-in user, and creates a default User first if none exists yet.
    ''' </summary>
    Public Sub New()

        Me.InitializeComponent()

        ' Tab headers are hidden, so pages change only from code, as PopulateDashboard does.
        XtraTabControl1.ShowTabHeader = DevExpress.Utils.DefaultBoolean.False


        If IsNothing(dmsuser) Then dmsuser = New User(False)
        _staffno = dmsuser.StaffNo
        Dim shiftstart = dmsuser.ShiftStartTime
        Dim shiftend = dmsuser.ShiftEndTime

        With todayCalendar
            ' Shift times are in seconds. For example, 30600 / 60 / 60 = 8.5, which truncates to
            ' hour 8, and 30600 / 60 − 8 × 60 = 30 gives 08:30. CInt rounds to the nearest whole
            ' number, with halves going to even, so leftover seconds round the minute rather than
            ' cut it.
            Dim startHour As Integer = CInt(Math.Truncate(CInt(shiftstart) / 60 / 60))
            Dim startMinute As Integer = CInt(CInt(shiftstart) / 60 - startHour * 60)
            Dim endHour As String = CStr(Math.Truncate(CInt(shiftend) / 60 / 60))
            Dim endMinute As Integer = CInt(CInt(shiftend) / 60 - CDbl(endHour) * 60)

            ' Day and full-week views get the same start and end, so the working band and the
            ' visible range both match the shift.
            .Views.DayView.WorkTime.Start = New TimeSpan(0, startHour, startMinute, 0)
            .Views.DayView.VisibleTime.Start = New TimeSpan(0, startHour, startMinute, 0)
            .Views.DayView.WorkTime.End = New TimeSpan(0, CInt(endHour), endMinute, 0)
            .Views.DayView.VisibleTime.End = New TimeSpan(0, CInt(endHour), endMinute, 0)
            .Views.FullWeekView.WorkTime.Start = New TimeSpan(0, startHour, startMinute, 0)
            .Views.FullWeekView.VisibleTime.Start = New TimeSpan(0, startHour, startMinute, 0)
            .Views.FullWeekView.WorkTime.End = New TimeSpan(0, CInt(endHour), endMinute, 0)
            .Views.FullWeekView.VisibleTime.End = New TimeSpan(0, CInt(endHour), endMinute, 0)
        End With


    End Sub
    ''' <summary>
    ''' Opens the form for a given staff number and titles it from field 1 of that Staff record.
    ''' This constructor does not create dmsuser, so it must already be set. The shift hours still
    ''' come from dmsuser, not from the given staff.
    ''' </summary>
    Public Sub New(ByVal StaffNo As String)

        Me.InitializeComponent()

        XtraTabControl1.ShowTabHeader = DevExpress.Utils.DefaultBoolean.False

        _staffno = StaffNo

        ' Loads the Staff record under the "Staff" handle so that get_data can read the name for
        ' the title.
        dms.createrecord("Staff", "STAFF", _staffno)

        Me.Text = "Sales 360 - " + dms.get_data("Staff", 1, 0, 0)

        Dim shiftstart = dmsuser.ShiftStartTime
        Dim shiftend = dmsuser.ShiftEndTime

        With todayCalendar
            Dim startHour As Integer = CInt(Math.Truncate(CInt(shiftstart) / 60 / 60))
            Dim startMinute As Integer = CInt(CInt(shiftstart) / 60 - startHour * 60)
            Dim endHour As String = CStr(Math.Truncate(CInt(shiftend) / 60 / 60))
            Dim endMinute As Integer = CInt(CInt(shiftend) / 60 - CDbl(endHour) * 60)

            .Views.DayView.WorkTime.Start = New TimeSpan(0, startHour, startMinute, 0)
            .Views.DayView.VisibleTime.Start = New TimeSpan(0, startHour, startMinute, 0)
            .Views.DayView.WorkTime.End = New TimeSpan(0, CInt(endHour), endMinute, 0)
            .Views.DayView.VisibleTime.End = New TimeSpan(0, CInt(endHour), endMinute, 0)
            .Views.FullWeekView.WorkTime.Start = New TimeSpan(0, startHour, startMinute, 0)
            .Views.FullWeekView.VisibleTime.Start = New TimeSpan(0, startHour, startMinute, 0)
            .Views.FullWeekView.WorkTime.End = New TimeSpan(0, CInt(endHour), endMinute, 0)
            .Views.FullWeekView.VisibleTime.End = New TimeSpan(0, CInt(endHour), endMinute, 0)
        End With

    End Sub

    ''' <summary>
    ''' Each helper below creates its component, makes one call and disposes it through Using, so
    ''' nothing is kept between clicks.
    ''' </summary>
    Private Sub CreateSalesOrder()

        Using salesOrder As SalesOrder = New SalesOrder()

            salesOrder.Create()

        End Using
    End Sub
    Private Sub SendMessage()
        Using message As New Message

            message.SendSalesCustomerMessage()
        End Using
    End Sub
    Private Sub ViewCustomer()
        Using customer As New Customer

            customer.ViewCustomer()

        End Using
    End Sub
    Private Sub ViewStock()
        Using vehicle As New VehicleReports

            vehicle.DisplayStockList()

        End Using
    End Sub
    ''' <summary>
    ''' The order report is limited to vehicles that are sold and not closed, for the form's own
    ''' staff number rather than the logged-in user.
    ''' </summary>
    Private Sub ViewOutstandingOrders()
        Using vehicle As New VehicleReports
            vehicle.Sold = True
            vehicle.NotClosed = True
            vehicle.SalesmanNo = _staffno
            vehicle.DisplaySalesOrders()

        End Using
    End Sub
    ''' <summary>
    ''' Any exception from the telephone book is swallowed, so a failure leaves the form as it was.
    ''' </summary>
    Private Sub ViewTelephoneBook()
        Using message As New Message

            Try

                message.ViewTelephoneBook()

            Catch
            End Try
        End Using
    End Sub
    Private Sub BtnClose_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnClose.ItemClick
        Me.Close()

    End Sub
    ''' <summary>
    ''' CreateTask runs on a new single-threaded-apartment thread, because Windows Forms UI created
    ''' on that thread needs STA. This handler does not wait for it; the radial menu closes at once.
    ''' </summary>
    Private Sub BtnNewTask_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNewTask.ItemClick

        Dim addNewTaskThread = New System.Threading.Thread(AddressOf CreateTask)
        addNewTaskThread.SetApartmentState(ApartmentState.STA)
        addNewTaskThread.Start()

        RadialMenu1.HidePopup()
    End Sub
    ''' <summary>
    ''' CreateAppointment follows the same pattern: its own STA thread, no wait, then the menu is
    ''' hidden.
    ''' </summary>
    Private Sub BtnNewAppointment_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNewAppointment.ItemClick

        Dim createAppointmentThread = New System.Threading.Thread(AddressOf CreateAppointment)
        createAppointmentThread.SetApartmentState(ApartmentState.STA)
        createAppointmentThread.Start()

        RadialMenu1.HidePopup()
    End Sub
    ''' <summary>
    ''' Tints each appointment by its label key. Key "3" is the one the drop and resize code treats
    ''' as a holiday. Any other key keeps the scheduler's default colour.
    ''' </summary>
    Private Sub TodayCalendar_AppointmentViewInfoCustomizing(sender As Object, e As DevExpress.XtraScheduler.AppointmentViewInfoCustomizingEventArgs) Handles todayCalendar.AppointmentViewInfoCustomizing
        Select Case e.ViewInfo.Appointment.LabelKey
            Case "1"
                e.ViewInfo.Appearance.BackColor = Color.LightBlue
            Case "2"
                e.ViewInfo.Appearance.BackColor = Color.LightSalmon
            Case "3"
                e.ViewInfo.Appearance.BackColor = Color.LightGoldenrodYellow
            Case "4"
                e.ViewInfo.Appearance.BackColor = Color.LightGray
        End Select
    End Sub
    ''' <summary>
    ''' Records the selected interval in _selectedTime, which CreateTask and CreateAppointment can
    ''' then use. It shows the radial menu at the mouse only when the interval starts today or
    ''' later.
    ''' </summary>
    Private Sub TodayCalendar_MouseDoubleClick(sender As Object, e As Windows.Forms.MouseEventArgs) Handles todayCalendar.MouseDoubleClick

        If _handled = False Then


            _selectedTime = todayCalendar.SelectedInterval


            ' Both sides are internal day numbers from Iconv "D", so an interval that starts
            ' before clsDmsData.Date is rejected with no menu.
            If dms.Iconv(_selectedTime.Start.ToShortDateString, "D") < clsDmsData.Date Then
                _handled = False

                Return
            End If

            Dim posn As Point = MousePosition

            RadialMenu1.ShowPopup(posn)
            RadialMenu1.Expand()

        End If

        _handled = False

    End Sub
    ''' <summary>
    ''' Saves a dropped appointment's new time and details through
    ''' WIN.SALES.CREATE.EDIT.APPOINTMENT. Any exception in the steps below is caught and written to
    ''' diagnostics, and nothing is sent.
    ''' </summary>
    Private Sub TodayCalendar_AppointmentDrop(sender As Object, e As DevExpress.XtraScheduler.AppointmentDragEventArgs) Handles todayCalendar.AppointmentDrop
        Try

            _selectedTime = e.HitInterval

            ' Renumbers the dropped day as Monday = 1 through Sunday = 7, because DayOfWeek counts
            ' Sunday as 0.
            Dim thedayOfWeek As String = CInt(_selectedTime.Start.DayOfWeek)

            If thedayOfWeek = 0 Then
                thedayOfWeek = 7
            End If

            ' In Day view the calendar's start date is moved back to that week's Monday. For
            ' example, a Wednesday (3) moves back by −3 + 1 = −2 days. In other views the view's
            ' start date is used as it is.
            Dim weekDate As Date = DateTime.Parse(todayCalendar.Start.ToShortDateString)

            ' If the currently selected view is DayView
            If (todayCalendar.ActiveViewType = SchedulerViewType.Day) Then
                ' Calculate the start of the week. 
                weekDate = weekDate.AddDays(-thedayOfWeek + 1)
            End If

            ' The description holds one item per line. The first line goes to field 1 and the
            ' second to field 7.
            Dim appointmentDetails() As String = e.EditedAppointment.Description.Split(
                        New String() {System.Environment.NewLine},
                        StringSplitOptions.None)

            ' StatusKey holds the sales number and enquiry number joined by the first "-", so
            ' "12-345" gives "12" and "345". Without a "-", Substring(0, −1) throws, and the outer
            ' Catch logs it.
            Dim salesNo As String = e.EditedAppointment.StatusKey.ToString.Substring(0, e.EditedAppointment.StatusKey.ToString.IndexOf("-"))
            Dim enquiryNo As String = e.EditedAppointment.StatusKey.ToString.Substring(e.EditedAppointment.StatusKey.ToString.IndexOf("-"c) + 1)

            dms.CreateRecordOnly("eApp")

            ' For holiday
            If e.EditedAppointment.LabelKey <> "3" Then
                dms.set_data("eApp", 1, 0, 0, appointmentDetails(0))
            Else
                dms.set_data("eApp", 1, 0, 0, e.EditedAppointment.Subject)
            End If

            dms.set_data("eApp", 2, 0, 0, e.EditedAppointment.Location)
            ' Field 3 carries three values: the start day number, the week-start day number and
            ' the weekday number 1 to 7.
            dms.set_data("eApp", 3, 1, 0, dms.Iconv(e.EditedAppointment.Start.ToShortDateString, "D"))
            dms.set_data("eApp", 3, 2, 0, dms.Iconv(CStr(weekDate), "D"))
            dms.set_data("eApp", 3, 3, 0, thedayOfWeek)
            dms.set_data("eApp", 4, 0, 0, dms.Iconv(e.EditedAppointment.Start.ToShortTimeString, "MT"))
            dms.set_data("eApp", 5, 0, 0, dms.Iconv(e.EditedAppointment.End.ToShortDateString, "D"))
            dms.set_data("eApp", 6, 0, 0, dms.Iconv(e.EditedAppointment.End.ToShortTimeString, "MT"))

            ' For holiday
            If Not e.EditedAppointment.LabelKey = "3" Then
                Try
                    ' A description with only one line makes index 1 throw here. The error is
                    ' swallowed and field 7 is left unset.
                    dms.set_data("eApp", 7, 0, 0, appointmentDetails(1))
                Catch
                End Try
            Else
                ' Label "3" appointments keep the whole description in field 7, just as their
                ' subject goes to field 1.
                dms.set_data("eApp", 7, 0, 0, e.EditedAppointment.Description)
            End If
            dms.set_data("eApp", 8, 0, 0, CStr(e.EditedAppointment.LabelKey))
            dms.set_data("eApp", 9, 0, 0, salesNo)
            dms.set_data("eApp", 10, 0, 0, enquiryNo)
            ' The record is marked with the logged-in user's staff number, even when the form was
            ' opened for another staff number.
            dms.set_data("eApp", 11, 0, 0, dmsuser.StaffNo)
            dms.set_data("eApp", 12, 0, 0, "")
            dms.set_data("eApp", 13, 0, 0, "False")

            dms.CallProg("WIN.SALES.CREATE.EDIT.APPOINTMENT", dms.get_record("eApp"))

        Catch ex As Exception
            Me.WriteDiagnostics("frmNewSalesToolkit_todayCalendar_DragDrop - Error: " + ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Does the same packing as the drop handler, for an appointment whose length was changed by
    ''' resizing. The new start and end times come from EditedAppointment.
    ''' </summary>
    Private Sub TodayCalendar_AppointmentResized(sender As Object, e As AppointmentResizeEventArgs) Handles todayCalendar.AppointmentResized
        Try
            _selectedTime = e.HitInterval

            Dim thedayOfWeek As String = CInt(_selectedTime.Start.DayOfWeek)

            If thedayOfWeek = 0 Then
                thedayOfWeek = 7
            End If

            Dim weekDate As Date = DateTime.Parse(todayCalendar.Start.ToShortDateString)

            ' If the currently selected view is DayView
            If (todayCalendar.ActiveViewType = SchedulerViewType.Day) Then
                ' Calculate the start of the week. 
                weekDate = weekDate.AddDays(-thedayOfWeek + 1)
            End If

            Dim appointmentDetails() As String = e.EditedAppointment.Description.Split(
                        New String() {System.Environment.NewLine},
                        StringSplitOptions.None)

            Dim salesNo As String = e.EditedAppointment.StatusKey.ToString.Substring(0, e.EditedAppointment.StatusKey.ToString.IndexOf("-"))
            Dim enquiryNo As String = e.EditedAppointment.StatusKey.ToString.Substring(e.EditedAppointment.StatusKey.ToString.IndexOf("-"c) + 1)
            dms.CreateRecordOnly("eApp")


            ' For holiday
            If Not e.EditedAppointment.LabelKey = "3" Then
                dms.set_data("eApp", 1, 0, 0, appointmentDetails(0))
            Else
                dms.set_data("eApp", 1, 0, 0, e.EditedAppointment.Subject)
            End If

            dms.set_data("eApp", 2, 0, 0, e.EditedAppointment.Location)
            dms.set_data("eApp", 3, 1, 0, dms.Iconv(e.EditedAppointment.Start.ToShortDateString, "D"))
            dms.set_data("eApp", 3, 2, 0, dms.Iconv(CStr(weekDate), "D"))
            dms.set_data("eApp", 3, 3, 0, thedayOfWeek)
            dms.set_data("eApp", 4, 0, 0, dms.Iconv(e.EditedAppointment.Start.ToShortTimeString, "MT"))
            dms.set_data("eApp", 5, 0, 0, dms.Iconv(e.EditedAppointment.End.ToShortDateString, "D"))
            dms.set_data("eApp", 6, 0, 0, dms.Iconv(e.EditedAppointment.End.ToShortTimeString, "MT"))

            ' For holiday
            If Not e.EditedAppointment.LabelKey = "3" Then
                Try
                    dms.set_data("eApp", 7, 0, 0, appointmentDetails(1))
                Catch
                End Try
            Else
                dms.set_data("eApp", 7, 0, 0, e.EditedAppointment.Description)
            End If
            dms.set_data("eApp", 8, 0, 0, CStr(e.EditedAppointment.LabelKey))
            dms.set_data("eApp", 9, 0, 0, salesNo)
            dms.set_data("eApp", 10, 0, 0, enquiryNo)
            dms.set_data("eApp", 11, 0, 0, dmsuser.StaffNo)
            dms.set_data("eApp", 12, 0, 0, "")
            dms.set_data("eApp", 13, 0, 0, "False")

            dms.CallProg("WIN.SALES.CREATE.EDIT.APPOINTMENT", dms.get_record("eApp"))

        Catch ex As Exception
            Me.WriteDiagnostics("frmNewSalesToolkit_todayCalendar_DragDrop - Error: " + ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Hit-tests the click in grid coordinates and opens the enquiry under it. Clicks that do not
    ''' land on an item do nothing.
    ''' </summary>
    Private Sub TileView2_DoubleClick(sender As Object, e As EventArgs) Handles TileView2.Click

        Dim view As DevExpress.XtraGrid.Views.Tile.TileView = TryCast(sender, DevExpress.XtraGrid.Views.Tile.TileView)

        Dim pt As Point = view.GridControl.PointToClient(MousePosition)

        Dim info As TileViewHitInfo = view.CalcHitInfo(pt)

        If info.ItemInfo IsNot Nothing Then

            Dim enquiryNo = TileView2.GetRowCellValue(info.RowHandle, "EnqNo")
            Dim enquiry As New Enquiry

            ' RefreshScreen is subscribed before the enquiry opens, so closing it reloads this
            ' form's data.
            AddHandler enquiry.EnquiryClosed, AddressOf RefreshScreen
            enquiry.RetrieveEnquiry(enquiryNo)


        End If

    End Sub
    ''' <summary>
    ''' Colours each tile by its FollowUp code (5, 6, 7, 8 or 10); other codes keep the default
    ''' background.
    ''' </summary>
    Private Sub TileView2_ItemCustomize(sender As Object, e As TileViewItemCustomizeEventArgs) Handles TileView2.ItemCustomize
        Dim view As DevExpress.XtraGrid.Views.Tile.TileView = TryCast(sender, DevExpress.XtraGrid.Views.Tile.TileView)

        Dim followUpType = view.GetRowCellValue(e.RowHandle, "FollowUp")

        If followUpType = "5" Then

            e.Item.AppearanceItem.Normal.BackColor = System.Drawing.Color.LightGoldenrodYellow

        ElseIf followUpType = "6" Then

            e.Item.AppearanceItem.Normal.BackColor = System.Drawing.Color.LightGreen

        ElseIf followUpType = "7" Then

            e.Item.AppearanceItem.Normal.BackColor = System.Drawing.Color.LightSkyBlue

        ElseIf followUpType = "8" Then

            e.Item.AppearanceItem.Normal.BackColor = System.Drawing.Color.LightPink

        ElseIf followUpType = "10" Then

            e.Item.AppearanceItem.Normal.BackColor = System.Drawing.Color.LightCyan

        End If

        ' Elements 4 to 8 are status icons in the tile template, in a fixed order. Each one is
        ' cleared when its flag column is "0", or, for Clock, when it is empty.
        If view.GetRowCellValue(e.RowHandle, "Presentation") = "0" Then
            e.Item.Elements.Item(4).Image = Nothing
        End If

        If view.GetRowCellValue(e.RowHandle, "Demo") = "0" Then
            e.Item.Elements.Item(5).Image = Nothing
        End If

        If view.GetRowCellValue(e.RowHandle, "Px") = "0" Then
            e.Item.Elements.Item(6).Image = Nothing
        End If

        If view.GetRowCellValue(e.RowHandle, "QuotationGiven") = "0" Then
            e.Item.Elements.Item(7).Image = Nothing
        End If


        If view.GetRowCellValue(e.RowHandle, "Clock") = "" Then
            e.Item.Elements.Item(8).Image = Nothing
        End If


    End Sub
    Private Sub btnQuotationOrder_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnQuotationOrder.ItemClick
        CreateSalesOrder()

    End Sub
    Private Sub BtnMail_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnMail.ItemClick
        SendMessage()

    End Sub

    Private Sub BtnCustomer_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnCustomer.ItemClick
        ViewCustomer()

    End Sub
    Private Sub BtnRefresh_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnRefresh.ItemClick
        RefreshScreen()
    End Sub

    Private Sub BtnHandoverDiary_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnHandoverDiary.ItemClick
        Using frm As New frmVehicleHandoverCalendar(False)

            frm.ShowDialog()

        End Using
    End Sub
    Private Sub BtnStockList_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnStockList.ItemClick
        ViewStock()

    End Sub

    Private Sub BtnOrderBook_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnOrderBook.ItemClick
        ViewOutstandingOrders()

    End Sub

    ''' <summary>
    ''' Each tick reloads the form through the same RefreshScreen used by the refresh button and by
    ''' enquiry close.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        RefreshScreen()

    End Sub

    Private Sub BtnTelephoneBook_ItemClick(sender As Object, e As ItemClickEventArgs)
        ViewTelephoneBook()

    End Sub

    ''' <summary>
    ''' Hides the reminder section of the appointment flyout.
    ''' </summary>
    Private Sub TodayCalendar_CustomizeAppointmentFlyout(sender As Object, e As CustomizeAppointmentFlyoutEventArgs)
        e.ShowReminder = False
    End Sub


    Private Sub XtraTabControl1_Click(sender As Object, e As EventArgs) Handles XtraTabControl1.Click

    End Sub

    ''' <summary>
    ''' These three members let callers show or dispose the form through ifrmSales360.
    ''' </summary>
    Private Sub ShowDialogForm() Implements ifrmSales360.ShowDialog
        Me.ShowDialog()
    End Sub

    Private Sub ShowForm() Implements ifrmSales360.Show
        Me.Show()
    End Sub

    Private Sub DisposeForm() Implements ifrmSales360.Dispose
        Me.Dispose()
    End Sub

    Private Sub frmSales360New_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Opens the form on the dashboard ribbon page.
        RibbonControl1.SelectedPage = ribbonDashboard
    End Sub
    ''' <summary>
    ''' Routing and Parameters are set before RefreshForm, so the embedded dashboard loads the
    ''' sales360 route without its menus.
    ''' </summary>
    Private Sub PopulateDashboard()
        XtraTabControl1.SelectedTabPage = XtraTabDashboard
        reactDashboard.Routing = "sales360/dashboard"
        reactDashboard.Parameters = "nomenus=1"
        reactDashboard.RefreshForm()


    End Sub

    Private Sub RibbonControl1_Click(sender As Object, e As EventArgs) Handles RibbonControl1.Click

    End Sub

    ''' <summary>
    ''' Both enquiry buttons swap the main view of the same grid, so the tabular and board layouts
    ''' share one data source.
    ''' </summary>
    Private Sub btnEnquiriesViewTabular_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnEnquiriesViewTabular.ItemClick
        gridEnquiries.MainView = Me.GridView1

    End Sub

    Private Sub btnGridEnquiryBoard_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnGridEnquiryBoard.ItemClick
        gridEnquiries.MainView = Me.TileView1
    End Sub

    Private Sub gridEnquiries_Click(sender As Object, e As EventArgs) Handles gridEnquiries.Click
    End Sub

    Private Sub TileView1_DoubleClick(sender As Object, e As EventArgs) Handles TileView1.DoubleClick
    End Sub

    ''' <summary>
    ''' Uses the event's mouse location for the hit test. A double-click on a row or cell reads that
    ''' row's "Ref" as the enquiry number and opens it with the same refresh-on-close hookup as the
    ''' tile board.
    ''' </summary>
    Private Sub GridView1_DoubleClick(sender As Object, e As EventArgs) Handles GridView1.DoubleClick
        Dim e2 As DevExpress.Utils.DXMouseEventArgs = TryCast(e, DevExpress.Utils.DXMouseEventArgs)
        Dim view1 As GridView = TryCast(sender, GridView)
        Dim hitInfo As GridHitInfo
        hitInfo = view1.CalcHitInfo(e2.Location)
        If hitInfo.InRow OrElse hitInfo.InRowCell Then
            Dim enquiryNo As String = GridView1.GetDataRow(hitInfo.RowHandle)("Ref").ToString()

            Dim enquiry As New Enquiry
            AddHandler enquiry.EnquiryClosed, AddressOf RefreshScreen
            enquiry.RetrieveEnquiry(enquiryNo)


        End If


    End Sub

    Private Sub frmSales360New_Leave(sender As Object, e As EventArgs) Handles Me.Leave
    End Sub
End Class
