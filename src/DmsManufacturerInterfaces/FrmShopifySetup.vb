''' <summary>
''' Opens the Shopify setup and Shopify payment-type parameter records under the handles "Shopify"
''' and "Payment" on load, and on save fills in the Payment record from the Shopify one before
''' writing both records.
''' </summary>
Public Class frmShopifySetup

    Private Sub frmShopifySetup_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        dms.createrecord("Shopify", "PARAMETERS", "SHOPIFY.SETUP", DorleVo.clsDmsData.ReadAction.None)
        dms.createrecord("Payment", "PARAMETERS", "PAYMENT.TYPES.SHOPIFY", DorleVo.clsDmsData.ReadAction.None)
    End Sub

    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        dms.set_data("Payment", DorleVo.clsDmsData.SubType.Name, 0, 0, "DEFAULT")
        ' The Payment record's Type comes from the Shopify record's AccessLevel value, read at the
        ' moment Save is clicked.
        dms.set_data("Payment", DorleVo.clsDmsData.SubType.Type, 0, 0, dms.get_data("Shopify", DorleVo.clsDmsData.SubType.AccessLevel, 0, 0))
        dms.WriteRecord("Shopify")
        dms.WriteRecord("Payment")
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        ' Closes without calling WriteRecord, so neither record is written.
        Me.Close()
    End Sub
End Class
