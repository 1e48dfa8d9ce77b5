''' <summary>
''' Shows a batch document: clicking View reads the "Batch" value from dms.data and passes it, with
''' the user's branch, to DmsObjects.Functions.GetDocument.
''' </summary>
Public Class frmNominalLedgerBatchReport

    Private Sub frmNominalLedgerBatchReport_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub btnView_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnView.Click
        Try
            ' An empty batch value skips the fetch, so View then does nothing.
            If dms.data("Batch", 1) <> "" Then
                Dim pObj As New DmsObjects.Functions
                pObj.GetDocument("BATCH", dms.data("Batch", 1), True, dmsuser.BranchNo, False, 5, 1, True)
            End If
        Catch ex As Exception
            ' Errors are only logged, so the user sees no message.
            WriteDiagnostics("GalnoTra." & Me.Name & ".btnView_Click() - Error: " & ex.Message)
        End Try
    End Sub
End Class
