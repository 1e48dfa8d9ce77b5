' Drives a workshop planning screen where unscheduled jobs, shown as tiles in a grid, are dragged
' onto a timeline scheduler to become appointments, which are then sent to a backend program on
' save. On load, the form fills request records with the user's branch, awaits backend calls that
' return jobs and technicians, and binds each reply's first table to its grid through a DataView.
' Mouse-move and drag-over handlers keep HoverTime set to the cell under the pointer, so the drop
' handler can start the new appointment at that slot. A right-click on appointment content stores
' its job number, customer and reference in fields that the context-menu actions read later, so
' those actions use whatever that last right-click captured.
Imports DevExpress.XtraScheduler
Imports DevExpress.XtraScheduler.Drawing
Imports DevExpress.XtraScheduler.Tools
Imports DevExpress.XtraGrid.Views.Tile
Imports DevExpress.XtraGrid.Views.Tile.ViewInfo
Imports DorleVo.clsDmsData

Public Class frmWorkshopController
    Dim dragStartPoint As Point
    Dim jobNo As String
    ''' <summary>
    ''' Start of the timeline cell last under the pointer; AddAppointment takes only its hour and
    ''' minute as the new appointment's start time.
    ''' </summary>
    Dim HoverTime As DateTime
    Dim MouseLocation As Point
    Dim job As WorkshopControllerJob
    ''' <summary>
    ''' Job number and customer ID of the appointment last right-clicked, read by the menu actions
    ''' that open the contact and assign dialogs.
    ''' </summary>
    Dim CustomerID As String
    ''' <summary>
    ''' View over the jobs grid table; a dropped job's row is deleted from it so its tile leaves the
    ''' list.
    ''' </summary>
    Dim jobsDV As DataView
    Dim techsDV As DataView
    ''' <summary>
    ''' Appointments created by drops on this form; BuildSaveRecord writes only these, not every
    ''' appointment in the storage.
    ''' </summary>
    Dim appList As New List(Of Appointment)
    Dim appointmentRef As Appointment
    Dim assignedTech As String


    Public Sub New()
        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        InitTimeScales()
    End Sub

    Private Sub InitTimeScales()
        Dim scales As TimeScaleCollection = SchedulerControl1.TimelineView.Scales
        Try
            ' Begin the update to prevent multiple scales recalculations.
            scales.BeginUpdate()
            ' Removes the existing scales so the quarter-hour scale added below is the only one.
            scales.Clear()
            ' Add a quarter hour scale.
            Dim scale1 As New TimeScaleFixedInterval(TimeSpan.FromMinutes(15))
            scale1.Width = 125
            scales.Add(scale1)

            SchedulerControl1.ActiveViewType = SchedulerViewType.Timeline

            ' Work time runs from 09:00 to 18:00 in the timeline.
            SchedulerControl1.Views.TimelineView.WorkTime.Start = TimeSpan.Parse("09:00:00")

            SchedulerControl1.Views.TimelineView.WorkTime.End = TimeSpan.Parse("18:00:00")

            SchedulerControl1.Views.TimelineView.TimeIndicatorDisplayOptions.ShowOverAppointment = True

            SchedulerControl1.Views.TimelineView.AppointmentDisplayOptions.AppointmentHeight = 50

        Catch ex As Exception
            DmsMsgbox(ex.ToString, MsgBoxStyle.Critical, Nothing)
        Finally
            ' End update.
            scales.EndUpdate()
        End Try
    End Sub

    Private Sub SchedulerControl1_AppointmentDrop(sender As Object, eh As AppointmentDragEventArgs) Handles SchedulerControl1.AppointmentDrop

        ' Refuses a drag that would make an appointment start in the past, e.g. moving one to
        ' 08:00 at 10:30 today is not applied.
        If eh.EditedAppointment.Start < DateTime.Now Then
            eh.AllowThisAppointment = False
        End If
    End Sub

    Private Sub SchedulerControl1_EditAppointmentFormShowing(sender As Object, e As AppointmentFormEventArgs) Handles SchedulerControl1.EditAppointmentFormShowing

        Try


            ' Handling the event suppresses the built-in edit form; opening an appointment shows
            ' the job progress card instead, keyed by the job number kept in Subject.
            e.Handled = True
            Dim jobNo As String = e.Appointment.Subject
            If jobNo IsNot String.Empty Then
                JobCard.DisplayJobProgress(jobNo)
            End If
        Catch ex As Exception
            DmsMsgbox(ex.Message, MsgBoxStyle.OkOnly, Nothing)
        End Try
    End Sub

    Private Sub schedulerControl1_PopupMenuShowing(sender As Object, e As PopupMenuShowingEventArgs) Handles SchedulerControl1.PopupMenuShowing
        Select Case e.Menu.Id

            Case SchedulerMenuItemId.CellContextMenu
                ''themes appear to use the same menu items on all platforms
                ''so can't hide the menu items directly
                e.Menu.Items.Clear()
                Dim Option1 As DevExpress.XtraScheduler.SchedulerMenuItem
                Dim Option2 As DevExpress.XtraScheduler.SchedulerMenuItem
                Dim Option3 As DevExpress.XtraScheduler.SchedulerMenuItem

                ' Each item runs its handler with the job fields captured by the last right-click
                ' in MouseUp.
                Option1 = New SchedulerMenuItem("Send Message To Technician", AddressOf TechnicianCommunication)
                Option2 = New SchedulerMenuItem("Send Message To Reception", AddressOf ReceptionCommunication)
                Option3 = New SchedulerMenuItem("Assign Technician To Job", AddressOf AssignTechnicianToJob)
                e.Menu.Items.Add(Option1)
                e.Menu.Items.Add(Option2)
                e.Menu.Items.Add(Option3)
            ' Appointment and all other menus are emptied, so no built-in commands are offered.
            Case SchedulerMenuItemId.AppointmentContextMenu
                e.Menu.Items.Clear()

            Case Else
                e.Menu.Items.Clear()
        End Select
    End Sub

    Private Sub ReceptionCommunication(sender As Object, e As EventArgs)
        Try

            ' Uses jobNo and CustomerID from the last right-click; the Using block disposes the
            ' dialog after it closes.
            Using frm As New frmWorkshopControllerReceptionContact(jobNo, CustomerID)
                frm.ShowDialog()
            End Using
        Catch ex As Exception
            DmsMsgbox(ex.Message, MsgBoxStyle.Information, Nothing)
        End Try
    End Sub

    Private Sub schedulerControl1_MouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles SchedulerControl1.MouseUp
        If e.Button = System.Windows.Forms.MouseButtons.Right Then
            Dim info As SchedulerHitInfo = SchedulerControl1.ActiveView.ViewInfo.CalcHitInfo(e.Location, False)

            Select Case info.HitTest
                ' Only a hit on appointment content updates the stored fields; right-clicking an
                ' empty cell keeps the previous job's values, which the cell menu then uses.
                Case SchedulerHitTest.AppointmentContent
                    Dim apv As AppointmentViewInfo = DirectCast(info.ViewInfo, AppointmentViewInfo)
                    jobNo = apv.Appointment.Subject
                    ' Description holds the customer ID, as set in AddAppointment.
                    CustomerID = apv.Appointment.Description
                    appointmentRef = apv.Appointment
            End Select
        End If
    End Sub
    Private Sub SchedulerControl1_CustomizeAppointmentFlyout(sender As Object, e As CustomizeAppointmentFlyoutEventArgs) Handles SchedulerControl1.CustomizeAppointmentFlyout

    End Sub
    Private Sub SchedulerControl1_AppointmentFlyoutShowing(sender As Object, e As AppointmentFlyoutShowingEventArgs) Handles SchedulerControl1.AppointmentFlyoutShowing

        ' The flyout subject is replaced with fixed text before being passed to the custom flyout
        ' form.
        e.FlyoutData.Subject = "Customer: Mr John Doe, RegNo: AB12CDE, Job: MOT"

        Dim cont As New frmWorkshopControllerAppFlyout(e.FlyoutData.Subject, e.FlyoutData.Start, e.FlyoutData.End)
        Dim con As New DevExpress.XtraScheduler.AppointmentFlyoutControl
        ' A Form must have TopLevel set to False before it can be hosted as a child control inside
        ' the flyout.
        cont.TopLevel = False
        e.Control = cont
    End Sub

    Private Sub OnSchedulerControlCustomDrawAppointmentFlyoutSubject(ByVal sender As Object, ByVal e As DevExpress.XtraScheduler.CustomDrawAppointmentFlyoutSubjectEventArgs)
        e.Handled = True

    End Sub

    ''' <summary>
    ''' Creates an appointment for a dropped job, storing the job number in Subject, customer in
    ''' Description and technician in Location, which is where the save, menu and edit code read
    ''' them back.
    ''' </summary>
    Private Sub AddAppointment(job As WorkshopControllerJob)
        Dim appointment1 As Appointment = SchedulerDataStorage1.CreateAppointment(AppointmentType.Normal)

        appointment1.Subject = job.JobNo
        appointment1.Description = job.CustomerId
        appointment1.Location = job.Technician

        ' Hour and minute are taken as strings; a minute of 0 is padded so the text reads 14:00
        ' rather than 14:0.
        Dim HH As String = HoverTime.Hour
        Dim mm As String = HoverTime.Minute
        If mm = "0" Then mm = "00"
        Dim jobEndHH As String = job.AppointmentEnd.Hour
        Dim jobEndmm As String = 0.0
        If jobEndmm = "0" Then jobEndmm = "00"
        Dim Time As String = HH & ":" & mm & " - " & jobEndHH & ":" & jobEndmm

        ' The date comes from the DMS date split on "/" as day, month and two-digit year, with
        ' "20" prefixed, so 05/03/24 gives 5 March 2024; the hovered cell's own date is not used.
        Dim dateArray = dms.DateOConv(DorleVo.clsDmsData.Date).Split("/"c)
        appointment1.Start = New Date("20" & dateArray(2), dateArray(1), dateArray(0), Int(HH), Int(mm), "0")
        ' Duration is JobTime in hours, so a JobTime of 1.5 starting at 10:15 ends at 11:45.
        appointment1.End = appointment1.Start.AddHours(job.JobTime)
        appList.Add(appointment1)

        ' Add the appointment to the Calendar.
        SchedulerDataStorage1.Appointments.Add(appointment1)

    End Sub

    Private Sub SchedulerControl1_DragDrop(sender As Object, e As DragEventArgs) Handles SchedulerControl1.DragDrop
        Try
            Dim dragItem As TileViewItem = CType(e.Data.GetData("DevExpress.XtraGrid.Views.Tile.TileViewItem"), TileViewItem)
            If dragItem Is Nothing Then Return
            ' Reads the Job, Customer and Job Time columns of the dragged tile; if Job Time does
            ' not parse as a number, the Catch shows the message and nothing is added.
            Dim JobToAdd As New WorkshopControllerJob With {.JobNo = dragItem("Job").ToString, .CustomerId = dragItem("Customer").ToString, .JobTime = CDbl(dragItem("Job Time").ToString)}
            AddAppointment(JobToAdd)
            ' Removed only after the appointment is added, so the same job cannot be dropped
            ' twice; the tile's row handle is used as the DataView index.
            jobsDV.Delete(dragItem.RowHandle)
        Catch ex As Exception
            DmsMsgbox(ex.Message, MsgBoxStyle.OkOnly, Nothing)
        End Try

    End Sub

    Private Sub SchedulerControl1_DragEnter(sender As Object, e As DragEventArgs) Handles SchedulerControl1.DragEnter
        ' Accepting all effects lets the tile drag, started with Copy, be dropped here.
        e.Effect = DragDropEffects.All
    End Sub

    Private Sub SchedulerControl1_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles SchedulerControl1.MouseMove
        ' Check if the mouse is over the time slot and keep its location.
        Dim target As SchedulerHitInfo = SchedulerControl1.ActiveView.ViewInfo.CalcHitInfo(e.Location, False)
        MouseLocation = New System.Drawing.Point(e.X, e.Y)
        If target.HitTest = SchedulerHitTest.Cell Then
            ' Keep the date and time.
            HoverTime = target.ViewInfo.Interval.Start
            ' The form title echoes the hovered slot time.
            Me.Text = HoverTime.ToString
        End If


    End Sub

    Private Sub SchedulerControl1_DragOver(sender As Object, e As DragEventArgs) Handles SchedulerControl1.DragOver
        ' Check if the mouse is over the time slot and keep its location.
        Dim vi As SchedulerViewInfoBase = SchedulerControl1.ActiveView.ViewInfo

        ' DragOver reports screen coordinates, so they are converted to client coordinates before
        ' hit testing, unlike MouseMove where e.Location is already client-relative.
        MouseLocation = SchedulerControl1.PointToClient(New Point(e.X, e.Y))

        Dim target As SchedulerHitInfo = vi.CalcHitInfo(MouseLocation, False)
        If target.HitTest = SchedulerHitTest.Cell Then

            HoverTime = target.ViewInfo.Interval.Start
            Me.Text = HoverTime.ToString
        End If

    End Sub
    Private Sub GetOpeningTime()
        dms.createrecord("Shift", "PARAMETERS", "NEW.WORKS.SHIFTS." & dmsuser.BranchNo, DorleVo.clsDmsData.ReadAction.Normal)
        Dim day As Integer
        day = Date.Today.DayOfWeek

        Dim openingHour As Integer = dms.get_data("shift", day, 0, 0) / 100
        SchedulerControl1.Start = SchedulerControl1.Start.AddHours(DateTime.Now.Hour)
    End Sub
    Private Sub JobsGridControl_MouseDown(sender As Object, e As MouseEventArgs) Handles JobsGridControl.MouseDown
        If e.Button = System.Windows.Forms.MouseButtons.Left Then dragStartPoint = e.Location
    End Sub
    ''' <summary>
    ''' A click that misses every tile does nothing; a hit shows progress for that tile's Job value.
    ''' </summary>
    Private Sub TileView1_Click(sender As Object, e As EventArgs) Handles TileView1.Click
        Dim view As TileView = TryCast(sender, TileView)
        Dim pt As Point = view.GridControl.PointToClient(Control.MousePosition)
        Dim hitInfo As TileViewHitInfo = view.CalcHitInfo(pt)

        If hitInfo.ItemInfo IsNot Nothing Then

            Dim selectedAppTile As String = TileView1.GetRowCellValue(hitInfo.RowHandle, "Job").ToString
            JobCard.DisplayJobProgress(selectedAppTile)
        End If

    End Sub


    Private Sub JobsGridControl_MouseMove(sender As Object, e As MouseEventArgs) Handles JobsGridControl.MouseMove

        Dim dragView As TileView = TryCast(JobsGridControl.MainView, TileView)
        If dragView IsNot Nothing Then

            Dim hitInfo As TileViewHitInfo = dragView.CalcHitInfo(e.Location)

            ' A drag starts as soon as the mouse moves over a tile with the left button held; the
            ' TileViewItem itself is the data object that DragDrop retrieves by its type name.
            If hitInfo.Item IsNot Nothing AndAlso e.Button = MouseButtons.Left Then
                dragView.GridControl.DoDragDrop(hitInfo.Item, DragDropEffects.Copy)
            End If
        End If

    End Sub

    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        Try
            BuildSaveRecord()
            ' The reply from the save program replaces the Save record; a first field of "0" in
            ' the reply marks failure.
            dms.set_record("Save", dms.CallProg("WIN.WORKS.WORKSHOP.CONTROLLER.SAVE.JOBS", dms.get_record("Save")))
            If dms.get_data("Save", 1, 0, 0) = "0" Then
                DmsMsgbox("Unable to save data! Please try again and if issue persists then contact helpdesk!", MsgBoxStyle.Exclamation, Nothing)
            End If
        Catch ex As Exception
            DmsMsgbox(ex.Message, MsgBoxStyle.OkOnly, Nothing)
        End Try
    End Sub

    Private Sub BuildSaveRecord()
        Try
            dms.CreateRecordOnly("Save")
            ' Appointment i becomes entry i+1 with job number, start, end and technician in fields
            ' 1 to 4, so the first appointment is entry 1.
            For i As Integer = 0 To appList.Count - 1
                dms.set_data("Save", i + 1, 1, 0, appList.ElementAt(i).Subject)
                dms.set_data("Save", i + 1, 2, 0, appList.ElementAt(i).Start)
                dms.set_data("Save", i + 1, 3, 0, appList.ElementAt(i).End)
                dms.set_data("Save", i + 1, 4, 0, appList.ElementAt(i).Location)
            Next
        Catch ex As Exception
            DmsMsgbox(ex.Message, MsgBoxStyle.OkOnly, Nothing)
        End Try
    End Sub

    Private Sub AssignTechnicianToJob()
        Try
            ' Passes the technician record loaded at form load; on OK the chosen technician goes
            ' into Location of the last right-clicked appointment, which BuildSaveRecord sends as
            ' field 4.
            Using frm As New frmWorkshopControllerAssignTechToJob(jobNo, dms.get_record("TechsGrid"))
                frm.ShowDialog()
                If frm.DialogResult = DialogResult.OK Then
                    appointmentRef.Location = frm.GetAssignedTech
                End If
            End Using
        Catch ex As Exception
            DmsMsgbox(ex.Message, MsgBoxStyle.OkOnly, Nothing)
        End Try
    End Sub
    Private Async Function PopulateComms() As Task
        ' By the time this runs, JobsGrid holds the jobs reply rather than the branch request,
        ' because PopulateJobs replaced it.
        Await CommsReport.PopulateCallAsync("GET.COMMS.WORKSHOP.CONTROLLER", dms.get_record("JobsGrid"), False)
    End Function
    Private Async Function PopulateJobs() As Task
        ' The request record is overwritten with the reply, then a DataSet is built from it; its
        ' first table's default view is bound so deletions on drop show in the grid.
        dms.set_record("JobsGrid", Await dms.CallProgAsync("WIN.WORKS.WORKSHOP.CONTROLLER.GET.JOBS", dms.get_record("JobsGrid")))
        Dim ds As DataSet = dms.BuildDataSet("JobsGrid")
        jobsDV = ds.Tables(0).DefaultView
        JobsGridControl.DataSource = jobsDV
    End Function
    Private Async Function PopulateTechnicians() As Task
        dms.set_record("TechsGrid", Await dms.CallProgAsync("WIN.WORKS.WORKSHOP.CONTROLLER.GET.TECHNICIANS", dms.get_record("TechsGrid")))
        Dim ds As DataSet = dms.BuildDataSet("TechsGrid")
        techsDV = ds.Tables(0).DefaultView
        TechsGridControl.DataSource = techsDV
    End Function

    Private Async Sub frmWorkshopController_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        SchedulerControl1.OptionsView.FirstDayOfWeek = FirstDayOfWeek.Monday
        ' Moves the scheduler's start forward by the current hour of day so the timeline opens
        ' near the present.
        SchedulerControl1.Start = SchedulerControl1.Start.AddHours(DateTime.Now.Hour)

        dms.CreateRecordOnly("JobsGrid")
        dms.set_data("JobsGrid", 1, 0, 0, dmsuser.BranchNo)
        dms.CreateRecordOnly("TechsGrid")
        dms.set_data("TechsGrid", 1, 0, 0, dmsuser.BranchNo)
        ' Awaited in order: jobs, then technicians, then comms, which relies on the jobs reply
        ' already being in JobsGrid.
        Await PopulateJobs()
        Await PopulateTechnicians()

        Await PopulateComms()

    End Sub

    Private Async Sub TechnicianCommunication(sender As Object, e As EventArgs)
        Try
            Dim frm As Form = New frmWorkshopTechContact(jobNo)
            frm.ShowDialog()
            ' The comms list is fetched again only when the dialog returns OK.
            If frm.DialogResult = DialogResult.OK Then Await PopulateComms()
        Catch ex As Exception
            DmsMsgbox(ex.Message, MsgBoxStyle.Information, Nothing)
        End Try
    End Sub
End Class
