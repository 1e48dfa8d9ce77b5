''' <summary>
''' Loads one branch's parameters from the host system and offers shared helpers that each open a
''' data object, call one host program and dispose of it. The constructor fixes the branch number,
''' and ReadMimetoParameters sends that branch with a company number to the host and builds the
''' ActionList from the returned string. BranchActionList stays Nothing until that call succeeds.
''' Trash releases what the instance holds. The shared methods need no instance and share no state
''' with it.
''' </summary>
Public Class MimetoSetup
    Private _branchNumber As String = String.Empty
    Private _actionList As ActionList
    Private _paramsData As String = String.Empty
    Private _dms As DorleVo.clsDmsData

    Private Sub WriteDiagnostics(MsgBox As String)

    End Sub

    Private _globalLead As String = String.Empty

    Public ReadOnly Property BranchNumber() As String
        Get
            Return _branchNumber
        End Get
    End Property

    Public ReadOnly Property BranchActionList() As ActionList
        Get
            Return _actionList
        End Get
    End Property

    Public Sub ReadMimetoParameters(ByVal CompanyNumber As String)
        Try
            ' A repeat call disposes of the previous data object before replacing it, so only one
            ' is held at a time.
            If Not IsNothing(_dms) Then
                _dms.Dispose()
            End If
            _dms = New DorleVo.clsDmsData
            With _dms
                .CreateRecordOnly("MimetoPars")
                ' Positions in the parameter record are fixed: field 1 holds the branch given to
                ' the constructor and field 2 holds the company.
                .data("MimetoPars", 1, 0, 0) = _branchNumber
                .data("MimetoPars", 2, 0, 0) = CompanyNumber
                _paramsData = .CallProg("WIN.MIMETO.GET.BASE.PARAMS", .record("MimetoPars")).StringVal
            End With
            ' If any step above throws, this line is skipped and the message goes to
            ' WriteDiagnostics, so BranchActionList keeps the list from an earlier call, or
            ' Nothing.
            _actionList = New ActionList(_paramsData)
        Catch ex As Exception
            WriteDiagnostics("JalriTo.MimetoSetup.ReadMimetoParameters - Error: " & ex.Message)
        End Try
    End Sub


    ' ***************************************************
    ' Purpose:   Delete any object references we have
    '            placed here. This saves the GC trouble
    '            when garbage collection occurs...
    Public Sub Trash()
        Try

            ' Remove any data access classes
            If Not IsNothing(_dms) Then
                ' ReadMimetoParameters creates a new data object each call, so the instance can be
                ' read again after Trash.
                _dms.Dispose()
                _dms = Nothing
            End If

            ' Remove any boxed objects
            If Not IsNothing(_actionList) Then
                ' After Trash, BranchActionList returns Nothing until ReadMimetoParameters runs
                ' again.
                _actionList = Nothing
            End If

        Catch ex As Exception
            WriteDiagnostics("JalriTo.MimetoSetup.Trash - Error: " & ex.Message)
        End Try
    End Sub



#Region " Global Methods..."

    Public Sub New(ByVal BranchNumber As String)
        MyBase.New()
        _branchNumber = BranchNumber
    End Sub


    Public Shared Function GetGlobalLead() As String
        'Returns the Global Lead number
        Dim oDms As DorleVo.clsDmsData
        Dim sRetVal As String

        oDms = New DorleVo.clsDmsData
        With oDms
            .CreateRecordOnly("pars")
            .CreateRecordOnly("branches")
            ' The host program takes a single placeholder parameter, and GetBranches makes the
            ' same call.
            .data("pars", 1, 0, 0) = "DUMMY"
            .record("branches") = .CallProg("WIN.NEWACM.BRANCHES.ALL", .record("pars"))
        End With
        ' Field 1 of the reply is its first element, the one that GetBranches skips.
        sRetVal = oDms.data("branches", 1, 0, 0)
        oDms.Dispose()
        oDms = Nothing
        Return sRetVal
    End Function

    Public Shared Function GetBranches() As String()
        Dim sBranches As String = String.Empty
        Dim oDms As New DorleVo.clsDmsData
        oDms.CreateRecordOnly("pars")
        oDms.CreateRecordOnly("branches")
        oDms.data("pars", 1, 0, 0) = "DUMMY"

        Try
            oDms.record("branches") = oDms.CallProg("WIN.NEWACM.BRANCHES.ALL", oDms.record("pars"))
            ' The reply is split on the attribute mark AM, giving one entry per element.
            Dim lst() As String = oDms.record("branches").StringVal.Split(DorleVo.clsDmsData.AM)
            Dim lipCount As Integer = 0
            For Each LEAD As String In lst
                lipCount += 1
                ' The first element is dropped: a reply of G, A and B separated by AM builds
                ' "A,B", which becomes the array {"A","B"}.
                If lipCount > 1 Then
                    If sBranches <> "" Then
                        sBranches &= ","
                    End If
                    sBranches &= LEAD
                End If
            Next
        Catch ex As Exception
            Throw
        Finally
            ' This runs whether or not the call threw, so the data object is disposed of before
            ' the rethrown exception leaves.
            oDms.Dispose()
            oDms = Nothing
        End Try

        ' When the reply has only one element, sBranches is empty and the result is a one-item
        ' array holding an empty string, not an empty array.
        Return sBranches.Split(","c)
    End Function

    Public Shared Function MimetoRecordCount() As Integer
        Dim iRetVal As Integer = 0
        Dim oDms As New DorleVo.clsDmsData

        oDms.CreateRecordOnly("pars")
        oDms.CreateRecordOnly("count")

        oDms.data("pars", 1, 0, 0) = "DUMMY"
        ' This call is outside the Try, so a failing host call reaches the caller, and only the
        ' parse below falls back to 0.
        oDms.record("count") = oDms.CallProg("WIN.NEWACM.RECORD.COUNT", oDms.record("pars"))

        Try
            ' A blank or non-numeric count, such as "" or "12a", gives 0 instead of throwing.
            iRetVal = Integer.Parse(oDms.data("count", 1, 0, 0))
        Catch ex As Exception
            iRetVal = 0
        End Try

        oDms.Dispose()
        oDms = Nothing
        Return iRetVal
    End Function


    Public Shared Sub ResetMimetoFile()
        Dim oDms As New DorleVo.clsDmsData

        oDms.CreateRecordOnly("pars")
        oDms.CreateRecordOnly("res")

        oDms.data("pars", 1, 0, 0) = "DUMMY"
        ' The reply record is not examined, so callers get no indication of success.
        oDms.record("res") = oDms.CallProg("WIN.NEWACM.RESET.FILE", oDms.record("pars"))

        oDms.Dispose()
        oDms = Nothing
    End Sub

#End Region
End Class
