' Ribbon handlers for the sales form switch between day, week, task, enquiry, reminder and
' dashboard views, each awaiting the matching Populate routine before the view is shown. The
' shared _allEnqScreen flag records whether the all-enquiries screen is active, and _allEnqLoaded
' lets that screen skip reloading.
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraBars

Partial Public Class frmSales360New
    Inherits TalvoTia.frmDmsBase

#Region "PART 9"

    Private Async Sub BtnMainView_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnMainView.ItemClick
        ' The calendar and tile view are hidden while they are resized and reloaded, and shown
        ' again only after both populate calls finish.
        _allEnqScreen = False
        todayCalendar.Visible = False
        TileView.Visible = False

        todayCalendar.ActiveViewType = DevExpress.XtraScheduler.SchedulerViewType.Day
        todayCalendar.Anchor = AnchorStyles.Top Or AnchorStyles.Left Or AnchorStyles.Bottom
        ' The day view is pinned at a fixed left position, and its height follows the form, for
        ' example 157 less than a 900-pixel form gives 743.
        todayCalendar.Location = New Point(254, 122)
        todayCalendar.Size = New Size(486, Me.Height - 157)

        Await Me.PopulateDayCalendar()

        Await PopulateOutstandingEnquiries()

        todayCalendar.Visible = True
        TileView.Visible = True

    End Sub
    Private Async Sub BtnWeekView_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnWeekView.ItemClick
        _allEnqScreen = False
        Await PopulateWeekCalendar()
    End Sub

    Private Async Sub BtnAllEnquiries_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnAllEnquiries.ItemClick
        _allEnqScreen = True 'Loading screen for All enquiries
        TileView.Visible = False
        todayCalendar.Visible = False
        ' When _allEnqLoaded is already True the list is not fetched again.
        If _allEnqLoaded = False Then
            Await PopulateAllEnquiry()
        End If
    End Sub

    Private Async Sub BtnAddReminder_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnAddReminder.ItemClick
        Dim MSG As New DmsDiary.Message
        ' Once the task dialog returns, the reminders list is refreshed so a new task appears.
        MSG.CreateTask()
        Await PopulateReminders()
    End Sub

    Private Async Sub RtpReminders_RowSelected(RowNo As Integer) Handles rtpReminders.RowSelected2
        Dim c As New JalriTo.Customer
        ' The first column of the selected row holds the message number, which keys the MESSAGES
        ' record read next.
        Dim MsgNum As String = rtpReminders.Item(RowNo, 0)
        'Need to check if there is a CustomerNo attached to this task
        dms.createrecord("Activity", "MESSAGES", MsgNum)
        Select Case dms.get_data("Activity")
            Case "11"
                'No Action is attached to this Task so show the view Task Screen
                Dim msg As New DmsDiary.Message
                msg.ViewTask(MsgNum)
                Await PopulateReminders()
            Case Else
                ' Reading Activity with index 1 gives the customer number. CInt on MsgNum throws
                ' if that cell is not numeric.
                Dim CustNum As String = dms.get_data("Activity",, 1)
                If IsNothing(c) Then
                    c = New JalriTo.Customer
                End If
                'Create the Contact against the original task
                c.CreateContact(CustNum, CInt(MsgNum), dmsuser.StaffNo)
                Await PopulateReminders()
        End Select

    End Sub

    Private Async Sub RibbonControl1_SelectedPageChanged(sender As Object, e As EventArgs) Handles RibbonControl1.SelectedPageChanged
        Await Me.selecttabs()
    End Sub

    Private Async Function selecttabs() As Task
        ' Pages are checked in order: calendar, tasks, enquiries, dashboard. Any other page
        ' changes nothing. The dashboard branch neither switches tab nor awaits its populate call.
        Select Case RibbonControl1.SelectedPage Is ribbonCalendar
            Case True
                XtraTabControl1.SelectedTabPage = XtraTabPageCalendar
                Await PopulateWeekCalendar()
            Case False
                Select Case RibbonControl1.SelectedPage Is ribbonTasks
                    Case True
                        XtraTabControl1.SelectedTabPage = XtraTabPageTasks
                        Await PopulateTasks()
                    Case False
                        Select Case RibbonControl1.SelectedPage Is ribbonEnquiries
                            Case True
                                XtraTabControl1.SelectedTabPage = XtraTabPageEnquiries
                                Await PopulateOutstandingEnquiries()
                            Case False
                                Select Case RibbonControl1.SelectedPage Is ribbonDashboard
                                    Case True
                                        Call PopulateDashboard()
                                End Select
                        End Select
                End Select

        End Select
    End Function

    Private Async Sub btnDayView_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnDayView.ItemClick
        Await PopulateDayCalendar()
    End Sub

    ''' <summary>
    ''' Checking or unchecking the due-only filter reloads the outstanding enquiries.
    ''' </summary>
    Private Async Sub btnEnquiriesFilterDueOnly_CheckedChanged(sender As Object, e As ItemClickEventArgs) Handles btnEnquiriesFilterDueOnly.CheckedChanged
        Await PopulateOutstandingEnquiries()
    End Sub
#End Region


End Class
