' On Delete, the form makes sure the Claim record's first value ends with the user's branch
' number, then sends the whole Claim record to VW.FISH.CLAIMPROCESSING.DELETEORDER via
' dms.CallProg. The reply is stored in the Result record, and its first value decides the message
' shown. Cancel just closes the form.
Imports DorleVo

Public Class frmVwWarrantyDeleteOrder

    Private Sub frmVwWarrantyDeleteOrder_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Try
            ' The suffix is added only when it is missing, so a second press does not add it
            ' twice; e.g. claim 1234 at branch 02 becomes 1234.02.
            If Not dms.data("Claim", 1, 0, 0).EndsWith("." & dmsuser.BranchNo) Then
                dms.data("Claim", 1, 0, 0) = dms.data("Claim", 1, 0, 0) & "." & dmsuser.BranchNo
            End If
            dms.CreateRecordOnly("Result")
            dms.record("Result") = dms.CallProg("VW.FISH.CLAIMPROCESSING.DELETEORDER", dms.record("Claim"))
            ' Any failure shows the second value of the Result record as the error text.
            If dms.data("Result", 1, 0, 0) = "1" Then   ' 1=successful, any other return code = error
                clsDmsData.DmsMsgbox("Claim queued to be deleted.", MsgBoxStyle.Information, "Delete Saga-2 Claim")
            Else
                clsDmsData.DmsMsgbox("Error: " & dms.data("Result", 2, 0, 0), MsgBoxStyle.Exclamation, "Delete Saga-2 Claim")
            End If
        Catch ex As Exception
            ' Exceptions are logged, and the user is told the delete did not go through.
            WriteDiagnostics("frmVwWarrantyDeleteOrder_btnDelete_Click - Error: " & ex.Message, Nothing)
            clsDmsData.DmsMsgbox("Error: " & ex.Message, MsgBoxStyle.Exclamation, "Delete Saga-2 Claim")
        End Try
    End Sub

End Class
