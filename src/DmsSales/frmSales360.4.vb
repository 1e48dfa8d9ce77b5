' Runs a salesperson's dashboard form. It has a scheduler limited to the user's shift hours, a
' tile view and a report grid of outstanding enquiries, and a toolbar that opens sales orders,
' messages, customers, stock, the order book, the handover diary and the telephone book. The
' constructor reads the user's shift times and sets the calendar's working and visible hours
' before the form is shown. Dragging or resizing an appointment packs it into an eApp record and
' passes that record to the WIN.SALES.CREATE.EDIT.APPOINTMENT program. Opening an enquiry
' subscribes RefreshScreen to its EnquiryClosed event, and the refresh button and the timer call
' the same RefreshScreen.
Imports TalvoTia.frmDmsBase
Imports DmsBaseInterface
Imports PrideRel
Imports GalnoTra
Imports JalriTo
Imports DmsSalesOrder
Imports DmsDiary
Imports DorleVo.clsDmsData
Imports System.Drawing
Imports clsParameter = DmsObjects.clsParameter
Imports DevExpress.XtraGrid.Views.Tile
Imports DevExpress.XtraGrid.Views.Tile.ViewInfo
Imports System.Drawing.Imaging
Imports DevExpress.XtraEditors
Imports DevExpress.XtraScheduler
Imports DevExpress.XtraCharts
Imports EmailAppNavCore.clsEmail


Partial Public Class frmSales360
    Inherits TalvoTia.frmDmsBase
    Implements ifrmSales360

#Region " Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        ' The staff number is cached once at construction, so a later change to dmsuser is not
        ' seen by this field.
        _staffno = dmsuser.StaffNo

        Dim starttime As String = dmsuser.ShiftStartTime
        Dim endtime As String = dmsuser.ShiftEndTime
        ' Adds the one resource that appointments on this calendar are grouped under.
        todayCalendarStorage.Resources.Add(todayCalendar.Storage.CreateResource("Today's Appointments"))

        ' Shift times are seconds after midnight: 30600 gives 30600/60 = 510 minutes and 8.5
        ' hours, so Fix gives hour 8 and the minute is 510 - 8*60 = 30.
        Dim shiftStartHour As Integer = CInt(Fix((CInt(starttime) / 60) / 60))
        ' The right side is a Double, so a value that does not divide evenly by 60 is rounded when
        ' it is stored in the Integer.
        Dim shiftStartMinute As Integer = (CInt(starttime) / 60) - (shiftStartHour * 60)

        ' The truncated hour is stored as a String and converted back to a number in the next line
        ' and in the TimeSpans. For example, 63000 gives 1050 minutes and 17.5 hours, so the hour
        ' is "17" and the minute is 1050 - 1020 = 30.
        Dim shiftEndHour As String = Math.Truncate((CInt(endtime) / 60) / 60)
        Dim shiftEndMinute As Integer = (CInt(endtime) / 60) - (shiftEndHour * 60)

        ' The same start and end go into both the work time and the visible time of the day and
        ' full-week views, so rows outside the shift are not drawn.
        todayCalendar.Views.DayView.WorkTime.Start = New TimeSpan(0, shiftStartHour, shiftStartMinute, 0)
        todayCalendar.Views.DayView.VisibleTime.Start = New TimeSpan(0, shiftStartHour, shiftStartMinute, 0)
        todayCalendar.Views.DayView.WorkTime.End = New TimeSpan(0, shiftEndHour, shiftEndMinute, 0)
        todayCalendar.Views.DayView.VisibleTime.End = New TimeSpan(0, shiftEndHour, shiftEndMinute, 0)
        todayCalendar.Views.FullWeekView.WorkTime.Start = New TimeSpan(0, shiftStartHour, shiftStartMinute, 0)
        todayCalendar.Views.FullWeekView.VisibleTime.Start = New TimeSpan(0, shiftStartHour, shiftStartMinute, 0)
        todayCalendar.Views.FullWeekView.WorkTime.End = New TimeSpan(0, shiftEndHour, shiftEndMinute, 0)
        todayCalendar.Views.FullWeekView.VisibleTime.End = New TimeSpan(0, shiftEndHour, shiftEndMinute, 0)

    End Sub


