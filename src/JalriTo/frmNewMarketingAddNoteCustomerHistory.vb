''' <summary>
''' Asks for the note that frmNewMarketingViewCampaign adds to the history of every customer of the
''' campaign list (through its WriteNote record). OK returns DialogResult.OK and
''' GetNote holds the text typed; Cancel returns DialogResult.Cancel.
''' </summary>
Public Class frmNewMarketingAddNoteCustomerHistory
    Inherits TalvoTia.frmDmsBase

    Public ReadOnly Property GetNote As String
        Get
            Return txtNote.Text
        End Get
    End Property

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        ' An empty note is not added.
        If txtNote.Text.Trim = "" Then Exit Sub
        Me.DialogResult = DialogResult.OK
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

End Class
