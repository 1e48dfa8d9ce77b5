' Loads a report of head-office retail orders from the shared "Report" record, and opens the order
' on a selected row in a modal view dialog.
Imports DorleVo

Public Class frmGMAuthoriseOrders

    Private Sub btnReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReport.Click
        Try
            ' Fields 3 and 2 are set to "1" on every click, before the record is passed to the
            ' report.
            dms.data("Report", 3, 0, 0) = "1"
            dms.data("Report", 2, 0, 0) = "1"
            rptOrders.PopulateCallAsync("WIN.RETAIL.HO.ORDER.LIST", dms.record("Report"), False)
        Catch ex As Exception
            WriteDiagnostics("frmGMAuthoriseOrders_btnReport_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub rptOrders_RowSelected(ByVal RowNo As Integer) Handles rptOrders.RowSelected
        Try
            ' Column 7 of the selected row is passed to the view form, and Using disposes the
            ' dialog once it closes.
            Using frmOrders As New DmsParts.frmRetailOrderView(rptOrders.item(RowNo, 7))
                frmOrders.ShowDialog()
            End Using
        Catch ex As Exception
            WriteDiagnostics("frmGMAuthoriseOrders_rptOrders_RowSelected - Error: " & ex.Message, Nothing)
        End Try
    End Sub

End Class
