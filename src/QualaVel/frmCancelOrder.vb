''' <summary>
''' Cancels a vehicle sales order: the constructor puts the stock number in field 1 of the "tmp"
''' record, and the button adds the staff number and sends it to the host program.
''' </summary>
Public Class frmCancelOrder
    Inherits TalvoTia.frmDMSBase

    Public Sub New(StockNo As String)

        ' This call is required by the designer.
        InitializeComponent()
        'Add data fields
        dms.CreateRecordOnly("tmp")
        dms.data("tmp", 1, 0, 0) = StockNo

    End Sub

    Private Sub btnCancelOrder_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancelOrder.Click
        Try
            dms.CreateRecordOnly("Result")
            'Set Cancelled Staff#
            dms.data("tmp", 4, 0, 0) = dmsuser.StaffNo
            dms.record("Result") = dms.CallProg("WIN.VEHICLES.CANCEL.ORDER", dms.record("tmp"))
            ' Any reply other than "1" in field 1 is a failure; field 2 carries the message.
            If dms.data("Result", 1, 0, 0) <> "1" Then
                DorleVo.clsDmsData.DmsMsgbox("Error cancelling Sales Order." & vbCr & dms.data("Result", 2, 0, 0), vbExclamation, "Cancel Order")
            End If
            Me.Close()
        Catch ex As Exception
            Me.WriteDiagnostics("QualaVel.frmCancelOrder.btnCancelOrder_Click() - Error: " & ex.Message, Nothing)
        End Try
    End Sub
End Class
