''' <summary>
''' Holds a follow-up code and description that are set by the constructor and exposed read-only,
''' alongside a group value that callers can replace later through jmTransactionGroup.
''' </summary>
Public Class JangoMailSettings
    Private _fuID As String = String.Empty
    Private _fuDesc As String = String.Empty
    Private _groupID As String = String.Empty


    Private Sub WriteDiagnostics(ByVal ex As String)

        Try

        Catch ee As Exception

        End Try

    End Sub

    Public Sub New(ByVal ID As String, ByVal Desc As String, ByVal GroupID As String)
        Try

            _fuID = ID
            _fuDesc = Desc
            _groupID = GroupID
        Catch ex As Exception
            WriteDiagnostics("JalriTo.JangoMail.New - Error: " + ex.Message)
        End Try
    End Sub

    Public ReadOnly Property followUpCode As String
        Get
            Return _fuID
        End Get
    End Property

    Public ReadOnly Property followUpDescription As String
        Get
            Return _fuDesc
        End Get
    End Property

    ''' <summary>
    ''' Unlike the two follow-up properties, this one has a setter, so the group can change after
    ''' construction.
    ''' </summary>
    Public Property jmTransactionGroup As String
        Get
            Return _groupID
        End Get
        Set(value As String)
            _groupID = value
        End Set
    End Property
End Class
