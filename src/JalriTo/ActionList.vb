' Parses one delimited server record into branch settings and exposes them as typed properties.
' The constructor splits the record on AM into attributes read by 1-based position through
' GetServerDataAtrribute. It splits list-valued attributes on VM into parallel arrays and builds
' three derived sets: HTML mail templates per transaction group, Action objects from attributes 1
' to 4, and a WorkshopInfo tree whose entries are split again on SVM. Other properties read the
' stored attribute array on demand. Most members catch their own errors and return an empty
' string, zero, False or Nothing instead of throwing.
#Region " Imports "

Imports DorleVo
Imports DorleVo.clsDmsData
Imports DmsObjects

#End Region

Public Class ActionList

#Region " Declarations "

    ''' <summary>
    ''' Actions built from attributes 1 to 4 in record order. Being a VB Collection, it is indexed
    ''' from 1.
    ''' </summary>
    Private _colActions As Collection
    ''' <summary>
    ''' One JangoMailHTMLTemplate per transaction group id, in the same order as _jmGrpIds, so entry
    ''' n (1-based) belongs to group n.
    ''' </summary>
    Private _jm As Collection
    ''' <summary>
    ''' Raw record split on AM; element 0 is attribute 1. Read only through GetServerDataAtrribute
    ''' so that out-of-range positions give an empty string.
    ''' </summary>
    Private _data() As String
    Private _jobTypes() As String
    Private _jobFlags() As String
    ''' <summary>
    ''' _jmMaps, _jmGrpDescs and _jmGrpIds are parallel arrays: position k of each describes the
    ''' same transaction group.
    ''' </summary>
    Private _jmMaps() As String
    Private _jmGrpDescs() As String
    Private _jmGrpIds() As String
    Private _brno As String = String.Empty
    Private _user As DmsObjects.User
    Private _ctmTemplateInfo As ClickToMailTemplateInfo
    Private _manTemplateInfo As ManualPrintTemplateInfo
    Private _dms As New DorleVo.clsDmsData
    ''' <summary>
    ''' Parallel with _smsTemplates: the job type at position k selects the template at position k.
    ''' </summary>
    Private _smsTypes() As String
    Private _smsTemplates() As String
    Private _wsIfo As WorkshopInfo
    Private _DefaultToPrinter As Boolean
#End Region
#Region " Constructors "

    Public ReadOnly Property WorkshopInformation() As WorkshopInfo
        Get
            Return _wsIfo
        End Get
    End Property

    Public ReadOnly Property DefaultToPrinter As Boolean
        Get
            Return _DefaultToPrinter
        End Get
    End Property

    Public Property DmsUser() As DmsObjects.User
        Get
            Return _user
        End Get
        Set(ByVal Value As DmsObjects.User)
            _user = Value
        End Set
    End Property

    ''' <summary>
    ''' Converts a 1-based attribute number to the 0-based array index. A position past the end, or
    ''' a record never parsed, yields an empty string rather than an exception.
    ''' </summary>
    Private Function GetServerDataAtrribute(ByVal Index As Integer) As String
        Try
            Return _data(Index - 1)
        Catch
            Return String.Empty
        End Try
    End Function

    ''' <summary>
    ''' Branch numbers are 1-based: "2" parses to index 1 and returns the second workshop item. A
    ''' non-numeric or out-of-range number leaves i at -1 or outside the list and returns Nothing.
    ''' </summary>
    Default Public ReadOnly Property WorkshopJobInfo(ByVal BranchNumber As String) As WorkshopInfo.Item

        Get
            Try
                Dim wtie As WorkshopInfo.Item = Nothing
                Dim i As Integer = -1

                ' Parse failure is swallowed on purpose so that i stays -1 and the bounds check
                ' below rejects it.
                Try
                    i = Integer.Parse(BranchNumber) - 1
                Catch ex As Exception

                End Try

                If i >= 0 And i < _wsIfo.ItemCount Then
                    wtie = _wsIfo.GetItem(i)
                End If

                Return wtie


            Catch ex As Exception
                WriteDiagnostics("JalriTo.mimeto.WorkshopJobInfo - Error: " & ex.Message)
                Return Nothing
            End Try

        End Get

    End Property

    ''' <summary>
    ''' Splitting an empty attribute still yields one empty element, so this reports 1, not 0, when
    ''' no groups are configured. It is 0 only if the array was never assigned.
    ''' </summary>
    Public ReadOnly Property JangoMailTransGroupCount() As Integer
        Get
            Try
                Return _jmGrpIds.Length
            Catch
                Return 0
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Each map entry is parsed as an integer and compared as text after parsing, so a map value
    ''' "07" matches "7" but not "07". The loop does not stop on a hit, so the last matching
    ''' position wins. An entry that does not parse throws, and the whole lookup returns Nothing.
    ''' </summary>
    Public Function JangoMailTransGroup(ByVal JobTypeNumber As String) As JangoMailTransactionGroup
        Try
            Dim jmgp As JangoMailTransactionGroup = Nothing
            Dim index As Integer = -1
            Dim jobnum As Integer = 0

            For Each jm As String In _jmMaps
                index = index + 1
                jobnum = Integer.Parse(jm)
                If jobnum > 0 Then
                    If jobnum.ToString.Equals(JobTypeNumber) Then
                        ' The group number passed is the 1-based position, matching the numbering
                        ' used when the constructor builds _jm.
                        jmgp = New JangoMailTransactionGroup(_jmGrpIds(index), _jmGrpDescs(index), _jmMaps(index), (index + 1).ToString, Me)
                    End If
                End If

            Next
            Return jmgp
        Catch ex As Exception
            WriteDiagnostics("JalriTo.mimeto.JangoMailTransGroup - Error: " & ex.Message)
            Return Nothing
        End Try
    End Function

    Public ReadOnly Property BranchNumber As String
        Get
            Return _brno
        End Get
    End Property

    Public ReadOnly Property JangoMailHtmlTemplateCount() As Integer
        Get
            Return _jm.Count
        End Get
    End Property

    ''' <summary>
    ''' The Collection is 1-based; an index outside 1..Count returns Nothing instead of throwing.
    ''' </summary>
    ReadOnly Property GetJangoMailHtmlTemplate(ByVal Index As Integer) As JangoMailHTMLTemplate
        Get
            Try
                Return _jm.Item(Index)
            Catch
                Return Nothing
            End Try
        End Get
    End Property

    Public ReadOnly Property SmsTemplateCount() As Integer
        Get
            Try
                Return _smsTemplates.Length
            Catch
                Return 0
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Matches job types case-insensitively, and the last match wins. SVM separators inside the
    ''' stored template are turned into VM before returning. No match gives an empty string; an
    ''' error gives Nothing.
    ''' </summary>
    Public Function SmsTemplate(ByVal JobType As String) As String
        Try

            Dim _index As Integer = 0
            Dim Tem As String = String.Empty

            For Each s As String In _smsTypes
                If s.ToUpper = JobType.ToUpper Then
                    Tem = _smsTemplates(_index).Replace(SVM, VM)
                End If

                _index = _index + 1
            Next
            Return Tem

        Catch ex As Exception
            WriteDiagnostics("JalriTo.mimeto.SmsTemplate - Error: " & ex.Message)
            Return Nothing
        End Try

    End Function

    ''' <summary>
    ''' Order matters: the attribute array must be set first because every later step reads from it.
    ''' An exception that escapes the inner loops jumps to the outer catch and skips all remaining
    ''' steps, leaving later fields such as _wsIfo as Nothing.
    ''' </summary>
    Public Sub New(ByVal ServerData As String)

        Try

            _data = ServerData.Split(AM)


            _jobTypes = GetServerDataAtrribute(24).Split(VM)
            _jobFlags = GetServerDataAtrribute(25).Split(VM)


            _jmMaps = GetServerDataAtrribute(29).Split(VM)
            _jmGrpDescs = GetServerDataAtrribute(30).Split(VM)
            _jmGrpIds = GetServerDataAtrribute(31).Split(VM)

            _smsTypes = GetServerDataAtrribute(47).Split(VM)
            _smsTemplates = GetServerDataAtrribute(48).Split(VM)
            _DefaultToPrinter = GetServerDataAtrribute(55) = "1"
            _brno = GetServerDataAtrribute(33)

            _ctmTemplateInfo = New ClickToMailTemplateInfo(GetServerDataAtrribute(44), GetServerDataAtrribute(45), GetServerDataAtrribute(41))
            _manTemplateInfo = New ManualPrintTemplateInfo(GetServerDataAtrribute(49), GetServerDataAtrribute(50), GetServerDataAtrribute(46))

            _colActions = New Collection
            _jm = New Collection

            Dim _jmcount As Integer = 0

            ' Each group is built in its own Try, so one bad group is skipped without stopping the
            ' others. Its later neighbours then shift down one place in _jm.
            For iLp As Integer = 0 To _jmGrpIds.Length - 1
                Try
                    _jmcount = _jmcount + 1

                    Dim jmgpid As String = _jmGrpIds(iLp)
                    Dim jmgpdesc As String = _jmGrpDescs(iLp)
                    Dim jmgpmap As String = _jmMaps(iLp)
                    Dim jmgp As New JangoMailTransactionGroup(jmgpid, jmgpdesc, jmgpmap, (iLp + 1).ToString, Me)
                    jmgp.ParentActionList = Me
                    _jm.Add(New JangoMailHTMLTemplate(jmgp, _brno))
                Catch ex As Exception
                    WriteDiagnostics("JalriTo.mimeto.New - Error: " & ex.Message)
                    _jmcount = _jmcount - 1
                End Try
            Next

            ' Action data spans attributes 1 to 4; a record of fewer than 3 attributes produces no
            ' actions at all.
            If _data.Length >= 3 = True Then

                Dim _dcodes() As String = GetServerDataAtrribute(1).Split(VM)
                Dim _dvalues() As String = GetServerDataAtrribute(2).Split(VM)
                Dim _dflags() As String = GetServerDataAtrribute(3).Split(VM)
                Dim _ddescs() As String = GetServerDataAtrribute(4).Split(VM)


                ' Codes drive the loop count; values, flags and descriptions are read at the same
                ' position. A shorter companion list, or an order value that is not an integer,
                ' throws here and ends the constructor through the outer catch.
                For J As Integer = 0 To _dcodes.Length - 1

                    Dim _ispo As Boolean = _dflags(J) = "1"
                    Dim _ord As Integer = Integer.Parse(_dvalues(J))
                    ' Actions keep their 1-based record position as their index, separately from
                    ' the parsed order value.
                    Dim _idx As Integer = J + 1
                    Dim _code As String = _dcodes(J)
                    Dim _desc As String = _ddescs(J)

                    _colActions.Add(New Action(_code, _desc, _idx, _ord, _ispo))

                Next

            End If

            ' Workshop job names reuse attribute 47, the same list that supplies the SMS job
            ' types.
            _wsIfo = New WorkshopInfo(GetServerDataAtrribute(53), GetServerDataAtrribute(47))

        Catch ex As Exception
            WriteDiagnostics("JalriTo.mimeto.New - Error: " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' True only when attributes 26, 27 and 28 are all non-empty; these are the values returned by
    ''' the three Jangomail user properties below.
    ''' </summary>
    Public ReadOnly Property JangomailUserValid() As Boolean
        Get
            Try
                Dim ValidUser As Boolean = False
                If GetServerDataAtrribute(26) = String.Empty Or GetServerDataAtrribute(27) = String.Empty Or GetServerDataAtrribute(28) = String.Empty Then
                    ValidUser = False
                Else
                    ValidUser = True
                End If

                Return ValidUser
            Catch ex As Exception
                WriteDiagnostics("-.mimeto.JangomailUserValid - Error: " & ex.Message)
                Return False
            End Try
        End Get
    End Property

    Public ReadOnly Property GlobalLeadDays() As String
        Get
            Return GetServerDataAtrribute(54)
        End Get
    End Property

    Public ReadOnly Property JangomailUserNumber() As String
        Get

            Return GetServerDataAtrribute(26)
        End Get

    End Property

    Public ReadOnly Property JangomailPassword() As String
        Get

            Return GetServerDataAtrribute(27)
        End Get

    End Property

    Public ReadOnly Property JangomailUserName() As String
        Get

            Return GetServerDataAtrribute(28)
        End Get

    End Property

    Public ReadOnly Property JobTypeCount() As Integer
        Get

            Return _jobTypes.Length
        End Get
    End Property

    ''' <summary>
    ''' Index is 1-based; 0, negatives and values past the end return an empty string.
    ''' </summary>
    Public ReadOnly Property JobType(ByVal Index As Integer) As String
        Get
            If Index > 0 And Index <= _jobTypes.Length Then
                Return _jobTypes(Index - 1)
            Else
                Return String.Empty
            End If
        End Get
    End Property

    ''' <summary>
    ''' Uses the same 1-based index as JobType and reads the flag at the same position. A flags list
    ''' shorter than the job types makes the read throw, which is reported as False.
    ''' </summary>
    Public ReadOnly Property JobTypeActive(ByVal Index As Integer) As Boolean
        Get
            Try
                If Index > 0 And Index <= _jobTypes.Length Then
                    If _jobFlags(Index - 1).Equals("1") Then
                        Return True
                    End If
                End If
                Return False

            Catch ex As Exception
                WriteDiagnostics("JalriTo.mimeto.JobTypeActive - Error: " & ex.Message)
                Return False

            End Try

        End Get

    End Property

    Public ReadOnly Property OnlineBookingLinkText() As String
        Get
            Return GetServerDataAtrribute(36)
        End Get
    End Property

    Public ReadOnly Property BranchName() As String
        Get
            Return GetServerDataAtrribute(5)
        End Get

    End Property

    Public ReadOnly Property CtmUsername() As String
        Get
            Return GetServerDataAtrribute(37)
        End Get
    End Property

    Public ReadOnly Property CtmPassword() As String
        Get
            Return GetServerDataAtrribute(38)
        End Get
    End Property

    Public ReadOnly Property CtmEmailOnSuccess() As String
        Get
            Return GetServerDataAtrribute(39)
        End Get
    End Property

    Public ReadOnly Property CtmEmailOnError() As String
        Get
            Return GetServerDataAtrribute(40)
        End Get
    End Property

    Public ReadOnly Property CtmServerTemplateFolder() As String
        Get
            Return GetServerDataAtrribute(41)
        End Get
    End Property

    Public ReadOnly Property LocalPrintingServerTemplateFolder() As String
        Get
            Return GetServerDataAtrribute(46)
        End Get
    End Property

    ''' <summary>
    ''' An empty or missing attribute is reported as "0", so callers always get a numeric-looking
    ''' string.
    ''' </summary>
    Public ReadOnly Property CtmMaxSpend() As String
        Get
            Try
                Dim SPEND As String = GetServerDataAtrribute(43)
                If SPEND = String.Empty Then SPEND = "0"
                Return SPEND
            Catch ex As Exception
                WriteDiagnostics("JalriTo.mimeto.CtmMaxSpend - Error: " & ex.Message)
                Return Nothing
            End Try

        End Get
    End Property

    Public ReadOnly Property AvailableCtmPrintTemplates() As String()
        Get
            Return GetServerDataAtrribute(51).Split(VM)
        End Get
    End Property
    Public ReadOnly Property AvailableManualPrintTemplates() As String()
        Get
            Return GetServerDataAtrribute(52).Split(VM)
        End Get
    End Property

    Public ReadOnly Property CtmAllowedTemplateExtensions() As String()
        Get
            Return GetServerDataAtrribute(42).Split(VM)
        End Get
    End Property

    Public ReadOnly Property CtmTemplatesCount() As Integer
        Get
            Return _ctmTemplateInfo.Count
        End Get
    End Property

    ReadOnly Property CtmTemplateName(ByVal Index As Integer) As String
        Get
            Return _ctmTemplateInfo.TemplateName(Index)
        End Get
    End Property

    ReadOnly Property CtmJobType(ByVal Index As Integer) As String
        Get
            Return _ctmTemplateInfo(Index)
        End Get
    End Property

    ReadOnly Property GetCtmTemplateName(ByVal JobType As String) As String
        Get
            Return _ctmTemplateInfo.GetTemplateName(JobType)
        End Get

    End Property

    ReadOnly Property GetCtmJobType(ByVal TemplateName As String) As String
        Get
            Return _ctmTemplateInfo.GetJobName(TemplateName)
        End Get

    End Property

    ReadOnly Property CtmTemplateExists(ByVal JobType As String) As Boolean
        Get
            Return _ctmTemplateInfo.TemplateExists(JobType)
        End Get
    End Property

    Public ReadOnly Property ManualPrintingTemplatesConfiguaration As ManualPrintTemplateInfo
        Get
            Return _manTemplateInfo
        End Get
    End Property

    Public ReadOnly Property CtmPrintingTemplatesConfiguration As ClickToMailTemplateInfo
        Get
            Return _ctmTemplateInfo
        End Get
    End Property

    ''' <summary>
    ''' Resolves the template file name for the job type and appends it directly to the local
    ''' printing folder from attribute 46, with no separator added. The template exists only if
    ''' reading the file returns at least one character; any failure counts as absent.
    ''' </summary>
    Public ReadOnly Property StandardTemplateExists(ByVal JobType As String) As Boolean
        Get

            Try
                Dim _FName As String = GetCtmTemplateName(JobType)
                Dim _TDirectory As String = LocalPrintingServerTemplateFolder
                Dim _FileLen As Integer = _dms.ReadFile(_TDirectory & _FName).Length
                Return _FileLen > 0

            Catch ex As Exception
                WriteDiagnostics("JalriTo.mimeto.StandardTemplateExists - Error: " & ex.Message)
                Return False
            End Try

        End Get

    End Property

    Public ReadOnly Property JangomailReplyToEmailAddress() As String
        Get

            Return GetServerDataAtrribute(6)
        End Get
    End Property

    Public ReadOnly Property JangomailCCEmailAddress() As String
        Get

            Return GetServerDataAtrribute(17)
        End Get
    End Property

    Public ReadOnly Property JangomailBCCEmailAddress() As String
        Get

            Return GetServerDataAtrribute(18)
        End Get
    End Property

    ''' <summary>
    ''' Falls back to 1 when attribute 19 is empty or not an integer.
    ''' </summary>
    Public ReadOnly Property JangomailEmailPriority() As Integer
        Get
            Dim Priority As Integer = 1
            Try

                Priority = Integer.Parse(GetServerDataAtrribute(19))

            Catch
            End Try
            Return Priority
        End Get

    End Property

    Public ReadOnly Property JangomailImageRef() As String
        Get

            Return GetServerDataAtrribute(35)
        End Get

    End Property

    ''' <summary>
    ''' Falls back to 3 when attribute 34 is empty or not an integer.
    ''' </summary>
    Public ReadOnly Property JangomailEmailEncoding() As Integer
        Get
            Dim encode As Integer = 3
            Try
                encode = Integer.Parse(GetServerDataAtrribute(34))
            Catch
            End Try
            Return encode
        End Get

    End Property

    Public ReadOnly Property JangomailSendReadReceipt() As Boolean
        Get
            Return GetServerDataAtrribute(20).Equals("1")

        End Get

    End Property

    Public ReadOnly Property JangomailTrackUrlClicks() As Boolean
        Get
            Return GetServerDataAtrribute(21).Equals("1")

        End Get

    End Property

    Public ReadOnly Property JangomailTrackEmailOpened() As Boolean
        Get
            Return GetServerDataAtrribute(22).Equals("1")

        End Get

    End Property

    Public ReadOnly Property SmsBranchDepartmentName() As String
        Get
            Return GetServerDataAtrribute(7)

        End Get
    End Property

    Public ReadOnly Property SmsBranchDepartmentTelephoneNumber() As String

        Get
            Return GetServerDataAtrribute(8)

        End Get

    End Property

    Public ReadOnly Property BranchOnlineBookingURL() As String
        Get
            Return GetServerDataAtrribute(9)

        End Get
    End Property

    Public ReadOnly Property BranchApiKey() As String
        Get
            Return GetServerDataAtrribute(10)

        End Get
    End Property

    Public ReadOnly Property BranchIsPOLK() As Boolean
        Get
            Return GetServerDataAtrribute(11).Equals("1")

        End Get

    End Property

    ''' <summary>
    ''' Joins the action descriptions with commas in collection order. The description is fetched
    ''' late-bound, and an entry that fails is skipped after its comma has already been added.
    ''' </summary>
    Public ReadOnly Property ProcessList() As String
        Get
            Dim pl As String = String.Empty

            If Not IsNothing(_colActions) Then
                For Y As Integer = 1 To _colActions.Count
                    Try

                        If pl.Length > 0 Then pl = pl & ","
                        pl = pl & _colActions(Y).description
                    Catch
                    End Try
                Next
            End If
            Return pl
        End Get

    End Property

    Public ReadOnly Property SmsFieldList() As String()
        Get
            Return GetServerDataAtrribute(23).Split(VM)
        End Get

    End Property


    ''' <summary>
    ''' Returns 0 when the constructor failed before creating the collection.
    ''' </summary>
    Public ReadOnly Property Count() As Integer
        Get

            Try
                Return _colActions.Count
            Catch
                Return 0
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Case-insensitive search by code that returns the first match, or Nothing when none matches.
    ''' </summary>
    Public Function [Action](ByVal Code As String) As Action
        Try
            Dim ret As Action = Nothing

            For Each ac As Action In _colActions
                If ac.Code.ToUpper.Equals(Code.ToUpper) Then
                    ret = ac
                    ac = Nothing
                    Exit For
                End If
            Next
            Return ret

        Catch ex As Exception
            WriteDiagnostics("JalriTo.mimeto.Action - Error: " & ex.Message)
            Return Nothing
        End Try

    End Function

    ''' <summary>
    ''' Uses the Collection's 1-based index; 0 or a value past Count returns Nothing.
    ''' </summary>
    Public Function [Action](ByVal IndexNumber As Integer) As Action
        Try
            Return _colActions(IndexNumber)
        Catch ex As Exception
            WriteDiagnostics("JalriTo.mimeto.Action - Error: " & ex.Message)
            Return Nothing
        End Try

    End Function

    ''' <summary>
    ''' Receives the error text from every catch block in this class. Its body is empty, so failures
    ''' show only through each member's fallback return value.
    ''' </summary>
    Private Sub WriteDiagnostics(ex As String)

    End Sub
