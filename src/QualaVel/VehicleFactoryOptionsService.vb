''' <summary>
''' Keeps a clsDmsData reference that only the one-argument constructor sets; the parameterless one
''' leaves it Nothing.
''' </summary>
Public Class VehicleFactoryOptionsService

    Private WithEvents _dms As DorleVo.clsDmsData

    Public Sub New()
        ' Parameterless constructor
    End Sub

    Public Sub New(ByVal dms As DorleVo.clsDmsData)
        Me._dms = dms
    End Sub

End Class
