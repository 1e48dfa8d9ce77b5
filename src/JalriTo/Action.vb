''' <summary>
''' Holds one action's code, description, index, lead days and active flag. All are set once in the
''' constructor and exposed through read-only properties with no setters, so an instance never
''' changes after it is built.
''' </summary>
Public Class Action
    Private _code As String = String.Empty
    Private _index As Integer = 0
    Private _desc As String = String.Empty
    Private _active As Boolean = False
    Private _lead As Integer = 0

    Private Sub WriteDiagnostics(ByVal ex As String)
    End Sub

    ''' <summary>
    ''' Arguments are stored as given with no checks, so a Nothing code or description stays Nothing
    ''' and Lead may be zero or negative.
    ''' </summary>
    Public Sub New(ByVal Code As String, ByVal Desc As String, ByVal Index As Integer, ByVal LeadDays As Integer, ByVal Active As Boolean)
        MyBase.New()
        Try
            _active = Active
            _code = Code
            _desc = Desc
            _lead = LeadDays
            _index = Index
        Catch ex As Exception
            WriteDiagnostics("JalriTo.mimeto.New - Error: " & ex.Message)
        End Try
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

    Public ReadOnly Property Index() As Integer
        Get
            Return _index
        End Get
    End Property

    Public ReadOnly Property Active() As Boolean
        Get
            Return _active
        End Get
    End Property

    Public ReadOnly Property Lead() As Integer
        Get
            Return _lead
        End Get
    End Property
End Class
