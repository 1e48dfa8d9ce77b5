Public Class frmChangePrepNominal
  Dim NewNominal As Integer
  Public Sub New(DefaultNominal As Integer)

    ' This call is required by the Windows Form Designer.
    InitializeComponent()
    TbxNominal.Text = DefaultNominal
    ' Record name must stay equal to TbxNominal.RecordName, "tmp".
    dms.CreateRecordOnly("tmp")
    ' Add any initialization after the InitializeComponent() call.

  End Sub
  Private Sub BtnSave_Click(sender As Object, e As EventArgs) Handles BtnSave.Click
    Me.DialogResult = DialogResult.OK
    Me.Close
  End Sub
  Private Sub BtnCancel_Click(sender As Object, e As EventArgs) Handles BtnCancel.Click
    Me.DialogResult = DialogResult.Cancel
    Me.Close
  End Sub
  ''' <summary>
  ''' Reads record "tmp", not TbxNominal.Text, and does so whatever the dialog result was.
  ''' </summary>
  Public Function GetNominal() As Integer
    Return dms.data("tmp",1,0,0)
  End Function
End Class
