' On load the form prepares an "Order" record, and Process writes the user's branch and staff
' numbers into fields 5 and 6, sends the record to the host's stock-order program, shows field 1
' of the returned "Result" record and closes the form. OrderNo reads field 3 of that same "Result"
' record.
Imports TalvoTia
Public Class frmCreateStockOrder
    Private Sub FrmCreateStockOrder_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            dms.CreateRecordOnly("Order")
        Catch ex As Exception
            WriteDiagnostics("frmCreateStockOrder_frmCreateStockOrder_Load - Error: " + ex.Message, Nothing)
        End Try
    End Sub
    Public ReadOnly Property OrderNo() As String
        Get
            Return dms.data("Result", 3, 0, 0)
        End Get
    End Property
    Private Sub BtnProcess_Click(sender As Object, e As EventArgs) Handles btnProcess.Click
        Try

            dms.PleaseWait("Generating Stock Order")
            dms.CreateRecordOnly("Result")
            dms.data("Order", 5, 0, 0) = CStr(dmsuser.BranchNo)
            dms.data("Order", 6, 0, 0) = dmsuser.StaffNo
            dms.record("Result") = dms.CallProg("WIN.PARTS.CREATE.STOCK.ORDER", dms.record("Order"))
            dms.PleaseWaitClear()
            MsgBox(dms.data("Result", 1, 0, 0), MsgBoxStyle.Information, Nothing)
            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("frmCreateStockOrder_btnProcess_Click - Error: " + ex.Message, Nothing)
            ' The wait message is cleared here as well, because an exception skips the clear on
            ' the success path.
            dms.PleaseWaitClear()
            MsgBox(ex.Message, MsgBoxStyle.Critical, Nothing)
        End Try
    End Sub
End Class
