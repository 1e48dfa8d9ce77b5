''' <summary>
''' Plain holder for one vehicle trim entry's three text fields.
''' </summary>
Public Class VehicleTrim
    Public Property Trim As String
    Public Property Type As String
    Public Property Code As String
End Class
