' Fetches the current user's VLM credential record when the form opens and sends it back on save,
' each time calling the same server program with a mode flag in field 1 and the staff number in
' field 2.
Imports DevExpress.XtraEditors
Public Class frmFordVLMSetup

    Private Sub frmFordVLMSetup_Load(sender As Object, e As EventArgs) Handles Me.Load
        Me.Text = "Ford VLM Setup for user: " & dmsuser.StaffName
        dms.CreateRecordOnly("VLMSetup")
        dms.Data("VLMSetup", 1, 0, 0) = "0"
        dms.Data("VLMSetup", 2, 0, 0) = dmsuser.StaffNo
        ' The returned record replaces the local one, so save sends back whatever this call
        ' returned.
        dms.Record("VLMSetup") = dms.CallProg("WIN.FORD.VLM.CREDENTIAL", dms.Record("VLMSetup"))
    End Sub

    Private Sub CancelButton_Click(sender As Object, e As EventArgs) Handles CancelButton.Click
        Close()
    End Sub

    Private Sub SaveButton_Click(sender As Object, e As EventArgs) Handles SaveButton.Click
        dms.Data("VLMSetup", 1, 0, 0) = "1"
        dms.Data("VLMSetup", 2, 0, 0) = dmsuser.StaffNo
        dms.Record("VLMSetup") = dms.CallProg("WIN.FORD.VLM.CREDENTIAL", dms.Record("VLMSetup"))
        ' A "0" returned in field 1 marks a failed save, and field 2 then holds the message shown;
        ' the form closes either way.
        If dms.Data("VLMSetup", 1, 0, 0) = "0" Then
            DorleVo.clsDmsData.DmsMsgbox(dms.Data("VLMSetup", 2, 0, 0), MsgBoxStyle.OkOnly, "There was a problem with saving key")
        End If
        Close()
    End Sub

End Class