#End Region

#Region " Classes "

    ''' <summary>
    ''' Holds one Item per VM-separated entry of attribute 53. Each Item shares the same job-name
    ''' list from attribute 47.
    ''' </summary>
    Public Class WorkshopInfo
        Private _baseData As String = String.Empty
        Private _jobList As String = String.Empty
        Private _items As ArrayList

        Public Class Item
            Private _data As String = String.Empty
            Private _jobs As ArrayList
            Private _list As String = String.Empty
            Private _brName As String = String.Empty
            Private Sub WriteDiagnostics(ex As String)

            End Sub


            ''' <summary>
            ''' Reports 0 instead of throwing if the job list was never created.
            ''' </summary>
            Public ReadOnly Property JobCount() As Integer
                Get
                    Dim _Count As Integer = 0
                    Try
                        _Count = _jobs.Count
                    Catch
                    End Try
                    Return _Count
                End Get
            End Property

            ''' <summary>
            ''' Case-insensitive search by description that returns the first match, or Nothing.
            ''' </summary>
            Public Function GetJob(ByVal JobDesc As String) As Job
                Try
                    Dim _ret As Job = Nothing

                    For Each j As Job In _jobs
                        If j.Description.ToUpper = JobDesc.ToUpper Then
                            _ret = j
                            Exit For
                        End If

                    Next

                    Return _ret
                Catch ex As Exception
                    WriteDiagnostics("JalriTo.mimeto.GetJob - Error: " & ex.Message)
                    Return Nothing
                End Try
            End Function

            ''' <summary>
            ''' Indexes the zero-based job list directly; an out-of-range value returns Nothing.
            ''' </summary>
            Public Function GetJob(ByVal JobCode As Integer) As Job
                Try

                    Return _jobs(JobCode)
                Catch ex As Exception
                    WriteDiagnostics("JalriTo.mimeto.GetJob - Error: " & ex.Message)
                    Return Nothing
                End Try
            End Function

            ''' <summary>
            ''' The first SVM-separated part is the branch name, and each later part is a flag
            ''' paired with the job name at one position earlier. For example, "North", "1", "0"
            ''' with job list "A", "B" gives jobs ("1", "A", active) and ("2", "B", inactive).
            ''' </summary>
            Public Sub New(ByVal Data As String, ByVal JobList As String)
                Try
                    _data = Data
                    _jobs = New ArrayList
                    _list = JobList
                    Dim lst() As String = _list.Split(VM)
                    Dim sps() As String = _data.Split(SVM)
                    _brName = sps(0)
                    ' A flag with no matching job name throws here. The jobs added before it are
                    ' kept, and the rest are dropped.
                    For i As Integer = 1 To sps.Length - 1
                        Dim bit As Boolean = (sps(i) = "1")
                        Dim nm As String = lst(i - 1)
                        ' Job codes are the 1-based flag positions, written as text.
                        Dim ds As String = (i).ToString
                        _jobs.Add(New Job(ds, nm, bit))
                    Next
                Catch ex As Exception
                    WriteDiagnostics("JalriTo.mimeto.New - Error: " & ex.Message)
                End Try
            End Sub
            Public Class Job
                Private _code As String = String.Empty
                Private _desc As String = String.Empty
                Private _active As Boolean = False
                Private Sub WriteDiagnostics(ex As String)

                End Sub

                Public Sub New(Code As String, Desc As String, Flag As Boolean)
                    _active = Flag
                    _desc = Desc
                    _code = Code
                End Sub

                Public ReadOnly Property Code() As String
                    Get
                        Return _code
                    End Get
                End Property

                Public ReadOnly Property Description() As String
                    Get
                        Return _desc
                    End Get
                End Property

                Public ReadOnly Property Active() As Boolean
                    Get
                        Return _active
                    End Get
                End Property

            End Class

        End Class

        ''' <summary>
        ''' Zero-based, unlike the branch number accepted by the outer default property, which
        ''' subtracts one before calling here.
        ''' </summary>
        Public Function GetItem(ByVal IndexNumber As Integer) As Item
            If IndexNumber >= 0 And IndexNumber < _items.Count Then
                Return _items(IndexNumber)
            Else
                Return Nothing
            End If

        End Function

        Public Sub New(ByVal Data As String, ByVal JobList As String)

            _baseData = Data
            _jobList = JobList
            _items = New ArrayList
            ' An empty attribute still yields one Item, with an empty branch name and no jobs.
            For Each s As String In _baseData.Split(VM)

                _items.Add(New Item(s, _jobList))

            Next

        End Sub

        Public ReadOnly Property ItemCount() As Integer
            Get
                Return _items.Count
            End Get
        End Property

    End Class

#End Region

End Class
