Public Class TrustPilot

    Sub TrustPilotSetup()
        Dim frm As New frmTrustPilotSetup
        ' Modal, so this returns only after staff close the setup dialog.
        frm.ShowDialog()
    End Sub


End Class
