Public Class Hire

    Public Sub DisplayHireMenu()
        Try
            ' Shows the main hire screen modally; nothing is returned to the caller.
            Dim frm As New frmHireSystemMain
            frm.ShowDialog()
        Catch ex As Exception

        End Try

    End Sub

End Class
