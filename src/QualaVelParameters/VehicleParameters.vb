Public Class VehicleParameters
    Private Sub WriteDiagnostics(ByVal ex As String)

    End Sub

    ''' <summary>
    ''' ShowDialog is modal, so this blocks until the form closes.
    ''' </summary>
    Public Sub displayVehicleParameters()
        Dim frmVehicleParameters As New frmVehicleParams
        frmVehicleParameters.ShowDialog()
    End Sub
End Class
