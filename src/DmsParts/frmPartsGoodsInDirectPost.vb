''' <summary>
''' Dialog that accepts a direct-post invoice only when the DirectPost invoice value minus VAT
''' equals the goods total the caller set beforehand; the caller reads DialogResult: OK means
''' accepted, Cancel means mismatch, Ignore means abandoned.
''' </summary>
Public Class frmPartsGoodsInDirectPost
    Private _GoodsTotal As Integer

    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' Ignore keeps a user cancel distinct from the Cancel set on a total mismatch.
        Me.DialogResult = System.Windows.Forms.DialogResult.Ignore
        Me.Close()
    End Sub

    Private Sub btnPostInvoice_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPostInvoice.Click
        ' Field 1 is the invoice value and field 2 the VAT; for example, 120 - 20 - 100 = 0
        ' passes, but a GoodsTotal of 99 fails.
        If dms.DataNumeric("DirectPost", 1, 0, 0) - dms.DataNumeric("DirectPost", 2, 0, 0) - Me.GoodsTotal <> 0 Then
            DorleVo.clsDmsData.DmsMsgbox("Error: Invoice Total doesn't match the parts goods in!", MsgBoxStyle.Exclamation, "Unable to Process Invoice")
            Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
            Me.Close()
        Else
            Me.DialogResult = System.Windows.Forms.DialogResult.OK
            Me.Close()
        End If
    End Sub

    Property GoodsTotal() As Integer
        Get
            Return Me._GoodsTotal
        End Get
        Set(ByVal value As Integer)
            Me._GoodsTotal = value
        End Set
    End Property

    ReadOnly Property InvoiceValue() As String
        Get
            Return dms.Data("DirectPost", 1, 0, 0)
        End Get
    End Property

    ReadOnly Property VAT() As String
        Get
            Return dms.Data("DirectPost", 2, 0, 0)
        End Get
    End Property
End Class
