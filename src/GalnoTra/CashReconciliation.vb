' Shows the cash reconciliation form modally and disposes it once it is closed.
Imports Navigator.Plugins.Win.Hmrc.Model

Public Class CashReconciliation
    Public Sub Display()
    Dim oCashReconciliationReport As frmCashReconciliation

    oCashReconciliationReport = New frmCashReconciliation
    oCashReconciliationReport.ShowDialog()
    oCashReconciliationReport.Dispose()

        ' The second collection reclaims objects released by first-pass finalizers.
        GC.Collect()
        GC.WaitForPendingFinalizers()
        GC.Collect()
        GC.WaitForPendingFinalizers()

    End Sub
End Class
