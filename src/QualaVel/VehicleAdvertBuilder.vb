''' <summary>
''' Declares a class visible only inside its own assembly, holding the public field Vehilc.
''' </summary>
Friend Class VehicleAdvertBuilder

    Public Vehilc
End Class
