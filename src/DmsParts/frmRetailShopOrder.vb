' Creates a stock order for the user's branch and staff, then opens it in the order view. Load
' starts the Order record; Process fills it, sends it to WIN.PARTS.CREATE.STOCK.ORDER and reads
' the reply from the Result record.
Imports DorleVo.clsDmsData
Public Class frmRetailShopOrder
    Private Sub frmCreateStockOrder_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            dms.CreateRecordOnly("Order")
            ' Attribute 8 set to 1 is checked after processing to open the order view in create
            ' mode.
            dms.data("Order", 8, 0, 0) = "1"
        Catch ex As Exception
            Me.WriteDiagnostics("frmRetailShopOrder_frmCreateStockOrder_Load - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Public ReadOnly Property OrderNo() As String
        Get
            Return dms.data("Result", 3, 0, 0)
        End Get
    End Property

    Private Sub btnProcess_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnProcess.Click
        Try
            dms.PleaseWait("Generating Stock Order")
            dms.CreateRecordOnly("Result")
            dms.data("Order", 5, 0, 0) = dmsuser.BranchNo
            dms.data("Order", 6, 0, 0) = dmsuser.StaffNo

            dms.record("Result") = dms.callprog("WIN.PARTS.CREATE.STOCK.ORDER", dms.record("Order"))
            dms.PleaseWaitClear()

            ' On failure the error text comes from attribute 2 of the reply.
            If dms.data("Result", 1, 0, 0) = "0" Then 'no results back
                DmsMsgbox("Error: " & dms.data("Result", 2, 0, 0), MsgBoxStyle.Exclamation, "Create Stock Order")
            Else
                Me.Hide()
                Dim Ordno As String = OrderNo
                Select Case Ordno
                    ' With no order number, attribute 1 of the reply is shown as the message.
                    Case Is = ""
                        DmsMsgbox(dms.data("Result", 1, 0, 0), MsgBoxStyle.OkOnly, "Order Processing!")
                        Close()
                    Case Else
                        ' Appends the user's branch when missing, then strips a leading SO: with
                        ' branch 4, SO123 becomes SO123.4, then 123.4.
                        If Ordno.IndexOf(".") = -1 Then
                            Ordno = Ordno & "." & dmsuser.BranchNo
                        End If
                        If Ordno.StartsWith("SO") Then
                            Ordno = Ordno.Remove(0, 2)
                        End If
                        Dim view As New DmsParts.frmRetailOrderView(Ordno)
                        If dms.datanumeric("Order", 8, 0, 0) = 1 Then view.Create = True
                        view.ShowDialog()

                        Close()
                End Select

            End If

        Catch ex As Exception
            Me.WriteDiagnostics("frmRetailShopOrder_btnProcess_Click - Error: " & ex.Message, Nothing)
            ' The exception may skip the clear that follows callprog, so it is repeated here.
            dms.PleaseWaitClear()
            DmsMsgbox("Error: " & ex.Message, MsgBoxStyle.Exclamation, "Create Stock Order")
        End Try
    End Sub

End Class
