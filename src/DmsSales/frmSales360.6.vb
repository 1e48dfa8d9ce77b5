' Loads the sales screen's enquiry and reminder grids and opens the dialogs that create enquiries,
' tasks and appointments. Both enquiry loaders fill the same grid, rptOutstandingEnquiries,
' through a scratch "tmp" record, and set _allEnqLoaded to record which list was loaded last; each
' clears the grid's format rules before ApplyFormatting runs. Reminders use a separate "tmp1"
' record that holds a staff number and a date. Task and appointment creation read the selected
' calendar slot, show a modal frmSalesAppointment, then reload the week or day calendar to match
' the active view. When the form's handle is created, the calendar and radial menu are set up and
' the outstanding enquiries load first.
Imports TalvoTia
Imports DorleVo
Imports PrideRel
Imports DevExpress.XtraGrid.Views.Grid
Imports System.Net.Mail
Imports DmsObjects
Imports JalriTo
Imports System.Runtime.InteropServices
Imports DevExpress.XtraScheduler
Imports DevExpress.LookAndFeel
Imports WinFormHtmlEditor
Imports DevExpress.XtraBars
Imports DevExpress.XtraCharts
Imports DevExpress.XtraEditors
Imports DevExpress.XtraLayout
Imports DevExpress.XtraLayout.Utils
Imports GalnoTra
Imports DevExpress.Utils
Imports Navigator.Core.Common
Partial Public Class frmSales360
    Inherits TalvoTia.frmDmsBase
    Implements ifrmSales360

    ''' <summary>
    ''' Fills the enquiry grid with outstanding enquiries for _staffno, passed in field 1 of tmp.
    ''' Errors are only written to diagnostics and never rethrown, so an awaiting caller always sees
    ''' success.
    ''' </summary>
    Private Async Function PopulateOutstandingEnquiries() As Threading.Tasks.Task
        Try
            ' ⭐ 1. Force "My Enquiries" section
            _allEnqLoaded = False

            ' ⭐ 2. Prepare the record for filtering by staff
            ' ⭐ 2. Ensure tmp record exists
            dms.CreateRecordOnly("tmp")

            ' ⭐ 3. Apply staff filter
            dms.data("tmp", 1, 0, 0) = _staffno

            ' ⭐ 4. Populate outstanding enquiries (async)
            Await rptOutstandingEnquiries.PopulateCallAsync("WIN.SALES.ENQUIRY.OUTSTANDING", dms.record("tmp"), False)

            ' ⭐ 5. Reset formatting
            rptOutstandingEnquiries.ClearFormatRules()

            ' Formatting is applied to a freshly cleared rule set, so rules from the previously
            ' shown list are not carried over.
            ApplyFormatting()
        Catch ex As Exception
            WriteDiagnostics("frmSales360.vb_PopulateOutstandingEnquiries() - Error: " & ex.Message, Nothing)
        End Try

    End Function

    ''' <summary>
    ''' Loads the enquiry log into the same grid, filtered by the logged-in user's StaffNo in field
    ''' 2 of tmp rather than by _staffno in field 1.
    ''' </summary>
    Private Async Function PopulateAllEnquiry() As Threading.Tasks.Task
        Try
            ' ⭐ 1. Mark all enquiries as loaded
            _allEnqLoaded = True

            ' ⭐ 2. Prepare the record for filtering by staff
            ' ⭐ 2. Ensure tmp record exists
            dms.CreateRecordOnly("tmp")

            ' ⭐ 3. Apply staff filter into tmp.NUM.2
            dms.data("tmp", 2, 0, 0) = dmsuser.StaffNo

            ' ⭐ 4. Populate all enquiries (async)
            Await rptOutstandingEnquiries.PopulateCallAsync("WIN.CUSTOMER.ENQUIRY.LOG", dms.record("tmp"), False)

            ' ⭐ 5. Reset formatting
            rptOutstandingEnquiries.ClearFormatRules()

            ApplyFormatting()
        Catch ex As Exception
            WriteDiagnostics("frmSales360.vb_PopulateAllEnquiry() - Error: " & ex.Message, Nothing)
        End Try

    End Function


    Private Async Function PopulateReminders() As Threading.Tasks.Task
        Try
            ' ⭐ 2. Prepare the record for filtering by staff
            ' ⭐ 2. Ensure tmp record exists
            dms.CreateRecordOnly("tmp1")

            ' ⭐ 3. Apply staff and date filters
            dms.data("tmp1", 1, 0, 0) = _staffno
            ' Field 2 carries _date, so the reminders are those for this staff member on that
            ' date.
            dms.data("tmp1", 2, 0, 0) = _date
            Await rtpReminders.PopulateCallAsync("WIN.GET.SALES.REMINDERS", dms.record("tmp1"), False)

        Catch ex As Exception
            WriteDiagnostics("frmSales360.vb_PopulateReminders() - Error: " & ex.Message, Nothing)
        End Try
    End Function


    ''' <summary>
    ''' RefreshScreen is subscribed to each new Enquiry's EnquiryClosed event, so the screen
    ''' refreshes when that enquiry is closed.
    ''' </summary>
    Private Async Function CreateEnquiry() As Task
        Dim enq As New Enquiry
        AddHandler enq.EnquiryClosed, AddressOf Me.RefreshScreen
        Await enq.CreateEnquiryAsync("")

    End Function


    ''' <summary>
    ''' Opens the appointment dialog with type code "3", whereas CreateAppointment passes "1". As an
    ''' Async Sub it cannot be awaited, and it has no error handling.
    ''' </summary>
    Private Async Sub CreateTask()
        Dim start, finish As String
        start = _selectedTime.Start.ToShortTimeString
        finish = _selectedTime.End.ToShortTimeString()
        Dim cust As String = _selectedTime.Start.ToString("dd/MM/yyyy")
        Dim num As String = dms.GetNextNumber("MESSAGE.NUMBER")
        ' DayOfWeek runs from 0 for Sunday to 6 for Saturday. Remapping Sunday to 7 gives Monday 1
        ' through Sunday 7, which matches the Monday first day of the week.
        Dim day As String = _selectedTime.Start.DayOfWeek
        If day = 0 Then day = 7
        Dim weekStart As Date = todayCalendar.Start.ToShortDateString()
        ' In Day view the calendar start is the shown day, so moving back day minus 1 days reaches
        ' Monday. For example, Wednesday gives 3, and AddDays(-2) lands on Monday.
        If todayCalendar.ActiveViewType = SchedulerViewType.Day Then weekStart = weekStart.AddDays(-day + 1)

        Using appt As New frmSalesAppointment(cust, start, finish, "3", num, day, weekStart, _
                                              _staffno, "")
            appt.ShowDialog()
        End Using

        ' The calendar is reloaded only after the modal dialog closes, so the new entry shows up
        ' in the current view.
        If todayCalendar.ActiveViewType = SchedulerViewType.FullWeek Then
            Await PopulateWeekCalendar()
        Else
            Await PopulateDayCalendar()
        End If

    End Sub


    ''' <summary>
    ''' Same flow as CreateTask, but passes type code "1" to frmSalesAppointment.
    ''' </summary>
    Private Async Sub CreateAppointment()
        Dim start, finish As String
        start = _selectedTime.Start.ToShortTimeString
        finish = _selectedTime.End.ToShortTimeString()
        Dim cust As String = _selectedTime.Start.ToString("dd/MM/yyyy")
        Dim num As String = dms.GetNextNumber("MESSAGE.NUMBER")
        Dim day As String = _selectedTime.Start.DayOfWeek
        If day = 0 Then day = 7
        Dim weekStart As Date = todayCalendar.Start.ToShortDateString()
        If todayCalendar.ActiveViewType = SchedulerViewType.Day Then weekStart = weekStart.AddDays(-day + 1)

        Using appt As New frmSalesAppointment(cust, start, finish, "1", num, day, weekStart, _
                                              _staffno, "")
            appt.ShowDialog()
        End Using
        If todayCalendar.ActiveViewType = SchedulerViewType.FullWeek Then
            Await PopulateWeekCalendar()
        Else
            Await PopulateDayCalendar()
        End If

    End Sub
    ''' <summary>
    ''' Any exception during setup or the first enquiry load is swallowed with no diagnostics.
    ''' </summary>
    Private Async Sub FrmNewSalesToolkit_HandleCreated(sender As Object, e As EventArgs) Handles Me.HandleCreated
        Try
            RadialMenu1.CollapseOnOuterMouseClick = True
            RadialMenu1.CloseOnOuterMouseClick = True
            todayCalendar.OptionsView.FirstDayOfWeek = DevExpress.XtraScheduler.FirstDayOfWeek.Monday
            _isInit = False
            todayCalendar.GoToToday()
            Await PopulateOutstandingEnquiries()

        Catch ex As Exception
        End Try
    End Sub

    Private Async Sub BtnCreateEnquiry_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnCreateEnquiry.ItemClick
        Await CreateEnquiry()
    End Sub
End Class
