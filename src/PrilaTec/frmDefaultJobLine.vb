''' <summary>
''' Loads this branch's default job lines from the PARAMETERS entry keyed by DEFAULT.JOB.LINES plus
''' the user's branch number into the DefJobLines record for editing. Clear resets that record, and
''' Save copies it into a separate Params record opened under the same key, then writes Params back.
''' </summary>
Public Class frmDefaultJobLine

    Private Sub FrmDefaultJobLine_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        DefJobList.btnRebook.Visible = False
        Call dms.CreateRecordOnly("DefJobLines")
        dms.createrecord("DefJobLines", "PARAMETERS", "DEFAULT.JOB.LINES." & dmsuser.BranchNo, DorleVo.clsDmsData.ReadAction.Pharases)

    End Sub

    Private Sub BtnClear_Click(sender As Object, e As EventArgs) Handles btnClear.Click
        Call dms.CreateRecordOnly("DefJobLines")
    End Sub

    Private Sub BtnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub BtnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click

        dms.createrecord("Params", "PARAMETERS", "DEFAULT.JOB.LINES." & dmsuser.BranchNo, DorleVo.clsDmsData.ReadAction.save)
        dms.set_record("Params", dms.get_record("DefJobLines"))
        dms.WriteRecord("Params")
        Me.Close()

    End Sub

End Class
