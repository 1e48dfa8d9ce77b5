''' <summary>
''' Loads vehicle details for the caller-set StockNo by passing it in the "tmp" record to
''' WIN.VEHICLE.DETAILS, storing the result as "Vehicle", and logging any error instead of raising
''' it.
''' </summary>
Public Class frmViewHostDeal
    Public StockNo As String

    Private Sub frmViewHostDeal_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' StockNo must be assigned before the form loads, because this record is the argument
            ' to the call below.
            dms.data("tmp", 1, 0, 0) = StockNo
            Me.DmsTextBox1.Text = StockNo
            dms.record("Vehicle") = dms.CallProg("WIN.VEHICLE.DETAILS", dms.record("tmp"))

            Dim VehicleNo As String = dms.record("Vehicle").StringVal

        Catch ex As Exception
            WriteDiagnostics("QualaVel.frmViewHostDeal.frmViewHostDeal_Load - Error: " & ex.Message, Nothing)
        End Try
    End Sub
End Class
