' Event handlers and loaders for the sales dashboard form. Clicking a tile, double-clicking a task
' row or selecting an enquiries report row opens an Enquiry and subscribes RefreshScreen to its
' EnquiryClosed event, so closing it reloads whichever ribbon page is active. Dropping a tile into
' another group sends the enquiry, new stage and staff number to a host program through a
' temporary dms record. RefreshScreen chooses the tab and loader from the selected ribbon page,
' and PopulateDayCalendar fills the scheduler storage from rows that a host call returns for
' _staffno and _date.
Imports DevExpress.XtraGrid
Imports DevExpress.XtraScheduler
Imports JalriTo

Partial Public Class frmSales360New
  Inherits TalvoTia.frmDmsBase
  Implements ifrmSales360

  Private Sub TileView1_Click(sender As Object, e As EventArgs) Handles TileView1.Click
    Dim view As DevExpress.XtraGrid.Views.Tile.TileView = TryCast(sender, DevExpress.XtraGrid.Views.Tile.TileView)

    ' MousePosition is in screen coordinates, and CalcHitInfo needs coordinates relative to the
    ' grid control, so the point is converted first.
    Dim screenPos As Point = view.GridControl.PointToClient(MousePosition)
    Dim calc = view.CalcHitInfo(screenPos)

    ' Clicks on empty space or group headers give no item info and are ignored.
    If calc.ItemInfo IsNot Nothing Then
      Dim row_id = TileView1.GetRowCellValue(calc.RowHandle, "Ref").ToString()

      Dim enq As New Enquiry()
      ' The handler is attached before retrieval so the active page reloads once the enquiry
      ' window closes.
      AddHandler enq.EnquiryClosed, AddressOf RefreshScreen
      enq.RetrieveEnquiry(row_id)
    End If
  End Sub

  Private Sub TileView1_BeforeItemDrop(sender As Object, e As Views.Tile.BeforeItemDropEventArgs) Handles TileView1.BeforeItemDrop
    ' The drop only reports the move to the host program, and the call's return value is not
    ' examined.
    dms.CreateRecordOnly("tmp")
    dms.data("tmp", 1) = CType(TileView1.GetRowCellValue(e.RowHandle, "Ref"), String) 'Enq No
    dms.data("tmp", 2) = e.NewGroupColumnValue.ToString 'Stage
    dms.data("tmp", 3) = dmsuser.StaffNo

    dms.CallProg("WIN.ENQUIRY.CHANGE.STAGE", dms.record("tmp"))
  End Sub

  Private Sub TileView_Click(sender As Object, e As EventArgs) Handles TileView.Click

  End Sub

  Private Sub gridViewTasks_DoubleClick(sender As Object, e As EventArgs) Handles gridViewTasks.DoubleClick
    ' The DXMouseEventArgs location is already relative to the grid. The enquiry number comes from
    ' the "EnqNo" column of the underlying DataRow rather than a view cell.
    Dim e2 As DevExpress.Utils.DXMouseEventArgs = TryCast(e, DevExpress.Utils.DXMouseEventArgs)
    Dim view As DevExpress.XtraGrid.Views.Grid.GridView = TryCast(sender, DevExpress.XtraGrid.Views.Grid.GridView)

    Dim info As DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitInfo
    info = view.CalcHitInfo(e2.Location)
    If info.InRow OrElse info.InRowCell Then
      Dim row_id As String = view.GetDataRow(info.RowHandle)("EnqNo").ToString()

      Dim enq As New Enquiry()
      AddHandler enq.EnquiryClosed, AddressOf RefreshScreen
      enq.RetrieveEnquiry(row_id)
    End If
  End Sub

  Private Sub todayCalendar_Click(sender As Object, e As EventArgs) Handles todayCalendar.Click

  End Sub

  Private Sub btnViewOtherSalesExec_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnViewOtherSalesExec.ItemClick
    ' A second instance of this form is opened modally for the chosen staff number, and both
    ' dialogs are disposed by their Using blocks.
    Using frm As New frmChooseSalesExec

      If frm.ShowDialog = DialogResult.OK Then
        Using frm2 As New frmSales360New(frm.StaffNo)
          frm2.ShowDialog()
        End Using
      End If
    End Using
  End Sub

  Private Sub populateDate()
    dms.CreateRecordOnly("Date")
    ' _date goes through the dms record so dataDate can return it as a Date, and the editor is
    ' only assigned when it holds a different value.
    dms.data("Date", 1) = _date

    If barEditDate.EditValue <> dms.dataDate("Date", 1) Then
      barEditDate.EditValue = dms.dataDate("Date", 1)
    End If

  End Sub

  Private Sub BarButtonItem1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem1.ItemClick

  End Sub

  Private Sub ApplyFormatting()
    Dim nowDate As Date = Now

    ' '#' and '-' are copied literally by the custom date format, giving the #MM-dd-yyyy# date
    ' literal that the filter expressions below compare against.
    Dim nDate = nowDate.ToString("#MM-dd-yyyy#")

    ' Rows are coloured by the first letter of Type: E, T, Z and F each get their own colours.
    allEnquiriesReport.SetConditionalFormatting("Type", "StartsWith([Type], 'E')", Color.White, Color.SteelBlue, True)
    allEnquiriesReport.SetConditionalFormatting("Type", "StartsWith([Type], 'T')", Color.Black, Color.LightSteelBlue, True)
    allEnquiriesReport.SetConditionalFormatting("Type", "StartsWith([Type], 'Z')", Color.Black, Color.LightGray, True)
    allEnquiriesReport.SetConditionalFormatting("Type", "StartsWith([Type], 'F')", Color.Black, Color.LightGreen, True)
    ' "!=?" means the value is not null, so only set Next Contact dates earlier than today turn
    ' orange-red, and today's date turns green.
    allEnquiriesReport.SetConditionalFormatting("Next Contact", "[Next Contact] !=? And [Next Contact] <" + nDate, Color.White, Color.OrangeRed, True)
    allEnquiriesReport.SetConditionalFormatting("Next Contact", "[Next Contact] ==" + nDate, Color.White, Color.ForestGreen, True)

  End Sub

  Private Sub BarButtonItem2_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem2.ItemClick
    Me.populateAllEnquiries()
  End Sub

  Private Sub allEnquiriesReport_RowClicked(rowno As Integer) Handles allEnquiriesReport.RowClicked
    ' The clicked row number is kept in rows, and RowSelected2 reads from it instead of its own
    ' argument.
    rows = rowno
  End Sub

  Private Sub allEnquiriesReport_RowSelected2(rowNo As Integer) Handles allEnquiriesReport.RowSelected2
    ' Column 0 of the last clicked row holds the enquiry number passed to RetrieveEnquiry.
    Dim value = allEnquiriesReport(rows, 0)
    Dim enq As New Enquiry()
    AddHandler enq.EnquiryClosed, AddressOf RefreshScreen
    enq.RetrieveEnquiry(value)
  End Sub

  Private Sub btnPxQuote_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPxQuote.ItemClick
    Using pxfrm As New DmsSales.frmPxQuotation
      pxfrm.ShowDialog()
    End Using
  End Sub

  Private Sub XtraTabDashboard_Paint(sender As Object, e As PaintEventArgs) Handles XtraTabDashboard.Paint

  End Sub

  ''' <summary>
  ''' Async Sub lets this run as an event handler. If none of the calendar, tasks or enquiries pages
  ''' is selected, it does nothing. The week view keeps its week loader, and any other calendar view
  ''' reloads as a day.
  ''' </summary>
  Private Async Sub RefreshScreen()
    Dim blTodayCalendar = (RibbonControl1.SelectedPage Is ribbonCalendar)
    Dim blTasks = (RibbonControl1.SelectedPage Is ribbonTasks)
    Dim blEnquiries = (RibbonControl1.SelectedPage Is ribbonEnquiries)

    If blTodayCalendar Then
      Me.XtraTabControl1.SelectedTabPage = XtraTabPageCalendar
      If Me.todayCalendar.ActiveViewType = SchedulerViewType.FullWeek Then
        Await PopulateWeekCalendar()
      Else
        Await PopulateDayCalendar()
      End If
    Else
      If blTasks Then
        Me.XtraTabControl1.SelectedTabPage = XtraTabPageTasks
        Await PopulateTasks()
      Else
        If blEnquiries Then
          Me.XtraTabControl1.SelectedTabPage = XtraTabPageEnquiries
          Await PopulateOutstandingEnquiries()
        End If
      End If
    End If
  End Sub

  Private Async Function PopulateDayCalendar() As Task
    Try
      Me.todayCalendar.ActiveViewType = SchedulerViewType.Day

      dms.CreateRecordOnly("tmp")
      dms.CreateRecordOnly("calendar")

      ' The host program takes the staff number in field 1 and the date in field 2, and it returns
      ' one multivalue per appointment.
      dms.data("tmp", 1, 0, 0) = _staffno
      dms.data("tmp", 2, 0, 0) = _date
      '  "Call \WIN.SALES.ENQUIRY.CALENDAR"
      dms.record("calendar") = Await dms.CallProgAsync("WIN.SALES.ENQUIRY.CALENDAR", dms.record("tmp"))

      Dim startTimeInHours As String
      Dim startTimeInMinutes As String
      Dim endTimeInHours As String
      Dim endTimeInMinutes As String
      Dim appointment As Appointment
      Dim contact As String
      Dim company As String
      Dim desc As String
      Dim ref As String
      Dim dateParts() As String

      ' Storage is cleared before the empty check, so a day with no appointments shows an empty
      ' calendar.
      todayCalendarStorage.Appointments.Clear()
      todayCalendarStorage.Resources.Clear()

      If dms.data("calendar", 1, 1, 0) = "" Then Exit Function

      For s = 1 To dms.Dcount("calendar", 1, 0)
        appointment = todayCalendarStorage.CreateAppointment(DevExpress.XtraScheduler.AppointmentType.Normal)

        ' Attributes 2 and 3 hold seconds since midnight. For example, 34200 gives 9 hours, and
        ' 34200 Mod 3600 = 1800 gives 30 minutes, so the time reads 9:30. Only a zero minute is
        ' padded to "00".
        startTimeInHours = Int(dms.datanumeric("calendar", 2, s, 0) / 3600) 'Apply formatting to times so they don't look weird
        startTimeInMinutes = CStr(CLng(dms.datanumeric("calendar", 2, s, 0) Mod 3600) / 60)
        If startTimeInMinutes = "0" Then startTimeInMinutes = "00"
        endTimeInHours = Int(dms.datanumeric("calendar", 3, s, 0) / 3600)
        endTimeInMinutes = CStr(CLng(dms.datanumeric("calendar", 3, s, 0) Mod 3600) / 60)
        If endTimeInMinutes = "0" Then endTimeInMinutes = "00"
        Dim overallTime = startTimeInHours & ":" & startTimeInMinutes & " - " & endTimeInHours & ":" & endTimeInMinutes

        contact = dms.data("calendar", 4, s, 0)
        company = dms.data("calendar", 5, s, 0)
        desc = dms.data("calendar", 6, s, 0)
        ref = dms.data("calendar", 8, s, 0)


        ' A label of "3" shows the company as the subject with no location. Every other label
        ' shows the contact and puts the company above the description.
        If ref <> "3" Then
          appointment.Subject = contact
          appointment.Description = company & vbNewLine & desc
          appointment.Location = dms.data("calendar", 7, s, 0)
        Else
          appointment.Subject = company
          appointment.Description = desc
        End If

        appointment.LabelKey = ref

        ' StatusKey joins attributes 1 and 10 with a hyphen.
        appointment.StatusKey = dms.data("calendar", 1, s, 0) & "-" & dms.data("calendar", 10, s, 0)

        ' DateOConv is split as day/month/two-digit year, and "20" is prefixed to form the year.
        ' Seconds are always zero.
        dateParts = dms.DateOConv(_date).Split("/"c)
        appointment.Start = New Date(CInt("20" + dateParts(2)), CInt(dateParts(1)), CInt(dateParts(0)), CInt(Int(startTimeInHours)), CInt(Int(startTimeInMinutes)), "0")
        appointment.End = New Date(CInt("20" + dateParts(2)), CInt(dateParts(1)), CInt(dateParts(0)), CInt(Int(endTimeInHours)), CInt(Int(endTimeInMinutes)), "0")

        todayCalendarStorage.Appointments.Add(appointment)

      Next s


    Catch ex As Exception

      ' Errors are logged and not rethrown, so the calendar may be left partly filled.
      WriteDiagnostics("frmSales360New.vb_PopulateDayCalendar() - Error: " & ex.Message, Nothing)

    End Try

  End Function


End Class
