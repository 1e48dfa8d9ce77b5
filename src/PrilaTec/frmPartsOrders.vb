''' <summary>
''' Fills the report grid with the parts customer order list on load, then opens goods-in for the
''' order in whichever row is picked. Rows whose order has an empty field 13 are refused.
''' </summary>
Public Class frmPartsOrders

    Private Sub frmPartsOrders_Load(sender As Object, e As EventArgs) Handles Me.Load

        Try

            ' The "tmp" record passes the call's parameters: the user's branch in field 1 and "1"
            ' in field 5.
            dms.CreateRecordOnly("tmp")
            dms.data("tmp", 1, 0, 0) = (dmsuser.BranchNo)
            dms.data("tmp", 5, 0, 0) = "1"

            DmsReport.PopulateCallAsync("WIN.PARTS.CUSTOMER.ORDER.LIST", dms.record("tmp"), False)

        Catch ex As Exception
            WriteDiagnostics("frmPartsOrders.vb_frmPartsOrders_Load - Error: " & ex.Message)
        End Try


    End Sub


    Private Sub DmsReport_RowSelected2(rowNo As Integer) Handles DmsReport.RowSelected2

        If Not IsNothing(DmsReport.SelectedRowIndex) Then
            dms.CreateRecord("TmpOrder", "ORDERS", DmsReport.GetRowCellValue(DmsReport.SelectedRowIndex, 0))

            ' An empty field 13 stops goods-in before the parts module is loaded.
            If dms.data("TmpOrder", 13, 0, 0) = "" Then
                DorleVo.clsDmsData.DmsMsgbox("Cannot goods-in this order!", MsgBoxStyle.Information, "Cannot Goods-In")
                Exit Sub
            End If

            ' Column 0 holds the same order key read into "TmpOrder" above.
            DmsObjects.Functions.LoadMeByName("DmsParts.dll", "DmsParts.Parts", Nothing).ShowPartsGoodsInWorks(DmsReport.GetRowCellValue(DmsReport.SelectedRowIndex, 0), "PartsOrder")

        End If

    End Sub

End Class
