' Maps manual-print job types to template file names and checks whether a job's template can be
' read from a server folder. The constructor splits the file and job strings on clsDmsData.VM into
' parallel arrays, so the job at position i uses the file at position i. TemplateExists resolves
' the name through GetTemplateName before reading the file with the class's clsDmsData instance.
' GetJobName walks the same pairing in reverse.
Imports DorleVo

Public Class ManualPrintTemplateInfo
    Private _files() As String
    Private _jobs() As String
    Private _templateDir As String = String.Empty
    Private _dms As New clsDmsData

    Private Sub WriteDiagnostics(ByVal ex As String)
    End Sub

    ''' <summary>
    ''' A Nothing Files or Jobs makes Split throw, and the error is swallowed, so the arrays stay
    ''' Nothing and Count or the lookups fail later. When the lists differ in length, a match past
    ''' the end of the shorter array is caught by the lookup methods.
    ''' </summary>
    Public Sub New(ByVal Files As String, ByVal Jobs As String, ByVal ServerFolder As String)
        MyBase.New()
        Try
            _files = Files.Split(clsDmsData.VM)
            _jobs = Jobs.Split(clsDmsData.VM)
            _templateDir = ServerFolder
        Catch ex As Exception
            WriteDiagnostics("JalriTo.mimeto.New - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The backslash is appended to the stored folder path and kept for later calls. An empty
    ''' template name returns False without a read, and any error from the read also returns False.
    ''' </summary>
    Public Function TemplateExists(ByVal JobType As String) As Boolean
        Try
            If Not _templateDir.EndsWith("\") Then
                _templateDir += "\"
            End If
            Dim state As Boolean = False
            Dim TemplateName As String = GetTemplateName(JobType)
            If TemplateName <> "" Then
                state = _dms.ReadFile(_templateDir & TemplateName).Length > 0
            End If
            Return state
        Catch ex As Exception
            WriteDiagnostics("JalriTo.mimeto.TemplateExists - Error: " & ex.Message)
            Return False
        End Try
    End Function

    Public ReadOnly Property Count() As Integer
        Get
            Return _files.Length
        End Get
    End Property

    ''' <summary>
    ''' This 0-based default indexer returns an empty string when Index is outside the job array.
    ''' </summary>
    Default Public ReadOnly Property JobName(ByVal Index As Integer) As String
        Get
            Dim strName As String = String.Empty
            Try
                strName = _jobs(Index)
            Catch ex As Exception
            End Try
            Return strName
        End Get
    End Property

    ''' <summary>
    ''' Unlike JobName, an out-of-range index here is caught and returns Nothing, not an empty
    ''' string.
    ''' </summary>
    Public ReadOnly Property TemplateName(ByVal Index As Integer) As String
        Get
            Try
                Dim strName As String = String.Empty
                strName = _files(Index)
                Return strName
            Catch ex As Exception
                WriteDiagnostics("JalriTo.mimeto.TemplateName - Error: " & ex.Message)
                Return Nothing
            End Try
        End Get
    End Property

    Public ReadOnly Property JobList() As String()
        Get
            Return _jobs
        End Get
    End Property

    Public ReadOnly Property TemplateList() As String()
        Get
            Return _files
        End Get
    End Property

    ''' <summary>
    ''' Compares upper-cased forms, so "service" matches "SERVICE", and it stops at the first match.
    ''' No match gives an empty string, while a thrown error such as a Nothing JobType gives
    ''' Nothing.
    ''' </summary>
    Public Function GetTemplateName(ByVal JobType As String) As String
        Try
            Dim strName As String = String.Empty
            Dim count As Integer = 0
            Dim max As Integer = _jobs.Length - 1
            For count = 0 To max
                If _jobs(count).ToUpper.Equals(JobType.ToUpper) Then
                    strName = _files(count)
                    Exit For
                End If
            Next
            Return strName
        Catch ex As Exception
            WriteDiagnostics("JalriTo.mimeto.GetTemplateName - Error: " & ex.Message)
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Looks up the job paired with a file name using the same case-insensitive, first-match rule.
    ''' It returns an empty string when no file matches and Nothing on error.
    ''' </summary>
    Public Function GetJobName(ByVal TemplateName As String) As String
        Try
            Dim strName As String = String.Empty
            Dim count As Integer = 0
            Dim max As Integer = _files.Length - 1
            For count = 0 To max
                If _files(count).ToUpper.Equals(TemplateName.ToUpper) Then
                    strName = _jobs(count)
                    Exit For
                End If
            Next
            Return strName
        Catch ex As Exception
            WriteDiagnostics("JalriTo.mimeto.GetJobName - Error: " & ex.Message)
            Return Nothing
        End Try
    End Function

End Class
