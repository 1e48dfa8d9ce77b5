' Dialog that turns a vehicle's outstanding work into one or more workshop job cards. A
' constructor fetches the vehicle details with dms.callprog and stores them in the shared dms
' records veh and JobsDone. Load then checks for a live job, sets the workshop number in the
' Branch record and fills DmsTable1 with rows of hidden code, description and workshop number;
' AddJob drops any row already listed in JobsDone. The user can add rows, remove them or move them
' to other workshops, which switches the form to multi-workshop mode and grows WorkshopList. On
' Create, CreateJob books one job card per workshop that still has rows and closes the form, and
' the caller reads GoToJobNo, WasCancelled and VehiclePrepAdded after Display returns.
Imports System.Windows.Forms
Imports DorleVo

Friend Class frmCreateWorkshopOrder
    Inherits TalvoTia.frmDmsBase
    ''' <summary>
    ''' Decides whether a SHOWROOM.WORKSHOP.NUMBER value of "999" is obeyed by
    ''' checkLiveWorkshopOrder and setBranch; only the stock-number constructor can set it False.
    ''' </summary>
    Private _checkParam As Boolean = True

#Region "Class Constructor From Vehicle Object"

    ''' <summary>
    ''' Reads value 1 of veh field 236, so it needs a constructor that loaded veh; setLookUp uses
    ''' value 2 of the same field.
    ''' </summary>
    Public Function getdashBoardstatus() As String
        Return dms.data("veh", 236, 1, 0)

    End Function
    ''' <summary>
    ''' Leaves currentVehicle and dms unset, so nothing below has vehicle data to read.
    ''' </summary>
    Sub New()
        Me.InitializeComponent()

    End Sub
    ''' <summary>
    ''' Loads the details for xVehicle.StockNo into the veh and JobsDone records that Load, AddJob
    ''' and checkLiveWorkshopOrder read; _checkParam is always True on this path.
    ''' </summary>
    Public Sub New(ByVal xVehicle As Vehicle, ByVal xDms As clsDmsData, ByVal xautomatic As Boolean)
        MyBase.New()
        Me.InitializeComponent()

        Me.currentVehicle = xVehicle
        Me.dms = xDms
        If xautomatic Then
            Me.automatic = xautomatic
        End If

        'Get the job outstanding message
        dms.createrecordonly("JobsDone")
        dms.createrecordonly("tmp")
        ' The tmp record carries the stock number as field 1 into the program call, and the result
        ' becomes JobsDone.
        dms.data("tmp", 1, 0, 0) = Me.currentVehicle.StockNo
        dms.record("JobsDone") = dms.callprog("WIN.VEHICLE.DETAILS", dms.record("tmp"))
        dms.createrecordonly("veh")
        dms.record("veh") = dms.record("JobsDone")
        ' JobsDone is narrowed to the text of field 120, so the later "PDI" search and the
        ' duplicate check in AddJob look only at that field.
        dms.record("JobsDone").StringVal = dms.data("JobsDone", 120, 0, 0)
        _checkParam = True

    End Sub
    ' Class Consturt From Stock no for old fuction
    Public Sub New(ByVal StockNo As String, ByVal xDms As clsDmsData, ByVal xautomatic As Boolean, ByVal CheckParam As Boolean)
        MyBase.New()
        Me.InitializeComponent()
        ' Only StockNo is filled in, so VehicleType, RegNo, PdiDate and the option and prep counts
        ' keep whatever defaults Vehicle gives them.
        Me.currentVehicle = New Vehicle
        Me.currentVehicle.StockNo = StockNo
        Me.dms = xDms
        If xautomatic Then
            Me.automatic = xautomatic
        End If
        dms.createrecordonly("JobsDone")
        dms.createrecordonly("tmp")
        dms.data("tmp", 1, 0, 0) = Me.currentVehicle.StockNo
        dms.record("JobsDone") = dms.callprog("WIN.VEHICLE.DETAILS", dms.record("tmp"))
        dms.createrecordonly("veh")
        dms.record("veh") = dms.record("JobsDone")
        dms.record("JobsDone").StringVal = dms.data("JobsDone", 120, 0, 0)
        _checkParam = CheckParam
    End Sub

#End Region
    Private currentVehicle As Vehicle
    Private automatic As Boolean = False 'Suppresses vehicle details screen when workshop order is created when converting with an order
    ''' <summary>
    ''' Row number of the last clicked table row, held as text; it is empty until a row is clicked
    ''' and keeps its value after a delete.
    ''' </summary>
    Private HighlightedRow As String
    ''' <summary>
    ''' Set by checkBodyshop from the BODYSHOPS parameter for the current workshop number.
    ''' </summary>
    Dim _Bodyshop As Boolean = False
    Private dashboardStatus As String = ""
    ''' <summary>
    ''' Filled only when the user answers Yes to the live-job prompt, with that job's number, for
    ''' the caller to open.
    ''' </summary>
    Private _goToJobNo As String = ""
    ''' <summary>
    ''' True when the live-job prompt was answered with anything other than Yes or No.
    ''' </summary>
    Private _cancelled As Boolean = False
    ''' <summary>
    ''' Turns True the first time a row is given to another workshop and is never reset; from then
    ''' on btnCreate books one card per WorkshopList entry and CreateJob takes only rows of the
    ''' workshop it is given.
    ''' </summary>
    Private IsMultiWorkshop As Boolean = False
    Public ReadOnly Property GoToJobNo() As String
        Get
            Return _goToJobNo
        End Get
    End Property
    Public ReadOnly Property WasCancelled() As Boolean
        Get
            Return _cancelled
        End Get
    End Property
    ''' <summary>
    ''' Filled by CreateJob and never cleared, so with several job cards it gathers the prep numbers
    ''' of all of them.
    ''' </summary>
    Private _vehiclePrepAdded As New List(Of String)
    ''' <summary>
    ''' The numbers n of the PREPn rows booked into a job card, which are the value positions of
    ''' the vehicle's mechanical prep lines; Nothing when none was booked.
    ''' </summary>
    Public ReadOnly Property VehiclePrepAdded() As String()
        Get
            If _vehiclePrepAdded.Count = 0 Then Return Nothing
            Return _vehiclePrepAdded.ToArray()
        End Get
    End Property
    Private Sub setLookUp()
        ' The lookup name ends with value 2 of veh field 236.
        DmsLookup1.LookupItemName = "DASHBOARD.VEHICLE.STOCK.STATUS." & dms.data("veh", 236, 2, 0)
    End Sub

    ' load event of form
    Private Sub frmCreateWorkshopOrder_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' A True result means the form is already closing, either to open the live job or on
            ' cancel, so no rows are built.
            If checkLiveWorkshopOrder() Then
                Exit Sub
            End If
            setLookUp()
            'Set the table properties
            With DmsTable1
                ' Column 1, zero width, holds the job code that CreateJob switches on, column 2
                ' the description and column 3 the workshop number.
                .Cols = 3
                .ColWidth(1) = 0
                .ColWidth(2) = .Width - 40
                .ColHeaderDesc(2) = "Job Request"
                .ColHeaderDesc(3) = "Workshop No"
            End With


            'Create the branch record and calculate the branch number
            setBranch()
            ' WorkshopList starts with the workshop in force now; DmsButton1_Click appends more,
            ' and btnCreate walks the list in multi-workshop mode.
            dms.createrecordonly("WorkshopList")
            dms.data("WorkshopList", 1, 1, 0) = dms.data("Branch", 1, 0, 0)
            If Me._Bodyshop Then
                ' The two-argument overload leaves column 3 empty, and CreateJob skips rows
                ' without a workshop number.
                Me.AddJob("N", "Bodyshop Estimate")
            Else
                If Not currentVehicle.IsPdiComplete Then

                    'Has the pdi been done already
                    dms.createrecordonly("PdiJobs")
                    ' The tmp record is reused, now carrying the user's branch number as field 1
                    ' into the PDI jobs call.
                    dms.createrecordonly("tmp")
                    dms.data("tmp", 1, 0, 0) = CStr(dmsuser.BranchNo)
                    dms.record("PdiJobs") = dms.callprog("WIN.WORKS.PDI.JOBS", dms.record("tmp"))

                    ' A "PDI" anywhere in the narrowed JobsDone text counts as an earlier request,
                    ' so an information-only NOPDI row is shown instead.
                    If dms.record("JobsDone").StringVal.IndexOf("PDI") <> -1 Then
                        Me.AddJob("NOPDI", "PDI already Requested", dms.data("Branch", 1, 0, 0))
                    Else
                        ' Field 1 holds the PDI job text for new vehicles and field 2 the text for
                        ' all others; their subvalue marks are shown as ", ".
                        Dim pdiJob As String = dms.data("PdiJobs", 1, 0, 0)
                        Dim vanJob As String = dms.data("PdiJobs", 2, 0, 0)
                        If currentVehicle.VehicleType = Vehicle.NewUsed.NewVehicle Then
                            Me.AddJob("PDI", pdiJob.Replace(clsDmsData.SVM, ", "), dms.data("Branch", 1, 0, 0))
                        Else
                            Me.AddJob("PDI", vanJob.Replace(clsDmsData.SVM, ", "), dms.data("Branch", 1, 0, 0))
                        End If
                    End If

                Else
                    Me.AddJob("NOPDI", "NO PDI Required : PDI'd on " & currentVehicle.PdiDate, dms.data("Branch", 1, 0, 0))
                End If

                Dim i As Integer
                ' Dealer option rows use their index as the code, for example "1" and "2", and
                ' CreateJob books them as repairs jobs.
                For i = 1 To currentVehicle.DealerOptionCount
                    Me.AddJob(i, "FIT " & currentVehicle.DealerOptionDescription(i), dms.data("Branch", 1, 0, 0))
                Next

                'See if we need to fit number plates
                dms.createrecord("NoFitPlates", "PARAMETERS", "NO.FIT.PLATES." & dmsuser.BranchNo, clsDmsData.ReadAction.RefreshProtect)
                ' Unless this branch's NO.FIT.PLATES value is "1", a new vehicle with a
                ' registration always gets a plate-fitting row; when it is "1", the row is still
                ' added unless veh field 125 is "2" or "5".
                If dms.data("NoFitPlates", 1, 0, 0) <> "1" Then
                    If currentVehicle.RegNo <> "" And currentVehicle.VehicleType = Vehicle.NewUsed.NewVehicle Then
                        Me.AddJob("regno", "Fit Number plates : " & currentVehicle.RegNo, dms.data("Branch", 1, 0, 0))
                    End If
                Else
                    'If the dashboard state is not 2 or 5 then add a job for regnum
                    If dms.data("veh", 125, 0, 0) <> "2" And dms.data("veh", 125, 0, 0) <> "5" Then
                        If currentVehicle.RegNo <> "" And currentVehicle.VehicleType = Vehicle.NewUsed.NewVehicle Then
                            Me.AddJob("regno", "Fit Number plates : " & currentVehicle.RegNo, dms.data("Branch", 1, 0, 0))
                        End If
                    End If

                End If

                ' Codes PREP1, PREP2 and so on carry the mech prep index, which CreateJob reads
                ' back into VehiclePrepAdded.
                For i = 1 To currentVehicle.MechPrepCount
                    Me.AddJob("PREP" & i, currentVehicle.MechPrepDescription(i), dms.data("Branch", 1, 0, 0))
                Next
            End If
            Dim linecount As Integer = Me.DmsTable1.RowCount

        Catch ex As Exception
            Me.WriteDiagnostics("JalriTo.frmCreateWorkshopOrder.Load() - Error: " & ex.Message, Nothing)
        End Try
    End Sub
    ''' <summary>
    ''' Adds a row with no workshop number, so CreateJob never books it; the duplicate rules are
    ''' those of the three-argument overload.
    ''' </summary>
    Private Sub AddJob(ByVal JobCode As String, ByVal JobDescription As String)
        Try
            If JobCode = "NOPDI" Then
                'Dont check for duplicates
                Me.DmsTable1.AddRow(New String() {JobCode & "", JobDescription}, False, False)
            Else
                If JobCode = "PDI" Then
                    If dms.record("JobsDone").StringVal.IndexOf("PDI") <> -1 Then
                        Exit Sub
                    End If
                End If
                If dms.locate("JobsDone", JobDescription, 1, 0) = 0 Then
                    Me.DmsTable1.AddRow(New String() {JobCode & "", JobDescription}, False, False)
                End If
            End If

        Catch ex As Exception
            Me.WriteDiagnostics("JalriTo.frmCreateWorkshopOrder.AddJob() - Error: " & ex.Message, Nothing)
        End Try

    End Sub

    ' to add job when vehicle is multiworkshop selected
    Private Sub AddJob(ByVal JobCode As String, ByVal JobDescription As String, ByVal WorkshopNo As String)
        ' NOPDI rows are always added, a PDI row is dropped when JobsDone mentions PDI, and any
        ' other row is added only when locate returns 0 for its description in JobsDone. After
        ' checkBodyshop resets JobsDone, nothing is filtered.
        Try
            If JobCode = "NOPDI" Then
                'Dont check for duplicates
                Me.DmsTable1.AddRow(New String() {JobCode & "", JobDescription, WorkshopNo}, False, False)
            Else
                If JobCode = "PDI" Then
                    If dms.record("JobsDone").StringVal.IndexOf("PDI") <> -1 Then
                        Exit Sub
                    End If
                End If
                If dms.locate("JobsDone", JobDescription, 1, 0) = 0 Then
                    Me.DmsTable1.AddRow(New String() {JobCode & "", JobDescription, WorkshopNo}, False, False)
                End If
            End If

        Catch ex As Exception
            Me.WriteDiagnostics("JalriTo.frmCreateWorkshopOrder.AddJob() - Error: " & ex.Message, Nothing)
        End Try

    End Sub
    ''' <summary>
    ''' Returns True only when the user's answer has closed the form, and in that case the caller
    ''' must stop.
    ''' </summary>
    Private Function checkLiveWorkshopOrder() As Boolean
        Try
            Dim xJobNo As String
            Dim xDescription As String
            Dim xMsg As String

            'Switch off live workshop order check and create a new order when called from another process
            'For example a new vehicle when the vehicle details screen is called (HI-5 on a stock no in stock enquiry)
            If Me.currentVehicle.StockNo = "" Then Return False

            'Check if the module is switched off for showroom and used vehicle stock numbers
            If Not dms.RecordExists("ShowroomWorkshop") Then
                dms.createrecord("ShowroomWorkshop", "PARAMETERS", "SHOWROOM.WORKSHOP.NUMBER", clsDmsData.ReadAction.RefreshProtect)
            End If
            ' The parameter record is loaded once and shared with setBranch; its values are
            ' indexed by the user's branch number.
            If Me._checkParam Then
                If dms.data("ShowroomWorkshop", dmsuser.BranchNo, 0, 0) = "999" Then Return False
            End If


            dms.createrecordonly("tmp")
            dms.data("tmp", 1, 0, 0) = Me.currentVehicle.StockNo
            dms.createrecordonly("LiveJob")
            ' The live-job program gets the stock number and returns the job number in field 1 and
            ' a description in field 2; an empty job number means no live job.
            dms.record("LiveJob") = dms.callprog("WIN.WORKS.LIVE.VEHICLE.JOB", dms.record("tmp"))
            xJobNo = dms.data("LiveJob", 1, 0, 0)
            If xJobNo = "" Then Return False
            xDescription = dms.data("LiveJob", 2, 0, 0)
            ' A 45-character description, for example, becomes its first 30 characters, with
            ' trailing spaces trimmed, plus "...".
            If xDescription.Length > 30 Then xDescription = xDescription.Substring(0, 30).TrimEnd & "..."
            xMsg = "Job " & xJobNo & " is already live for this vehicle"
            If xDescription <> "" Then
                xMsg &= " (" & xDescription & ")"
            End If
            xMsg &= "." & vbCrLf & "Yes - go to it.   No - create a new order."
            ' Yes opens the live job, No goes on to build a new order, and any other answer
            ' cancels the whole screen.
            Select Case clsDmsData.DmsMsgbox(xMsg, MsgBoxStyle.YesNoCancel, "CREATE WORKSHOP ORDER")
                Case MsgBoxResult.Yes
                    Me._goToJobNo = xJobNo
                    Me.Close()
                    Return True
                Case MsgBoxResult.No
                    Return False
                Case Else
                    Me._cancelled = True
                    Me.Close()
                    Return True
            End Select


        Catch ex As Exception
            Me.WriteDiagnostics("JalriTo.frmCreateWorkshopOrder.checkForLiveWorkshopOrder() - Error: " & ex.Message, Nothing)
            ' On any error the check counts as finding no live job, and the order screen carries
            ' on.
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Puts the user's branch into Branch field 1, which is the workshop used by new rows and by
    ''' the single job card. Then it applies SHOWROOM.WORKSHOP.NUMBER: "999" closes the form when
    ''' _checkParam is set, "0" shows the workshop box, empty changes nothing, and any other value
    ''' shows the box and, if numeric, replaces the workshop. It also runs to undo an invalid entry
    ''' in DmsTextBox1.
    ''' </summary>
    Private Sub setBranch()
        Dim ShowroomWorkshopNo As String
        Dim branchno As String
        Try
            'Check if the module is switched off for showroom and used vehicle stock numbers
            If Not dms.RecordExists("ShowroomWorkshop") Then
                dms.createrecord("ShowroomWorkshop", "PARAMETERS", "SHOWROOM.WORKSHOP.NUMBER", clsDmsData.ReadAction.RefreshProtect)
            End If
            ShowroomWorkshopNo = dms.data("ShowroomWorkshop", dmsuser.BranchNo, 0, 0)
            dms.createrecordonly("Branch")
            dms.data("Branch", 1, 0, 0) = dmsuser.BranchNo

            Select Case ShowroomWorkshopNo
                Case "999"
                    If Me._checkParam Then Me.Close()
                Case "0"

                    DmsTextBox1.Visible = True
                    Label1.Visible = True
                Case ""
                Case Else
                    ' A value that is not numeric still shows the box but leaves the user's branch
                    ' in place.
                    If IsNumeric(ShowroomWorkshopNo) Then
                        dms.data("Branch", 1, 0, 0) = ShowroomWorkshopNo

                    End If
                    DmsTextBox1.Visible = True
                    Label1.Visible = True

            End Select
            'Change the colum behaviour for a bodyshop job
            checkBodyshop()
        Catch ex As Exception
            Me.WriteDiagnostics("JalriTo.frmCreateWorkshopOrder.setBranch() - Error: " & ex.Message, Nothing)
        End Try
    End Sub
    ''' <summary>
    ''' This runs from setBranch and after every workshop-number change, so for a
    ''' bodyshop branch the table is cleared and rebuilt each time, dropping any rows the user
    ''' added.
    ''' </summary>
    Private Sub checkBodyshop()
        Try
            ' BODYSHOPS values are indexed by workshop number, so workshop 3 reads value 3, and
            ' "1" marks a bodyshop.
            dms.createrecord("Bodyshops", "PARAMETERS", "BODYSHOPS", clsDmsData.ReadAction.RefreshProtect)
            If dms.data("Bodyshops", CInt(dms.datanumeric("Branch", 1, 0, 0)), 0, 0) = "1" Then
                _Bodyshop = True
            Else
                _Bodyshop = False
            End If

            If Me._Bodyshop Then
                'Set the table properties
                With DmsTable1
                    .ClearTable()
                    .Cols = 3
                    .ColWidth(1) = 0
                    .ColWidth(2) = .Width - 50
                    .ColHeaderDesc(2) = "Job Request"
                    .ColHeaderDesc(3) = "Workshop No"

                End With
                ' Resetting JobsDone empties the duplicate list, so the estimate row always passes
                ' AddJob's check.
                dms.resetrecord("JobsDone")
                Me.AddJob("N", "Bodyshop Estimate", dms.data("Branch", 1, 0, 0))
            End If
        Catch ex As Exception
            Me.WriteDiagnostics("JalriTo.frmCreateWorkshopOrder.checkBodyShop() - Error: " & ex.Message, Nothing)
        End Try

    End Sub
    ''' <summary>
    ''' Rows typed by the user get code USER, which CreateJob books as a repairs job, and the
    ''' current workshop number; an empty entry adds nothing.
    ''' </summary>
    Private Sub btnAddJob_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddJob.Click
        Dim addJobForm As New frmAddJobRequest
        addJobForm.ShowDialog()
        If addJobForm.jobtxt <> "" Then
            DmsTable1.AddRow(New String() {"USER", addJobForm.jobtxt, dms.data("Branch", 1, 0, 0)}, False, False)
        End If
        addJobForm.Dispose()
        addJobForm = Nothing

    End Sub
    ''' <summary>
    ''' Builds one job card from the rows whose column 3 equals branchNo, or from every row with a
    ''' workshop number when no row has been reassigned to another workshop; rows with no workshop
    ''' number in column 3 are never included.
    ''' </summary>
    Private Sub CreateJob(ByVal branchNo As String)
        Dim Job As New PrilaTec.JobCard(branchNo)
        Job.StockNo = Me.currentVehicle.StockNo
        ' The order number is two spaces, "DEAL" and the stock number, for example "  DEAL12345".
        Job.OrderNo = "  DEAL" & currentVehicle.StockNo
        ' Field 4 of the user's branch PDI.READY.DATE parameter supplies the plate-fitting time
        ' below.
        dms.createrecord("PdiParam", "PARAMETERS", "PDI.READY.DATE." & dmsuser.BranchNo, clsDmsData.ReadAction.RefreshProtect)

        For Index As Integer = 1 To Me.DmsTable1.RowCount
            ' For example, in multi-workshop mode with rows on workshops 1, 1 and 3,
            ' CreateJob("1") takes only the first two rows.
            If Me.DmsTable1.data(Index, 3, 1) = branchNo OrElse (Not IsMultiWorkshop AndAlso Me.DmsTable1.data(Index, 3, 1) <> "") Then
                ' An empty code is skipped. Every code not matched below, including NOPDI, option
                ' numbers, USER, N and PREPn, is booked by its description as a repairs job with
                ' no time.
                Select Case Me.DmsTable1.data(Index, 1, 1)
                    Case ""
                    Case "regno"

                        Dim fitnoplatetime As String
                        fitnoplatetime = dms.datamr2("PdiParam", 4, 0, 0)
                        Job.AddJobByDesc(DmsTable1.data(Index, 2, 1), fitnoplatetime, "4", "1", True)
                    Case "PDI"
                        ' PDI is booked by job code, "1" for a new vehicle and "2" otherwise, and
                        ' not by the row's description text.
                        If Me.currentVehicle.VehicleType = Vehicle.NewUsed.NewVehicle Then
                            Job.AddJobByCode("1", True, "")
                        Else
                            Job.AddJobByCode("2", True, "")
                        End If
                    Case Else
                        'First create the profile jobs tables
                        dms.createrecord("JT", "PROFILE.TABLES", "JOB.TYPES", clsDmsData.ReadAction.RefreshProtect)
                        'Get the index of the repairs job type
                        Dim repairsTypeIndex As Integer
                        ' The repairs type is the position of REPAIRS in field 1 of JOB.TYPES, and
                        ' it is 0 when locate does not find it.
                        repairsTypeIndex = dms.locate("JT", "REPAIRS", 1, 0)

                        Job.AddJobByDesc(Me.DmsTable1.data(Index, 2, 1), 0, repairsTypeIndex, "1", True)
                        ' Mid from position 5 drops the "PREP" prefix, so "PREP12" is stored as
                        ' "12".
                        If Me.DmsTable1.data(Index, 1, 1).StartsWith("PREP") Then _vehiclePrepAdded.Add(Mid(Me.DmsTable1.data(Index, 1, 1), 5))


                End Select
            End If
        Next
        ' Every card is marked as a sales job, due on the vehicle's delivery date at 17:00.
        Job.ChangeStatus(PrilaTec.JobCard.JobCardStatus.SalesJob)
        Job.DateRequired = Me.currentVehicle.DeliveryDate
        Job.TimeRequired = "17:00"
        ' Branch fields 2 and 3 supply collection and delivery details and field 4 an optional
        ' general note; setBranch itself writes only field 1.
        If dms.data("Branch", 4, 0, 0) <> String.Empty Then
            Job.AddGeneralNote(dms.data("Branch", 4, 0, 0))
        End If
        Job.SetCollectionDetails(dms.data("Branch", 2, 0, 0))
        Job.SetDeliveryDetails(dms.data("Branch", 3, 0, 0))

        ' The card is saved before the reception message is added and the form closes; in
        ' multi-workshop mode this whole sequence runs once per workshop.
        Job.Update()
        Job.AddReceptionMessageFromSales()
        Cursor.Current = Cursors.Default
        Me.Close()

    End Sub


    ''' <summary>
    ''' With WorkshopList 2, 4, 5 and rows only on 2 and 4, cards are made for 2 and 4, and 5 is
    ''' skipped because no row still carries it.
    ''' </summary>
    Private Sub btnCreate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCreate.Click
        Try
            If IsMultiWorkshop Then
                Dim RowCount As Integer = DmsTable1.RowCount()
                For index1 As Integer = 1 To dms.Dcount("WorkshopList", 0, 0)
                    Dim tempbool As Boolean = False
                    For index As Integer = 1 To RowCount
                        If DmsTable1.data(index, 3, 1) = dms.data("WorkshopList", index1, 0, 0) Then
                            tempbool = True
                        End If
                    Next
                    If tempbool = True Then
                        CreateJob(dms.data("WorkshopList", index1, 0, 0))
                    End If
                Next
            Else
                ' In single-workshop mode one card takes every row that has a workshop number,
                ' whatever that number is.
                CreateJob(dms.data("Branch", 1, 0, 0))
            End If

        Catch ex As Exception
            Me.WriteDiagnostics("JalriTo.frmCreateWorkshopOrder.btnCreate_Click() - Error: " & ex.Message, Nothing)

        End Try
    End Sub


    ''' <summary>
    ''' Deletes the row last clicked, held in HighlightedRow, and not RowNo; any conversion or
    ''' delete error is only logged.
    ''' </summary>
    Private Sub DmsTable1_RowSelected(ByVal RowNo As Integer) Handles DmsTable1.RowSelected
        Try
            Me.DmsTable1.DeleteRow(CInt(HighlightedRow))
        Catch ex As Exception

            Me.WriteDiagnostics("JalriTo.frmCreateWorkshopOrder.DmsTable1_RowSelected() - Error: " & ex.Message, Nothing)

        End Try
    End Sub

    Private Sub btnRemoveJob_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRemoveJob.Click

        Try
            ' Nothing is deleted until a row has been clicked.
            If HighlightedRow <> "" Then
                Me.DmsTable1.DeleteRow(CInt(HighlightedRow))
            End If
        Catch ex As Exception

            Me.WriteDiagnostics("JalriTo.frmCreateWorkshopOrder.btnRemoveJob_Click() - Error: " & ex.Message, Nothing)

        End Try
    End Sub

    Private Sub DmsTable1_RowClick(ByVal RowNo As Integer) Handles DmsTable1.RowClick
        Try
            ' RowNo is stored as text, and DmsButton1 is enabled so the clicked row can be given
            ' to another workshop.
            HighlightedRow = RowNo
            DmsButton1.Enabled = True
        Catch ex As Exception
            Me.WriteDiagnostics("JalriTo.frmCreateWorkshopOrder.DmsTable1_RowClick() - Error: " & ex.Message, Nothing)

        End Try
    End Sub

    ''' <summary>
    ''' Shows the form modally, so GoToJobNo, WasCancelled and VehiclePrepAdded are ready once this
    ''' returns.
    ''' </summary>
    Public Sub Display()
        Try
            Me.ShowDialog()
        Catch ex As Exception
            Me.WriteDiagnostics("JalriTo.frmCreateWorkshopOrder.Display() - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Runs after the user edits the workshop number and accepts values from 1 up to field 1 of
    ''' BRANCHES.ALL. For example, with 6 there, both 0 and 7 get the same message and setBranch
    ''' restores the default workshop, while a valid number re-checks bodyshop status, which may
    ''' rebuild the table.
    ''' </summary>
    Private Sub DmsTextBox1_DmsUpdated() Handles DmsTextBox1.DmsUpdated
        Try
            If Not dms.RecordExists("Branches") Then
                dms.createrecord("Branches", "PARAMETERS", "BRANCHES.ALL", clsDmsData.ReadAction.RefreshProtect)
            End If
            If dms.datanumeric("Branch", 1, 0, 0) < 1 Then
                clsDmsData.DmsMsgbox("Workshop No must be 1 or more!", MsgBoxStyle.Exclamation, "CREATE WORKSHOP ORDER")
                setBranch()
                Exit Sub
            End If
            If dms.datanumeric("Branch", 1, 0, 0) > dms.datanumeric("Branches", 1, 0, 0) Then
                clsDmsData.DmsMsgbox("Workshop No must be 1 or more!", MsgBoxStyle.Exclamation, "CREATE WORKSHOP ORDER")
                setBranch()
                Exit Sub
            End If
            checkBodyshop()
            dms.RefreshControls()
        Catch ex As Exception
            Me.WriteDiagnostics("JalriTo.frmCreateWorkshopOrder.DmsTrxtBox1_DmsUpdated() - Error: " & ex.Message, Nothing)

        End Try
    End Sub

    Private Sub DmsButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DmsButton1.Click
        Dim workshopNumber As String
        If HighlightedRow <> "" Then
            ' Only reached once a row has been clicked, and the chosen number goes into that row's
            ' column 3.
            Dim assignForm = New FrmAssignWorkshop
            Try
                assignForm.ShowDialog()
                If assignForm.DialogResult = Windows.Forms.DialogResult.OK Then
                    workshopNumber = assignForm.WorkshopNo
                    IsMultiWorkshop = True
                    Dim HighlitedWorkshopCount As Integer = dms.Dcount("WorkshopList", 0, 0)
                    ' A workshop is appended only if absent; with list 2 and workshop 4 chosen,
                    ' Dcount is 1, so value 2 becomes 4, giving 2, 4, and choosing 2 again adds
                    ' nothing.
                    If dms.locate("WorkshopList", workshopNumber, 0, 0) = 0 Then
                        dms.data("WorkshopList", HighlitedWorkshopCount + 1, 0, 0) = workshopNumber
                    End If
                    DmsTable1.data(HighlightedRow, 3, 1) = workshopNumber
                End If
                dms.RefreshControls()

            Finally
                ' Disposing in Finally releases the dialog even when the assignment fails.
                If assignForm IsNot Nothing Then
                    CType(assignForm, IDisposable).Dispose()
                End If
            End Try

        End If

    End Sub
End Class
