''' <summary>
''' On load, dms creates a VAP record; each Add click hands the lookup's selected text to
''' SetupProduct.
''' </summary>
Public Class frmAddVAP
  ''' <summary>
  ''' One instance serves the whole form, so every Add click reuses it.
  ''' </summary>
  Dim VAPForm As ValueAddedProducts = New ValueAddedProducts
  Private Sub btnAdd_Click(sender As Object, e As EventArgs) Handles btnAdd.Click
    VAPForm.SetupProduct(luVAPTypes.SelectedText)
  End Sub

  Private Sub frmAddVAP_Load(sender As Object, e As EventArgs) Handles Me.Load
    dms.CreateRecordOnly("VAP")
  End Sub
End Class
