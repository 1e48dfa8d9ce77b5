' Holds a dms session reference for vehicle image work; no members are implemented yet.
Imports DorleVo.clsDmsData
Public Class VehicleImagesService
    Private _dms As DorleVo.clsDmsData

    Public Sub New(ByRef dms As DorleVo.clsDmsData)

    End Sub
End Class
