''' <summary>
''' Picks a date for the handover diary. Date is the chosen day in the server's internal form, the
''' number of days after 31 Dec 1967, as frmVehicleHandoverDiary reads it.
''' </summary>
Public Class frmSelectDate

    Public ReadOnly Property [Date]() As String
        Get
            Return CStr(DateTimePicker1.Value.Date.Subtract(New Date(1967, 12, 31)).Days)
        End Get
    End Property

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        Me.DialogResult = DialogResult.OK
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub
End Class
