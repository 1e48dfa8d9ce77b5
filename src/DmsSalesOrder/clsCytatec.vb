''' <summary>
''' Cytatec.Calculate opens a modal premium form for a sales order and copies its sales value, VAT
''' and cost into an AccessoryPricing. Any exception yields Nothing instead of a result.
''' </summary>
Public Class AccessoryPricing
    Public Property SalesPrice As String
    Public Property Vat As String
    Public Property Cost As String
End Class

Public Class Cytatec

    Private Sub WriteDiagnostics(ex As String)
    End Sub

    Public Function Calculate(SalesOrder As SalesOrder) As AccessoryPricing
        Try
            Dim frm As New frmCytatecCalculatePremium(SalesOrder)

            frm.ShowDialog()
            Dim prices As New AccessoryPricing

            prices.SalesPrice = frm.SalesValue
            prices.Vat = frm.Vat
            prices.Cost = frm.Cost

            Return prices
        Catch ex As Exception
            WriteDiagnostics("Cytatec_Calculate - Error: " & ex.Message)
            Return Nothing
        End Try
    End Function

End Class
