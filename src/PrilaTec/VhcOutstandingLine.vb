''' <summary>
''' Plain settable data holder with no validation; strings default to Nothing, LineIndex to zero.
''' </summary>
Public Class VhcOutstandingLine
    Public Property JobNo As String
    Public Property LineIndex As Integer
    Public Property Description As String
    Public Property Comment As String
    Public Property Colour As String
End Class
