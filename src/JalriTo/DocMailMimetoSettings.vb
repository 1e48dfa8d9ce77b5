' Loads two records once at construction: this branch's letter catalogue ("DOCMAIL", keyed by
' branch number) and the shared parameters ("DOCMAILPARAMS"). It exposes them as service
' credentials, template folders, notification addresses and template lookups. The parameter fields
' are 1 for the user, 2 for the password, 3 and 4 for notification addresses, and 5 and 10 for
' folders. Catalogue lookups scan field 1 for the job type.
Imports DorleVo

Public Class DocMailMimetoSettings

    Private _dms As New clsDmsData

    Private _branchNum As Integer

    Public Sub New(ByVal braNu As Integer)
        _branchNum = braNu
        _dms.createrecord("DOCMAIL", "STANDARD.LETTERS", "DOCMAIL.LETTERS.CATEGORIES." & _branchNum, clsDmsData.ReadAction.Read)
        _dms.createrecord("DOCMAILPARAMS", "PARAMETERS", "DOCMAIL.PARAMS", clsDmsData.ReadAction.Read)
    End Sub

    Public ReadOnly Property DocPass() As String
        Get
            DocPass = _dms.get_data("DOCMAILPARAMS", 2)
        End Get
    End Property

    Public ReadOnly Property DocUser() As String
        Get
            DocUser = _dms.get_data("DOCMAILPARAMS", 1)
        End Get
    End Property

    ''' <summary>
    ''' Adds a missing trailing backslash: C:\Letters becomes C:\Letters\.
    ''' </summary>
    Public ReadOnly Property DocPath() As String
        Get
            DocPath = _dms.get_data("DOCMAILPARAMS", 5)
            If Not DocPath.EndsWith("\") Then DocPath = DocPath + "\"
        End Get
    End Property

    ''' <summary>
    ''' Scans every catalogue entry, so the last match wins if a job type repeats. Returns an empty
    ''' string when nothing matches.
    ''' </summary>
    Public Function DocName(serachjob As String) As String
        DocName = ""
        For i As Integer = 1 To _dms.get_Dcount("DOCMAIL", 1)
            If _dms.get_data("DOCMAIL", 1, i) = serachjob Then
                DocName = _dms.get_data("DOCMAIL", 2, i)
            End If
        Next
    End Function

    ''' <summary>
    ''' An empty field 3 falls back to a fixed help-desk address. The error address below does the
    ''' same with field 4.
    ''' </summary>
    Public ReadOnly Property CtmEmailOnSuccess() As String
        Get
            If _dms.get_data("DOCMAILPARAMS", 3) = "" Then
                CtmEmailOnSuccess = "helpdesk@mailing-support.example"
            Else
                CtmEmailOnSuccess = _dms.get_data("DOCMAILPARAMS", 3)
            End If

        End Get
    End Property

    Public ReadOnly Property CtmEmailOnError() As String
        Get
            If _dms.get_data("DOCMAILPARAMS", 4) = "" Then
                CtmEmailOnError = "helpdesk@mailing-support.example"
            Else
                CtmEmailOnError = _dms.get_data("DOCMAILPARAMS", 4)
            End If

        End Get
    End Property

    ''' <summary>
    ''' position picks catalogue column position+1 for the job type. The folder is field 5 when
    ''' position is 1 and field 10 otherwise. Returns the full path when the server read gives
    ''' bytes, and an empty string on no bytes or any exception.
    ''' </summary>
    Public Function StandardTemplateExists(ByVal jobType As String, ByVal position As Integer) As String

        Try
            Dim template As String = ""
            Dim path As String
            For i As Integer = 1 To _dms.get_Dcount("DOCMAIL", 1)
                If _dms.get_data("DOCMAIL", 1, i) = jobType Then
                    template = _dms.get_data("DOCMAIL", position + 1, i)
                End If
            Next
            If position = 1 Then
                path = _dms.get_data("DOCMAILPARAMS", 5)
            Else
                path = _dms.get_data("DOCMAILPARAMS", 10)
            End If
            If Not path.EndsWith("\") Then path = path + "\"


            If _dms.ReadFile(path & template).Length > 0 Then
                Return path & template
            Else
                Return ""
            End If
        Catch ex As Exception
            Return ""
        End Try
    End Function

End Class
