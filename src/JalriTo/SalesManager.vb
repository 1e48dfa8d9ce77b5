''' <summary>
''' Holds a sales manager's display name and integer identifier as two auto-properties.
''' </summary>
Public Class SalesManager

    Public Property Name As String

    Public Property Id As Integer
End Class
