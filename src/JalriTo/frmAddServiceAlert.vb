''' <summary>
''' Collects service alert text: OK copies the Comments field into the public comments field and
''' closes, while Cancel empties it and closes, so callers read comments after the form closes.
''' </summary>
Public Class frmAddServiceAlert
    Public comments As String = String.Empty

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Try
            comments = String.Empty
            Me.Close()
        Catch
        End Try
    End Sub

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        Try
            comments = dms.Data("Comments")
            Me.Close()
        Catch
        End Try
    End Sub

    Private Sub frmAddServiceAlert_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            DmsTextBox1.Focus()
        Catch
        End Try
    End Sub
End Class
