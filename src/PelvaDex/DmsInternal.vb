''' <summary>
''' Opens one of two modal forms, billing or email test, and blocks until the user closes it. Any
''' exception raised while creating or showing a form is caught and passed to WriteDiagnostics,
''' prefixed with the class and method name, so it never reaches the caller.
''' </summary>
Public Class DmsInternal

    Private Sub WriteDiagnostics(ex As String)
    End Sub

    Public Sub DmsBilling()
        Try
            Dim f As New frmDmsBillingSystem
            f.ShowDialog()
        Catch ex As Exception
            WriteDiagnostics("DmsInternal_DmsBilling - Error: " & ex.Message)
        End Try
    End Sub

    Public Sub DmsEmailTest()
        Try
            Dim f As New frmDmsEmailTest
            f.ShowDialog()
        Catch ex As Exception
            WriteDiagnostics("DmsInternal_DmsEmailTest - Error: " & ex.Message)
        End Try
    End Sub
End Class
