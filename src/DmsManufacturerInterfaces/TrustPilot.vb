''' <summary>
''' Shows the setup form modally and disposes of it once closed.
''' </summary>
Public Class TrustPilot

    Sub TrustPilotSetup()
        Using frm As New frmTrustPilotSetup
            frm.ShowDialog()
        End Using
    End Sub


End Class
