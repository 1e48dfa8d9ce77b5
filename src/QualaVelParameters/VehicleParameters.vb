''' <summary>
''' Opens the vehicle parameters form modally and disposes it once it closes.
''' </summary>
Public Class VehicleParameters
    Private Sub WriteDiagnostics(ByVal ex As String)

    End Sub

    Public Sub displayVehicleParameters()
        Using frmVehicleParameters As New frmVehicleParams
            frmVehicleParameters.ShowDialog()
        End Using
    End Sub
End Class
