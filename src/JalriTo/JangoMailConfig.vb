''' <summary>
''' Fetches a branch's mail account settings from the server once, when constructed, and serves them
''' read-only. The constructor puts the branch number in the first field of an args record and calls
''' the WIN.MIMETO.JMCONFIG program. It then takes the user ID from field 1, the password from field
''' 2, the user name from field 6 and the group IDs from field 3. Any exception while loading is
''' passed to the shared error log, and fields not yet read stay empty.
''' </summary>
Public Class JangoMailConfig
    Private _userID As String = String.Empty
    Private _userName As String = String.Empty
    Private _userPassword As String = String.Empty
    Private dms As New DorleVo.clsDmsData
    Private _groupIDs As Collection

    Private Sub WriteDiagnostics(ByVal ex As String)
        DorleVo.clsDmsData.LogError(ex)
    End Sub

    Public Sub New(ByVal branchNo As String)
        ' user info
        ' rulebook

        Try
            dms.CreateRecordOnly("args")
            dms.CreateRecordOnly("res")

            dms.data("args", 1, 0, 0) = branchNo

            dms.Record("res") = dms.CallProg("WIN.MIMETO.JMCONFIG", dms.Record("args"))
            _userID = dms.data("res", 1, 0, 0)
            _userPassword = dms.data("res", 2, 0, 0)
            _userName = dms.data("res", 6, 0, 0)

            _groupIDs = New Collection

            ' Field 3 holds all group IDs in one value-mark-separated string; splitting it fills a
            ' one-based Collection, so an empty field still yields one empty entry.
            Dim tmpCol As String() = dms.data("res", 3, 0, 0).Split(DorleVo.clsDmsData.VM)

            For Each value As String In tmpCol
                _groupIDs.Add(value)
            Next

        Catch ex As Exception
            WriteDiagnostics("JalriTo.DmsMimeto.New - Error: " & ex.Message)
        End Try


    End Sub

    Public ReadOnly Property UserName() As String
        Get
            Return _userName
        End Get
    End Property

    Public ReadOnly Property UserNumber() As String
        Get
            Return _userID
        End Get
    End Property

    Public ReadOnly Property UserPassword() As String
        Get
            Return _userPassword
        End Get
    End Property

    Public Function groupID(ByVal index As Integer) As String
        Try
            ' Valid indexes run from 1 to Count and anything else returns an empty string; a
            ' failure, such as a collection never created, returns Nothing.
            If index > 0 And index <= _groupIDs.Count Then
                Return _groupIDs(index)

            Else
                Return String.Empty

            End If

        Catch ex As Exception
            WriteDiagnostics("JalriTo.DmsMimeto.groupID - Error: " & ex.Message)
            Return Nothing

        End Try
    End Function

End Class
