' Fills the "Report" data slots with default values when the form loads, and on Print passes the
' "Report" record to the named stock-take exception program. The text that program returns is
' turned into an invoice-style form and printed landscape. Errors are written to diagnostics
' rather than shown.
Imports DorleVo.clsDmsData
Public Class frmStockCheckExceptionReport

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub frmStockCheckExceptionReport_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            dms.data("Report", 1) = [Date]() - 7
            dms.data("Report", 2) = 20
            dms.data("Report", 3) = "5000"
            dms.data("Report", 4) = dmsuser.BranchNo
        Catch ex As Exception
            Me.WriteDiagnostics("frmStockCheckExceptionReport_frmStockCheckExceptionReport_Load - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        Try
            dms.PleaseWait("Generating Exception Report")
            Dim Form As New EvlaTo.DmsForm
            Form.SelectLandscapeReportPrinter()
            ' The program's StringVal text output is converted for the current user's branch
            ' before printing.
            Form.PrintForm(Form.ConvertTxtToInvoiceForm(dms.CallProg("WIN.PARTS.STOCK.TAKE.EXCEPTION.REPORT", dms.Record("Report")).StringVal, dmsuser.BranchNo))
            dms.PleaseWaitClear()
            Me.Close()
        Catch ex As Exception
            ' Clears the wait message on failure too, so it is not left showing, and leaves the
            ' form open.
            dms.PleaseWaitClear()
            Me.WriteDiagnostics("frmStockCheckExceptionReport_btnPrint_Click - Error: " & ex.Message)
        End Try
    End Sub

End Class
