' Namespace
''' <summary>
''' Class relating to Lombard
''' </summary>
Public Class DmsLombard

    Private Sub WriteDiagnostics(ex As String)

    End Sub

    ''' <summary>
    ''' Show Lombard settings form
    ''' </summary>
    Public Sub ShowSetup()

        Try
            ' Show the form.
            Dim f As New frmLombardSettings
            f.ShowDialog()
            ' A form shown with ShowDialog is not disposed when closed, so it is disposed here.
            f.Dispose()
        Catch ex As Exception

            WriteDiagnostics("DmsLombard_ShowSetup - Error: " & ex.Message)
        End Try

    End Sub

End Class
