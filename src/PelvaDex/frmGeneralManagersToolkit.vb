''' <summary>
''' The general manager's toolkit (Utilities.showGMToolkit): opens the part's two GM screens,
''' the retail orders waiting for authorisation and the aftersales invoice report.
''' </summary>
Public Class frmGeneralManagersToolkit
    Inherits TalvoTia.frmDmsBase

    Private Sub btnAuthoriseOrders_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAuthoriseOrders.Click
        Try
            Dim frm As New frmGMAuthoriseOrders
            frm.ShowDialog()
            frm.Dispose()
        Catch ex As Exception
            WriteDiagnostics("frmGeneralManagersToolkit_btnAuthoriseOrders_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnInvoiceReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInvoiceReport.Click
        Try
            Dim frm As New frmGMAfterSalesInvoiceReport
            frm.ShowDialog()
            frm.Dispose()
        Catch ex As Exception
            WriteDiagnostics("frmGeneralManagersToolkit_btnInvoiceReport_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

End Class
