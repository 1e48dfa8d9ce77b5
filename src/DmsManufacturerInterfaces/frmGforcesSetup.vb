''' <summary>
''' When the form loads, it prepares a parameters record in the "Data" slot, keyed by the user's
''' branch number and requested with the lock read action. Save writes that same slot back, so
''' loading must come before saving.
''' </summary>
Public Class frmGforcesSetup
    Private Sub frmGforcesSetup_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        dms.createrecord("Data", "PARAMETERS", "GFORCE.IMPORT.PARAMS." & dmsuser.BranchNo, DorleVo.clsDmsData.ReadAction.lock)
    End Sub

    Private Sub LabelControl4_Click(sender As Object, e As EventArgs) Handles LabelControl4.Click

    End Sub

    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        dms.WriteRecord("Data")
    End Sub
End Class