#End Region

    Dim _date As String = ""
    Dim _staffno As String = ""
    ''' <summary>
    ''' Guard checked and then cleared by the calendar double-click handler.
    ''' </summary>
    Dim _handled As Boolean = False
    Dim _allEnqLoaded As Boolean = False
    Dim _allEnqScreen As Boolean = False
    Dim _isInit As Boolean = True

    Private WithEvents _enquiries As DevExpress.XtraGrid.Views.Tile.TileView


    ''' <summary>
    ''' Sets the colour rules for the outstanding-enquiries report. Rows are coloured by the first
    ''' letter of Type, and on the all-enquiries screen they are also coloured by how Next Contact
    ''' compares with today.
    ''' </summary>
    Private Sub ApplyFormatting()

        Dim date1 As Date = Now

        ' Wraps today's month-day-year in # signs, so the filter expressions below compare Next
        ' Contact with a date constant.
        Dim nDate As String = date1.ToString("#MM-dd-yyyy#")

        rptOutstandingEnquiries.SetConditionalFormatting("Type", "StartsWith([Type], 'E')", System.Drawing.Color.White, System.Drawing.Color.SteelBlue, True)
        rptOutstandingEnquiries.SetConditionalFormatting("Type", "StartsWith([Type], 'T')", System.Drawing.Color.Black, System.Drawing.Color.LightSteelBlue, True)
        rptOutstandingEnquiries.SetConditionalFormatting("Type", "StartsWith([Type], 'Z')", System.Drawing.Color.Black, System.Drawing.Color.LightGray, True)
        rptOutstandingEnquiries.SetConditionalFormatting("Type", "StartsWith([Type], 'F')", System.Drawing.Color.Black, System.Drawing.Color.LightGreen, True)
        ' Next Contact before today turns OrangeRed and equal to today turns ForestGreen. The
        ' first rule also requires the value to be non-empty.
        If _allEnqScreen Then
            rptOutstandingEnquiries.SetConditionalFormatting("Next Contact", "[Next Contact] !=? And [Next Contact] <" + nDate + "", Color.White, Color.OrangeRed, True)
            rptOutstandingEnquiries.SetConditionalFormatting("Next Contact", "[Next Contact] ==" + nDate + "", Color.White, Color.ForestGreen, True)
        End If


    End Sub


