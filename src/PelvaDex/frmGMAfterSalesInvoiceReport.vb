' When the button is clicked, the shared "Report" record is passed to the report control, the
' aftersales invoice report is awaited, and then its heading is set; any failure is logged instead
' of being shown.
Imports DorleVo

Public Class frmGMAfterSalesInvoiceReport


    Private Sub frmGMAfterSalesInvoiceReport_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Async Sub btnReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReport.Click
        Try

            Await DmsReport.PopulateCallAsync("WIN.AFTERSALES.INVOICE.REPORT", dms.record("Report"), False)
            DmsReport.Heading = "Aftersales Invoice Report"
        Catch Ex As Exception
            WriteDiagnostics("frmGMAfterSalesInvoiceReport_btnReport_Click - Error: " & Ex.Message, Nothing)
        End Try
    End Sub

End Class
