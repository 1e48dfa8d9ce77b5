''' <summary>
''' Shows the purchase ledger form modally, then disposes it and forces two rounds of garbage
''' collection and finalizers.
''' </summary>
Public Class PurchaseLedger

    Sub Display()
        
        Dim frm As New frmPurchaseLedger
        frm.ShowDialog()
        frm.Dispose()
        GC.Collect()
        GC.WaitForPendingFinalizers()
        GC.Collect()
        GC.WaitForPendingFinalizers()
    End Sub

End Class
