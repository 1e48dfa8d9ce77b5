' One button click builds a record named "Data" from two values of "File", shows its string value
' in the text box, and logs any error.
Imports DorleVo.clsDmsData

Public Class frmDmsCommands
    Private Sub frmDmsCommands_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub DmsButton1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DmsButton1.Click
        Try
            dms.createrecord("Data", dms.Data("File", 1, 0, 0), dms.Data("File", 2, 0, 0), ReadAction.Read)
            ' Each AM in the string becomes a line feed, so its parts show on separate lines.
            TextBox1.Text = dms.Record("Data").StringVal.Replace(AM, vbLf)
        Catch ex As Exception
            ' On any failure the text box keeps its previous text.
            Me.WriteDiagnostics("frmDmsCommands_DmsButton1_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub
End Class
