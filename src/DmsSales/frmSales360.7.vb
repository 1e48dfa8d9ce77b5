' Event handlers for the sales form's calendar, appointment editing and toolbar view switches.
' Calendar navigation stores the new start date in _date and reloads the week, or the day plus
' tasks, but only once _isInit is cleared. The view buttons share one order of steps: hide the
' panels, lay them out against the form's current size, load data, then show them again.
' _allEnqScreen records which layout is active, and _allEnqLoaded stops the all-enquiries grid
' from being rebuilt on every visit.
Imports DevExpress.XtraBars
Imports DevExpress.XtraScheduler.Xml
Imports DmsCommon
Imports DmsOleDbLayer
Imports DmsSales.ModFunctions
Imports DmsSalesOrder
Imports Navigator.Core
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraScheduler
Imports DevExpress.XtraScheduler.Native
Imports DmsDiary
Imports DevExpress.XtraTab
Imports JalriTo

Partial Public Class frmSales360
    Inherits TalvoTia.frmDmsBase

#Region "Declarations"

#End Region

#Region "EVENTS"
    ''' <summary>
    ''' Reloads only when the converted start date differs from _date. Week view reloads the week;
    ''' every other view reloads the day and the task list.
    ''' </summary>
    Private Async Sub TodayCalendar_VisibleIntervalChanged(sender As Object, e As EventArgs) Handles todayCalendar.VisibleIntervalChanged
        'Populate calendar
        If Not _isInit Then
            Dim newDate As String = Me.dms.Iconv(todayCalendar.Start.ToString("dd/MM/yyyy"), "D")
            ' _date is updated before the await, so a second change to the same date during the
            ' reload is skipped.
            If newDate <> Me._date Then
                If todayCalendar.ActiveViewType = SchedulerViewType.FullWeek Then
                    Me._date = newDate
                    Await PopulateWeekCalendar()
                Else
                    Me._date = newDate
                    Await PopulateDayCalendar()
                    Await PopulateTasks()
                End If
            End If
        End If

    End Sub
    ''' <summary>
    ''' Every branch sets e.Handled, so the scheduler's built-in editor never opens. Appointments
    ''' with no subject and no description do nothing.
    ''' </summary>
    Private Async Sub TodayCalendar_EditAppointmentFormShowing(sender As Object, e As DevExpress.XtraScheduler.AppointmentFormEventArgs) Handles todayCalendar.EditAppointmentFormShowing
        Me._selectedTime = Me.todayCalendar.SelectedInterval

        If e.Appointment.Description <> "" Or e.Appointment.Subject <> "" Then

            RadialMenu1.Collapse(False)

            ' Maps DayOfWeek to a Monday-based number by turning Sunday's 0 into 7. A Wednesday
            ' gives 3.
            Dim intDayNumber As String = Me._selectedTime.Start.DayOfWeek
            If intDayNumber = 0 Then
                intDayNumber = 7
            End If

            ' In day view this steps back from the visible day to that week's Monday: Wednesday
            ' (3) goes back two days. Week view already starts at the week start and is used as
            ' is.
            Dim dtmWeekStart As Date = Me.todayCalendar.Start.ToShortDateString
            If Me.todayCalendar.ActiveViewType = SchedulerViewType.Day Then
                dtmWeekStart = dtmWeekStart.AddDays(-(intDayNumber - 1))
            End If

            ' The description is read by line position: line one holds the contact and line two
            ' the phone. Appointments with label key "3" carry no phone line.
            Dim arrDescription() As String = e.Appointment.Description.Split(
    New String() {Environment.NewLine},
    StringSplitOptions.None
)
            Dim contact As String = arrDescription(0)
            Dim phone As String = ""
            If e.Appointment.LabelKey <> "3" Then
                phone = arrDescription(1)
            End If


            ' StatusKey is read as "number-status" and split at the first hyphen, so "123-Open"
            ' gives "123" and "Open". The key must contain a hyphen.
            Dim appointmentno As String = e.Appointment.StatusKey.ToString.Substring(0, e.Appointment.StatusKey.ToString.IndexOf("-"))
            Dim appointmentstatus As String = e.Appointment.StatusKey.ToString.Substring(e.Appointment.StatusKey.ToString.IndexOf("-"c) + 1)

            Using dia As New frmSalesAppointment(e.Appointment.Subject,
                                                 appointmentno,
                                                 contact,
                                                 phone,
                                                 e.Appointment.Location,
                                                 e.Appointment.Start.ToShortDateString,
                                                 e.Appointment.Start.ToShortTimeString,
                                                 e.Appointment.End.ToShortTimeString,
                                                 e.Appointment.LabelKey,
                                                 intDayNumber,
                                                 dtmWeekStart,
                                                 appointmentstatus,
                                                 _staffno)

                ' The dialog is modal, so the view that is active after it closes is repopulated
                ' to show any changes.
                dia.ShowDialog()

            End Using

            e.Handled = True
            If Me.todayCalendar.ActiveViewType = SchedulerViewType.FullWeek Then

                Await PopulateWeekCalendar()
            Else

                Await PopulateDayCalendar()

            End If
            e.Handled = True
        Else
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' Restores the dashboard layout. For a form 800 high, the tile view spans y 122 to 417 and the
    ''' tab control starts at 445 with a fixed height of 317. The saved enquiry filter is cleared
    ''' before the outstanding enquiries reload.
    ''' </summary>
    Private Async Sub BtnMainView_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnMainView.ItemClick


        Me._allEnqScreen = False

        LabelControl1.Visible = False
        todayCalendar.Visible = False
        TileView.Visible = False
        tabActivity.Visible = False

        todayCalendar.ActiveViewType = SchedulerViewType.Day
        todayCalendar.Anchor = AnchorStyles.Left Or AnchorStyles.Bottom Or AnchorStyles.Top
        todayCalendar.Location = New Point(254, 122)
        todayCalendar.Size = New Size(486, (Me.Height - 157))
        TileView.Anchor = AnchorStyles.Left Or AnchorStyles.Bottom Or AnchorStyles.Top Or AnchorStyles.Right
        TileView.Location = New Point(750, 122)
        TileView.Size = New Size(Me.Width - 765, (Me.Height - 505))

        tabActivity.Anchor = AnchorStyles.Left Or AnchorStyles.Bottom Or AnchorStyles.Right
        tabActivity.Location = New Point(750, (Me.Height - 505) + 150)
        tabActivity.Size = New Size(Me.Width - 765, 317)

        tpgReminders.PageVisible = True

        tpgOverdue.Text = "Overdue Contacts"

        Await PopulateDayCalendar()
        rptOutstandingEnquiries.ClearSavedFilter()
        Await PopulateOutstandingEnquiries()

        LabelControl1.Visible = True
        todayCalendar.Visible = True
        TileView.Visible = True
        tabActivity.Visible = True


    End Sub
    ''' <summary>
    ''' The week calendar fills the main area. The tile view, label and tab control stay hidden
    ''' until another view shows them.
    ''' </summary>
    Private Async Sub BtnWeekView_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnWeekView.ItemClick

        _allEnqScreen = False

        TileView.Visible = False
        LabelControl1.Visible = False
        todayCalendar.Visible = False
        tabActivity.Visible = False


        todayCalendar.ActiveViewType = SchedulerViewType.FullWeek
        todayCalendar.Anchor = AnchorStyles.Left Or AnchorStyles.Bottom Or AnchorStyles.Top Or AnchorStyles.Right
        todayCalendar.Location = New Point(254, 122)
        todayCalendar.Size = New Size(Me.Width - 279, Int(Me.Height - 169))

        Await PopulateWeekCalendar()

        todayCalendar.Visible = True
    End Sub
    ''' <summary>
    ''' Reuses the tab control as a full-size grid: the reminders page is hidden and the overdue
    ''' page is relabelled. Data loads only while _allEnqLoaded is False; otherwise the earlier grid
    ''' contents stay.
    ''' </summary>
    Private Async Sub BtnAllEnquiries_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnAllEnquiries.ItemClick

        _allEnqScreen = True

        TileView.Visible = False
        todayCalendar.Visible = False
        LabelControl1.Visible = False
        tabActivity.Visible = False

        tabActivity.Anchor = AnchorStyles.Left Or AnchorStyles.Bottom Or AnchorStyles.Top Or AnchorStyles.Right
        tabActivity.Location = New Point(254, 122)
        tabActivity.Size = New Size(Me.Width - 279, Int(Me.Height - 169))

        tpgReminders.PageVisible = False
        tpgOverdue.Text = "All Enquiries"

        If Not _allEnqLoaded Then
            rptOutstandingEnquiries.ClearSavedFilter()
            Await PopulateAllEnquiry()
        End If

        tabActivity.Visible = True
    End Sub
    ''' <summary>
    ''' After the task is created, the reminders list refreshes only if its tab is selected.
    ''' </summary>
    Private Async Sub BtnAddReminder_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnAddReminder.ItemClick

        Dim frm As New DmsDiary.Message
        frm.CreateTask()
        If tabActivity.SelectedTabPage.Name = "tpgReminders" Then
            Await PopulateReminders()
        End If

    End Sub
#End Region

End Class
