''' <summary>
''' Form that enforces a duration and claim-limit rule, sends the RAC record to dms.CallProg, and
''' closes with OK or No depending on the returned Result record.
''' </summary>
Public Class frmCreateRACAssurantProduct
    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click

        ' Text must be exactly "500"; "500.00" would be rejected.
        If luPolicyDuration.SelectedText = "3 Months" And luClaimLimit.SelectedText <> "500" Then
            DorleVo.clsDmsData.DmsMsgbox("Claim limit has to be £500 for a 3 month duration!", MsgBoxStyle.OkOnly, Nothing)
            Exit Sub
        End If

        dms.record("Result") = dms.CallProg("", dms.record("RAC"))

        ' Field 1 equal to "1" means success; otherwise field 2 carries the error text.
        If dms.data("Result", 1, 0, 0) = "1" Then
            Me.DialogResult = DialogResult.OK
        Else
            DorleVo.clsDmsData.DmsMsgbox("Error: " & dms.data("Result", 2, 0, 0), MsgBoxStyle.Information, Nothing)
            Me.DialogResult = DialogResult.No
        End If
        Me.Close()

    End Sub

    Private Sub frmCreateRACAssurantProduct_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Both records must exist before the save handler reads or writes them.
        dms.CreateRecordOnly("RAC")
        dms.CreateRecordOnly("Result")
    End Sub
End Class
