''' <summary>
''' Holds three string values (a type, an id and a branch number). Each is kept in its own private
''' field and is read or written unchanged through a matching property, with no checks and no
''' default beyond Nothing.
''' </summary>
Public Class EmailDocumentParameters

    Private _Type As String
    Private _Id As String
    Private _BranchNumber As String

    Public Property Type() As String
        Get
            Return _Type
        End Get
        Set(ByVal value As String)
            _Type = value
        End Set
    End Property

    Public Property Id() As String
        Get
            Return _Id
        End Get
        Set(ByVal value As String)
            _Id = value
        End Set
    End Property

    Public Property BranchNumber() As String
        Get
            Return _BranchNumber
        End Get
        Set(ByVal value As String)
            _BranchNumber = value
        End Set
    End Property

End Class
