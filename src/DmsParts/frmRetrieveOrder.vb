' Shows the orders for the signed-in user's branch in a report grid, lets the user pick one, and
' can delete the bookmarked order. Loading builds a "tmp" record and fills the grid from it
' asynchronously; deleting reuses that record to refresh. The chosen order number, column 0 of the
' row, is kept in _OrderNo and read by callers through OrderNo.
Option Strict Off
Option Explicit On

Imports DorleVo.clsDms

Public Class frmRetrieveOrder

    Private Sub frmRetrieveOrder_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try
            dms.CreateRecordOnly("tmp")
            ' Field 1 holds the branch number and field 2 a fixed "1"; this record stays in use
            ' for the refresh after a delete.
            dms.data("tmp", 1, 0, 0) = CType(frmDmsBase.dmsuser.BranchNo, String)
            dms.data("tmp", 2, 0, 0) = "1"
            DmsReport1.PopulateCallAsync("WIN.PARTS.DISPLAY.ORDERS", dms.record("tmp"), False)


        Catch exp As Exception
            WriteDiagnostics("frmRetrieveOrder_frmRetrieveOrder_Load - Error: " & exp.Message, Nothing)
        End Try

    End Sub

    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click

        Try
            _OrderNo = DmsReport1.Item(DmsReport1.Bookmark, 0)
            Me.Close()
        Catch exp As Exception
            WriteDiagnostics("frmRetrieveOrder_btnSelect_Click - Error: " & exp.Message, Nothing)
        End Try
    End Sub

    Private _OrderNo As String

    Public ReadOnly Property OrderNo() As Object
        Get
            OrderNo = _OrderNo
        End Get
    End Property

    Private Sub DmsReport1_RowSelected(ByVal RowNo As Integer) Handles DmsReport1.RowSelected

        Try
            _OrderNo = DmsReport1.Item(RowNo, 0)
            ' Only this path sets DialogResult to OK; the select button closes without setting it.
            Me.DialogResult = System.Windows.Forms.DialogResult.OK
            Me.Close()
        Catch exp As Exception
            WriteDiagnostics("frmRetrieveOrder_DmsReport1_RowSelected - Error: " & exp.Message, Nothing)
        End Try

    End Sub

    Private Sub btnDeleteOrder_Click(sender As Object, e As EventArgs) Handles btnDeleteOrder.Click

        Try

            ' This overwrites _OrderNo, so OrderNo afterwards reports the order sent for deletion.
            _OrderNo = DmsReport1.Item(DmsReport1.Bookmark, 0)
            dms.CreateRecordOnly("DeleteOrder")
            dms.data("DeleteOrder", 1, 0, 0) = _OrderNo
            dms.record("DeleteOrder") = dms.CallProg("WIN.PARTS.GOODS.IN.DELETE.ORDER", dms.record("DeleteOrder"))
            ' The returned record has replaced the request, so only a "1" in its field 1 reloads
            ' the grid; otherwise the list stays as it was.
            If dms.data("DeleteOrder", 1, 0, 0) = "1" Then
                DmsReport1.PopulateCallAsync("WIN.PARTS.DISPLAY.ORDERS", dms.record("tmp"), False)
            End If
        Catch exp As Exception
            WriteDiagnostics("frmRetrieveOrder_DeleteOrder - Error: " & exp.Message, Nothing)
        End Try

    End Sub

End Class
