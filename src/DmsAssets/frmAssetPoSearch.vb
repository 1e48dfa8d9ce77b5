' Lets the user pick a purchase order from a list dialog, fetches that order through a server
' program into the shared dms "Order" record, and shows or hides invoice details based on the
' result. The search runs from its button or when focus leaves the text box.
Imports PrideRel

Public Class frmAssetPoSearch
    Private _orderNo As DynamicArray

    Private Sub btnSearchPurchaseOrder_Click(sender As System.Object, e As System.EventArgs) Handles btnSearchPurchaseOrder.Click
        ' The list is built from field 1 of the "order" record. Cancelling leaves "Order" and the
        ' group box as they were.
        Dim _frm As New frmAssetPoList(dms.get_data("order", 1, 0, 0))
        _frm.ShowDialog()
        If _frm.DialogResult = Windows.Forms.DialogResult.Cancel Then
            Exit Sub
        End If

        ' Builds a one-field "OrderNo" record holding the chosen id. This record is passed to the
        ' server program, and its reply replaces "Order".
        dms.CreateRecordOnly("OrderNo")
        dms.set_data("OrderNo", 1, 0, 0, _frm.OrderId)
        dms.set_record("Order", dms.callProg("WIN.ASSETS.RETRIEVE.PURCHASE.ORDER", Dms.get_record("OrderNo")))
        ' Invoice details stay hidden unless field 2 of the returned order is non-empty; otherwise
        ' they are hidden again.
        If dms.get_data("Order", 2, 0, 0) <> "" Then
            Me.GroupBox2.Visible = True
        Else
            Me.GroupBox2.Visible = False
        End If
    End Sub

    Private Sub btnClose_Click(sender As System.Object, e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub DmsTextBox1_Leave(sender As Object, e As EventArgs) Handles DmsTextBox1.Leave
        ' Leaving the text box reruns the whole search, including the dialog.
        Me.btnSearchPurchaseOrder.PerformClick()
    End Sub

End Class