#Region "Platform Specific Code, handle differently"

    ''' <summary>
    ''' Each helper in this region creates its component inside Using, so the component is disposed
    ''' as soon as its one call returns.
    ''' </summary>
    Private Sub CreateSalesOrder()
        Using _salesOrder As New DmsSalesOrder.SalesOrder
            _salesOrder.Create()
        End Using
    End Sub

    Private Sub SendMessage()
        Using _diary As New DmsDiary.Message
            _diary.SendSalesCustomerMessage()
        End Using

    End Sub

    Private Sub ViewCustomer()
        Using Customer As New JalriTo.Customer
            Customer.ViewCustomer()
        End Using
    End Sub

    Private Sub ViewStock()
        Using vehicle As New QualaVel.VehicleReports
            vehicle.DisplayStockList()
        End Using

    End Sub

    ''' <summary>
    ''' Opens the sales-order list filtered to sold, not-closed orders for the current staff number.
    ''' </summary>
    Private Sub ViewOutstandingOrders()
        Using vehicle As New QualaVel.VehicleReports
            vehicle.Sold = True
            vehicle.NotClosed = True
            vehicle.SalesmanNo = dmsuser.StaffNo
            vehicle.DisplaySalesOrders()
        End Using
    End Sub

    Private Sub ViewTelephoneBook()
        Using diary As New DmsDiary.Message
            ' Any exception from the telephone book is caught and dropped, so this form stays open
            ' when the book cannot be shown.
            Try
                diary.ViewTelephoneBook()
            Catch

            End Try
        End Using
    End Sub

#End Region

#Region "Platform independent display code"

    Private Sub BtnClose_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnClose.ItemClick

        Me.Close()

    End Sub

    Private Sub TodayCalendar_PopupMenuShowing(sender As Object, e As DevExpress.XtraScheduler.PopupMenuShowingEventArgs) Handles todayCalendar.PopupMenuShowing
        ' Clears every entry of the scheduler's context menu, so right-clicking shows nothing. New
        ' items are created only through the radial menu.
        DirectCast(e.Menu, DevExpress.Utils.Menu.DXSubMenuItem).Items.Clear()
    End Sub
    Private Sub BtnNewTask_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNewTask.ItemClick
        ' CreateTask runs on its own single-threaded-apartment thread, as Windows Forms UI and COM
        ' components need. The click returns at once and the radial menu closes.
        Dim _thread As New Threading.Thread(AddressOf CreateTask)
        _thread.SetApartmentState(Threading.ApartmentState.STA)
        _thread.Start()
        RadialMenu1.HidePopup()


    End Sub

    Private Sub BtnNewAppointment_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNewAppointment.ItemClick
        ' Same pattern as the task button, but it runs CreateAppointment.
        Dim _thread As New Threading.Thread(AddressOf CreateAppointment)
        _thread.SetApartmentState(Threading.ApartmentState.STA)
        _thread.Start()
        RadialMenu1.HidePopup()

    End Sub

    Private Sub TodayCalendar_AppointmentViewInfoCustomizing(sender As Object, e As AppointmentViewInfoCustomizingEventArgs) Handles todayCalendar.AppointmentViewInfoCustomizing
        ' LabelKey values "1" to "4" each get a pale background. Any other key keeps the
        ' scheduler's default colour.
        Select Case e.ViewInfo.Appointment.LabelKey
            Case "1"
                e.ViewInfo.Appearance.BackColor = System.Drawing.Color.LightBlue
            Case "2"
                e.ViewInfo.Appearance.BackColor = System.Drawing.Color.LightSalmon
            Case "3"
                e.ViewInfo.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
            Case "4"
                e.ViewInfo.Appearance.BackColor = System.Drawing.Color.LightGray
        End Select
    End Sub

    ''' <summary>
    ''' Stores the selected interval in _selectedTime for CreateTask and CreateAppointment to read
    ''' later, then opens the radial menu at the cursor.
    ''' </summary>
    Private Sub TodayCalendar_MouseDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles todayCalendar.MouseDoubleClick
        'Ensures that only one call is performed
        If _handled = False Then
            _selectedTime = todayCalendar.SelectedInterval
            'Code to prevent tasks being created in past dates
            If dms.Iconv(_selectedTime.Start.ToShortDateString, "D") < [Date]() Then
                _handled = False
                Exit Sub
            End If

            Dim popupPosition As Point = MousePosition
            RadialMenu1.ShowPopup(popupPosition)
            RadialMenu1.Expand()
        End If
        ' Cleared on every path, so the next double-click is processed normally.
        _handled = False
    End Sub


    Private Sub TodayCalendar_AppointmentDrop(ByVal sender As System.Object, ByVal e As DevExpress.XtraScheduler.AppointmentDragEventArgs) Handles todayCalendar.AppointmentDrop
        Try
            _selectedTime = e.HitInterval
            ' DayOfWeek gives Sunday as 0, and this remaps it to 7, so Monday..Sunday become 1..7.
            Dim Day As String = CStr(_selectedTime.Start.DayOfWeek)
            If Day = 0 Then Day = 7
            Dim weekday As Date = CDate(todayCalendar.Start.ToShortDateString)

            ' In day view, the calendar's start moves back Day-1 days to its Monday. For example,
            ' a Wednesday drop (Day 3) moves back 2 days. In other views the calendar start is
            ' used as it is.
            If todayCalendar.ActiveViewType = SchedulerViewType.Day Then
                weekday = weekday.AddDays(-Day + 1)

            End If


            Dim ReArrangedDescription() As String = e.EditedAppointment.Description.Split(New String() {Environment.NewLine}, StringSplitOptions.None)
            Dim AppointmentType As String
            ' StatusKey holds "type-salesperson", so "E-123" gives type "E" and salesperson "123".
            ' A key with no hyphen makes Substring throw, and the outer Catch then writes only a
            ' diagnostic.
            AppointmentType = e.EditedAppointment.StatusKey.ToString.Substring(0, e.EditedAppointment.StatusKey.ToString.IndexOf("-"))

            Dim SalesPerson As String = e.EditedAppointment.StatusKey.ToString.Substring(e.EditedAppointment.StatusKey.ToString.IndexOf("-"c) + 1)

            ' Fills the eApp record field by field. Field 3 holds three values: the appointment's
            ' start date, the week date from above, and the day number.
            dms.CreateRecordOnly("eApp")
            If Not e.EditedAppointment.LabelKey = "3" Then
                dms.set_data("eApp", 1, 0, 0, ReArrangedDescription(0))
            Else
                dms.set_data("eApp", 1, 0, 0, e.EditedAppointment.Subject)
            End If
            dms.set_data("eApp", 2, 0, 0, e.EditedAppointment.Location)

            dms.set_data("eApp", 3, 1, 0, dms.Iconv(e.EditedAppointment.Start.ToShortDateString, "D"))
            dms.set_data("eApp", 3, 2, 0, dms.Iconv(weekday, "D"))
            dms.set_data("eApp", 3, 3, 0, Day)

            dms.set_data("eApp", 4, 0, 0, dms.Iconv(e.EditedAppointment.Start.ToShortTimeString, "MT"))
            dms.set_data("eApp", 5, 0, 0, dms.Iconv(e.EditedAppointment.End.ToShortDateString, "D"))
            dms.set_data("eApp", 6, 0, 0, dms.Iconv(e.EditedAppointment.End.ToShortTimeString, "MT"))
            If Not e.EditedAppointment.LabelKey = "3" Then
                ' A one-line description has no element 1. The resulting exception is ignored and
                ' field 7 is left unset.
                Try
                    dms.set_data("eApp", 7, 0, 0, ReArrangedDescription(1))
                Catch

                End Try
            Else
                dms.set_data("eApp", 7, 0, 0, e.EditedAppointment.Description)
            End If
            dms.set_data("eApp", 8, 0, 0, CStr(e.EditedAppointment.LabelKey))
            dms.set_data("eApp", 9, 0, 0, AppointmentType)
            dms.set_data("eApp", 10, 0, 0, SalesPerson)
            ' Field 11 records the user making the change, which is separate from the salesperson
            ' taken from StatusKey in field 10.
            dms.set_data("eApp", 11, 0, 0, dmsuser.StaffNo)
            dms.set_data("eApp", 12, 0, 0, "")
            dms.set_data("eApp", 13, 0, 0, "False")

            ' Sends the whole record in one call to the server program that creates or edits the
            ' appointment.
            dms.CallProg("WIN.SALES.CREATE.EDIT.APPOINTMENT", dms.get_record("eApp"))

        Catch ex As Exception
            MyBase.WriteDiagnostics("frmNewSalesToolkit_todayCalendar_DragDrop - Error: " + ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Builds and sends exactly the same eApp record as the drop handler, using the resized start
    ''' and end times.
    ''' </summary>
    Private Sub TodayCalendar_AppointmentResized(sender As Object, e As AppointmentResizeEventArgs) Handles todayCalendar.AppointmentResized
        Try
            _selectedTime = e.HitInterval
            Dim Day As String = CStr(_selectedTime.Start.DayOfWeek)
            If Day = 0 Then Day = 7
            Dim weekday As Date = CDate(todayCalendar.Start.ToShortDateString)

            If todayCalendar.ActiveViewType = SchedulerViewType.Day Then
                weekday = weekday.AddDays(-Day + 1)

            End If


            Dim ReArrangedDescription() As String = e.EditedAppointment.Description.Split(New String() {Environment.NewLine}, StringSplitOptions.None)
            Dim AppointmentType As String
            AppointmentType = e.EditedAppointment.StatusKey.ToString.Substring(0, e.EditedAppointment.StatusKey.ToString.IndexOf("-"))

            Dim SalesPerson As String = e.EditedAppointment.StatusKey.ToString.Substring(e.EditedAppointment.StatusKey.ToString.IndexOf("-"c) + 1)

            dms.CreateRecordOnly("eApp")
            If Not e.EditedAppointment.LabelKey = "3" Then
                dms.set_data("eApp", 1, 0, 0, ReArrangedDescription(0))
            Else
                dms.set_data("eApp", 1, 0, 0, e.EditedAppointment.Subject)
            End If
            dms.set_data("eApp", 2, 0, 0, e.EditedAppointment.Location)

            dms.set_data("eApp", 3, 1, 0, dms.Iconv(e.EditedAppointment.Start.ToShortDateString, "D"))
            dms.set_data("eApp", 3, 2, 0, dms.Iconv(weekday, "D"))
            dms.set_data("eApp", 3, 3, 0, Day)

            dms.set_data("eApp", 4, 0, 0, dms.Iconv(e.EditedAppointment.Start.ToShortTimeString, "MT"))
            dms.set_data("eApp", 5, 0, 0, dms.Iconv(e.EditedAppointment.End.ToShortDateString, "D"))
            dms.set_data("eApp", 6, 0, 0, dms.Iconv(e.EditedAppointment.End.ToShortTimeString, "MT"))
            If Not e.EditedAppointment.LabelKey = "3" Then
                Try
                    dms.set_data("eApp", 7, 0, 0, ReArrangedDescription(1))
                Catch

                End Try
            Else
                dms.set_data("eApp", 7, 0, 0, e.EditedAppointment.Description)
            End If
            dms.set_data("eApp", 8, 0, 0, CStr(e.EditedAppointment.LabelKey))
            dms.set_data("eApp", 9, 0, 0, AppointmentType)
            dms.set_data("eApp", 10, 0, 0, SalesPerson)
            dms.set_data("eApp", 11, 0, 0, dmsuser.StaffNo)
            dms.set_data("eApp", 12, 0, 0, "")
            dms.set_data("eApp", 13, 0, 0, "False")

            dms.CallProg("WIN.SALES.CREATE.EDIT.APPOINTMENT", dms.get_record("eApp"))

        Catch ex As Exception
            MyBase.WriteDiagnostics("frmNewSalesToolkit_todayCalendar_DragDrop - Error: " + ex.Message, Nothing)
        End Try
    End Sub

    Private Sub TileView2_DoubleClick(sender As Object, e As EventArgs) Handles TileView2.DoubleClick
        Dim view As TileView = TryCast(sender, TileView)
        ' Converts the screen mouse position to grid coordinates and hit-tests it. Double-clicks
        ' that miss a tile do nothing.
        Dim clientPoint As Point = view.GridControl.PointToClient(MousePosition)
        Dim hitInfo As TileViewHitInfo = view.CalcHitInfo(clientPoint)
        Dim value As Object
        If hitInfo.ItemInfo IsNot Nothing Then
            value = TileView2.GetRowCellValue(hitInfo.RowHandle, "EnqNo")
            Dim Enquiry As New JalriTo.Enquiry

            ' Each opened enquiry gets its own EnquiryClosed subscription, so closing it refreshes
            ' this dashboard.
            AddHandler Enquiry.EnquiryClosed, AddressOf RefreshScreen
            Enquiry.RetrieveEnquiry(value)

        End If

    End Sub

    Private Sub TileView2_ItemCustomize(sender As Object, e As TileViewItemCustomizeEventArgs) Handles TileView2.ItemCustomize
        Dim view = TryCast(sender, TileView)
        ' FollowUp codes "5", "6", "7", "8" and "10" pick a tile colour. Other codes keep the
        ' default background.
        Dim EnquiryType = view.GetRowCellValue(e.RowHandle, "FollowUp")
        If EnquiryType = "5" Then
            e.Item.AppearanceItem.Normal.BackColor = Color.LightGoldenrodYellow
        ElseIf EnquiryType = "6" Then
            e.Item.AppearanceItem.Normal.BackColor = Color.LightGreen
        ElseIf EnquiryType = "7" Then
            e.Item.AppearanceItem.Normal.BackColor = Color.LightSkyBlue
        ElseIf EnquiryType = "8" Then
            e.Item.AppearanceItem.Normal.BackColor = Color.LightPink
        ElseIf EnquiryType = "10" Then
            e.Item.AppearanceItem.Normal.BackColor = Color.LightCyan
        End If


        ' Tile elements 4 to 8 are icons. Each is removed when its flag column is "0", or when
        ' Clock is empty, so a tile shows only the icons that apply to it.
        If view.GetRowCellValue(e.RowHandle, "Presentation") = "0" Then
            e.Item.Elements(4).Image = Nothing

        End If
        If view.GetRowCellValue(e.RowHandle, "Demo") = "0" Then
            e.Item.Elements(5).Image = Nothing

        End If
        If view.GetRowCellValue(e.RowHandle, "Px") = "0" Then
            e.Item.Elements(6).Image = Nothing

        End If
        If view.GetRowCellValue(e.RowHandle, "QuotationGiven") = "0" Then
            e.Item.Elements(7).Image = Nothing

        End If
        If view.GetRowCellValue(e.RowHandle, "Clock") = "" Then
            e.Item.Elements(8).Image = Nothing

        End If
    End Sub

    Private Sub btnQuotationOrder_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnQuotationOrder.ItemClick
        CreateSalesOrder()
    End Sub

    Private Sub RptOutstandingEnquiries_RowSelected(ByVal RowNo As Integer) Handles rptOutstandingEnquiries.RowSelected
        Dim value As Object
        ' Column 0 of the selected report row is used as the enquiry number. Opening it is handled
        ' the same way as a tile double-click.
        value = rptOutstandingEnquiries.item(RowNo, 0)
        Dim Enquiry As New Enquiry
        AddHandler Enquiry.EnquiryClosed, AddressOf RefreshScreen
        Enquiry.RetrieveEnquiry(value)

    End Sub

    Private Sub BtnMail_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnMail.ItemClick
        SendMessage()
    End Sub

    Private Sub BtnCustomer_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCustomer.ItemClick
        ViewCustomer()
    End Sub

    Private Sub BtnRefresh_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRefresh.ItemClick
        RefreshScreen()
    End Sub

    Private Sub BtnHandoverDiary_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnHandoverDiary.ItemClick
        ' Opens the handover calendar modally with the service-view flag off, and disposes it when
        ' the dialog closes.
        Const IS_SERVICE_VIEW As Boolean = False
        Using Diary_Handover As New QualaVel.frmVehicleHandoverCalendar(IS_SERVICE_VIEW)
            Diary_Handover.ShowDialog()
        End Using
    End Sub

    Private Sub BtnStockList_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnStockList.ItemClick
        ViewStock()
    End Sub

    Private Sub BtnOrderBook_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnOrderBook.ItemClick
        ViewOutstandingOrders()
    End Sub

    ''' <summary>
    ''' Reloads the screen each time the timer fires, using the same RefreshScreen as the refresh
    ''' button and closed enquiries.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        RefreshScreen()
    End Sub

    Private Sub BtnTelephoneBook_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnTelephoneBook.ItemClick
        ViewTelephoneBook()
    End Sub

    Private Sub TodayCalendar_CustomizeAppointmentFlyout(sender As Object, e As CustomizeAppointmentFlyoutEventArgs) Handles todayCalendar.CustomizeAppointmentFlyout
        ' Hides reminder details in the appointment flyout.
        e.ShowReminder = False
    End Sub

#End Region

    ''' <summary>
    ''' These three members let a caller that holds only the ifrmSales360 interface show, show
    ''' modally, or dispose this form.
    ''' </summary>
    Private Sub ifrmSales360_ShowDialog() Implements ifrmSales360.ShowDialog
        Me.ShowDialog()
    End Sub

    Private Sub ifrmSales360_Show() Implements ifrmSales360.Show
        Me.Show()
    End Sub

    Private Sub ifrmSales360_Dispose() Implements ifrmSales360.Dispose
        Me.Dispose()
    End Sub

    Private Sub frmSales360_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

End Class
