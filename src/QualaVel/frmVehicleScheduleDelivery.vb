''' <summary>
''' Form class that handles its own Load event through a handler method.
''' </summary>
Public Class frmVehicleScheduleDelivery

    Private Sub frmVehicleScheduleDelivery_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
