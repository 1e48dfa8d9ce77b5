''' <summary>
''' Dialog whose OK stamps the user's branch and staff numbers into the shared Order record, sends
''' it to WIN.RETAIL.CREATE.ORDER and keeps the reply in Result.
''' </summary>
Public Class frmRetailGroupNewOrder


    Private Sub frmRetailGroupNewOrder_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub btnCancel_Click(sender As System.Object, e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub btnOk_Click(sender As System.Object, e As System.EventArgs) Handles btnOk.Click
        Try
            ' The branch number is converted to text for field 4, and the staff number fills field
            ' 5.
            dms.data("Order", 4, 0, 0) = CStr(dmsuser.BranchNo)
            dms.data("Order", 5, 0, 0) = dmsuser.StaffNo
            dms.CreateRecordOnly("Result")
            dms.PleaseWait("Building Order")
            dms.record("Result") = dms.CallProg("WIN.RETAIL.CREATE.ORDER", dms.record("Order"))
            ' The wait message is cleared both here and in the Catch, so it does not stay up after
            ' success or error.
            dms.PleaseWaitClear()
            Me.Close()
        Catch ex As Exception
            ' On failure the dialog stays open, and the error is logged and shown to the user.
            dms.PleaseWaitClear()
            WriteDiagnostics("frmRetailGroupNewOrder_btnOk_Click - Error: " & ex.Message, Nothing)
            DmsMsgbox("Unable to build order: " & ex.Message, MsgBoxStyle.Exclamation, "Create New Group Order")
        End Try
    End Sub
End Class
