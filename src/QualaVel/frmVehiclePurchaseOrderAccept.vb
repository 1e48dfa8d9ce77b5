' Lists purchase orders for the user's branch and lets the user view or post the one on a clicked
' row. populate builds a parameter record and fills the report grid. A row click stores its index
' in _CurrentRow and enables View and Post, which both read column 0 of that row. Posting reloads
' the list afterwards.
Imports TalvoTia.frmDmsBase
Imports DorleVo.DmsReport
Imports DmsObjects
Public Class frmVehiclePurchaseOrderAccept

    ''' <summary>
    ''' Row index from the last click, read by View and Post; it is only valid while those buttons
    ''' are enabled.
    ''' </summary>
    Private _CurrentRow As Integer
    Private Sub frmVehiclePurchaseOrderAccept_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        populate()
    End Sub

    Public Sub populate()
        ' Every reload disables both buttons, so no index from the previous listing is used until
        ' a row is clicked again.
        btnPost.Enabled = False
        btnView.Enabled = False
        ' Three parameter fields go to the list call: "2", an empty value and the user's branch
        ' number.
        dms.CreateRecordOnly("Report")
        dms.set_data("Report", 1, 0, 0, "2")
        dms.set_data("Report", 2, 0, 0, "")
        dms.set_data("Report", 3, 0, 0, dmsuser.BranchNo)

        ' The call is asynchronous, so rows may arrive after populate returns.
        Me.rptPurchaseOrders.PopulateCallAsync("WIN.PURCHASE.ORDER.LIST", dms.get_record("Report"), False)

    End Sub

    Private Sub btnRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRefresh.Click
        populate()
    End Sub

    Private Sub rptPurchaseOrders_RowSelected(ByVal RowNo As Integer) Handles rptPurchaseOrders.RowSelected

    End Sub

    Private Sub rptPurchaseOrders_RowClicked(ByVal rowno As Integer) Handles rptPurchaseOrders.RowClicked
        Try
            _CurrentRow = rowno
            btnPost.Enabled = True
            btnView.Enabled = True
        Catch ex As Exception
            WriteDiagnostics("QualaVel.Reports.frmShortStocklist.repPurchaseOrders_RowClicked Error :" & ex.Message, Nothing)

        End Try

    End Sub

    Private Sub btnView_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnView.Click
        Dim ffrm As New Functions
        ' Column 0 of the clicked row is passed to GetDocument as the purchase order key.
        ffrm.GetDocument("PURCHASEORDER", Me.rptPurchaseOrders(_CurrentRow, 0), True, dmsuser.BranchNo, False, 5, 1, True)
    End Sub

    Private Sub btnPost_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPost.Click
        Using pofrm As New frmVehiclePurchaseOrderPost(Me.rptPurchaseOrders(_CurrentRow, 0))
            pofrm.ShowDialog(Me)
            ' This runs after the modal dialog closes, reloading the list and disabling the
            ' buttons again.
            populate()
        End Using
    End Sub

End Class
