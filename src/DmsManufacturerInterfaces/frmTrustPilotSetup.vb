''' <summary>
''' Reads the branch's TrustPilot parameter record on load and writes it back on Save.
''' </summary>
Public Class frmTrustPilotSetup

    Private Sub frmTrustPilotSetup_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The key includes the user's branch number, so branch 3 uses TRUST.PILOT.SELECT.3.
        dms.createrecord("TrustPilot", "PARAMETERS", "TRUST.PILOT.SELECT." & dmsuser.BranchNo, DorleVo.clsDmsData.ReadAction.TryRead)
    End Sub

    Private Sub DmsLabel1_Click(sender As Object, e As EventArgs) Handles DmsLabel1.Click

    End Sub

    Private Sub DmsCheckBox2_CheckedChanged(sender As Object, e As EventArgs) Handles DmsCheckBox2.CheckedChanged

    End Sub

    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        Me.Hide()
        ' Writes the record that was opened at load under the same name.
        dms.WriteRecord("TrustPilot")
        Me.Close()
    End Sub
End Class
