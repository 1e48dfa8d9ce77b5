''' <summary>
''' Shows the sales ledger form modally and disposes it once closed.
''' </summary>
Public Class SalesLedger

    Public Sub New()
        MyBase.New()

    End Sub

    Public Sub Display()

        Dim form As New frmSalesLedger

        form.ShowDialog()
        form.Dispose()
    End Sub

End Class
