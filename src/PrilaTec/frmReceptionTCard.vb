' Shows jobs as cards grouped into status columns, and rebuilds the whole display on a timer, on
' Start, on a manual refresh or after the receptionist filter changes. Two container panels are
' used in turn. Populate flips CurrentPanel, PopulateScreenLayout fills that container with one
' tCardPanel column per status, and PopulateJobs fetches the job list and drops each tCardJob into
' the column keyed by its status. Only when the new container is complete is it brought to the
' front, and then the previous container's controls are cleared and disposed. The FilterList and
' ExtraStatus records stay in dms for the form's lifetime and are read on every rebuild.
Imports DorleVo.clsDmsData
Public Class frmReceptionTCard
    Inherits TalvoTia.frmDmsBase

    ''' <summary>
    ''' Running x position for the next status column, reset to 0 before each rebuild and advanced
    ''' by AddPanel.
    ''' </summary>
    Private Shadows _Left As Integer
    ''' <summary>
    ''' Index 0 and 1 pair with PanelToBuild; each holds the tCardPanel columns of that container,
    ''' keyed by status code.
    ''' </summary>
    Private Panels(1) As Collection
    Private Jobs(1) As Collection
    Private ds As DataSet

    ''' <summary>
    ''' Two full-form containers, one on show while the other is rebuilt, so the user never sees a
    ''' half-built screen.
    ''' </summary>
    Private PanelToBuild(1) As System.Windows.Forms.Panel

    ''' <summary>
    ''' Index of the container being built; Populate flips it between 0 and 1 before building.
    ''' </summary>
    Private CurrentPanel As Integer

    ''' <summary>
    ''' Re-entry guard, so a timer tick or refresh that arrives mid-rebuild is ignored.
    ''' </summary>
    Private _Populating As Boolean = False
    ''' <summary>
    ''' Tallest column height plus 500, kept across rebuilds and only ever raised; used to size the
    ''' form and containers.
    ''' </summary>
    Private _MaxHeight As Integer

    Private _TodaysJobsOnly As Boolean = False
    Private _Estimates As Boolean

    Private _refreshedHeight As Integer
    Private _refreshedWidth As Integer

    Private Declare Function SetProcessWorkingSetSize Lib "kernel32.dll" (ByVal process As IntPtr, ByVal minimumWorkingSetSize As Int32, ByVal maximumWorkingSetSize As Int32) As Int32

    ''' <summary>
    ''' FilterList is created once here, so the receptionist filter survives every rebuild; later
    ''' code only reads it or replaces it.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()
        'This filter is used to switch off the appointments of a particular receptionist from the tCard screen.
        dms.CreateRecordOnly("FilterList")
    End Sub

    Public Property TodaysJobsOnly() As Boolean
        Get
            Return _TodaysJobsOnly
        End Get
        Set(ByVal Value As Boolean)
            _TodaysJobsOnly = Value
        End Set
    End Property

    Public Property Estimates() As Boolean
        Get
            Return _Estimates
        End Get
        Set(ByVal Value As Boolean)
            _Estimates = Value
        End Set
    End Property

    Private Sub frmReceptionTCard_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            CheckForIllegalCrossThreadCalls = False

            ' 600000 ms, so the screen rebuilds itself every 10 minutes once Start has run.
            Me.Timer1.Interval = 600000

            StatusBar1.Visible = False

            Panels(0) = New Collection()
            Panels(1) = New Collection()

            Jobs(0) = New Collection()
            Jobs(1) = New Collection()

            PanelToBuild(0) = New Panel()
            PanelToBuild(1) = New Panel()


            PanelToBuild(0).Name = "Panel 0"
            PanelToBuild(1).Name = "Panel 1"

            PanelToBuild(0).Size = Me.Size
            PanelToBuild(1).Size = Me.Size

            PanelToBuild(0).Left = 0
            PanelToBuild(0).Top = 0

            PanelToBuild(1).Left = 0
            PanelToBuild(1).Top = 0

            PanelToBuild(0).Visible = False
            PanelToBuild(1).Visible = False


            ' Both containers start hidden and are sized to the form; Populate makes them visible
            ' after the first build.
            Me.Controls.Add(PanelToBuild(0))
            Me.Controls.Add(PanelToBuild(1))

            ' Loaded once at load time; PopulateScreenLayout turns each entry into an extra column
            ' on every rebuild.
            dms.CreateRecordOnly("ExtraStatus") ' This record will hold some extra statuses
            dms.record("ExtraStatus") = JobCard.getExtraStatus()

        Catch ex As Exception
            WriteDiagnostics("frmReceptionTCard.vb_frmReceptionTCard_Load - Error: " & ex.Message, Nothing)
        End Try
    End Sub


    ''' <summary>
    ''' Builds the next screen into the spare container, swaps it to the front, then frees the old
    ''' one. The timer is stopped for the duration and restarted at the end, so ticks cannot stack.
    ''' </summary>
    Private Sub Populate(Optional ByVal ForceRefresh As Boolean = False)
        Try
            Dim i As Integer

            If _Populating Then
                Exit Sub
            End If

            _Populating = True

            Timer1.Stop()

            ' Keeps the index of the container now on show, so it can be torn down after the swap.
            i = CurrentPanel

            If CurrentPanel = 0 Then
                CurrentPanel = 1
            Else
                CurrentPanel = 0
            End If

            _Left = 0
            PopulateScreenLayout()
            PopulateJobs(ForceRefresh)
            ' Both containers end up visible; BringToFront on the newly built one decides which is
            ' seen.
            If CurrentPanel = 1 Then
                PanelToBuild(0).Visible = True
                PanelToBuild(1).Visible = True
                PanelToBuild(1).BringToFront()
            Else
                PanelToBuild(1).Visible = True
                PanelToBuild(0).Visible = True
                PanelToBuild(0).BringToFront()
            End If

            ' The old container is emptied before its jobs and columns are disposed, so no
            ' disposed control stays parented to the form.
            PanelToBuild(i).Controls.Clear()

            'Dispose the job controls.
            For j As Integer = 1 To Jobs(i).Count
                Try
                    CType(Jobs(i).Item(j), tCardJob).Dispose()
                Catch
                End Try

            Next
            Jobs(i) = New Collection()

            For j As Integer = 1 To Panels(i).Count
                Try
                    CType(Panels(i).Item(j), tCardPanel).Dispose()
                Catch
                End Try
            Next
            Panels(i) = New Collection()

            ' Setting Height raises SizeChanged, so ResizeScreen stretches both containers to the
            ' new tallest column.
            If _MaxHeight > 0 Then
                Me.Height = _MaxHeight
            End If
            Try
                ' Win32 treats -1, -1 as a request to trim the working set, giving back the memory
                ' of the disposed controls.
                If Not dms.Is64BitOperatingSystem Then
                    SetProcessWorkingSetSize(Process.GetCurrentProcess.Handle, -1, -1)
                End If
            Catch
            End Try
            Timer1.Start()
            _Populating = False
        Catch ex As Exception
            WriteDiagnostics("frmReceptionTCard.vb_Populate - Error: " & ex.Message, Nothing)
        End Try
    End Sub


    ''' <summary>
    ''' Adds the status columns left to right in the order listed; the second argument is the key
    ''' PopulateJobs uses to place jobs.
    ''' </summary>
    Sub PopulateScreenLayout()
        Dim DoneAppointment As Boolean = True
        Try
            dms.CreateRecordOnly("syspars")
            dms.CreateRecordOnly("tmp")
            dms.data("tmp", 1, 0, 0) = dmsuser.StaffNo
            dms.data("tmp", 2, 0, 0) = dmsuser.BranchNo
            If dms.hasLicence("Bodyshop") AndAlso dmsuser.Parameter("BodyShop") Then
                ' DoneAppointment is always True, so this picks the estimate columns when
                ' Estimates is True and the bodyshop workflow otherwise.
                Select Case Estimates
                    Case DoneAppointment
                        AddPanel("Awaiting Contact", "0.1")
                        AddPanel("Awaiting Estimate", "0.2")
                        AddPanel("Awaiting Authorisation", "0.3")
                        AddPanel("Total Loss", "0.4")
                    Case Else
                        AddPanel("Appointment", "1")
                        AddPanel("Not Started", 3)
                        AddPanel("Awaiting Restart", "5.01")
                        AddPanel("Strip", 5)
                        AddPanel("Panel", "5.07")
                        AddPanel("Paint", "5.08")
                        AddPanel("Refit", "5.09")
                        AddPanel("Valet/QC", "5.5")
                        AddPanel("At Subcontractor", "5.04")
                        AddPanel("Completed", 6)
                        AddPanel("Completed with Invoice Query", "6.6")
                        AddPanel("Invoiced", 10)
                End Select
            Else
                AddPanel("Appointment", "1")
                AddPanel("Not Started", 3)
                AddPanel("Awaiting Restart", "5.01")
                AddPanel("In Work", 5)
                AddPanel("Parts On Order", "5.02")
                AddPanel("Awaiting Authorisation", "5.03")
                AddPanel("At Subcontractor", "5.04")
                AddPanel("Awaiting Test", "5.05")
                AddPanel("Awaiting Valet", "5.5")

                For I As Integer = 1 To dms.Dcount("ExtraStatus", 1, 0)
                    AddPanel(dms.data("ExtraStatus", 1, I, 0), dms.data("ExtraStatus", 2, I, 0))
                Next

                AddPanel("Completed", 6)
                AddPanel("Awaiting Warranty Costing", "6.5")
                AddPanel("Invoiced", 10)
            End If
        Catch ex As Exception
            WriteDiagnostics("frmReceptionTCard.vb_PopulateScreenLayout - Error: " & ex.Message, Nothing)
        End Try
    End Sub


    ''' <summary>
    ''' Creates one status column at the running x position and registers it in the current
    ''' container under PanelType.
    ''' </summary>
    Private Sub AddPanel(ByVal Description As String, ByVal PanelType As String)
        Try

            Dim oPanel As New tCardPanel(Description, PanelType)
            oPanel.Left = _Left
            ' Columns sit side by side with a 1-pixel gap; for example, with widths of 100 the
            ' lefts are 0, 101 and 202.
            _Left = _Left + oPanel.Width + 1



            Try
                ' A duplicate status key makes the keyed Add throw. The column is then added
                ' unkeyed, so it still shows but no job can be routed to it.
                Panels(CurrentPanel).Add(oPanel, PanelType)
            Catch ex As Exception
                DmsMsgbox("Problems in adding job status: " + oPanel.PanelDescription, MsgBoxStyle.OkOnly, Nothing)
                Panels(CurrentPanel).Add(oPanel)
            End Try

            PanelToBuild(CurrentPanel).Controls.Add(oPanel)
        Catch ex As Exception
            WriteDiagnostics("frmReceptionTCard.vb_AddPanel - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Fetches the branch's jobs from the server program, filters them, and adds each remaining job
    ''' to the column whose key matches its status.
    ''' </summary>
    Private Sub PopulateJobs(Optional ByVal ForceRefresh As Boolean = False)
        Dim PanelNo As String
        Try

            dms.CreateRecordOnly("JobList")
            dms.data("JobList", 1, 0, 0) = dmsuser.BranchNo

            If ForceRefresh = True Then
                ' Attribute 2 is only set when a forced refresh is asked for; otherwise it is left
                ' as CreateRecordOnly made it.
                dms.data("JobList", 2, 0, 0) = "1" 'ForceRefresh?
            End If
            dms.record("JobList") = dms.CallProg("WIN.WORKS.RECEPTION.SCREEN", dms.record("JobList"))

            Dim count As Integer = dms.Dcount("JobList", 0, 0)
            Dim DisplayJob As Boolean = True

            ' Job rows start at attribute 3 of the returned record.
            For i As Integer = 3 To count

                DisplayJob = True

                ' If the receptionist filter in attribute 1 is set, the job's value 3 must appear
                ' in it; an empty filter lets every job through.
                If dms.data("FilterList", 1, 0, 0) = "" OrElse dms.locate("FilterList", dms.data("JobList", i, 3, 0), 1, 0) <> 0 Then
                    DisplayJob = True
                Else
                    DisplayJob = False
                End If
                ' The second filter list works the same way on the job's value 25, but it can only
                ' hide jobs.
                If dms.data("FilterList", 2, 0, 0) <> "" AndAlso dms.locate("FilterList", dms.data("JobList", i, 25, 0), 2, 0) = 0 Then
                    DisplayJob = False
                End If

                ' With TodaysJobsOnly set, jobs whose value 8 differs from [Date]() are hidden.
                If TodaysJobsOnly AndAlso dms.datanumeric("JobList", i, 8, 0) <> [Date]() Then
                    DisplayJob = False
                End If
                ' Jobs whose value 13 is below 2 are always shown, overriding every filter above.
                If dms.datanumeric("JobList", i, 13, 0) < 2 Then
                    DisplayJob = True
                End If
                If DisplayJob Then
                    Dim oJob As tCardJob = New tCardJob(dms, i)
                    Jobs(CurrentPanel).Add(oJob)
                    PanelNo = dms.data("JobList", i, 17, 0)
                    ' Status 2 has no column of its own, so these jobs join the Appointment column
                    ' keyed "1".
                    If PanelNo = "2" Then
                        PanelNo = "1"
                    End If
                    Try
                        ' If no column has this key, the exception is swallowed. The job then
                        ' stays in Jobs, so it is still disposed later, but it is never shown.
                        With Panels(CurrentPanel).Item(PanelNo)
                            .AddControl(oJob)
                            ' For example, a column 700 high makes _MaxHeight at least 1200.
                            If .Height + 500 > _MaxHeight Then
                                _MaxHeight = .Height + 500
                            End If
                        End With
                    Catch ex As Exception
                    End Try
                End If

            Next

        Catch ex As Exception
            WriteDiagnostics("frmReceptionTCard.vb_PopulateJobs - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Only halts the automatic refresh; the current screen stays as it is.
    ''' </summary>
    Public Sub [Stop]()
        Try
            Timer1.Stop()
        Catch ex As Exception
            WriteDiagnostics("frmReceptionTCard.vb_Stop - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' The first Populate builds the screen and starts the timer.
    ''' </summary>
    Public Sub [Start]()
        Populate()
    End Sub

    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Populate()
    End Sub
    ''' <summary>
    ''' Passing True sets the force-refresh flag in the request PopulateJobs sends.
    ''' </summary>
    Public Sub ManualRefreshData(Optional ByVal ForceRefresh As Boolean = False)
        Populate(ForceRefresh)
    End Sub

    Private Sub frmReceptionTCard_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.SizeChanged
        ResizeScreen()
    End Sub

    ''' <summary>
    ''' Sizes both containers to the form width and to the taller of the form height and _MaxHeight,
    ''' so columns longer than the window are not clipped.
    ''' </summary>
    Private Sub ResizeScreen()
        Try
            Dim Height As Integer

            ' Skips the work when SizeChanged fires without a real change, for instance when
            ' Populate sets the same height again.
            If _refreshedHeight = Me.Height AndAlso _refreshedWidth = Me.Width Then
                Exit Sub
            End If

            _refreshedHeight = Me.Height
            _refreshedWidth = Me.Width

            If _MaxHeight < Me.Height Then
                Height = Me.Height
            Else
                Height = _MaxHeight
            End If

            Height = Height

            PanelToBuild(0).Width = Me.Width
            PanelToBuild(1).Width = Me.Width

            PanelToBuild(0).Height = Height
            PanelToBuild(1).Height = Height

            PanelToBuild(0).Left = 0
            PanelToBuild(0).Top = 0

            PanelToBuild(1).Left = 0
            PanelToBuild(1).Top = 0
        Catch ex As Exception
            WriteDiagnostics("frmReceptionTCard.vb_ResizeScreen - Error: " & ex.Message, Nothing)
        End Try
    End Sub
    Private Sub frmReceptionTCard_VisibleChanged(sender As Object, e As EventArgs) Handles MyBase.VisibleChanged

    End Sub
    ''' <summary>
    ''' Opens the filter dialog with the current job list and filter, keeps whatever filter it
    ''' returns, and rebuilds at once so the new filter takes effect.
    ''' </summary>
    Public Sub filterbyReceptionist()
        Try

            Dim frmFilterby As frmFilterByReceptionist = New frmFilterByReceptionist(dms.record("JobList"), dms.record("FilterList"))
            frmFilterby.ShowDialog()
            ' The filter is read back before Dispose, because the dialog's FilterList cannot be
            ' relied on afterwards.
            dms.record("FilterList") = frmFilterby.FilterList
            frmFilterby.Dispose()
            frmFilterby = Nothing

            Populate()
        Catch ex As Exception
            WriteDiagnostics("frmReceptionTCard.vb_filterbyReceptionist - Error: " & ex.Message, Nothing)
        End Try
    End Sub

End Class
