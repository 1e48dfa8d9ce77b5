' Wraps one workshop job card, held as a WorksData and a WorksJobs record in a clsDmsData session,
' and adds shared helpers for the workshop forms and job card documents. The branch constructor
' reserves a job number and creates both records. Setters such as StockNo and CustomerId copy
' customer and vehicle details into WorksData, and AddJobByCode and AddJobByDesc append job lines
' to WorksJobs. Update writes both records and adds a cross-reference index entry once for a new
' card. Shared methods open appointment, search, clock-off and history dialogs, print or email job
' cards through the nested _PrintJobCard class, and send a job card for signature. Most failures
' are caught and passed to LogError.
Imports DorleVo
Imports DmsObjects
Imports DmsManufacturerInterfaces
Imports System.Threading
Imports PrideRel
Imports System.ComponentModel
Imports DevExpress.XtraEditors

Public Class JobCard
    Implements IDisposable
    ''' <summary>
    ''' Session that holds every named record this instance uses ("WorksData", "WorksJobs",
    ''' "Customer", "CustomerVehicle", "Job", "Labour" and others). Instance members read and write
    ''' only through it. Dispose sets it to Nothing, so any instance member called after Dispose
    ''' raises a NullReferenceException.
    ''' </summary>
    Dim _dms As clsDmsData
    Dim _dmsuser As New User(False)
    Dim _customerVehicleId As String
    ''' <summary>
    ''' Set to True as the last step of the branch constructor and back to False by Update right
    ''' after CreateIndex runs. The cross-reference entry is therefore added only on the first
    ''' Update of a card created here.
    ''' </summary>
    Dim _newJobCard As Boolean = False
    ''' <summary>
    ''' The field initializer runs before either constructor body and takes the branch of the User
    ''' created on the line above. The branch constructor may overwrite it, which a ReadOnly field
    ''' allows inside a constructor.
    ''' </summary>
    Private ReadOnly _branch As String = _dmsuser.BranchNo
    Dim _appt As String
    ''' <summary>
    ''' Assigned only by CreateAppointmentWithIfno and read back through AppointmentDetails.
    ''' </summary>
    Dim _apptInfo As CustomerAppointmentInformation
    Dim disposed As Boolean = False

    ''' <summary>
    ''' Backing value for CustomerNumber. Both constructors set it to an empty string, and
    ''' CreateAppointmentWithIfno falls back to it when no customer id is passed.
    ''' </summary>
    Dim _CustomerNumber As String


    ''' <summary>
    ''' Win32 call used by _DisplayJob.Display(owner). Passing -1 for both sizes asks Windows to
    ''' trim the working set of the given process.
    ''' </summary>
    Private Declare Function SetProcessWorkingSetSize Lib "kernel32.dll" (process As IntPtr, minimumWorkingSetSize As Integer, maximumWorkingSetSize As Integer) As Integer

    ''' <summary>
    ''' The disposed flag makes repeated calls do nothing after the first.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        Dispose(True)
        GC.SuppressFinalize(Me)
    End Sub

    ''' <summary>
    ''' The session is released only on the Dispose path and only if it still exists. The flag is
    ''' set in every case, so the release code runs at most once.
    ''' </summary>
    Protected Overridable Sub Dispose(disposing As Boolean)
        If Not disposed Then
            If disposing AndAlso Not IsNothing(_dms) Then
                _dms.Dispose()
                _dms = Nothing
                _dmsuser = Nothing
            End If
            disposed = True
        End If
    End Sub

    Public Sub EnsureDisposed()
    End Sub

    Public Property CustomerNumber() As String
        Get
            Return _CustomerNumber
        End Get
        Set
            _CustomerNumber = Value

        End Set
    End Property


    ''' <summary>
    ''' Auto-implemented read-only property. Only the branch constructor sets its backing field
    ''' _JobNumber, to the next JOB.NUMBER value joined to the branch with a dot. A card built with
    ''' the parameterless constructor has no job number.
    ''' </summary>
    Public ReadOnly Property JobNumber() As String
    ''' <summary>
    ''' Returns the information stored by CreateAppointmentWithIfno, or Nothing if that method has
    ''' not run or did not reach its assignment.
    ''' </summary>
    Public ReadOnly Property AppointmentDetails() As CustomerAppointmentInformation
        Get
            Dim _jobcardinfo As CustomerAppointmentInformation = Nothing
            Try
                If Not IsNothing(_apptInfo) Then _jobcardinfo = _apptInfo
            Catch
            End Try
            Return _jobcardinfo
        End Get
    End Property

    ''' <summary>
    ''' Opens a session and a user but creates no records and no job number. The caller supplies the
    ''' records this instance's properties will use.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        CustomerNumber = String.Empty
        _dms = New clsDmsData()
        _dmsuser = New User(False)
    End Sub

    ''' <summary>
    ''' Appends only when the log file already exists and never creates it. Any I/O failure is
    ''' swallowed, so logging can never raise an exception into the catch blocks that call it.
    ''' </summary>
    Public Shared Sub LogError(Text As String)
        Try
            ' The text follows the short time directly with no separator, so callers put their own
            ' method tag at the start of Text.
            Dim LogEntry As String = Date.Now.ToShortDateString & " - " & Date.Now.ToShortTimeString() & Text
            If System.IO.File.Exists(clsDmsData.LogFile) Then
                Using sw As System.IO.StreamWriter = System.IO.File.AppendText(clsDmsData.LogFile)
                    sw.WriteLine(LogEntry)
                End Using
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Reserves a job number, creates both job records and fills the creation fields. Properties
    ''' and job-line methods expect these records to exist. An empty branchNo keeps the current
    ''' user's branch.
    ''' </summary>
    Public Sub New(branchNo As String)
        MyBase.New()
        CustomerNumber = String.Empty
        Try
            _dms = New clsDmsData()
            _dmsuser = New User(False)
            If branchNo = "" Then branchNo = _branch
            _branch = branchNo
            ' For example, if the next JOB.NUMBER is 1234 and the branch is 2, JobNumber becomes
            ' "1234.2". The shared print helpers later split on the dot and read part 1 as the
            ' branch.
            _JobNumber = _dms.GetNextNumber("JOB.NUMBER") & "." & _branch

            _dms.createrecord("WorksData", "WORKS.DATA", JobNumber, clsDmsData.ReadAction.Create)
            _dms.createrecord("WorksJobs", "WORKS.JOBS", JobNumber, clsDmsData.ReadAction.Create)
            ' In WorksData, attributes 4 and 5 hold dates and times by value position: 1 is
            ' creation (set here), 2 is the appointment, 3 is the check-in, and 12 is the required
            ' time. The properties below map to the same positions.
            _dms.set_data("WorksData", 4, 1, 0, clsDmsData.Date)
            _dms.set_data("WorksData", 5, 1, 0, clsDmsData.Time)
            _dms.set_data("WorksData", 6, 1, 0, _dmsuser.StaffNo)
            _dms.set_data("WorksData", 12, 1, 0, "NO")
            ' Status attribute 7 starts at 1, the value of JobCardStatus.Appointment. ChangeStatus
            ' replaces it later.
            _dms.set_data("WorksData", 7, 0, 0, 1)
            _newJobCard = True
        Catch ex As Exception
            LogError("JobCard_New - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Each date and time property returns "Not Known" when the raw value is empty. Otherwise it
    ''' converts the stored value through get_dataDate or get_dataTime, and the setters convert the
    ''' other way.
    ''' </summary>
    Public Property AppointmentDate() As String
        Get
            If _dms.get_data("WorksData", 4, 2, 0) = "" Then Return "Not Known"
            Return _dms.get_dataDate("WorksData", 4, 2, 0)
        End Get
        Set(value As String)
            _dms.set_dataDate("WorksData", 4, 2, 0, value)
        End Set
    End Property

    Public Property AppointmentTime() As String
        Get
            If _dms.get_data("WorksData", 5, 2, 0) = "" Then Return "Not Known"
            Return _dms.get_dataTime("WorksData", 5, 2, 0)
        End Get
        Set(value As String)
            _dms.set_dataTime("WorksData", 5, 2, 0, value)
        End Set
    End Property

    Public Property DateIn() As String
        Get
            If _dms.get_data("WorksData", 4, 3, 0) = "" Then Return "Not Known"
            Return _dms.get_dataDate("WorksData", 4, 3, 0)
        End Get
        Set(value As String)
            _dms.set_dataDate("WorksData", 4, 3, 0, value)
        End Set
    End Property

    Public Property TimeIn() As String
        Get
            If _dms.get_data("WorksData", 5, 3, 0) = "" Then Return "Not Known"
            Return _dms.get_dataTime("WorksData", 5, 3, 0)
        End Get
        Set(value As String)
            _dms.set_dataTime("WorksData", 5, 3, 0, value)
        End Set
    End Property


    ''' <summary>
    ''' Required date and time use value 12 of attributes 4 and 5.
    ''' </summary>
    Public Property DateRequired() As String
        Get
            If _dms.get_data("WorksData", 4, 12, 0) = "" Then Return "Not Known"
            Return _dms.get_dataDate("WorksData", 4, 12, 0)
        End Get
        Set(value As String)
            _dms.set_dataDate("WorksData", 4, 12, 0, value)
        End Set
    End Property

    Public Property TimeRequired() As String
        Get
            If _dms.get_data("WorksData", 5, 12, 0) = "" Then Return "Not Known"
            Return _dms.get_dataTime("WorksData", 5, 12, 0)
        End Get
        Set(value As String)
            _dms.set_dataTime("WorksData", 5, 12, 0, value)
        End Set
    End Property

    ''' <summary>
    ''' The setter stores the stock number first and then sets CustomerId. The CustomerId setter
    ''' calls GetCustomerVehicle, which sees the stock number and loads the vehicle "VL." plus the
    ''' stock number.
    ''' </summary>
    Public Property StockNo() As String
        Get
            Return _dms.get_data("WorksData", 1, 5, 0)
        End Get
        Set(value As String)
            _dms.set_data("WorksData", 1, 5, 0, value)
            ' A stock number beginning with "A" is booked to customer id HIRE.
            If value.StartsWith("A") = True Then
                CustomerId = "HIRE"
            Else
                ' Any other stock number maps to SALES plus its second dot part: "100.3" gives
                ' "SALES3". A value with no dot makes Split(".")(1) throw out of the setter, after
                ' the stock number has already been written.
                CustomerId = "SALES" & value.Split(".")(1)
            End If
        End Set
    End Property

    ''' <summary>
    ''' The setter copies the customer's name and the two parts of customer attribute 2 into
    ''' WorksData attribute 1, then looks up the vehicle. The getter returns only the stored id.
    ''' </summary>
    Public Property CustomerId() As String
        Get
            Return _dms.get_data("WorksData", 1, 1, 0)
        End Get
        Set(value As String)
            _dms.set_data("WorksData", 1, 1, 0, value)
            ' Value 3 of attribute 1 records which file supplied the customer: 1 for CUSTOMERS, 2
            ' for CUSTOMERS.BUSINESS when the first lookup has an empty attribute 1.
            _dms.set_data("WorksData", 1, 3, 0, 1)
            _dms.createrecord("Customer", "CUSTOMERS", value, clsDmsData.ReadAction.View)
            If _dms.get_data("Customer", 1, 1, 0) = "" Then
                _dms.createrecord("Customer", "CUSTOMERS.BUSINESS", value, clsDmsData.ReadAction.View)
                _dms.set_data("WorksData", 1, 3, 0, 2)
                ' alternate name  BUINESS CONTACT NAME
                _dms.set_data("WorksData", 1, 2, 0, _dms.get_data("Customer", 1, 1, 0))

            Else
                ' For a CUSTOMERS record the name is value 3 of attribute 1. CreateIndex later
                ' reads the same "Customer" value when the card has no stock number.
                _dms.set_data("WorksData", 1, 2, 0, _dms.get_data("Customer", 1, 3, 0))
            End If
            ' Subvalues 1 and 2 of WorksData value 1.4 take values 1 and 2 of customer attribute
            ' 2, from whichever customer file was read.
            _dms.set_data("WorksData", 1, 4, 1, _dms.get_data("Customer", 2, 1, 0))
            _dms.set_data("WorksData", 1, 4, 2, _dms.get_data("Customer", 2, 2, 0))
            ' Runs after the customer fields are filled, so the vehicle lookup can use the
            ' customer id and any stock number already stored.
            GetCustomerVehicle()
        End Set
    End Property

    ''' <summary>
    ''' Loads "CustomerVehicle" and copies registration, model and last mileage into WorksData. A
    ''' stock number takes priority. Without one, the customer's vehicles are searched for the
    ''' registration already on the card. With neither, nothing is loaded.
    ''' </summary>
    Private Sub GetCustomerVehicle()
        Try
            If _dms.get_data("WorksData", 1, 5, 0) <> "" Then
                ' Stock vehicles are keyed "VL." plus the stock number, for example "VL.100.3".
                _dms.createrecord("CustomerVehicle", "CUSTOMERS.VEHICLES", "VL." & _dms.get_data("WorksData", 1, 5, 0), clsDmsData.ReadAction.View)
                _customerVehicleId = "VL." & _dms.get_data("WorksData", 1, 5, 0)
                'Registration
                _dms.set_data("WorksData", 2, 0, 0, _dms.get_data("CustomerVehicle", 2, 0, 0))
                'Model
                Try
                    ' VM marks in the model are turned into dots. GetJobTime later appends this
                    ' model to the job code and splits the result on dots.
                    _dms.set_data("WorksData", 3, 0, 0, _dms.get_data("CustomerVehicle", 1, 0, 0).Replace(clsDmsData.VM, "."))
                Catch
                End Try
                ' mileage in mileages
                Dim lmileage As Integer = _dms.get_Dcount("CustomerVehicle", 23, 0)
                ' get_Dcount gives the number of mileage values, so the last reading is copied.
                ' With 3 readings, value 3 is used.
                _dms.set_data("WorksData", 6, 7, 1, _dms.get_data("CustomerVehicle", 23, lmileage, 0))
            ElseIf _dms.get_data("WorksData", 2, 0, 0) <> "" Then
                Dim count As Integer
                ' The record keyed by the customer id is treated as the first vehicle. When its
                ' registration matches, nothing more is done and no vehicle id is stored.
                _dms.createrecord("CustomerVehicle", "CUSTOMERS.VEHICLES", _dms.get_data("WorksData", 1, 1, 0), clsDmsData.ReadAction.View)
                'if reg = 1st vehicle then nout else set to correct vehicle
                If _dms.get_data("WorksData", 2, 0, 0) <> _dms.get_data("CustomerVehicle", 2, 0, 0) Then
                    ' The customer record keyed by the customer id holds the first vehicle. When
                    ' its registration differs, the vehicle ids in attribute 30 are read one by
                    ' one until a registration matches or the last id is read. A matching record
                    ' then replaces "CustomerVehicle".
                    Dim v_count As Integer = _dms.get_Dcount("CustomerVehicle", 30, 0)
                    count = 0
                    Do
                        count += 1
                        _dms.createrecord("CustomerVehicle2", "CUSTOMERS.VEHICLES", _dms.get_data("CustomerVehicle", 30, count, 0), clsDmsData.ReadAction.View)
                    Loop Until count >= v_count Or _dms.get_data("CustomerVehicle2", 2, 0, 0) = _dms.get_data("WorksData", 2, 0, 0)
                    If _dms.get_data("CustomerVehicle2", 2, 0, 0) = _dms.get_data("WorksData", 2, 0, 0) Then
                        _customerVehicleId = _dms.get_data("CustomerVehicle", 30, count, 0)
                        ' Copies the matched record over "CustomerVehicle" so later reads see the
                        ' right vehicle. Without a match the first vehicle stays loaded.
                        _dms.set_record("CustomerVehicle", _dms.get_record("CustomerVehicle2"))
                    End If
                End If
            End If
        Catch ex As Exception
            LogError("JobCard_GetCustomerVehicle - Error: " & ex.Message)
        End Try
    End Sub

    Public Property OrderNo() As String
        Get
            Return _dms.get_data("WorksData", 13, 0, 0)
        End Get
        Set(value As String)
            _dms.set_data("WorksData", 13, 0, 0, value)
        End Set
    End Property

    ''' <summary>
    ''' Position -1 appends a new value, so each note becomes its own value of attribute 24.
    ''' AddGeneralNote does the same with attribute 102.
    ''' </summary>
    Public Sub AddTechNote(Note As String)
        _dms.set_data("WorksData", 24, -1, 0, note)
    End Sub

    Public Sub AddGeneralNote(note As String)
        _dms.set_data("WorksData", 102, -1, 0, note)
    End Sub

    ''' <summary>
    ''' Each call overwrites value 1 of attribute 42. SetDeliveryDetails does the same with
    ''' attribute 43.
    ''' </summary>
    Public Sub SetCollectionDetails(details As String)
        _dms.set_data("WorksData", 42, 1, 0, details)
    End Sub

    Public Sub SetDeliveryDetails(details As String)
        _dms.set_data("WorksData", 43, 1, 0, details)
    End Sub

    ''' <summary>
    ''' Appends one job line built from the JOB.TEXT record for the code and the labour record
    ''' chosen by GetJobTime. The record in WorksJobs is only written by Update.
    ''' </summary>
    Public Sub AddJobByCode(jobCode As String, authorised As Boolean, Optional jobTime As String = "")
        _dms.createrecord("Job", "JOB.TEXT", jobCode, clsDmsData.ReadAction.View)
        If jobTime = "" Then
            jobTime = GetJobTime(jobCode)
        Else
            GetJobTime(jobCode)
        End If
        ' The next line number is one past the count of job codes: with two lines already present,
        ' the new line is 3. All attributes below use that same value position.
        Dim newline As Integer = _dms.get_Dcount("WorksJobs", 1, 0) + 1
        _dms.set_data("WorksJobs", 1, newline, 0, JobCode)
        _dms.set_data("WorksJobs", 2, newline, 0, _dms.get_data("Job", 1, 0, 0))
        _dms.set_datamr2("WorksJobs", 3, newline, 0, JobTime)
        _dms.set_data("WorksJobs", 4, newline, 0, _dms.get_data("Labour", 3, 0, 0))
        _dms.set_data("WorksJobs", 5, newline, 0, _dms.get_data("Job", 4, 0, 0))
        ' The authorisation flag is stored as 1 or 0.
        If Authorised Then
            _dms.set_data("WorksJobs", 6, newline, 0, 1)
        Else
            _dms.set_data("WorksJobs", 6, newline, 0, 0)
        End If
        _dms.set_data("WorksJobs", 19, newline, 0, _dms.get_data("Job", 6, 0, 0))
        _dms.set_data("WorksJobs", 27, newline, 0, JobCode)
        _dms.set_datamr2("WorksJobs", 28, newline, 0, JobTime)
        _dms.set_data("WorksJobs", 55, newline, 0, _dms.get_data("Job", 1, 0, 0))
        ' Attribute 56 stores the line's own number, and attributes 55 and 57 repeat the
        ' description.
        _dms.set_data("WorksJobs", 56, newline, 0, newline)
        _dms.set_data("WorksJobs", 57, newline, 0, _dms.get_data("Job", 1, 0, 0))
    End Sub

    ''' <summary>
    ''' Appends a free-text job line with the caller's time, skill and VAT codes. It reads no
    ''' JOB.TEXT or labour record, so attribute 4 of the line stays empty.
    ''' </summary>
    Public Sub AddJobByDesc(jobdesc As String, jobtime As String, skillcode As String, vatCode As String, authorised As Boolean)
        Dim newline As Integer = _dms.get_Dcount("WorksJobs", 1, 0) + 1
        ' "N" takes the place of a job code in attribute 1, which also keeps get_Dcount counting
        ' description lines for the next line number.
        _dms.set_data("WorksJobs", 1, newline, 0, "N")
        _dms.set_data("WorksJobs", 2, newline, 0, jobdesc)
        _dms.set_datamr2("WorksJobs", 3, newline, 0, jobtime)
        _dms.set_data("WorksJobs", 5, newline, 0, skillcode)
        If authorised Then
            _dms.set_data("WorksJobs", 6, newline, 0, 1)
        Else
            _dms.set_data("WorksJobs", 6, newline, 0, 0)
        End If
        _dms.set_data("WorksJobs", 19, newline, 0, vatCode)
        '170 MATCH.TIMES
        _dms.set_data("WorksJobs", 27, newline, 0, "NONE")
        _dms.set_datamr2("WorksJobs", 28, newline, 0, jobtime)
        _dms.set_data("WorksJobs", 55, newline, 0, jobdesc)
        _dms.set_data("WorksJobs", 56, newline, 0, newline)
        _dms.set_data("WorksJobs", 57, newline, 0, jobdesc)
    End Sub

    ''' <summary>
    ''' Picks the longest matching labour time for a job code and the card's model. It leaves the
    ''' last JOB.TIMES record read in "Labour". If no candidate matches, job codes "1" and "2" use
    ''' branch defaults. Otherwise, or on any exception, it returns "0".
    ''' </summary>
    Public Function GetJobTime(JobCode As String) As String
        Try
            'JobCode--> 99.99.99
            Dim TimeLine As String = JobCode & "." & _dms.get_data("WorksData", 3, 0, 0)
            'while jobcode  99.99.XX
            Dim JobCode2 As String = TimeLine.Split(".")(0) & "." & TimeLine.Split(".")(1) & "." & TimeLine.Split(".")(2)
            _dms.createrecord("JobIndex", "JOB.TIMES,INDEX", JobCode2, clsDmsData.ReadAction.View)
            _dms.createrecord("JobIndex2", "JOB.TIMES,INDEX", JobCode & ".0.0", clsDmsData.ReadAction.View)
            _dms.set_data("JobIndex", 1, -1, 0, _dms.get_data("JobIndex2", 1, 0, 0))


            Dim StoredTime As Integer = 0
            Dim StoredIndex As String = ""
            Dim StoredLine As String = 0
            Dim Possible As Integer
            Dim PossibleLine As String
            Dim i As Integer = 0
            ' Candidate keys are the values of JobIndex attribute 1. The Do loop tests i only at
            ' the end, so it runs once even when the index is empty.
            Dim IndexCount As Integer = _dms.get_Dcount("JobIndex", 1, 0)

            Do
                i += 1
                Possible = 1
                PossibleLine = 0
                ' Compares dot parts 1 to 8 of the candidate against the same parts of TimeLine;
                ' part 0 is not compared. A candidate part of "0" matches anything. A TimeLine
                ' part of "99" accepts any candidate part and sets PossibleLine to 1.
                For c As Integer = 2 To 9
                    Try
                        ' For example, with TimeLine "12.34.56.7.8", candidate "12.34.56.7.0"
                        ' matches, because part 4 is "0" and the missing part 5 ends the
                        ' comparison. Candidate "12.34.56.9.0" fails, because its part 3 is "9"
                        ' against "7".
                        If _dms.get_data("JobIndex", 1, i, 0).Split(".")(c - 1) <> "0" Then
                            If TimeLine.Split(".")(c - 1) <> "99" Then
                                If TimeLine.Split(".")(c - 1) <> _dms.get_data("JobIndex", 1, i, 0).Split(".")(c - 1) Then
                                    Possible = 0
                                End If
                            Else
                                PossibleLine = 1
                            End If
                        End If
                    Catch
                        ' Running out of parts throws. Setting c to 10 ends the For loop and keeps
                        ' the match result so far.
                        c = 10
                    End Try
                    ' The first mismatch ends the comparison for this candidate.
                    If Possible = 0 Then c = 10
                Next
                If Possible Then
                    ' Each matching candidate's JOB.TIMES record is read into "Labour" so its
                    ' time, in attribute 1, can be compared.
                    _dms.createrecord("Labour", "JOB.TIMES", _dms.get_data("JobIndex", 1, i, 0), clsDmsData.ReadAction.View)
                    'If labour < read
                    If _dms.get_datanumeric("Labour", 1, 0, 0) > StoredTime Then
                        ' Once StoredLine is 1, a candidate that matched through a "99" part is no
                        ' longer taken, however long its time.
                        If Not (StoredLine = 1 And PossibleLine = 1) Then
                            ' When an earlier candidate was stored and this one matched with no
                            ' "99" part, StoredLine becomes 1. The StoredIndex assigned here is
                            ' reassigned a few lines later.
                            If StoredIndex <> "" Then
                                'new time
                                StoredIndex = _dms.get_data("JobIndex", 1, i, 0)
                                If PossibleLine = 0 Then
                                    'clear
                                    'set labour to master
                                    StoredLine = 1
                                    PossibleLine = 0
                                End If
                            End If
                            'reset
                            StoredTime = _dms.get_datanumeric("Labour", 1, 0, 0)
                            StoredIndex = _dms.get_data("JobIndex", 1, i, 0)
                        End If
                    End If
                End If
            Loop While i < IndexCount
            ' Reloads the winning record so "Labour" matches the returned time. AddJobByCode
            ' relies on this when it reads Labour attribute 3.
            If StoredIndex <> "" Then
                _dms.createrecord("Labour", "JOB.TIMES", StoredIndex, clsDmsData.ReadAction.View)
                Return _dms.get_datamr2("Labour", 1, 0, 0)
            Else
                ' With no match, codes "1" and "2" read attribute 5 or 6 (4 plus the code) of the
                ' branch's PDI.READY.DATE parameters. Code "2" therefore reads attribute 6, and an
                ' empty value falls through to "0".
                If JobCode = "1" Or JobCode = "2" Then
                    _dms.createrecord("PdiDefault", "PARAMETERS", "PDI.READY.DATE." & _dmsuser.BranchNo, clsDmsData.ReadAction.View)
                    If _dms.get_datamr2("PdiDefault", 4 + CInt(JobCode), 0, 0) <> "" Then
                        'not for jobs here with aan order
                        Return _dms.get_datamr2("PdiDefault", 4 + CInt(JobCode), 0, 0)
                    End If
                End If
                Return "0"
            End If
        Catch
            Return "0"
        End Try
    End Function

    ''' <summary>
    ''' SalesJob and AppointmentWaiting both have the value 2, so the two names compare equal.
    ''' </summary>
    Public Enum JobCardStatus
        SalesJob = 2
        Appointment = 1
        AppointmentWaiting = 2
        JobIn = 3
        JobStarted = 4
        InWork = 5
        Completed = 6
        TestedOk = 7
        TestFailed = 8
        Costed = 9
        Invoiced = 10
    End Enum

    ''' <summary>
    ''' Writes status attribute 7 in memory only; Update writes the record. Because of the shared
    ''' value 2, passing either SalesJob or AppointmentWaiting stores "1.5". Every other status
    ''' stores its number.
    ''' </summary>
    Public Sub ChangeStatus(NewStatus As JobCardStatus)
        Try
            If NewStatus = JobCardStatus.SalesJob Then
                _dms.set_data("WorksData", 7, 0, 0, "1.5")
            Else
                _dms.set_data("WorksData", 7, 0, 0, NewStatus)
            End If
        Catch ex As Exception
            LogError("JobCard_ChangeStatus - Error: " & ex.Message)
        End Try
    End Sub

    Public Sub AddReceptionMessageFromSales()
        Try
            ' Adds this job number to the branch's list of jobs booked by sales and writes that
            ' list before the message is built.
            _dms.createrecord("SalestoWorks", "PARAMETERS", "WORKS.JOBS.BOOKED.BY.SALES." & _branch, clsDmsData.ReadAction.Create)
            _dms.set_data("SalestoWorks", 1, -1, 0, JobNumber)
            _dms.WriteRecord("SalestoWorks")

            ' The message takes the next MESSAGE.NUMBER as its key, and the same number is later
            ' added to the index.
            Dim NewMessageNumber As String = _dms.GetNextNumber("MESSAGE.NUMBER")
            _dms.createrecord("Message", "MESSAGES", NewMessageNumber, clsDmsData.ReadAction.Create)
            _dms.set_data("Message", 1, 0, 0, 5)
            _dms.set_data("Message", 2, 0, 0, 1)
            _dms.set_data("Message", 7, 1, 0, JobNumber)
            ' The customer name comes from WorksData value 1.2, so CustomerId must already have
            ' been set for the message to carry a name.
            _dms.set_data("Message", 7, 2, 0, _dms.get_data("WorksData", 1, 2, 0))
            _dms.set_data("Message", 8, 0, 0, 20)
            ' The appointment date comes from WorksData value 4.2. The next line copies this text
            ' into attribute 10, so it must follow this one.
            _dms.set_data("Message", 9, 0, 0, "SALES APPOINTMENT MADE FOR " & _dms.get_dataDate("WorksData", 4, 2, 0))
            _dms.set_data("Message", 10, 0, 0, _dms.get_data("Message", 9, 0, 0))
            _dms.set_data("Message", 6, 2, 0, _branch)
            _dms.set_data("Message", 3, 1, 0, clsDmsData.Date)
            _dms.set_data("Message", 3, 2, 0, clsDmsData.Date)
            ' Due Time
            _dms.set_data("Message", 4, 1, 0, clsDmsData.Time)
            ' Reminder Time
            _dms.set_data("Message", 4, 2, 0, clsDmsData.Time)
            _dms.set_data("Message", 5, 1, 0, _dmsuser.StaffName)
            _dms.set_data("Message", 6, 1, 0, _dmsuser.StaffNo)
            _dms.set_data("Message", 11, 0, 0, "ASAP")
            _dms.WriteRecord("Message")

            ' The message number is appended to the DEPT.2 message index only after the message
            ' has been written. A failure in any earlier write skips the index through the catch.
            _dms.createrecord("MessageIndex", "MESSAGES,INDEX", "DEPT.2", clsDmsData.ReadAction.View)
            _dms.set_data("MessageIndex", 1, -1, 0, NewMessageNumber)
            _dms.WriteRecord("MessageIndex")

        Catch ex As Exception
            LogError("JobCard_AddReceptionMessageFromSales - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Writes both job records and, for a card from the branch constructor, the cross-reference
    ''' index entry. Any failure is logged and not reported to the caller.
    ''' </summary>
    Public Sub Update()
        Try
            ' Reserves a PARTS.RESERVED number only while value 1.6 is empty, so repeated updates
            ' keep the first number.
            If _dms.get_data("WorksData", 1, 6, 0) = "" Then _dms.set_data("WorksData", 1, 6, 0, _dms.GetNextNumber("PARTS.RESERVED"))
            _dms.WriteRecord("WorksData")
            _dms.WriteRecord("WorksJobs")
            ' Only when the first job line's description is "Bodyshop Estimate" is the estimate
            ' with the same job number touched. Its attribute 18 is set to 1 only if empty.
            If _dms.get_data("WorksJobs", 55, 1, 0) = "Bodyshop Estimate" Then
                _dms.createrecord("Est", "BODYSHOP.ESTIMATES", JobNumber, clsDmsData.ReadAction.View)
                If _dms.get_data("Est", 18, 0, 0) = "" Then _dms.set_data("Est", 18, 0, 0, 1)
                _dms.WriteRecord("Est")
            End If

            If _newJobCard Then
                CreateIndex()
                _newJobCard = False
            End If
        Catch ex As Exception
            LogError("JobCard_Update - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Indexes the card by its stock number, or by the name stored in "Customer" value 1.3. The
    ''' "Customer" record is loaded only by the CustomerId setter.
    ''' </summary>
    Private Sub CreateIndex()
        Try
            If _dms.get_data("WorksData", 1, 5, 0) <> "" Then
                AddToIndex(_dms.get_data("WorksData", 1, 5, 0))
            Else
                AddToIndex(_dms.get_data("Customer", 1, 3, 0))
            End If
        Catch ex As Exception
            LogError("JobCard_CreateIndex - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Only the first space-separated word is used, upper-cased, so "abc def" is indexed under the
    ''' key " 400.ABC", with a leading space. The job number is appended as a new value of attribute
    ''' 1.
    ''' </summary>
    Private Sub AddToIndex(Xref As String)
        Try
            Dim _xref As String = Xref.Split(" ")(0)
            _xref = _xref.ToUpper()
            _dms.createrecord("Index", "CUSTOMERS.XREF", " 400." & _xref, clsDmsData.ReadAction.Create)
            _dms.set_data("Index", 1, -1, 0, JobNumber)
            _dms.WriteRecord("Index")
        Catch ex As Exception
            LogError("JobCard_AddToIndex - Error: " & ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' CustomerNumber is an empty string after either constructor, so the check passes and the
    ''' dialog opens with no customer preset, because Create skips an empty id.
    ''' </summary>
    Public Sub LateBoundCreateAppointment()
        Try
            If Not IsNothing(CustomerNumber) Then
                Dim appointment As Appointment = New Appointment
                appointment.CustomerId = CustomerNumber
                appointment.Create()
            End If
        Catch ex As Exception
            LogError("JobCard_LateBoundCreateAppointment - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Opens the appointment dialog with only the phone number preset; failures are logged.
    ''' </summary>
    Public Shared Sub CreateAppointmentFromPhoneNumber(phoneNumber As String)
        Try
            Dim appointment As Appointment = New Appointment
            appointment.CustomerPhoneNumber = phoneNumber
            appointment.Create()
        Catch ex As Exception
            LogError("JobCard_CreateAppointment - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Opens the appointment dialog with nothing preset.
    ''' </summary>
    Public Shared Sub CreateAppointment()
        Try
            Dim appointment As Appointment = New Appointment
            appointment.Create()
        Catch ex As Exception
            LogError("JobCard_CreateAppointment - Error: " & ex.Message)
        End Try
    End Sub

    Public Shared Sub CreateAppointment(customerId As String)
        Try
            Dim appointment As Appointment = New Appointment
            appointment.CustomerId = customerId
            appointment.Create()
        Catch ex As Exception
            LogError("JobCard_CreateAppointment - Error: " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' No local try block is needed because Appointment.Create catches and logs its own errors.
    ''' </summary>
    Public Shared Sub CreateSalesAppointment()
        Dim app As New Appointment
        app.SalesVehicle = True
        app.Create()
    End Sub

    ''' <summary>
    ''' Opens the dialog directly rather than through Appointment, so nothing from it is read back
    ''' or logged.
    ''' </summary>
    Public Sub axCreateAppointment(CustomerId As String)
        Dim frm = New frmCreateAppointment
        frm.CustomerId = CustomerId
        frm.ShowDialog()
        Try
            frm.Dispose()
            frm = Nothing
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Opens the appointment dialog for a customer and keeps what it returns in _apptInfo for
    ''' AppointmentDetails.
    ''' </summary>
    Public Sub CreateAppointmentWithIfno(CustomerId As String)
        Try
            Dim appointment As Appointment = New Appointment
            ' A missing or empty id falls back to CustomerNumber. The IsNothing test comes first
            ' so that Length is never called on Nothing.
            If IsNothing(CustomerId) Then CustomerId = CustomerNumber
            If CustomerId.Length = 0 Then CustomerId = CustomerNumber
            appointment.CustomerId = CustomerId
            appointment.Create()
            ' Or evaluates both tests. When either date or time is missing, only the appointment
            ' number (the form's JobNo) is kept; otherwise date, time and bay are kept.
            If IsNothing(appointment.Date) Or IsNothing(appointment.Time) Then
                _apptInfo = New CustomerAppointmentInformation(appointment.AppointmentNumber)
            Else
                _apptInfo = New CustomerAppointmentInformation(appointment.Date, appointment.Time, appointment.BayNo)
            End If
        Catch ex As Exception
            LogError("JobCard_CreateAppointmentWithIfno - Error: " & ex.Message)
        End Try
    End Sub

    Public Shared Sub CreateAppointment(CustomerId As String, Optional NoThreading As Boolean = False)
        Try
            Dim appointment As Appointment = New Appointment
            appointment.CustomerId = CustomerId
            appointment.Create()
        Catch ex As Exception
            LogError("JobCard_CreateAppointment - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Presets date, time and bay. Create then also marks the dialog as MOT because the date is
    ''' non-empty.
    ''' </summary>
    Public Shared Sub CreateAppointment([Date] As String, Time As String, MotBayNo As Integer, Optional NoThreading As Boolean = True)
        Try
            Dim appointment As Appointment = New Appointment
            appointment.Date = [Date]
            appointment.Time = Time
            appointment.BayNo = MotBayNo
            appointment.Create()
        Catch ex As Exception
            LogError("JobCard_CreateAppointment - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Opens the workshop job processing form for the job number set through JobNo.
    ''' </summary>
    Private Class _DisplayJob
        Private _JobNo As String

        Public Sub New()
        End Sub

        ''' <summary>
        ''' Shows the form maximised and modeless with no owner.
        ''' </summary>
        Public Sub Display()
            Dim frm As New frmWorkshopJobProcessing(_JobNo)
            frm.WindowState = FormWindowState.Maximized
            frm.Show()
        End Sub

        ''' <summary>
        ''' Shows the form maximised and modeless over owner, then trims the process working set
        ''' through a throwaway session, skipping the trim when Is64BitOperatingSystem is true.
        ''' Errors in the trim are ignored.
        ''' </summary>
        Public Sub Display(owner As IWin32Window)
            Dim frm As Form = New frmWorkshopJobProcessing(_JobNo)
            frm.WindowState = FormWindowState.Maximized
            frm.Show(owner)
            Try
                ' many of our applications do not close under 64bit windows
                ' unless you first clear the working set first
                ' clear the memory leaks in PrilaTec
                Dim dms As New clsDmsData
                If Not dms.Is64BitOperatingSystem Then
                    SetProcessWorkingSetSize(System.Diagnostics.Process.GetCurrentProcess.Handle, -1, -1)
                End If
                dms.Dispose()
            Catch
            End Try
        End Sub

        Public Property JobNo() As String
            Get
                Return _JobNo
            End Get
            Set(value As String)
                _JobNo = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Setting CheckForIllegalCrossThreadCalls is process-wide, so cross-thread checks stay off for
    ''' every control from then on.
    ''' </summary>
    Public Shared Sub DisplayJobProgress(JobNo As String, owner As IWin32Window)
        Try
            'handle bodyshop hidden form
            Control.CheckForIllegalCrossThreadCalls = False
            Dim displayJob As New _DisplayJob
            displayJob.JobNo = JobNo
            displayJob.Display(owner)
        Catch ex As Exception
            LogError("JobCard_DisplayJobProgress - Error: " & ex.Message)
        End Try
    End Sub

    Public Shared Sub DisplayJobProgress(JobNo As String)
        Try
            'handle bodyshop hidden form
            Control.CheckForIllegalCrossThreadCalls = False
            Dim displayJob As New _DisplayJob
            displayJob.JobNo = JobNo
            displayJob.Display()
        Catch ex As Exception
            LogError("JobCard_DisplayJobProgress - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Shows the job card document with suffix "3", the value JobCardType.Combined also uses. The
    ''' branch is part 1 of the job number, so a number without a dot throws and is logged.
    ''' </summary>
    Public Shared Sub viewJobCard(JobNo As String)
        Try
            Dim objFunctions As New Functions
            objFunctions.GetDocument("JOBCARD", JobNo & Chr(253) & "3", True, JobNo.Split(".")(1), False, 5, 1, True)
        Catch ex As Exception
            LogError("JobCard_viewJobCard - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Produces the estimate for the job through the Modern printer, with the branch taken from
    ''' part 1 of the job number.
    ''' </summary>
    Public Shared Sub printEstimate(JobNo As String)
        Try
            Dim objFunctions As New Functions
            objFunctions.Printer = Functions.PrintType.Modern
            objFunctions.GetDocument("BODYSHOPESTIMATE", JobNo & Chr(253) & "3", False, JobNo.Split(".")(1), False, 5, 1, True)
        Catch ex As Exception
            LogError("JobCard_printEstimate - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Asks the server program which card type and extra document the job needs, then prints on a
    ''' new thread. The Using block disposes this session as soon as the thread starts; the printer
    ''' object opened its own _dms2.
    ''' </summary>
    Public Shared Sub PrintJobCard(JobNo As String)
        Try
            Dim PrintThread As New _PrintJobCard
            PrintThread._JobNo = JobNo

            Using _dms As New clsDmsData
            _dms.CreateRecordOnly("tmp")
            _dms.set_data("tmp", 1, 0, 0, JobNo)
            _dms.CreateRecordOnly("Result")
            _dms.set_record("Result", _dms.CallProg("WIN.WORKS.JOB.CARD.TEST", _dms.get_record("tmp")))
            PrintThread.ExtraJobCard = _dms.get_data("Result", 3, 0, 0)

            ' A "1" in attribute 2 of the result selects Warranty, which prints two documents. Any
            ' other value selects Combined. Attribute 3 names an optional extra document.
            If _dms.get_data("Result", 2, 0, 0) = "1" Then
                PrintThread._JobCardType = _PrintJobCard.JobCardType.Warranty
                Dim pt As New Thread(AddressOf PrintThread.Print)
                pt.Start()
            Else
                PrintThread._JobCardType = _PrintJobCard.JobCardType.Combined
                Dim pt As New Thread(AddressOf PrintThread.Print)
                pt.Start()
            End If
            End Using
        Catch ex As Exception
            LogError("JobCard_PrintJobCard - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same test as PrintJobCard, but on the caller's session and on the calling thread. The
    ''' caller's "tmp" and "Result" records are overwritten.
    ''' </summary>
    Public Shared Sub PrintJobCard2(dms As clsDmsData, jobNo As String)
        Try

            dms.CreateRecordOnly("tmp")
            dms.set_data("tmp", 1, 0, 0, jobNo)
            dms.CreateRecordOnly("Result")
            dms.set_record("Result", dms.CallProg("WIN.WORKS.JOB.CARD.TEST", dms.get_record("tmp")))
            Dim PrintThread As New _PrintJobCard With {
               ._JobNo = jobNo, ._JobCardType = IIf(dms.get_data("Result", 2, 0, 0) = "1", _PrintJobCard.JobCardType.Warranty, _PrintJobCard.JobCardType.Combined),
               .ExtraJobCard = dms.get_data("Result", 3, 0, 0)
            }
            PrintThread.Print()
        Catch ex As Exception
            LogError(String.Format("JobCard_PrintJobCard2 - Error: {0}", ex.Message))
        End Try
    End Sub

    ''' <summary>
    ''' The server program replaces "batchPrint" with the day's job numbers in attribute 1. Each job
    ''' is printed in turn on this thread. PrintJobCard2 logs its own failures, so one bad job does
    ''' not stop the rest.
    ''' </summary>
    Public Shared Async Function PrintBatchJobcard(branchNumber As Integer, [date] As String) As Task
        Try
            Using dms As New clsDmsData
            dms.CreateRecordOnly("batchPrint")
            dms.set_data("batchPrint", 1, 0, 0, branchNumber)
            dms.set_data("batchPrint", 2, 0, 0, [date])
            dms.set_record("batchPrint", Await dms.CallProgAsync("WIN.WORKS.PRINT.BATCH.JOBS.FOR.DAY", dms.get_record("batchPrint")))
            For i As Integer = 1 To dms.get_Dcount("batchPrint", 1, 0)
                PrintJobCard2(dms, dms.get_data("batchPrint", 1, i, 0))
            Next
            End Using
        Catch ex As Exception
            LogError(String.Format("JobCard_PrintBatchJobcard - Error: {0}", ex.Message))
        End Try
    End Function

    ''' <summary>
    ''' Chooses the card type as PrintJobCard does, then prints the tablet layout on the calling
    ''' thread.
    ''' </summary>
    Public Shared Sub PrintJobCardTablet(jobNo As String)
        Try
            Using _dms As New clsDmsData
            _dms.CreateRecordOnly("tmp")
            _dms.set_data("tmp", 1, 0, 0, jobNo)
            _dms.CreateRecordOnly("Result")
            _dms.set_record("Result", _dms.CallProg("WIN.WORKS.JOB.CARD.TEST", _dms.get_record("tmp")))
            Dim PrintThread As _PrintJobCard = New _PrintJobCard
            PrintThread._JobNo = jobNo
            PrintThread.ExtraJobCard = _dms.get_data("Result", 3, 0, 0)
            If _dms.get_data("Result", 2, 0, 0) = "1" Then
                PrintThread._JobCardType = _PrintJobCard.JobCardType.Warranty
            Else
                PrintThread._JobCardType = _PrintJobCard.JobCardType.Combined
            End If
            PrintThread.PrintTablet()
            End Using
        Catch ex As Exception
            LogError("JobCard_PrintJobCard - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Chooses the card type as PrintJobCard does, then emails the tablet layout to emailAddress
    ''' for the given branch.
    ''' </summary>
    Public Shared Sub EmailJobCardTablet(jobNo As String, emailAddress As String, branchNumber As String)
        Try
            Using _dms As New clsDmsData
            _dms.CreateRecordOnly("tmp")
            _dms.set_data("tmp", 1, 0, 0, jobNo)
            _dms.CreateRecordOnly("Result")
            _dms.set_record("Result", _dms.CallProg("WIN.WORKS.JOB.CARD.TEST", _dms.get_record("tmp")))
            Dim PrintThread As _PrintJobCard = New _PrintJobCard
            PrintThread._JobNo = jobNo
            PrintThread.ExtraJobCard = _dms.get_data("Result", 3, 0, 0)
            If _dms.get_data("Result", 2, 0, 0) = "1" Then
                PrintThread._JobCardType = _PrintJobCard.JobCardType.Warranty
            Else
                PrintThread._JobCardType = _PrintJobCard.JobCardType.Combined
            End If
            PrintThread.EmailTablet(emailAddress, branchNumber)
            End Using
        Catch ex As Exception
            LogError("JobCard_PrintJobCard - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Returns the job number chosen in the search dialog, or an empty string when the dialog is
    ''' not closed with OK.
    ''' </summary>
    Public Shared Function SearchJob() As String
        Dim srch As New frmSearchJob
        Dim RetValue As String

        If srch.ShowDialog = Windows.Forms.DialogResult.OK Then
            RetValue = srch.JobNo
        Else
            RetValue = String.Empty
        End If
        Try
            srch.Dispose()
            srch = Nothing
        Catch
        End Try
        Return RetValue
    End Function

    ''' <summary>
    ''' Searches all jobs, not only the default set. Any error, including one from the dialog
    ''' itself, yields an empty string.
    ''' </summary>
    Public Shared Function SearchAllJobs() As String
        Try
            Dim RetValue As String = ""
            Dim srch As New frmSearchJob
            srch.AllJobs = True
            If srch.ShowDialog = Windows.Forms.DialogResult.OK Then
                RetValue = srch.JobNo
            End If
            srch.Dispose()
            srch = Nothing
            Return RetValue
        Catch
            Return ""
        End Try
    End Function


    ''' <summary>
    ''' Opens the clock-off dialog for the job and disposes it after it closes.
    ''' </summary>
    Public Shared Sub ClockOffJob(JobNo As String)
        Dim WndClock = New frmClockTechOff(JobNo)
        WndClock.ShowDialog()
        Try
            WndClock.Dispose()
            WndClock = Nothing
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Same as the single-argument version, with a technician number also passed to the form.
    ''' </summary>
    Public Shared Sub ClockOffJob(JobNo As String, TechNo As String)
        Dim WndClock = New frmClockTechOff(JobNo, TechNo)
        WndClock.ShowDialog()
        Try
            WndClock.Dispose()
            WndClock = Nothing
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Opens the service history dialog for the customer and registration and disposes it after it
    ''' closes.
    ''' </summary>
    Public Shared Sub viewServiceHistory(CustomerId As String, RegNo As String)
        Dim WndServiceHistory = New frmServiceHistory(CustomerId, RegNo)
        WndServiceHistory.ShowDialog()
        Try
            WndServiceHistory.Dispose()
            WndServiceHistory = Nothing
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Unlike viewServiceHistory, errors from building or showing the tablet form are swallowed.
    ''' </summary>
    Public Shared Sub viewServiceHistoryTablet(CustomerId As String, RegNo As String)
        Try
            Dim WndServiceHistory = New frmServiceHistoryTablet(CustomerId, RegNo)
            WndServiceHistory.ShowDialog()
            Try
                WndServiceHistory.Dispose()
                WndServiceHistory = Nothing
            Catch
            End Try
        Catch
        End Try
    End Sub


    Public Shared Sub printCollectionNotes()
        Dim WndCollectionNotes As New frmCollectionNotes
        WndCollectionNotes.ShowDialog()
        Try
            WndCollectionNotes.Dispose()
            WndCollectionNotes = Nothing
        Catch
        End Try
    End Sub

    Public Shared Sub showPartsOrders()
        Dim WndShowPartsOrders As New frmPartsOrders
        WndShowPartsOrders.ShowDialog()
        Try
            WndShowPartsOrders.Dispose()
            WndShowPartsOrders = Nothing
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Returns an Object: the form's job number on OK, otherwise an empty string.
    ''' </summary>
    Public Shared Function showPreCheckReport()
        Dim srch As New frmPreCheckReport
        Dim RetValue As Object
        If srch.ShowDialog = Windows.Forms.DialogResult.OK Then
            RetValue = srch._JobNo
        Else
            RetValue = String.Empty
        End If
        Try
            srch.Dispose()
            srch = Nothing
        Catch
        End Try
        Return RetValue
    End Function

    ''' <summary>
    ''' Loads DmsParts.Parts by name at run time and calls ShowPartsSalesQuotation late-bound. There
    ''' is no try block, so load or call failures reach the caller.
    ''' </summary>
    Public Shared Sub OpenPartQuotation(quoteId As String)
        Dim objParts As Object = DmsObjects.Functions.LoadMeByName("DmsParts.dll", "DmsParts.Parts", Nothing)
        objParts.ShowPartsSalesQuotation(quoteId)
    End Sub

    ''' <summary>
    ''' Returns the job status list, cached once per day in jobstatuslist.txt in the temp documents
    ''' folder. On any error it logs and returns Nothing.
    ''' </summary>
    Public Shared Function getExtraStatus() As DynamicArray
        Try
            'create the dynamic array from the temp\jobstatuslist.txt file
            'if file timestamp is the date then get data from this file
            'else get the data from the wincustomers and create the file in the temp folder
            Using _dms As New clsDmsData
            Dim File As String = Navigator.Core.Common.Helpers.FolderHelper.CombinedPath(Navigator.Core.Common.Helpers.FolderHelper.TempDocsDirectory, "jobstatuslist.txt")
            If System.IO.File.Exists(File) Then
                _dms.CreateRecordOnly("ExtraStatus")
                Dim sr As System.IO.StreamReader = System.IO.File.OpenText(File)
                _dms.get_record("ExtraStatus").StringVal = sr.ReadToEnd
                sr.Close()
                sr = Nothing
                ' Attribute 3 holds the date the cache was written, as a DMS date number. The
                ' cache is used while that number is at least today's, otherwise it is rebuilt.
                If _dms.get_datanumeric("ExtraStatus", 3, 0, 0) >= clsDmsData.Date() Then
                    Return _dms.get_record("ExtraStatus")
                End If
            End If

            ' Rebuilds from the JOB.STATUS.LIST parameters, stamps attribute 3 with today, and
            ' replaces the file. The stamp exists only in the cached copy and the returned array,
            ' because the parameters record is not written back.
            _dms.createrecord("ExtraStatus", "PARAMETERS", "JOB.STATUS.LIST", clsDmsData.ReadAction.View)
            _dms.set_data("ExtraStatus", 3, 0, 0, clsDmsData.Date)
            If System.IO.File.Exists(File) Then System.IO.File.Delete(File)
            Dim sw As System.IO.StreamWriter = System.IO.File.CreateText(File)
            sw.Write(_dms.get_record("ExtraStatus").StringVal)
            sw.Close()
            sw = Nothing
            Return _dms.get_record("ExtraStatus")
            End Using
        Catch ex As Exception
            LogError("JobCard_getExtraStatus - Error: " & ex.Message)
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Reads BODYSHOP.STATUS.LIST on every call with no file cache. On error it logs and returns
    ''' Nothing.
    ''' </summary>
    Public Shared Function getExtraBodyshopStatus() As DynamicArray
        Try
            Using _dms As New clsDmsData
            _dms.createrecord("ExtraBodyshopStatus", "PARAMETERS", "BODYSHOP.STATUS.LIST", clsDmsData.ReadAction.View)
            Return _dms.get_record("ExtraBodyshopStatus")
            End Using
        Catch ex As Exception
            LogError("JobCard_getExtraBodyshopStatus - Error: " & ex.Message)
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Sends the job card PDF for signature through the Signable API. On success it stamps the
    ''' caller's "Jobcard" record and writes a services log entry. The "Jobcard" record must already
    ''' be loaded in dms, and it is not written here, so the caller must write it.
    ''' </summary>
    Public Shared Sub EmailJobCardToSign(dms As clsDmsData, emailAddress As String, customerName As String, customerId As String,
                                         jobId As String, branchNo As Integer, staffNo As String, staffName As String, staffEmail As String)

        Dim sh = SignableFactory.CreateSignableApi(dms)
        Dim si = New Signable.Api.EnvelopeBuilder() With {.EnvelopeTitle = "Job Card", .DocumentType = "jobcard", .DocumentTitle = "Jobcard",
            .FileName = "Jobcard.pdf", .Id = jobId, .CustomerId = customerId, .CustomerName = customerName, .CustomerEmail = emailAddress,
            .DealerName = dms.ServerName, .EnvelopeMessage = "Please find attached your jobcard to sign.", .SenderName = staffName, .SenderEmail = staffEmail}
        ' The document is the job card rendered as PDF bytes by GetJobcardBytes for the given
        ' branch.
        si.AddDocument(GetJobcardBytes(jobId, branchNo))

        ' Blocks the calling thread until the envelope post finishes. There is no try block, so
        ' exceptions reach the caller.
        Dim result = Navigator.Core.Common.AsyncUtility.RunSync(Of Signable.Api.Models.SignableGenericResponse)(Function() sh.PostEnvelopeAsync(si.BuildEnvelope()))

        If result.IsSuccessfull Then
            XtraMessageBox.Show(result.Message, "Spot on!", MessageBoxButtons.OK)

            ' Values 1 to 4 of attribute 225 take the sending date, time, staff number and staff
            ' name.
            dms.set_data("Jobcard", 225, 1, 0, clsDmsData.Date)
            dms.set_data("Jobcard", 225, 2, 0, clsDmsData.Time)
            dms.set_data("Jobcard", 225, 3, 0, staffNo)
            dms.set_data("Jobcard", 225, 4, 0, staffName)
            ' Appends one history line across attributes 121 to 125 at the same value position.
            ' With four lines already present, all five attributes use position 5.
            Dim UpdateLine As Integer = dms.get_Dcount("Jobcard", 121, 0) + 1
            dms.set_data("Jobcard", 121, UpdateLine, 1, clsDmsData.Date)
            dms.set_data("Jobcard", 121, UpdateLine, 2, clsDmsData.Time)
            dms.set_data("Jobcard", 122, UpdateLine, 0, "2")
            dms.set_data("Jobcard", 123, UpdateLine, 0, staffNo)
            dms.set_data("Jobcard", 124, UpdateLine, 0, staffName)
            dms.set_data("Jobcard", 125, UpdateLine, 0, "Jobcard sent to sign")

            ' Builds a temporary record with type SIGNABLE, the staff number and the job card id,
            ' and passes it to WIN.SERVICES.LOG.
            dms.CreateRecordOnly("Log")
            dms.set_data("Log", 1, 0, 0, "SIGNABLE")
            dms.set_data("Log", 2, 0, 0, staffNo)
            dms.set_data("Log", 3, 0, 0, "Jobcard " & dms.get_Id("Jobcard"))
            dms.CallProg("WIN.SERVICES.LOG", dms.get_record("Log"))
        Else
            XtraMessageBox.Show("Looks like something went wrong..." & vbNewLine & result.Message, "Oh no!", MessageBoxButtons.OK)
        End If
    End Sub

    ''' <summary>
    ''' Renders the JOBCARD document for the id and branch through the Pdf printer and returns the
    ''' bytes.
    ''' </summary>
    Public Shared Function GetJobcardBytes(id As String, branchNo As Integer) As Byte()
        Dim objFunctions As New Functions
        objFunctions.Printer = Functions.PrintType.Pdf
        Return objFunctions.DocumentToByteArray("JOBCARD", id, branchNo)
    End Function

    ''' <summary>
    ''' Part 1 of the job number is passed as the branch. There is no try block, so a number without
    ''' a dot throws to the caller.
    ''' </summary>
    Public Shared Sub PrintVehicleHealthCheck(jobNo As String)
        Dim objFunctions As New Functions
        Dim JobNodt() As String = jobNo.Split(".")
        objFunctions.Printer = Functions.PrintType.Pdf
        objFunctions.GetDocument("VEHICLEHEALTHCHECK", jobNo, True, JobNodt(1), False, 5, 1, True)
    End Sub

    ''' <summary>
    ''' Carries one job's print settings. It owns _dms2, created with the instance and disposed in
    ''' the Finally of Print, PrintTablet or EmailTablet, so each instance serves exactly one of
    ''' those calls.
    ''' </summary>
    Private Class _PrintJobCard
        Public _JobNo As String
        Public _JobCardType As JobCardType
        Public _extrajobcard As String
        Public _dms2 As New clsDmsData


        ''' <summary>
        ''' The values match the suffix appended to the job number: Combined prints suffix 3, while
        ''' other types print suffixes 1 (Retail) and 2 (Warranty) separately.
        ''' </summary>
        Public Enum JobCardType
            Combined = 3
            Retail = 1
            Warranty = 2
        End Enum

        Public Property ExtraJobCard As String
            Get
                Return _extrajobcard
            End Get
            Set(value As String)
                _extrajobcard = value
            End Set
        End Property

        ''' <summary>
        ''' Prints the job card through the Modern printer, then any extra document. If the card
        ''' itself fails, the method logs and returns before the extra document, and Finally still
        ''' disposes _dms2.
        ''' </summary>
        Public Sub Print()
            Try
                Dim ObjFunctions As New Functions
                Try
                    ObjFunctions.Printer = Functions.PrintType.Modern
                    If _JobCardType = _PrintJobCard.JobCardType.Combined Then
                        ObjFunctions.GetDocument("JOBCARD", _JobNo & Chr(253) & "3", False, _JobNo.Split(".")(1), False, 5, 1, True)
                    Else
                        ObjFunctions.GetDocument("JOBCARD", _JobNo & Chr(253) & "1", False, _JobNo.Split(".")(1), False, 5, 1, True)
                        ObjFunctions.GetDocument("JOBCARD", _JobNo & Chr(253) & "2", False, _JobNo.Split(".")(1), False, 5, 1, True)
                    End If
                Catch ex As Exception
                    LogError("JobCard_Print - Error: " & ex.Message)
                    Return
                End Try
                ' The extra document is keyed by the plain job number, without a suffix.
                If _extrajobcard <> "" Then
                    ObjFunctions.GetDocument(_extrajobcard, _JobNo, False, _JobNo.Split(".")(1), False, 5, 1, True)
                End If
            Catch ex As Exception
                LogError("JobCard_Print - Error: " & ex.Message)
            Finally
                _dms2.Dispose()
            End Try
        End Sub

        ''' <summary>
        ''' Loads the job's WORKS.DATA into _dms2, saves signature images, prints the tablet job
        ''' card, a loan car form when one applies, and any extra document.
        ''' </summary>
        Public Sub PrintTablet()
            Try
                Dim _functions As New Functions
                Try
                    _functions.Printer = Functions.PrintType.Modern
                    _dms2.createrecord("jobData", "WORKS.DATA", _JobNo, clsDmsData.ReadAction.View)
                    ' The signature images are saved to the temp folder before any document is
                    ' produced.
                    GetSignatures()
                    If _JobCardType = _PrintJobCard.JobCardType.Combined Then
                        _functions.GetDocument("JOBCARD_TABLET", _JobNo & Chr(253) & "3", False, _JobNo.Split(".")(1), False, 5, 1, True)
                    Else
                        _functions.GetDocument("JOBCARD_TABLET", _JobNo & Chr(253) & "1", False, _JobNo.Split(".")(1), False, 5, 1, True)
                        _functions.GetDocument("JOBCARD_TABLET", _JobNo & Chr(253) & "2", False, _JobNo.Split(".")(1), False, 5, 1, True)
                    End If
                    ' A non-empty value 12.2 in the job data adds the loan car form. _functions is
                    ' then replaced with a Pdf printer, so any extra document printed afterwards
                    ' also uses Pdf.
                    If _dms2.get_data("jobData", 12, 2, 0) <> String.Empty Then
                        _functions = New Functions
                        _functions.Printer = Functions.PrintType.Pdf
                        _functions.GetDocument("LOANCARFORM", _JobNo, False, _JobNo.Split(".")(1), False, 5, 1, True)
                    End If
                Catch
                End Try
                ' Runs even when the inner block failed silently, because that block swallows its
                ' errors.
                If _extrajobcard <> "" Then
                    _functions.GetDocument(_extrajobcard, _JobNo, False, _JobNo.Split(".")(1), False, 5, 1, True)
                End If
            Catch ex As Exception
                LogError("JobCard_Print - Error: " & ex.Message)
            Finally
                _dms2.Dispose()
            End Try
        End Sub

        ''' <summary>
        ''' Same flow as PrintTablet, but the job card and loan car form are emailed to emailAddress
        ''' for branchNumber.
        ''' </summary>
        Public Sub EmailTablet(emailAddress As String, branchNumber As String)
            Try
                Dim _functions As New Functions
                Try
                    _functions.Printer = Functions.PrintType.Modern
                    _dms2.createrecord("jobData", "WORKS.DATA", _JobNo, clsDmsData.ReadAction.View)
                    GetSignatures()
                    If _JobCardType = _PrintJobCard.JobCardType.Combined Then
                        _functions.EmailDocument("JOBCARD_TABLET", _JobNo & Chr(253) & "3", branchNumber, emailAddress, "Job Card summary", "Please find attached your vehicle's job card", True, "")
                    Else
                        _functions.EmailDocument("JOBCARD_TABLET", _JobNo & Chr(253) & "1", branchNumber, emailAddress, "Job Card summary", "Please find attached your vehicle's job card", True, "")
                        _functions.EmailDocument("JOBCARD_TABLET", _JobNo & Chr(253) & "2", branchNumber, emailAddress, "Job Card summary", "Please find attached your vehicle's job card", True, "")
                    End If
                    If _dms2.get_data("jobData", 12, 2, 0) <> String.Empty Then
                        _functions = New Functions
                        _functions.Printer = Functions.PrintType.Pdf
                        ' The loan car message quotes value 47 of the job data.
                        _functions.EmailDocument("LOANCARFORM", _JobNo, branchNumber, emailAddress, "Loan Car form", $"Please find attached the loan car form for job no {_dms2.get_data("jobData", 47, 0, 0)}.", True, "")
                    End If
                Catch
                End Try

                ' As in PrintTablet, the extra document goes through GetDocument rather than
                ' EmailDocument.
                If _extrajobcard <> "" Then
                    _functions.GetDocument(_extrajobcard, _JobNo, False, _JobNo.Split(".")(1), False, 5, 1, True)
                End If
            Catch ex As Exception
                LogError("JobCard_Print - Error: " & ex.Message)
            Finally
                _dms2.Dispose()
            End Try
        End Sub
        ''' <summary>
        ''' Each non-empty value of attribute 112 is a signature file name, read from the server
        ''' signatures folder and saved as JPEG in the temp folder. Any failure stops the remaining
        ''' lines without notice.
        ''' </summary>
        Private Sub GetSignatures()
            Dim lineCount As Integer = _dms2.get_Dcount("jobData", 112, 0)
            Dim picData() As Byte
            Dim picPictBox As New System.Windows.Forms.PictureBox

            Try
                For i As Integer = 1 To lineCount
                    Dim picImage As String = _dms2.get_data("jobData", 112, i, 0)
                    Dim jpgFileName As String = String.Empty
                    If picImage <> "" Then
                        Using picStream As New System.IO.MemoryStream
                            picData = _dms2.ReadFile(Navigator.Core.Common.Helpers.FolderHelper.CombinedPath(Navigator.Core.Common.Helpers.FolderHelper.ServerSignaturesDirectory, picImage))
                            picStream.Write(picData, 0, picData.GetLongLength(0))
                            picStream.Position = 0
                            picPictBox.Image = System.Drawing.Image.FromStream(picStream)
                            If i = 1 Then
                                jpgFileName = "SignLoan.jpg"
                            ElseIf i = 2 Then
                                jpgFileName = "SignInspection.jpg"
                            Else
                                jpgFileName = "SignFinal.jpg"
                            End If
                            picPictBox.Image.Save(Navigator.Core.Common.Helpers.FolderHelper.CombinedPath(Navigator.Core.Common.Helpers.FolderHelper.TempDocsDirectory, jpgFileName), System.Drawing.Imaging.ImageFormat.Jpeg)

                            Try
                                picStream.Close()
                            Catch
                            End Try

                        End Using
                    End If
                Next i
            Catch
            End Try
        End Sub
    End Class

    ''' <summary>
    ''' Holds the values preset into frmCreateAppointment and receives the values the dialog
    ''' returns.
    ''' </summary>
    Private Class Appointment
        Private _apptNo As String
        Private _Date As String
        Private _Time As String
        Private _BayNo As Integer
        Private _CustomerId As String
        Private _SalesVehicle As Boolean
        Private _CustomerPhoneNumber As String

        Public Sub New()
        End Sub

        Public Property AppointmentNumber() As String
            Get
                Return _apptNo
            End Get
            Set(value As String)
                _apptNo = value
            End Set
        End Property

        Public Property CustomerId() As String
            Get
                Return _CustomerId
            End Get
            Set(value As String)
                _CustomerId = value
            End Set
        End Property

        Public Property [Date]() As String
            Get
                Return _Date
            End Get
            Set(value As String)
                _Date = value
            End Set
        End Property

        Public Property Time() As String
            Get
                Return _Time
            End Get
            Set(value As String)
                _Time = value
            End Set
        End Property

        Public Property BayNo() As Integer
            Get
                Return _BayNo
            End Get
            Set(value As Integer)
                _BayNo = value
            End Set
        End Property

        Public Property SalesVehicle() As Boolean
            Get
                Return _SalesVehicle
            End Get
            Set(value As Boolean)
                _SalesVehicle = value
            End Set
        End Property

        Public Property CustomerPhoneNumber() As String
            Get
                Return _CustomerPhoneNumber
            End Get
            Set(value As String)
                _CustomerPhoneNumber = value
            End Set
        End Property

        ''' <summary>
        ''' Presets the dialog from the non-empty fields, shows it modally, then copies back job
        ''' number, bay, date and time. Any failure is logged.
        ''' </summary>
        Public Sub Create()
            Try
                Dim frm As New frmCreateAppointment
                frm.SalesAppointment = SalesVehicle
                ' A preset date also presets time and bay and marks the dialog as MOT.
                If _Date <> "" Then
                    frm.Date = _Date
                    frm.Time = _Time
                    frm.BayNo = _BayNo
                    frm.Mot = True
                End If
                If _CustomerId <> "" Then
                    frm.CustomerId = _CustomerId
                End If
                If Not StringExtensions.IsNullOrEmpty(CustomerPhoneNumber) Then
                    frm.CustomerPhoneNumber = CustomerPhoneNumber
                End If
                frm.ShowDialog()
                ' The fields are read back after the dialog closes. If reading fails, the earlier
                ' values stay, since errors here are ignored.
                Try
                    _apptNo = frm.JobNo
                    _BayNo = frm.BayNo
                    _Date = frm.Date
                    _Time = frm.Time
                Catch
                End Try
                Try
                    frm.Dispose()
                    frm = Nothing
                Catch
                End Try
            Catch ex As Exception
                LogError("JobCard_Create - Error: " & ex.Message)
            End Try
        End Sub
    End Class


End Class
