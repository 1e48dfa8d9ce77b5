''' <summary>
''' Shows a caller-supplied ListViewItem for editing; selecteditem must be set before the form
''' loads. Load copies the item's text and third subitem into the two text boxes, and user edits in
''' TextBox2 are then written straight back to that item.
''' </summary>
Public Class frmMimetoSetupAddMethod
    Public selecteditem As ListViewItem

    ''' <summary>
    ''' True only while Load fills TextBox2, so its TextChanged handler ignores that assignment.
    ''' </summary>
    Private isLoading As Boolean

    Private Sub DmsButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DmsButton2.Click
        Me.Close()
    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged

    End Sub

    Private Sub DmsButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DmsButton1.Click
        Try

            ' With ShowDialog, setting DialogResult closes the form and returns OK to the caller.
            Me.DialogResult = Windows.Forms.DialogResult.OK


        Catch ex As Exception
            WriteDiagnostics("frmMimetoSetupAddMethod_DmsButton1_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub frmMimetoSetupAddMethod_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            isLoading = True
            ' If selecteditem is Nothing or has fewer than three subitems, this throws, the error
            ' is logged and the boxes stay partly filled.
            TextBox2.Text = selecteditem.Text
            isLoading = False
            TextBox1.Text = selecteditem.SubItems(2).Text
        Catch ex As Exception
            WriteDiagnostics("frmMimetoSetupAddMethod_frmMimetoSetupAddMethod_Load - Error: " & ex.Message, Nothing)
        Finally
            ' Clears the flag even when an exception skips the earlier reset.
            isLoading = False
        End Try
    End Sub

    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.TextChanged
        If isLoading Then Return
        Try
            selecteditem.SubItems(2).Text = TextBox2.Text
        Catch ex As Exception
            WriteDiagnostics("frmMimetoSetupAddMethod_TextBox2_TextChanged - Error: " & ex.Message, Nothing)
        End Try
    End Sub
End Class
