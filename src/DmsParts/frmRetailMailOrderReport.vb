''' <summary>
''' Lists mail orders for the user's branch in a report control and lets the user print it, export
''' it to CSV or open one order. The "Report" record is built across two events: load sets field 7,
''' and the report button sets field 1 before passing the whole record to the list call. Every
''' handler except Close logs errors through WriteDiagnostics instead of raising them.
''' </summary>
Public Class frmRetailMailOrderReport

    Private Sub frmRetailMailOrderReport_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Set only here, so it stays in the record for every later report run on this form.
            dms.data("Report", 7, 0, 0) = "1"

        Catch ex As Exception
            WriteDiagnostics("frmRetailMailOrderReport_frmRetailMailOrderReport_Load - Error: " & ex.Message, Nothing)
        End Try
    End Sub
    Private Sub btnReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReport.Click
        Try
            ' Select the Report Tab
            TabControl1.SelectedTabPage = tabReport

            ' Refreshed on each click, so the list uses whatever branch the user has at run time.
            dms.data("Report", 1, 0, 0) = CStr(dmsuser.BranchNo)
            DmsReport1.PopulateCallAsync("WIN.RETAIL.MAILORDER.LIST", dms.record("Report"), False)

        Catch ex As Exception
            WriteDiagnostics("frmRetailMailOrderReport_btnReport_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnPrint_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPrint.ItemClick
        Try
            DmsReport1.Heading = "Mail Order Report"
            DmsReport1.Print("")

        Catch ex As Exception
            WriteDiagnostics("frmRetailMailOrderReport_btnPrint_ItemClick - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnExportCsv_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportCsv.ItemClick
        Try
            DmsReport1.ExportCsv()

        Catch ex As Exception
            WriteDiagnostics("frmRetailMailOrderReport_btnExportCsv_ItemClick - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnClose_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnClose.ItemClick
        Close()
    End Sub

    Private Sub DmsReport1_RowSelected(ByVal RowNo As Integer) Handles DmsReport1.RowSelected
        Try
            ' Open the order on the selected row
            Dim frm As New frmRetailMailOrder(DmsReport1.Item(RowNo, 0))
            ' ShowDialog blocks until the order form closes, so Dispose runs only once the user
            ' has finished with it.
            frm.ShowDialog()
            frm.Dispose()

        Catch ex As Exception
            WriteDiagnostics("frmRetailMailOrderReport_DmsReport1_RowSelected - Error: " & ex.Message, Nothing)
        End Try
    End Sub
End Class
