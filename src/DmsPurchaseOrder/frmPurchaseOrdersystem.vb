''' <summary>
''' Lists expense orders for the current staff member and opens dialogs from that list. Loading
''' fills the report asynchronously through Populate. Selecting a row opens a view of that order,
''' and a toolbar button opens the creation dialog.
''' </summary>
Public Class frmPurchaseOrdersystem

    Private Sub frmPurchaseOrdersystem_Load(ByVal sender As System.Object, ByVal e As EventArgs) Handles MyBase.Load
        Populate()

    End Sub

    Private Sub Populate()
        Try
            dms.CreateRecordOnly("tmp")
            dms.data("tmp", 1) = Me.dmsuser.StaffNo
            ' Field 2 is always sent as the fixed value "1", where the nominal picker sends the
            ' user's branch number.
            dms.data("tmp", 2) = "1"
            DmsReport1.PopulateCallAsync("WIN.PURCHASE.EXPENSE.ORDER.LIST", dms.record("tmp"), False)
        Catch ex As Exception
            WriteDiagnostics("frmPurchaseOrdersystem_Populate - Error: " & ex.Message)
        End Try

    End Sub

    Private Sub btnExit_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExit.ItemClick
        Close()
    End Sub

    Private Sub btnCreatePurchaseOrder_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCreatePurchaseOrder.ItemClick
        Try
            Dim f As New frmPurchaseOrderCreate
            f.ShowDialog()
        Catch ex As Exception
            WriteDiagnostics("frmPurchaseOrdersystem_btnCreatePurchaseOrder_ItemClick - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub DmsReport1_RowSelected(ByVal RowNo As Integer) Handles DmsReport1.RowSelected
        Try
            ' Column 0 of the chosen row is passed as the order key, and ShowDialog keeps this
            ' list blocked until the view closes.
            Dim f As New frmPurchaseExpenseOrderView(DmsReport1.Item(RowNo, 0))
            f.ShowDialog()
        Catch ex As Exception
            WriteDiagnostics("frmPurchaseOrdersystem_DmsReport1_RowSelected - Error: " & ex.Message)
        End Try
    End Sub
End Class
