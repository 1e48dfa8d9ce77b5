''' <summary>
''' Form holding a public AssetNo string; clicking DmsButton1 just closes it.
''' </summary>
Public Class frmDmsAssetsVehMaintInvoicePosting
    Public AssetNo As String

    Private Sub DmsButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DmsButton1.Click
        Me.Close()
    End Sub
End Class
