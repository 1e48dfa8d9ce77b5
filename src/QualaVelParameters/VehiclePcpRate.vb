''' <summary>
''' Holds a term and a residual value as plain strings. The values are stored and returned
''' unchanged, with no parsing, validation or conversion.
''' </summary>
Public Class VehiclePcpRate

    Private _Term As String
    Private _Residual As String

    Public Property Term() As String
        Get
            Return _Term
        End Get
        Set(ByVal value As String)
            _Term = value
        End Set
    End Property

    Public Property Residual() As String
        Get
            Return _Residual
        End Get
        Set(ByVal value As String)
            _Residual = value
        End Set
    End Property

End Class
