''' <summary>
''' Plain holder for one vehicle colour entry's four text fields.
''' </summary>
Public Class VehicleColour
    Public Property Colour As String
    Public Property Metallic As String
    Public Property PrimeColour As String
    Public Property Code As String
End Class
