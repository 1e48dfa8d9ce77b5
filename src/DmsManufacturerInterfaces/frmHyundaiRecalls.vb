''' <summary>
''' Reads the Settings record PARAMETERS/HYUNDAI.SERVICE.ALERTS on load and writes it back before
''' closing when the button is clicked.
''' </summary>
Public Class frmHyundaiRecalls

    Private Sub frmHyundaiRecalls_Load(sender As Object, e As EventArgs) Handles Me.Load
        dms.createrecord("Settings", "PARAMETERS", "HYUNDAI.SERVICE.ALERTS", DorleVo.clsDmsData.ReadAction.Read)
    End Sub

    Private Sub DmsButton1_Click(sender As Object, e As EventArgs) Handles DmsButton1.Click
        dms.WriteRecord("Settings")
        Me.Close()
End Sub
End Class
